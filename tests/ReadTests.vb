<Collection("Logger line")>
Public Class ReadTests

    <Fact>
    Public Sub Read_fills_the_logger_details_from_the_stand_in()
        Using Main_form = Shown_form()
            Click(Main_form.but_read_status)

            Assert.Equal("LG12345", Main_form.Tx_bx_ID.Text)
            Assert.StartsWith(Now.ToString("dd\/MM\/yyyy"), Main_form.L_Time_bx.Text)
            Assert.NotEqual("", Main_form.Tx_bx_alias.Text)
            Assert.True(Main_form.bt_download.Enabled And Main_form.Bt_config_logger.Enabled And Main_form.Start_log_bt.Enabled And Main_form.Wr_time_bt.Enabled)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub PC_TIME_shows_the_current_time()
        Using Main_form As New Form1()
            Main_form.Show()
            ' Waits 1.5 s on the form before reading the box, so the box is read after the form
            ' has been running for a while; the shown time may then lag Now by at most 2 s.
            Main_form.WaitOnGUI_mS(1500)
            Dim Shown_time As Date = Date.ParseExact(Main_form.Tx_bx_pc_time.Text, "dd\/MM\/yyyy HH:mm:ss", Nothing)
            Assert.InRange((Now - Shown_time).TotalSeconds, 0, 2)
        End Using
    End Sub

    <Fact>
    Public Sub A_status_frame_with_a_wrong_sum_fails_the_read()
        Using Fake_line As New Fake_logger_line(), Main_form = Shown_form(Fake_logger_line.Program_port)
            ' A 70-byte frame (indices 0 to 69), with 123 at the start, 125 at the end and the
            ' device number in byte 1. Here bytes 0 to 64 add to 124 (123 + 1), so the 99 in byte
            ' 65 cannot match.
            Dim Bad_frame(69) As Byte
            Bad_frame(0) = 123
            Bad_frame(1) = 1
            Bad_frame(65) = 99
            Bad_frame(69) = 125
            ' Three replies are sent, one for each attempt the test expects; the error counter
            ' must read 3. The returned task is not awaited and keeps answering in the background.
            Fake_line.Answer_commands(Bad_frame, 3)

            Click(Main_form.but_read_status)

            Assert.Equal("Rec CRC <> Bytesumme", Main_form.CRC_ERROR_TYP_bx.Text)
            Assert.Equal("3", Main_form.Counter_crc_errors_bx.Text)
            Assert.Equal("READ FAILED", Main_form.tx_bx_current_prog_status.Text)
            Assert.Contains("Read logger failed", Main_form.RichTextBox_data_files_log.Text)
            Assert.False(Main_form.bt_download.Enabled Or Main_form.Bt_config_logger.Enabled Or Main_form.Start_log_bt.Enabled Or Main_form.Wr_time_bt.Enabled)

            ' Device number 0 with a matching sum: the sum alone does not make the frame good.
            Bad_frame(1) = 0
            ' Bytes 0 to 64 now add to 123, which is the value in byte 65, so only the device
            ' number check can reject the frame.
            Bad_frame(65) = 123
            Fake_line.Answer_commands(Bad_frame, 3)
            Click(Main_form.but_read_status)

            Assert.Equal("Device No out of Range", Main_form.CRC_ERROR_TYP_bx.Text)
            Assert.Equal("READ FAILED", Main_form.tx_bx_current_prog_status.Text)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub Fake_time_shows_the_deviation_and_Set_Clock_brings_it_into_range()
        Using Main_form = Shown_form()
            ' The allowed deviation is 5, so the 64 to 67 shown after the fake time is well
            ' outside it; Split takes the leading number of the difference text.
            Main_form.Max_clock_Deviation_up_dw.Value = 5
            Main_form.Fake_time_set.Checked = True
            Click(Main_form.bt_set_fake_time)
            Assert.InRange(CInt(Main_form.Tx_bx_Differenz_Time.Text.Split(" "c)(0)), 64, 67)
            Assert.Equal("Set Clock!", Main_form.label_delta_time.Text)

            ' Writing the clock must bring the difference to within ±1 and clear the warning
            ' label.
            Click(Main_form.Wr_time_bt)
            Assert.InRange(CInt(Main_form.Tx_bx_Differenz_Time.Text.Split(" "c)(0)), -1, 1)
            Assert.Equal("", Main_form.label_delta_time.Text)
            Click(Main_form.Close_bt)
        End Using
    End Sub

End Class
