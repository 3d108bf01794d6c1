Imports System.IO

' Starts the logger stand-in (stubs/logger/start-logger.sh) once for the tests that talk to it.
Public Class Logger_line_fixture
    Implements IDisposable

    Public Const Program_port As String = "/dev/ttyUSB0"
    Public ReadOnly Output_file As String = Path.GetTempFileName()
    ReadOnly Start_script As Process

    Public Sub New()
        Dim Folder As String = Path.GetDirectoryName(GetType(Logger_line_fixture).Assembly.Location)
        Do Until Directory.Exists(Path.Combine(Folder, "stubs"))
            Folder = Path.GetDirectoryName(Folder.TrimEnd("/"c))
        Loop
        Start_script = Process.Start("bash", "-c ""exec '" + Folder + "/stubs/logger/start-logger.sh' LG12345 " + Program_port + " > '" + Output_file + "' 2>&1""")
        For Wait_loops As Integer = 1 To 300
            If Output().Contains("baud 9600") Then Exit For
            Threading.Thread.Sleep(100)
        Next
    End Sub

    Public Function Output() As String
        Using Reader As New StreamReader(New FileStream(Output_file, FileMode.Open, FileAccess.Read, FileShare.ReadWrite))
            Return Reader.ReadToEnd()
        End Using
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Only what this fixture started: the script's socat and stand-in, then the script itself.
        Process.Start("pkill", "-P " & Start_script.Id).WaitForExit()
        Start_script.WaitForExit()
        alrinix.My.MySettings.Default.PortIndex = -1
    End Sub

End Class

<CollectionDefinition("Logger line")>
Public Class Logger_line_collection
    Implements ICollectionFixture(Of Logger_line_fixture)
End Class

Public Module Form_helpers

    ' The program's main window, shown, with the stand-in's port (or Port) chosen on the OPTIONS tab.
    Public Function Shown_form(Optional ByVal Port As String = Logger_line_fixture.Program_port) As Form1
        Dim Main_form As New Form1()
        Main_form.Show()
        Main_form.ComboBox_Ports_aviable.SelectedItem = Port
        Return Main_form
    End Function

    ' Raises Click as a user's click does, also for controls on tabs that are not shown.
    Public Sub Click(ByVal Clicked As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Clicked, {EventArgs.Empty})
    End Sub

    Public Function Form_field(ByVal Main_form As Form1, ByVal Field_name As String) As Object
        Return GetType(Form1).GetField(Field_name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(Main_form)
    End Function

End Module

' A second line whose logger end the test itself answers, for frames the stand-in never sends.
Public Class Fake_logger_line
    Implements IDisposable

    Public Const Program_port As String = "/dev/ttyUSB7"
    Const Logger_end As String = "/tmp/fake-logger-ttyUSB7"
    ReadOnly Socat As Process

    Public Sub New()
        Socat = Process.Start("socat", "pty,raw,echo=0,link=" + Logger_end + " pty,raw,echo=0,link=" + Program_port)
        Do Until File.Exists(Logger_end) And File.Exists(Program_port)
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    ' Answers each of the next Times 8-byte command frames with Reply.
    Public Function Answer_commands(ByVal Reply As Byte(), ByVal Times As Integer) As Threading.Tasks.Task
        Return Threading.Tasks.Task.Run(
            Sub()
                Using Line As New FileStream(Logger_end, FileMode.Open, FileAccess.ReadWrite, FileShare.ReadWrite, 1)
                    Dim Command(7) As Byte
                    For Answer As Integer = 1 To Times
                        Dim Count As Integer = 0
                        Do While Count < 8
                            Count += Line.Read(Command, Count, 8 - Count)
                        Loop
                        Line.Write(Reply, 0, Reply.Length)
                        Line.Flush()
                    Next
                End Using
            End Sub)
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        Process.Start("kill", Socat.Id.ToString()).WaitForExit()
        Socat.WaitForExit()
        ' The port list of the next window no longer holds this port: forget the choice of it.
        alrinix.My.MySettings.Default.PortIndex = -1
    End Sub

End Class

Public Module Dialog_helpers

    ' Clicks the button with this text on the next message box that opens.
    Public Sub Answer_next_message_box(ByVal Answer_text As String)
        Answer_next_dialog(Answer_text, Nothing)
    End Sub

    ' Puts File_path into the file name box of the next file dialog that opens and clicks Open.
    Public Sub Answer_next_file_dialog(ByVal File_path As String)
        Answer_next_dialog("Open", File_path)
    End Sub

    Private Sub Answer_next_dialog(ByVal Answer_text As String, ByVal File_path As String)
        Dim Answer_timer As New Timer With {.Interval = 300}
        AddHandler Answer_timer.Tick,
            Sub()
                For Each Open_form As Form In Application.OpenForms
                    For Each Answer_button In Open_form.Controls.OfType(Of Button)()
                        If Answer_button.Text.Replace("&", "") = Answer_text Then
                            Answer_timer.Stop()
                            If File_path IsNot Nothing Then Open_form.Controls.OfType(Of ComboBox)().First(Function(Box) Box.DropDownStyle = ComboBoxStyle.DropDown).Text = File_path
                            Answer_button.PerformClick()
                            Return
                        End If
                    Next
                Next
            End Sub
        Answer_timer.Start()
    End Sub

End Module
