' Reads and writes INI values through the Windows private-profile calls, and polls received data
' for an expected string. The wait function refreshes the receive box on the UI thread, then
' searches Empfang_string. If the string is missing, it pauses Wait_time_int ms and retries until
' Loops_int passes are used up.
Option Explicit On    'When On, a variable must be declared before it is used.
Option Compare Binary   'Compare by byte goes "ABCEFÖÄ" does not equal "abcefÖä"
Imports System
Imports System.Runtime.InteropServices
Imports System.IO

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    Private Property Data_beg_adr_bx As Object

    Private Property RS232_reading_array_b(ByVal Zaehler1_loc_long As Long) As Integer
        Get
            Return _rS232_reading_array_b(Zaehler1_loc_long)
        End Get
        Set(ByVal value As Integer)
            _rS232_reading_array_b(Zaehler1_loc_long) = value
        End Set
    End Property

    Private Property CH_bx_enable_four_ch As Object

    ' ### INI File Funktion
    ' Read a value from the INI file
    Public Function INI_ReadValueFromFile(ByVal strSection As String, ByVal strKey As String, ByVal strDefault As String, ByVal strFile As String) As String
        Dim strBuffer As String
        Dim lngCount As Integer

        ' The buffer holds 1024 characters, so longer values come back cut off; the returned count
        ' of copied characters trims off the padding spaces.
        strBuffer = Space(1024)
        lngCount = GetPrivateProfileString(strSection, strKey, strDefault, strBuffer, strBuffer.Length, strFile)
        INI_ReadValueFromFile = strBuffer.Substring(0, lngCount)
    End Function
    ' ### INI File Funktion
    ' Write a value to the INI file
    Public Function INI_WriteValueToFile(ByVal strSection As String, ByVal strKey As String, ByVal strValue As String, ByVal strFile As String) As Boolean
        Dim lngCount As Integer

        lngCount = WritePrivateProfileString(strSection, strKey, strValue, strFile)
        ' The API returns zero on failure, so any nonzero count means success.
        INI_WriteValueToFile = Not (lngCount = 0)
    End Function

    '-------------------------------------------------------------
    'Funktion_wait_for_one_string
    '-------------------------------------------------------------
    Public Function Function_wait_for_one_string(ByRef Wait_time_int As Integer, ByRef Loops_int As Integer, ByRef String0_str As String, Optional ByVal show_msg_box_str As String = "NO", Optional ByRef Fail_message_str As String = "Fail", Optional ByRef Success_message_str As String = "OK") As Boolean

        Dim Rec_string_loops As Integer

loop_anfang:

        ' Invoke runs the refresh on the UI thread and waits for it, so Empfang_string is current
        ' before the search.
        Me.Invoke(New VoidHandler(AddressOf refresh_box_receive))

        ' The loop variable is unused; each pass tests the whole text, and an empty Empfang_string
        ' gives no match this round.
        For Each Function_Zaehler1_str As String In Empfang_string

            If Empfang_string.Contains(String0_str) Then
                Function_wait_for_one_string = True

                ' Option Compare Binary makes this case-sensitive, so only exactly "YES" shows a
                ' box.
                If show_msg_box_str = "YES" Then
                    MsgBox(Success_message_str)
                End If


                Return True
            End If


        Next

        WaitOnGUI_mS(Wait_time_int)

        Rec_string_loops = Rec_string_loops + 1

        ' At least one check and one wait happen even when Loops_int is zero; 100 ms with 50 loops
        ' gives about 5 s before failing.
        If Rec_string_loops >= Loops_int Then

            If show_msg_box_str = "YES" Then
                MsgBox(Fail_message_str)
            End If


            GoTo end_of_function


        End If
        GoTo loop_anfang

end_of_function:
        ' Only failure clears this shared flag; success leaves it as it was.
        Return_Value_wait_for_ok_boo_gl = False
        Return False

    End Function

End Class
