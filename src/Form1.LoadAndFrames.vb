' Sets up the main form and handles its serial traffic. Form1_Load restores saved settings into
' the controls, lists the serial ports and builds SerialPort1 through Set_port_serial_values. It
' also disables controls and tab pages that later steps turn back on. Sendstring_data writes
' 8-byte command frames, and Function_Wait_for_few_diffrent_strings polls the receive text for
' expected replies. Other methods scan the received integer buffers for '#' and '@' markers, check
' 70-byte frames for framing, device number and byte-sum checksum, and append the raw buffer to a
' text file. All of these share form-level fields, and the baud rate and port name must be set
' before Set_port_serial_values runs.
Imports System.IO
Imports System.Threading.Thread

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Polls the receive text until all three strings appear or the loop count runs out. With
    ''' Wait_time_int = 100 and Loops_int = 5 it checks 6 times (pass_no 0 to 5) and waits about 600 ms
    ''' in all. Returns False on timeout.
    ''' </summary>
    Public Function Function_Wait_for_few_diffrent_strings(ByRef Wait_time_int As Integer, _
                                                 ByRef Loops_int As Integer, _
                                                 ByRef String0_str As String, _
                                                 ByRef String1_str As String, _
                                                 ByRef String2_str As String, _
                                                 Optional ByVal show_msg_box_str As String = "NO", _
                                                 Optional ByRef Fail_message_str As String = "Fail", _
                                                 Optional ByRef Success_message_str As String = "OK") As Boolean

        ' pass_no starts at 0 by VB default and counts the checks already made. The loop ends once
        ' it reaches Loops_int.
        Dim pass_no As Integer
        Dim Help_string0 As String
        Dim Help_string1 As String
        Dim Help_string2 As String

        WaitOnGUI_mS(Wait_time_int)

        ' This shared flag is cleared here. The method's own result goes back only through its
        ' return value.
        Return_Value_wait_for_ok_boo_gl = False

        Do

            ' refresh_box_receive is run on the form's thread through Invoke before each check.
            ' The three checks below then read Empfang_string as it stands after that call.
            Me.Invoke(New VoidHandler(AddressOf refresh_box_receive))

            ' The mask is cleared at the start of every pass, so all three strings must be found
            ' in the same pass. The test against 7 below expects the three calls to set the three
            ' lowest bits.
            Message_check_byte_in_bit_gl = 0
            ' The loop walks the characters of Empfang_string, but the Contains test looks at the
            ' whole string. So the first pass either sets the bit and exits, or repeats the same
            ' test. When Empfang_string is empty the body never runs, and the bit stays clear.
            For Each Help_string0 In Empfang_string
                If Empfang_string.Contains(String0_str) Then
                    Message_check_byte_in_bit_gl = Bit_Setze_Bit_Byte(Message_check_byte_in_bit_gl, 1)
                    Exit For
                Else
                End If
            Next

            For Each Help_string1 In Empfang_string
                If Empfang_string.Contains(String1_str) Then
                    Message_check_byte_in_bit_gl = Bit_Setze_Bit_Byte(Message_check_byte_in_bit_gl, 2)
                    Exit For
                Else
                End If
            Next

            For Each Help_string2 In Empfang_string
                If Empfang_string.Contains(String2_str) Then
                    Message_check_byte_in_bit_gl = Bit_Setze_Bit_Byte(Message_check_byte_in_bit_gl, 3)
                    Exit For
                Else
                End If
            Next


            ' The result is written on every pass, so the value from the final pass is what gets
            ' returned.
            If Message_check_byte_in_bit_gl = 7 Then
                Function_Wait_for_few_diffrent_strings = True

            Else
                Function_Wait_for_few_diffrent_strings = False
            End If


            ' Success is tested before the timeout, so a match found on the last allowed pass
            ' still counts as success.
            If Message_check_byte_in_bit_gl = 7 Then
                ' The box appears only when show_msg_box_str is exactly "YES", since the
                ' comparison is case-sensitive.
                If show_msg_box_str = "YES" Then MsgBox(Success_message_str + " :)")

                Exit Do

            ElseIf pass_no >= Loops_int Then
                If show_msg_box_str = "YES" Then MsgBox(Fail_message_str + " :(")

                Exit Do
            Else

            End If

            ' The counter goes up before the wait, so the next pass sees the new count when it
            ' tests against Loops_int.
            pass_no = pass_no + 1
            WaitOnGUI_mS(Wait_time_int)
        Loop


    End Function


    Private Property TxBox_CH1_Weight_de31 As Object


    ''' <summary>
    ''' WithEvents makes any Handles clauses follow whichever SerialPort object is currently
    ''' assigned. Form1_Load and Set_port_serial_values each assign a new one.
    ''' </summary>
    Private WithEvents SerialPort1 As System.IO.Ports.SerialPort ' serial 1



    Public Sub Check_aviable_ports()
        Dim Ports As String() 'string array

        ' Get a list of serial port names.
        Ports = System.IO.Ports.SerialPort.GetPortNames()

        ' The list is cleared first, so repeated calls do not duplicate entries. With no ports
        ' found, it stays empty.
        ComboBox_Ports_aviable.Items.Clear()
        ' Evaluate Ports string array
        If Ports.Length > 0 Then
            Dim i As Integer
            For i = 0 To Ports.Length - 1
                ' COM names with one digit get a space ("COM 2") so the plain string sort puts them
                ' ahead of "COM10". Other names, such as /dev/ttyUSB0 under Mono, stay as they are.
                If Ports(i).StartsWith("COM") AndAlso CInt(Ports(i).Substring(3)) < 10 Then
                    Ports(i) = "COM " & Ports(i).Substring(3)
                End If
            Next

            ' Example: GetPortNames gives COM10 and COM2. The loop turns these into "COM10" and
            ' "COM 2", the sort puts "COM 2" first, and the next loop restores "COM2", so the list
            ' reads COM2, COM10.
            Array.Sort(Ports)

            Dim j As Integer
            For j = 0 To Ports.Length - 1
                ' Trim removes the space added above, so the combo box and the port constructor
                ' get the normal name back.
                If Ports(j).StartsWith("COM") Then Ports(j) = "COM" & Ports(j).Substring(3).Trim
            Next
        End If

        ' Display serial ports
        Dim Port As String
        For Each Port In Ports
            ComboBox_Ports_aviable.Items.Add(Port)
        Next


    End Sub


    Private Sub Form1_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Write_log_box_and_file("Load Programm" + vbNewLine)


        tx_bx_current_prog_status.BackColor = Color.LightYellow

        PictureBox1_logo.Image = My.Resources.PELNEVEL_Logo_2015_70x30
        Programm_status_string = "LOAD"

        ' Set here and paired with Form1_Load_finish_totaly near the end. Other code can read the
        ' two flags to tell whether loading has started or finished.
        Form1_Load_beginn_happen = True

        ' With this set, touching a control from a thread other than the form's raises an
        ' exception while debugging. This is why the wait routine above reaches the receive box
        ' through Invoke.
        Control.CheckForIllegalCrossThreadCalls = True

        strProgVerz = System.Environment.CurrentDirectory
        strMyDokumentsVerz = My.Computer.FileSystem.SpecialDirectories.MyDocuments

        ' SelectedIndex must be set before SelectedItem is read, and the baud value must be known
        ' before Set_port_serial_values runs below.
        ComboBox_Baudrate.SelectedIndex = My.Settings.Baudrate_Index  'settings 1 = 9600
        Baudrate_rate_from_combo_box = ComboBox_Baudrate.SelectedItem

        Check_aviable_ports()   ' Look up all aviable ports for com box

        Try

            Port_no_from_aviable_list = My.Settings.ComPortNo  'com port from settings. Old: name, new: no.

            ' With no saved port, the first name from GetPortNames is used. If no port exists,
            ' portnames(0) throws, and the Catch only shows a message, leaving
            ' Port_no_from_aviable_list unchanged.
            If My.Settings.ComPortNo = "" Then

                Dim portnames As String() = System.IO.Ports.SerialPort.GetPortNames()

                Port_no_from_aviable_list = portnames(0)

                MsgBox("Please select right Comport after program start!" + vbNewLine + "temporarily we use any Port")

            Else
            End If

        Catch ex As Exception
            MsgBox("my.settings problem")
        End Try


        Try

            ' An empty or invalid port name throws here. The Catch then records the failure in
            ' Flag_Port_serial1_is_create instead of stopping the load.
            SerialPort1 = New System.IO.Ports.SerialPort(Port_no_from_aviable_list)
            Flag_Port_serial1_is_create = True

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Create Port Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Flag_Port_serial1_is_create = False
        End Try

        ' Needs Port_no_from_aviable_list and Baudrate_rate_from_combo_box already set. The port
        ' object made above is replaced here.
        Call Set_port_serial_values() ' init serial port after load

        ' SelectedText puts the port name into the combo box's edit text without changing the
        ' selected list entry.
        ComboBox_Ports_aviable.SelectedText = Port_no_from_aviable_list
        ComboBox_Ports_aviable.Update()

        Ch_bx_header_debug.Checked = True

        ' Moving focus to a spare text box with an empty selection keeps any real input control
        ' from starting out focused.
        Focus_to_dymmy_bx()

        Pct_bx_Logger_data.Image = Nothing

        ' These radio buttons start disabled, like the buttons below, until later steps in the
        ' program turn them on.
        Radio_6_0.Enabled = False
        Radio_6_1.Enabled = False
        Radio_6_2.Enabled = False
        Radio_6_3.Enabled = False
        Radio_6_4.Enabled = False
        Radio_6_5.Enabled = False
        Radio_6_6.Enabled = False
        Radio_6_7.Enabled = False
        Radio_8_0.Enabled = False
        Radio_8_1.Enabled = False

        Timer6.Enabled = True

        bt_Demo_file_to_xls.Enabled = False

        'disable ch bx before excel csv readed
        Call dont_enable_all_ch_box_sensor_on_off()

        Bt_config_logger.Enabled = False

        ' The saved Excel choices are restored but kept disabled on the next lines, so the user
        ' cannot change them yet.
        ch_bx_create_excel_file.Checked = My.Settings.create_excel_file
        ch_bx_create_excel_chart.Checked = My.Settings.create_excel_chart


        ch_bx_create_excel_file.Enabled = False
        ch_bx_create_excel_chart.Enabled = False

        bt_download.Enabled = False

        Button_apply_start_time.Enabled = False

        Start_log_bt.Enabled = False

        Applay_config.Enabled = False

        What_is_to_modify_label.Text = What_is_to_modify_u16
        Hide_some_tabs()

        ' parameter form settings

        If My.Settings.PortIndex < ComboBox_Ports_aviable.Items.Count Then ComboBox_Ports_aviable.SelectedIndex = My.Settings.PortIndex

        Label_comPort_no.Text = "Port: " + Port_no_from_aviable_list
        Label_Baudrate.Text = "Baud: " + My.Settings.Baudrate_text_str


        ' NumericUpDown.Value throws if a stored setting lies outside the control's Minimum to
        ' Maximum range. Each saved timing value must therefore fit its control, or the load stops
        ' here.
        Up_down_232_init_delay.Value = My.Settings.Timing_232_init_delay
        up_down_Timing_after_Watchdog.Value = My.Settings.Timing_after_watchdog_reset
        Time_between_com_and_data.Value = My.Settings.Timing_com_data
        CheckBox_watchdog_wait.Checked = My.Settings.watchdog_wait_method
        Up_down_232Buff_size.Value = My.Settings.Up_down_232Buff_size
        up_dwn_Max_downloadtime.Value = My.Settings.Max_dwn_time_sec
        Up_dwn_download_timer_loop.Value = My.Settings.Dwn_loop_time_msec


        Up_down_232_delay_c.Value = My.Settings.Up_down_232_delay_c

        Up_down_232_delay_b.Value = My.Settings.Up_down_232_delay_b
        up_down_sw_timer.Value = My.Settings.up_down_sw_timer

        ' The label mirrors the maximum download time just loaded, which is a number of seconds
        ' according to the setting name.
        Dwn_Timeout_label.Text = up_dwn_Max_downloadtime.Value

        label_delta_time.Text = ""
        Download_ok_label.Text = ""
        Excel_start_happen_label.Text = ""
        Label_may_switchover.Text = ""
        Read_Attempt_Label.Text = ""
        Atempt_vor_text.Text = ""


        Wr_time_bt.Enabled = False


        ' Called directly before Actual_timestamp_string_gl is written into the log header below.
        Get_Timestamp()
        Write_log_box_and_file(Actual_timestamp_string_gl + vbNewLine + _
                               "dd/mm/yyyy  hh/mm /ss " + vbNewLine + _
                               "Program Log:" + vbNewLine + vbNewLine)


        ' The allowed window for a programmed log start
        log_start_min_minutes_in_the_future_int_gl = 5
        log_start_max_Days_in_the_future_int_gl = 30

        'DateTime-Picker start populate

        DateTimePicker_start_time.Format = DateTimePickerFormat.Custom
        ' HH is the 24-hour hour while tt adds the AM/PM designator, so 14:30 shows as "14:30 PM".
        ' The wide run of spaces separates date from time.
        DateTimePicker_start_time.CustomFormat = "dd / M / yyyy           HH:mm  tt"
        ' ShowUpDown swaps the drop-down calendar for spin buttons, so each date and time part is
        ' stepped on its own.
        DateTimePicker_start_time.ShowUpDown = True
        DateTimePicker_start_time.Enabled = False

        'DateTime-Picker end populate

        DateTimePicker_end_time.Format = DateTimePickerFormat.Custom
        DateTimePicker_end_time.CustomFormat = "dd / M / yyyy           HH:mm  tt"
        DateTimePicker_end_time.ShowUpDown = True

        Call Start_at_x_Time_Elements_disabled()

        'DateTime-Picker Ready
        Form1_Load_finish_totaly = True
        ' The status string moves from "LOAD" to "AFTER LOAD" only after every step above has run.
        Programm_status_string = "AFTER LOAD"
        Call status_tx_bx_standby()

    End Sub


    ''' <summary>
    ''' Disables the six sensor enable boxes together, so none can be switched before the sensor
    ''' data is read.
    ''' </summary>
    Public Sub dont_enable_all_ch_box_sensor_on_off()

        CH_bx_enable_activity.Enabled = False
        CH_bx_enable_humidity.Enabled = False
        CH_bx_enable_temperature.Enabled = False
        CH_bx_enable_light.Enabled = False
        CH_bx_enable_Weight_2CH.Enabled = False
        CH_bx_enable_external_volt.Enabled = False

    End Sub

    ''' <summary>
    ''' Clears entries 0 to 222, which is 223 in all. Both arrays need an upper bound of at least
    ''' 222.
    ''' </summary>
    Public Sub Errase_ziehl_arrays()

        Dim index_no As Integer

        For index_no = 0 To 222
            Zielarray_str(index_no) = Nothing
            Zielarray_int_glo(index_no) = 0
        Next

    End Sub



    Public Sub Focus_to_dymmy_bx()

        TextBox10.Focus()
        ' Select(0, 0) places the caret at the start with nothing highlighted.
        TextBox10.Select(0, 0)

    End Sub

    Public Sub Set_port_serial_values()


        ' Sleep blocks the calling thread for 100 ms. When called from Form1_Load, this is the UI
        ' thread.
        Call Sleep(100)

        Try

            ' A new SerialPort is created on each call and is not open, so the settings below are
            ' applied every time. This method does not open the port.
            SerialPort1 = New System.IO.Ports.SerialPort(Port_no_from_aviable_list)
            With SerialPort1
                If Not .IsOpen Then 'if comport closed, set as follows
                    Try

                        .PortName = Port_no_from_aviable_list
                        .BaudRate = Baudrate_rate_from_combo_box
                        .DataBits = 8
                        .Parity = IO.Ports.Parity.None
                        .StopBits = IO.Ports.StopBits.One
                        .WriteTimeout = 1000
                        .ReadTimeout = 1000
                        ' Code page 1252 gives each of the 256 byte values one character, which
                        ' Sendstring_data relies on when writing bytes as a string.
                        .Encoding = System.Text.Encoding.GetEncoding(1252)
                        SerialPort1.DtrEnable = True

                        ' False here only means every property above was accepted. If any
                        ' assignment throws, the Catch sets it True.
                        Flag_Port_is_close = False

                    Catch ex As Exception
                        Flag_Port_is_close = True
                        MessageBox.Show(ex.Message, "Open Port Fail", MessageBoxButtons.OK, MessageBoxIcon.Error)
                    End Try

                End If

            End With

        Catch ex As Exception
            MessageBox.Show(ex.Message, "Set Port1 Fail:", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub


    Public Sub set_reading_delay_time()

        ' Only exactly 8, 20 or 40 devices get their own delay. Any other count, for example 10,
        ' falls to Case Else and gets 4000.
        Select Case Number_of_devices

            Case 8
                delay_time = 700

            Case 20
                delay_time = 1300

            Case 40
                delay_time = 2500

            Case Else
                delay_time = 4000

        End Select


    End Sub
    Public Sub Read_time_grid()


    End Sub


    Public Sub Extract_serial_number()

        Dim next_byte_no As Long
        Dim Rec_zahler, byte_no As Long

        Dim Take_Syb As String


        For Rec_zahler = 1 To 50
            ' Entries 1 to 50 of Adress_beginn are reset to -1 before the scan.
            Adress_beginn(Rec_zahler) = -1
        Next Rec_zahler

        ' The scan length comes from Maximum_data_length_int, and RAS232_reading_lengh is a shared
        ' field. Write_rec_RS232_buffer_in_file later reads the same field as its loop bound.
        RAS232_reading_lengh = Maximum_data_length_int

        For byte_no = 1 To RAS232_reading_lengh

            ' Zero entries are skipped, so only filled positions are turned into characters and
            ' compared with the marker.
            If Rec_data_time_grid_integer(byte_no) <> 0 Then

                ' The shared marker field is set to "#" here. Extract_timestamp_date_time sets it
                ' to "@", so it holds whichever scan ran last.
                Char_type_message_start_str_gl = "#"
                Take_Syb = Convert.ToChar(Convert.ToInt16(Rec_data_time_grid_integer(byte_no)))

                If Take_Syb = Char_type_message_start_str_gl Then

                    ' The serial bytes sit at every second entry after the marker. With '#' at 10,
                    ' next_byte_no is 11, and bytes come from 13, 15, 17, 19, 21, 23 and 25. CByte
                    ' throws for values outside 0 to 255.
                    next_byte_no = byte_no + 1

                    ' Each '#' found overwrites these seven bytes, so the last marker in the
                    ' buffer decides the result.
                    Serialnumber_bytes_gl(0) = CByte(Rec_data_time_grid_integer(next_byte_no + 2))
                    Serialnumber_bytes_gl(1) = CByte(Rec_data_time_grid_integer(next_byte_no + 4))
                    Serialnumber_bytes_gl(2) = CByte(Rec_data_time_grid_integer(next_byte_no + 6))
                    Serialnumber_bytes_gl(3) = CByte(Rec_data_time_grid_integer(next_byte_no + 8))
                    Serialnumber_bytes_gl(4) = CByte(Rec_data_time_grid_integer(next_byte_no + 10))
                    Serialnumber_bytes_gl(5) = CByte(Rec_data_time_grid_integer(next_byte_no + 12))
                    Serialnumber_bytes_gl(6) = CByte(Rec_data_time_grid_integer(next_byte_no + 14))

                End If

            End If

        Next

    End Sub

    Public Sub Extract_timestamp_date_time()

        'gets logger time ans show in the boxed (lable 118 119 120)
        'mcu time is the sek+ inv, this must be calculated in date and time

        Dim Rec_zahler, byte_no As Long

        Dim Take_Syb As String

        Dim mcu_timestamp_label_byte(3) As Byte

        For Rec_zahler = 1 To 50
            Adress_beginn(Rec_zahler) = -1
        Next Rec_zahler

        RAS232_reading_lengh = Maximum_data_length_int


        For byte_no = 1 To RAS232_reading_lengh

            If Rec_data_time_grid_integer(byte_no) <> 0 Then

                Char_type_message_start_str_gl = "@"

                Take_Syb = Convert.ToChar(Convert.ToInt16(Rec_data_time_grid_integer(byte_no)))

                If Take_Syb = Char_type_message_start_str_gl Then

                    ' The four timestamp bytes are taken from every second entry after '@'. With
                    ' '@' at 10, they come from 11, 13, 15 and 17.
                    mcu_timestamp_label_byte(0) = CByte(Rec_data_time_grid_integer(byte_no + 1))
                    mcu_timestamp_label_byte(1) = CByte(Rec_data_time_grid_integer(byte_no + 3))
                    mcu_timestamp_label_byte(2) = CByte(Rec_data_time_grid_integer(byte_no + 5))
                    mcu_timestamp_label_byte(3) = CByte(Rec_data_time_grid_integer(byte_no + 7))

                    ' This is big-endian: bytes 0, 1, 0, 2 give 65536 + 2 = 65538. The Double
                    ' constants keep 255 * 16777216 from overflowing Integer before CLng. As with
                    ' the serial number, the last '@' wins.
                    Logger_timestamp_long = CLng(mcu_timestamp_label_byte(0) * 16777216.0 + mcu_timestamp_label_byte(1) * 65536.0 + mcu_timestamp_label_byte(2) * 256.0 + mcu_timestamp_label_byte(3))

                End If

            End If

        Next

    End Sub

    Public Sub Sendstring_data()

        ' Each Chr call is guarded by a 0 to 255 range test. When a test fails, the matching
        ' Zahl_als_ascii_type_val_ field keeps its earlier value, and that character goes out
        ' again in this frame.
        If sendbyte_1_long >= 0 And sendbyte_1_long < 256 Then
            Zahl_als_ascii_type_val_1 = Chr(Firstsendbyte_1)
        End If

        If Command_byte_sendbyte_2 >= 0 And Command_byte_sendbyte_2 < 256 Then
            Zahl_als_ascii_type_val_2 = Chr(Command_byte_sendbyte_2)
        End If
        If sendbyte_3_long >= 0 And sendbyte_3_long < 256 Then
            Zahl_als_ascii_type_val_3 = Chr(sendbyte_3_long)
        End If
        If sendbyte_4_long >= 0 And sendbyte_4_long < 256 Then
            Zahl_als_ascii_type_val_4 = Chr(sendbyte_4_long)
        End If
        If sendbyte_5_long >= 0 And sendbyte_5_long < 256 Then
            Zahl_als_ascii_type_val_5 = Chr(sendbyte_5_long)
        End If

        If sendbyte_6_long >= 0 And sendbyte_6_long < 256 Then
            Zahl_als_ascii_type_val_6 = Chr(sendbyte_6_long)
        End If

        If crc_lsb_sendbyte_7 >= 0 And crc_lsb_sendbyte_7 < 256 Then
            Zahl_als_ascii_type_val_7 = Chr(crc_lsb_sendbyte_7)
        End If


        If crc_msb_sendbyte_8 >= 0 And crc_msb_sendbyte_8 < 256 Then
            Zahl_als_ascii_type_val_8 = Chr(crc_msb_sendbyte_8)
        End If

        ' Frame order is bytes 1 to 6, then CRC LSB, then CRC MSB. Write(String) encodes through
        ' SerialPort1.Encoding; Set_port_serial_values sets code page 1252, so Chr(0..255) goes
        ' out as the bytes 0 to 255.
        acht_bytes_as_string = Zahl_als_ascii_type_val_1 + _
                          Zahl_als_ascii_type_val_2 + _
                          Zahl_als_ascii_type_val_3 + _
                          Zahl_als_ascii_type_val_4 + _
                          Zahl_als_ascii_type_val_5 + _
                          Zahl_als_ascii_type_val_6 + _
                          Zahl_als_ascii_type_val_7 + _
                          Zahl_als_ascii_type_val_8

        ' SerialPort.Write throws when the port is not open, and nothing here catches it, so the
        ' exception reaches the caller.
        SerialPort1.Write(acht_bytes_as_string)

    End Sub

    Public Sub Check_checksumm()

        'this routine gets first if the logger send enogh byts (70).
        'the byts of the checksumm and counts them and compare this with
        'the sended checksumm bytes.


        Dim error_code, checksumm, crc_checksumm As Int64
        Dim crc_byte_counter As Int64
        Dim byte_no As Int64

        Flag_Checksumm_not_ok = False

        checksumm = 0

        ' The sum covers bytes 1 to 65 of Rec_data: the start marker, the device number and the
        ' payload. The stored checksum follows in bytes 66 to 69.
        For crc_byte_counter = 1 To 65
            checksumm = checksumm + Rec_data(crc_byte_counter)
        Next crc_byte_counter

        Crc_summe_bx.Text = checksumm
        Crc_bytes_bx.Text = "LSB-MSB: " & Rec_data(66) & " / " & Rec_data(67) & " / " & Rec_data(68) & " / " & Rec_data(69)

        error_code = 0

        ' A valid frame starts with 123 and ends with 125, which are the ASCII codes for '{' and
        ' '}'.
        If Rec_data(1) <> 123 Or Rec_data(70) <> 125 Then
            Flag_Checksumm_not_ok = True
            error_code = 1
        Else
        End If


        ' Byte 2 must be a device number from 1 to N_Devices. Zero or anything above the count is
        ' rejected.
        If Rec_data(2) < 1 Or Rec_data(2) > N_Devices Then
            Flag_Checksumm_not_ok = True
            error_code = 4
        Else
        End If

        ' The stored sum is little-endian. A byte sum of 1000 arrives as 232, 3, 0, 0, giving 232
        ' + 3 * 256 = 1000.
        crc_checksumm = Rec_data(66) + Rec_data(67) * 256.0 + Rec_data(68) * 65536.0 + Rec_data(69) * 16777216.0

        Crc_bytes_to_summe_bx.Text = crc_checksumm

        ' Only a sum mismatch raises Counter_Checksumm_not_ok. Frames failing only the marker,
        ' device or -1 test still raise Counter_Checksumm_ok.
        If crc_checksumm <> checksumm Then
            Flag_Checksumm_not_ok = True
            error_code = 2
            Counter_Checksumm_not_ok = Counter_Checksumm_not_ok + 1
        Else
            ' When the sums match, the flag still reflects any earlier marker or device error.
            Flag_Checksumm_not_ok = error_code <> 0
            Counter_Checksumm_ok = Counter_Checksumm_ok + 1
        End If

        'check -1


        For byte_no = 1 To 70
            ' Any entry equal to -1 in the 70 bytes sets code 8, overriding earlier codes. Because
            ' the checks run in the order 1, 4, 2, 8, the box shows only the last failing one.
            If Rec_data(byte_no) = -1 Then
                error_code = 8

                Flag_Checksumm_not_ok = True
            End If
        Next

        Select Case error_code


            Case 0
                CRC_ERROR_TYP_bx.Text = "No Error"

            Case 1
                CRC_ERROR_TYP_bx.Text = "{ or } missing on1 or 70"

            Case 2
                CRC_ERROR_TYP_bx.Text = "Rec CRC <> Bytesumme"

            Case 4
                CRC_ERROR_TYP_bx.Text = "Device No out of Range"


            Case 8
                CRC_ERROR_TYP_bx.Text = "found -1"

        End Select

        If error_code <> 0 Then

            ' The box is refreshed for every kind of error, but it shows the sum-mismatch counter
            ' only.
            Counter_crc_errors_bx.Text = Counter_Checksumm_not_ok

        End If

    End Sub

    Private Sub Reset_update_counts_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Reset_update_counts.Click

        All_rec_Data_bx_update_counter = 0
        Re_data_update_counts_bx.Text = ""
        ' Update repaints the cleared box at once instead of waiting for the next paint cycle.
        Re_data_update_counts_bx.Update()

    End Sub

    Public Sub Stop_log()


    End Sub

    Public Sub Hide_some_tabs()
        'hide some tabs on start
        TAB_Main.TabPages.Remove(Tab_seriell)
        TAB_Main.TabPages.Remove(Debug)
        Tab_page_left.TabPages.Remove(TabPage_config)
        TabControl_Logger_time_start.TabPages.Remove(TabPage_time_start)
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Button2 clears through Erase_struckture_and_Display.
        Erase_struckture_and_Display()
    End Sub

    Public Sub Clear_Devices_boxen_all_rec_bytes()


    End Sub
    Public Sub Clear_Devices_boxen_debug()


    End Sub

    Private Sub Timer2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer2.Tick


    End Sub

    Public Sub Write_rec_RS232_buffer_in_file()

        Dim counter_counts_70_byte_value As Long
        Dim All_data_file_path As String
        Dim bufferdatei_all_data As FileInfo
        Dim counter As Long
        Dim Buffer_writer_all_data As StreamWriter = Nothing
        Dim Frame_length_long As Long

        Try

            ' The file name joins "All Data " with Timestamp_Folder_in_use, and the file sits in
            ' the current session folder, so each session appends to its own file.
            str_Filename_in_use_all_data = "All Data " + Timestamp_Folder_in_use + ".txt"
            Str_Folder_curr_in_use = act_session_folder_name_and_path
            File_path_and_name_all_data = str_Filename_in_use_all_data

            ' Opening with OpenOrCreate and closing at once makes sure the file exists before
            ' FileInfo.AppendText writes to its end.
            FileStream1_all_data = File.Open(Str_Folder_curr_in_use + "\" + File_path_and_name_all_data, FileMode.OpenOrCreate)
            FileStream1_all_data.Close()

            All_data_file_path = Str_Folder_curr_in_use & "\" & File_path_and_name_all_data
            bufferdatei_all_data = New FileInfo(All_data_file_path)

            Buffer_writer_all_data = bufferdatei_all_data.AppendText

            ' Each block starts with a header line giving the seconds since log start and the tick
            ' count, so the dumps can be matched to time.
            Buffer_writer_all_data.Write("Sec: " & all_secunde_after_log_start & _
                                         "; Tick: " & Gesamtinervalle_events)

            Buffer_writer_all_data.Write(Environment.NewLine)

            ' The line breaks every 70 values, the frame size that Check_checksumm tests. For 150
            ' bytes the lines hold 70, 70 and 10 values.
            Frame_length_long = 70

            ' The bound is the shared RAS232_reading_lengh, so the dump length follows whatever
            ' the last scan set it to.
            For counter = 1 To RAS232_reading_lengh

                Buffer_writer_all_data.Write(RS232_reading_array_glob_b(counter) & " ")
                counter_counts_70_byte_value = counter_counts_70_byte_value + 1
                If counter_counts_70_byte_value = Frame_length_long Then

                    Buffer_writer_all_data.Write(Environment.NewLine)

                    counter_counts_70_byte_value = 0

                Else
                End If

            Next

            ' This closes the last partial line. When the length is an exact multiple of 70, it
            ' adds an empty line instead.
            Buffer_writer_all_data.Write(Environment.NewLine)

            Buffer_writer_all_data.Close()

        Catch ex As Exception

            ' Write failures are only counted, with no message shown, and the writer is closed if
            ' it was opened.
            Counter_write_errors = Counter_write_errors + 1
            If Not Buffer_writer_all_data Is Nothing Then Buffer_writer_all_data.Close()

        End Try

    End Sub


    Public Sub read_grid_or_one_shot()

    End Sub


End Class
