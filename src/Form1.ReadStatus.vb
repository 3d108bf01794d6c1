Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' From the last good status frame
    Dim Logger_granularity_s_gl As Long
    ''' <summary>
    ''' Count of readings the logger memory holds, from frame bytes 57 and 58; Show_logger_status
    ''' multiplies it by the measurement interval to show the longest possible logging time.
    ''' </summary>
    Dim Logger_memory_readings_gl As Long
    ''' <summary>
    ''' Start of logging as a clock value (seconds from Logger_clock_origin_date, read back through
    ''' Date_of_clock_value); zero in the frame is taken to mean the logger is not logging.
    ''' </summary>
    Dim Logger_log_start_clock_gl As Long

    '-------------------------------------------------------------
    'Read (R), or a click on the success picture beside it
    '-------------------------------------------------------------
    Private Sub but_read_status_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles but_read_status.Click, Pic_bx_Read_sucess.Click
        Call Read_logger_status()
    End Sub

    ''' <summary>
    ''' Returns True only when a 70-byte frame arrives and Check_checksumm leaves
    ''' Flag_Checksumm_not_ok false within three attempts; only then are the status fields filled
    ''' and the download, config, start and clock buttons enabled.
    ''' </summary>
    Public Function Read_logger_status() As Boolean

        Dim Read_attempt As Integer

        tx_bx_current_prog_status.Text = "READ LOGGER"
        tx_bx_current_prog_status.BackColor = Color.LightYellow
        Atempt_vor_text.Text = "Attempt:"

        ' The loop leaves early on a closed port or a good frame, so in the success path
        ' Read_attempt still holds the attempt that worked (1 to 3) when it is logged at the end.
        For Read_attempt = 1 To 3
            Read_Attempt_Label.Text = Read_attempt
            Read_Attempt_Label.Update()

            ' When the port cannot be opened the loop stops, and the Not SerialPort1.IsOpen test
            ' below reports the failure even if Flag_Checksumm_not_ok is still false from an
            ' earlier read.
            If Not Port_ready() Then Exit For

            Call Send_command_frame(cmd_read_config)
            If Receive_frame_70() Then
                Call Check_checksumm()
                If Not Flag_Checksumm_not_ok Then Exit For
            Else
                ' A missing frame sets the flag itself, because Check_checksumm is not called for
                ' it and the flag could still be false from a previous read.
                Flag_Checksumm_not_ok = True
                CRC_ERROR_TYP_bx.Text = "No answer"
            End If
            Write_log_box_and_file("Read attempt " & Read_attempt & " failed: " + CRC_ERROR_TYP_bx.Text + vbNewLine)
        Next

        If Flag_Checksumm_not_ok Or Not SerialPort1.IsOpen Then
            Pic_bx_Read_sucess.Image = My.Resources.Red_Cross
            tx_bx_current_prog_status.Text = "READ FAILED"
            tx_bx_current_prog_status.BackColor = Color.LightCoral
            Write_log_box_and_file("Read logger failed" + vbNewLine)
            Return False
        End If

        Maximum_data_length_int = 20
        Call Extract_serial_number()
        Call Extract_timestamp_date_time()
        Call Show_logger_status()

        Pic_bx_Read_sucess.Image = My.Resources.Haken_grün
        bt_download.Enabled = True
        Bt_config_logger.Enabled = True
        Start_log_bt.Enabled = True
        Wr_time_bt.Enabled = True

        ' Logging_is_aktiv_flag and Tx_bx_Log_data_start were just set by Show_logger_status from
        ' this frame.
        If Logging_is_aktiv_flag Then
            tx_bx_current_prog_status.Text = "LOGGING since " + Tx_bx_Log_data_start.Text
        Else
            Call status_tx_bx_standby()
        End If
        Write_log_box_and_file("Read logger " + Tx_bx_ID.Text + " OK, attempt " & Read_attempt & vbNewLine)
        Return True

    End Function

    ' Fills LOGGER (DETAILS) and the sensor configuration from the status frame in Rec_data
    Public Sub Show_logger_status()

        ' Read_logger_status calls this only after Extract_serial_number and
        ' Extract_timestamp_date_time, and this method is where the values are shown.
        Dim Logger_time_date As Date = Date_of_clock_value(Logger_timestamp_long)

        Tx_bx_ID.Text = System.Text.Encoding.ASCII.GetString(Serialnumber_bytes_gl)
        L_Time_bx.Text = Logger_time_date.ToString("dd\/MM\/yyyy HH:mm:ss")

        ' Positive when the logger is behind the PC: logger 10:00:00 and PC 10:00:05 give 5.
        Diff_PC_sek_Logger_time_int = CInt((Now - Logger_time_date).TotalSeconds)
        Tx_bx_Differenz_Time.Text = Diff_PC_sek_Logger_time_int & " s"
        If Math.Abs(Diff_PC_sek_Logger_time_int) > Max_clock_Deviation_up_dw.Value Then
            Tx_bx_Differenz_Time.BackColor = Color.LightCoral
            label_delta_time.Text = "Set Clock!"
        Else
            Tx_bx_Differenz_Time.BackColor = Color.LightGreen
            label_delta_time.Text = ""
        End If

        ' Offsets index Rec_data from 1 as Receive_frame_70 fills it; multi-byte fields are high
        ' byte first, and byte 34 is the single battery byte.
        Cfg_config_byte = Rec_data_value(28, 2)
        Measurement_Intervall = Rec_data_value(30, 2)
        Logger_granularity_s_gl = Rec_data_value(32, 2)
        Battery_Label.Text = Rec_data(34)
        Readings_counter_all = Rec_data_value(35, 2)
        Logger_log_start_clock_gl = Rec_data_value(37, 4)
        Logging_is_aktiv_flag = Logger_log_start_clock_gl <> 0
        Logger_memory_readings_gl = Rec_data_value(57, 2)

        Tx_bx_alias.Text = ""
        ' Bytes 41 to 56 give a 16-character alias. The loop uses the shared field
        ' RS232_index_int_gl, which Receive_frame_70 also uses as its counter.
        For RS232_index_int_gl = 41 To 56
            Tx_bx_alias.Text = Tx_bx_alias.Text + Chr(Rec_data(RS232_index_int_gl))
        Next
        Tx_bx_alias.Text = Tx_bx_alias.Text.TrimEnd()

        ' When logging is off, the start text box is left unchanged rather than cleared.
        If Logging_is_aktiv_flag Then Tx_bx_Log_data_start.Text = Date_of_clock_value(Logger_log_start_clock_gl).ToString("dd\/MM\/yyyy    HH:mm:ss")
        Tx_bx_current_Intervall.Text = Measurement_Intervall
        Tx_bx_current_granularity.Text = Logger_granularity_s_gl
        Readings_bx.Text = Readings_counter_all
        ' The product is shown as seconds: 8000 readings at an interval of 60 give 480000, shown
        ' as "133/20/00".
        tx_bx_max_log_duration2.Text = Seconds_as_h_min_sec(Logger_memory_readings_gl * Measurement_Intervall)

        ' Bits 0 to 7 of the config word each drive one indicator; bit 7 drives two picture boxes.
        Show_bit_picture(Pic_box_motion_led_on, 0)
        Show_bit_picture(Pic_box_battery_led_on, 1)
        Show_bit_picture(Pic_box_Aktivity_on, 2)
        Show_bit_picture(Pic_box_Ligth_on, 3)
        Show_bit_picture(Pic_box_Humidity_on, 4)
        Show_bit_picture(Pic_box_Temperature_on, 5)
        Show_bit_picture(Pic_box_External_on, 6)
        Show_bit_picture(Pic_box_2CH_on, 7)
        Show_bit_picture(Pic_box_2CH_on_b, 7)

    End Sub

    ' The value of Byte_count frame bytes from Rec_data(First_position) on, high byte first
    Public Function Rec_data_value(ByVal First_position As Integer, ByVal Byte_count As Integer) As Long
        ' Bytes 1 and 44 (0x01, 0x2C) give 1*256+44 = 300; a Byte_count of zero returns 0.
        Dim Value_long As Long
        ' Rec_data holds Singles: CLng keeps the sum in whole numbers beyond 2^24.
        For Position As Integer = First_position To First_position + Byte_count - 1
            Value_long = Value_long * 256 + CLng(Rec_data(Position))
        Next
        Return Value_long
    End Function

    ' Green tick when bit Bit_no (from 0) of the config word is set, red cross when not
    Public Sub Show_bit_picture(ByVal Picture_box As PictureBox, ByVal Bit_no As Integer)
        ' Cfg_config_byte = 33 (bits 0 and 5) ticks motion LED and temperature only.
        If (Cfg_config_byte And (1 << Bit_no)) <> 0 Then
            Picture_box.Image = My.Resources.Haken_grün_10x10
        Else
            Picture_box.Image = My.Resources.Red_Cross_10x10
        End If
    End Sub

    Public Function Seconds_as_h_min_sec(ByVal Seconds_long As Long) As String
        ' Hours are not padded and never roll into days: 3725 gives "1/02/05", 90000 gives
        ' "25/00/00".
        Return (Seconds_long \ 3600) & "/" & Format((Seconds_long \ 60) Mod 60, "00") & "/" & Format(Seconds_long Mod 60, "00")
    End Function

    '-------------------------------------------------------------
    'Set Clock: the PC time into the logger, then read again
    '-------------------------------------------------------------
    Private Sub Wr_time_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Wr_time_bt.Click
        Call Set_logger_clock(Now)
    End Sub

    '-------------------------------------------------------------
    'Set fake Time (Special tab): a clock off the PC's by more than the allowed deviation
    '-------------------------------------------------------------
    Private Sub bt_set_fake_time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_set_fake_time.Click
        ' The checkbox must be ticked first, so a click alone never sends a wrong clock.
        If Not Fake_time_set.Checked Then
            Status_and_log("Fake time not sent: tick ""Set Fake Time"" first")
            Return
        End If
        ' The clock is set 60 s beyond the allowed deviation behind the PC: with a deviation of 30
        ' it is 90 s behind, so the re-read shows about +90 s and "Set Clock!".
        Call Set_logger_clock(Now.AddSeconds(-(Max_clock_Deviation_up_dw.Value + 60)))
    End Sub

    Public Sub Set_logger_clock(ByVal New_time_date As Date)
        ' The date becomes seconds since Logger_clock_origin_date and is sent as four bytes; the
        ' status is re-read only after the logger answers OK, so the shown time difference
        ' updates.
        If Send_clock_wait_for_ok(Cmd_set_logger_clock, Clock_value_of_date(New_time_date)) Then
            Write_log_box_and_file("Logger clock set to " + New_time_date.ToString("dd\/MM\/yyyy HH:mm:ss") + vbNewLine)
            Call Read_logger_status()
        Else
            Write_log_box_and_file("Logger clock not set: no OK from the logger" + vbNewLine)
        End If
    End Sub

    '-------------------------------------------------------------
    'PC-TIME, every second
    '-------------------------------------------------------------
    Private Sub Timer6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer6.Tick
        Tx_bx_pc_time.Text = Now.ToString("dd\/MM\/yyyy HH:mm:ss")
        ' Show_start_window runs each tick only while the time-start page is present and selected.
        If TabControl_Logger_time_start.TabPages.Contains(TabPage_time_start) AndAlso TabControl_Logger_time_start.SelectedTab Is TabPage_time_start Then Call Show_start_window()
    End Sub

End Class
