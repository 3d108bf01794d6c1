Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' One downloaded reading, with the fields of a record frame, each in its unit.
    Public Structure Logger_download_data_container
        Dim Time_of_reading As DateTime
        Dim Activity_counts As Long
        Dim Temperature_deg_c As Single
        Dim Humidity_percent As Single
        Dim Light_lux As Long
        Dim External_volt_mv As Long
        Dim Weight_ch1_g As Single
        Dim Weight_ch2_g As Single
    End Structure

    ' The wait functions hand this to Me.Invoke.
    Public Delegate Sub VoidHandler()

    '-------------------------------------------------------------
    'Waits Wait_ms milliseconds while the window goes on handling its messages
    '-------------------------------------------------------------
    Public Sub WaitOnGUI_mS(ByVal Wait_ms As Integer)
        Dim Wait_end_date As Date = Now.AddMilliseconds(Wait_ms)

        Do While Now < Wait_end_date
            Application.DoEvents()
            System.Threading.Thread.Sleep(5)
        Loop
    End Sub

    '-------------------------------------------------------------
    'Brings what the logger has sent so far into Empfang_string and the RS232 Terminal box
    '-------------------------------------------------------------
    Public Sub refresh_box_receive()
        Dim Received_str As String = ""

        If Not SerialPort1 Is Nothing AndAlso SerialPort1.IsOpen Then
            If SerialPort1.BytesToRead > 0 Then
                Received_str = SerialPort1.ReadExisting()
                RS232_terminal_bx.AppendText(Received_str)
            End If
        End If

        Empfang_string = Empfang_string + Received_str
    End Sub

    ' Sets bit n, counting from 1: bits 1, 2 and 3 together give 7.
    Public Function Bit_Setze_Bit_Byte(ByVal Value_byte As Byte, ByVal Bit_no As Integer) As Byte
        Return CByte(Value_byte Or (1 << (Bit_no - 1)))
    End Function

    '-------------------------------------------------------------
    'Program log: the box beside its Clear button, and the log file in the program folder
    '-------------------------------------------------------------
    Public Sub Write_log_box_and_file(ByVal Log_text_str As String)

        RichTextBox_data_files_log.AppendText(Log_text_str)

        Log_path_string = System.AppDomain.CurrentDomain.BaseDirectory + "alrinix log.txt"
        Try
            My.Computer.FileSystem.WriteAllText(Log_path_string, Log_text_str, True)
        Catch ex As Exception
            Counter_write_errors = Counter_write_errors + 1
        End Try

    End Sub

    ' PC date and time, in the order of the log header: day/month/year hour/minute/second
    Public Sub Get_Timestamp()
        Actual_timestamp_string_gl = Now.ToString("dd\/MM\/yyyy  HH\/mm \/ss")
    End Sub

    Public Sub Start_at_x_Time_Elements_disabled()
        Call Start_at_x_Time_Elements_enabled(False)
    End Sub

    ' Says in the status box and in the log what happened, for example why a job sent nothing
    Public Sub Status_and_log(ByVal Message_str As String)
        tx_bx_current_prog_status.Text = Message_str
        Write_log_box_and_file(Message_str + vbNewLine)
    End Sub

    Public Sub status_tx_bx_standby()
        tx_bx_current_prog_status.Text = "STANDBY"
        tx_bx_current_prog_status.BackColor = Color.LightGreen
    End Sub

    '-------------------------------------------------------------
    'Empties the downloaded readings and the DETAIL RECORD DATA display
    '-------------------------------------------------------------
    Public Sub Erase_struckture_and_Display()

        Logger_data_struct = Nothing

        Tx_bx_Log_data_start.Text = ""
        Tx_bx_Log_data_end.Text = ""
        Tx_bx_Log_data_duration.Text = ""
        Tx_bx_last_Log_intervall.Text = ""
        Tx_bx_last_log_granularity.Text = ""
        Tx_bx_downloadtime.Text = ""
        N_download_label.Text = ""

        Pct_bx_Logger_data.Image = Nothing
        Data_read_n_times_pic_bx.Image = Nothing
        Act_pc_bx_log_data.Image = Nothing
        Temp_pc_bx_log_data.Image = Nothing
        Hum_pc_bx_log_data.Image = Nothing
        Light_pc_bx_log_data.Image = Nothing
        External_pc_bx_log_data.Image = Nothing
        two_CH_pc_bx_log_data.Image = Nothing

    End Sub

End Class
