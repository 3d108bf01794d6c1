Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' Clock values count seconds since this time, PC local time.
    ReadOnly Logger_clock_origin_date As Date = #1/1/2000#

    '-------------------------------------------------------------
    'Open Comport / Close Comport (S Info tab)
    '-------------------------------------------------------------
    Private Sub Open_port_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Open_port_bt.Click
        Call Open_port_serial()
    End Sub

    Private Sub Close_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Close_bt.Click
        ' Flag_Port_is_close is set even when the port was already closed, so the flag and the
        ' label follow this click.
        If SerialPort1.IsOpen Then SerialPort1.Close()
        Flag_Port_is_close = True
        Call Show_port_state()
    End Sub

    ' Opens the port chosen on the OPTIONS tab at the chosen baud rate, and keeps the choice.
    Public Function Open_port_serial() As Boolean

        ' Any open port is closed first, so the new port name and baud rate take effect on the
        ' next Open.
        If Not SerialPort1 Is Nothing AndAlso SerialPort1.IsOpen Then SerialPort1.Close()

        ' With no port selected the previous Port_no_from_aviable_list is kept and opened again.
        If ComboBox_Ports_aviable.SelectedIndex >= 0 Then
            Port_no_from_aviable_list = ComboBox_Ports_aviable.SelectedItem
        End If
        Baudrate_rate_from_combo_box = ComboBox_Baudrate.SelectedItem

        ' The choice is saved before the open is tried, so a port that fails to open is still
        ' remembered.
        My.Settings.ComPortNo = Port_no_from_aviable_list
        My.Settings.PortIndex = ComboBox_Ports_aviable.SelectedIndex

        Call Set_port_serial_values()

        ' A failed open shows the error and leaves the flag set; the result comes from
        ' SerialPort1.IsOpen, not from the flag.
        Try
            SerialPort1.Open()
            Flag_Port_is_close = False
        Catch ex As Exception
            Flag_Port_is_close = True
            MessageBox.Show(ex.Message, "Open Port Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        Call Show_port_state()
        Return SerialPort1.IsOpen

    End Function

    Public Sub Show_port_state()
        Label_comPort_no.Text = "Port: " + Port_no_from_aviable_list
        Label_Baudrate.Text = "Baud: " + Baudrate_rate_from_combo_box
        If SerialPort1.IsOpen Then
            Port_label.Text = "Open"
        Else
            Port_label.Text = "Closed"
        End If
        Write_log_box_and_file("Port " + Port_no_from_aviable_list + " (" + Baudrate_rate_from_combo_box + "): " + Port_label.Text + vbNewLine)
    End Sub

    ' Every logger job opens the port through Open_port_serial when it is closed.
    Public Function Port_ready() As Boolean
        ' An already open port is used as it is, with no change of port or baud rate.
        If SerialPort1 Is Nothing OrElse Not SerialPort1.IsOpen Then Return Open_port_serial()
        Return True
    End Function

    '-------------------------------------------------------------
    'Change Device Baudrate (OPTIONS tab): the logger first, then the program
    '-------------------------------------------------------------
    Private Sub Bt_Baud_to_115KB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Baud_to_115KB.Click
        Call Change_device_baudrate(1, "115200")
    End Sub

    Private Sub Bt_Baud_to_9K6KB_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_Baud_to_9K6KB.Click
        Call Change_device_baudrate(0, "9600")
    End Sub

    Public Sub Change_device_baudrate(ByVal Baud_code As Byte, ByVal Baudrate_str As String)

        ' The command and its OK travel at the old baud rate; the program switches only after the
        ' OK, so without an answer both sides stay at the rate they share.
        If Send_command_wait_for_ok(Cmd_set_logger_baudrate, Baud_code) Then
            ComboBox_Baudrate.SelectedItem = Baudrate_str
            My.Settings.Baudrate_Index = ComboBox_Baudrate.SelectedIndex
            My.Settings.Baudrate_text_str = Baudrate_str
            ' The combo box is set first because Open_port_serial reads the baud rate from it when
            ' it reopens.
            Call Open_port_serial()
            Write_log_box_and_file("Logger and program now at " + Baudrate_str + " baud" + vbNewLine)
        Else
            Write_log_box_and_file("No answer from the logger: the program keeps " + Baudrate_rate_from_combo_box + " baud" + vbNewLine)
        End If

    End Sub

    '-------------------------------------------------------------
    'Fills the 8-byte command frame, sum bytes included, and sends it
    '-------------------------------------------------------------
    Public Sub Send_command_frame(ByVal Command_code As Byte, Optional ByVal Parameter_1 As Long = 0, Optional ByVal Parameter_2 As Long = 0, Optional ByVal Parameter_3 As Long = 0, Optional ByVal Parameter_4 As Long = 0)

        ' Frame layout: byte 1 is always 1, byte 2 the command, bytes 3 to 6 the parameters, bytes
        ' 7 and 8 the low and high byte of their sum. Command 5 with four parameters of 255 sums
        ' to 1026, so byte 7 is 2 and byte 8 is 4.
        Firstsendbyte_1 = 1
        sendbyte_1_long = Firstsendbyte_1
        Command_byte_sendbyte_2 = Command_code
        sendbyte_3_long = Parameter_1
        sendbyte_4_long = Parameter_2
        sendbyte_5_long = Parameter_3
        sendbyte_6_long = Parameter_4

        Summe_sendbytes = sendbyte_1_long + Command_byte_sendbyte_2 + sendbyte_3_long + sendbyte_4_long + sendbyte_5_long + sendbyte_6_long
        crc_lsb_sendbyte_7 = Summe_sendbytes Mod 256
        crc_msb_sendbyte_8 = Summe_sendbytes \ 256

        ' Old received text and unread port bytes are dropped before sending, so the reply read
        ' next belongs to this command.
        Empfang_string = ""
        SerialPort1.DiscardInBuffer()
        Call Sendstring_data()

    End Sub

    ' A clock value fills all four parameters, most significant byte first.
    Public Function Send_clock_wait_for_ok(ByVal Command_code As Byte, ByVal Clock_value As Long) As Boolean
        ' Clock value 100000 is sent as 0, 1, 134, 160.
        Return Send_command_wait_for_ok(Command_code, (Clock_value >> 24) And 255, (Clock_value >> 16) And 255, (Clock_value >> 8) And 255, Clock_value And 255)
    End Function

    Public Function Clock_value_of_date(ByVal Date_value As Date) As Long
        ' Fractions are floored: 1/1/2000 00:01:30.7 gives 90. No time zone conversion is made.
        Return CLng(Math.Floor((Date_value - Logger_clock_origin_date).TotalSeconds))
    End Function

    Public Function Date_of_clock_value(ByVal Clock_value As Long) As Date
        Return Logger_clock_origin_date.AddSeconds(Clock_value)
    End Function

    ' Sends a command on an open port and waits about 2 s for the logger's OK.
    Public Function Send_command_wait_for_ok(ByVal Command_code As Byte, Optional ByVal Parameter_1 As Long = 0, Optional ByVal Parameter_2 As Long = 0, Optional ByVal Parameter_3 As Long = 0, Optional ByVal Parameter_4 As Long = 0) As Boolean
        If Not Port_ready() Then Return False
        Call Send_command_frame(Command_code, Parameter_1, Parameter_2, Parameter_3, Parameter_4)
        Return Function_wait_for_one_string(50, 40, "OK")
    End Function

    '-------------------------------------------------------------
    'Takes the next 70-byte frame from the received bytes into Rec_data and
    'Rec_data_time_grid_integer (1 to 70). False on a text answer or after about 2 s.
    '-------------------------------------------------------------
    Public Function Receive_frame_70() As Boolean

        Dim Wait_loops As Integer

        ' Waiting goes on while fewer than 70 characters have arrived, fewer than 40 passes have
        ' run and the text is empty or starts with "{". Any other first character ends the wait at
        ' once, and then a frame is taken only if 70 characters are already there.
        Do While Len(Empfang_string) < 70 And Wait_loops < 40 And (Empfang_string = "" Or Empfang_string.StartsWith("{"))
            WaitOnGUI_mS(50)
            ' Each pass refreshes the receive box through Invoke.
            Me.Invoke(New VoidHandler(AddressOf refresh_box_receive))
            Wait_loops = Wait_loops + 1
        Loop

        If Len(Empfang_string) < 70 Then Return False

        For RS232_index_int_gl = 1 To 70
            ' Each character is read as one byte value; Chars is zero-based, so frame byte n comes
            ' from character n-1.
            Rec_data(RS232_index_int_gl) = Asc(Empfang_string.Chars(RS232_index_int_gl - 1))
            Rec_data_time_grid_integer(RS232_index_int_gl) = Rec_data(RS232_index_int_gl)
        Next
        ' Characters after the 70th stay in Empfang_string for the next call.
        Empfang_string = Empfang_string.Substring(70)
        Return True

    End Function

End Class
