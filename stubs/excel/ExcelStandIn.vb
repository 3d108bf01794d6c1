' Stand-in for Excel, not Excel itself. CreateObject("Excel.Application") finds this class by its
' ProgId in the program's folder. It has only the members that alrinix calls. SaveAs writes the
' cells as tab-separated text, one row a line, and records each chart below them.
Imports System.Runtime.InteropServices

<ProgId("Excel.Application"), ComVisible(True)>
Public Class Application
    Public ReadOnly Property Workbooks As New Workbooks()

    Public Sub Quit()
    End Sub
End Class

Public Class Workbooks
    Public Function Add() As Workbook
        Return New Workbook()
    End Function
End Class

Public Class Workbook
    ReadOnly Sheets As New List(Of Worksheet) From {New Worksheet()}
    Public ReadOnly Property Charts As New Charts()

    Public ReadOnly Property Worksheets(ByVal Sheet_no As Integer) As Worksheet
        Get
            Return Sheets(Sheet_no - 1)
        End Get
    End Property

    Public Sub SaveAs(ByVal File_name As String)
        Dim Text As New System.Text.StringBuilder
        For Each Row In Sheets(0).Rows()
            Text.AppendLine(String.Join(vbTab, Row))
        Next
        For Each Chart In Charts.Added
            Text.AppendLine("Chart: " + Chart.Source)
        Next
        System.IO.File.WriteAllText(File_name, Text.ToString())
    End Sub

    Public Sub Close()
    End Sub
End Class

Public Class Worksheet
    ReadOnly Values As New Dictionary(Of Tuple(Of Integer, Integer), Object)

    Public ReadOnly Property Cells(ByVal Row_no As Integer, ByVal Column_no As Integer) As Cell
        Get
            Return New Cell(Values, Tuple.Create(Row_no, Column_no))
        End Get
    End Property

    Public Function Range(ByVal Address As String) As String
        ' Range returns its address text here, unlike Excel, where it returns a Range object;
        ' SetSourceData then only records that text.
        Return Address
    End Function

    ' The cells' values, row by row from row 1 and column 1 up to the last ones used
    Public Function Rows() As IEnumerable(Of String())
        Dim Last_row As Integer = 0, Last_column As Integer = 0
        For Each Key In Values.Keys
            Last_row = Math.Max(Last_row, Key.Item1)
            Last_column = Math.Max(Last_column, Key.Item2)
        Next
        Dim Result As New List(Of String())
        For Row_no As Integer = 1 To Last_row
            Dim Row(Last_column - 1) As String
            For Column_no As Integer = 1 To Last_column
                Dim Value As Object = Nothing
                If Values.TryGetValue(Tuple.Create(Row_no, Column_no), Value) Then Row(Column_no - 1) = Convert.ToString(Value, Globalization.CultureInfo.InvariantCulture)
            Next
            Result.Add(Row)
        Next
        Return Result
    End Function
End Class

Public Class Cell
    ReadOnly Values As Dictionary(Of Tuple(Of Integer, Integer), Object)
    ReadOnly Key As Tuple(Of Integer, Integer)

    Public Sub New(ByVal Values As Dictionary(Of Tuple(Of Integer, Integer), Object), ByVal Key As Tuple(Of Integer, Integer))
        Me.Values = Values
        Me.Key = Key
    End Sub

    Public Property Value As Object
        Get
            ' Reading a cell that was never written throws KeyNotFoundException here, while Excel
            ' gives an empty value.
            Return Values(Key)
        End Get
        Set(ByVal New_value As Object)
            Values(Key) = New_value
        End Set
    End Property
End Class

Public Class Charts
    Public ReadOnly Added As New List(Of Chart)

    Public Function Add() As Chart
        Added.Add(New Chart())
        Return Added(Added.Count - 1)
    End Function
End Class

Public Class Chart
    Public Source As String

    Public Sub SetSourceData(ByVal Source_range As String)
        Source = Source_range
    End Sub
End Class
