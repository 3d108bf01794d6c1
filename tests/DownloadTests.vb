Imports System.IO

<Collection("Logger line")>
Public Class DownloadTests

    <Fact>
    Public Sub Download_writes_the_readings_into_the_txt_file_and_the_workbook()
        Using Main_form = Shown_form()
            Click(Main_form.but_read_status)
            Click(Main_form.Bt_config_logger)
            ' A 2 s interval and a 7 s wait give about three readings; the check below accepts 3
            ' to 5 because the start and the wait do not line up exactly with the logger's clock.
            Main_form.up_down_intervall.Value = 2
            Click(Main_form.Applay_config)
            Main_form.RadioButton_start_now.Checked = True
            Click(Main_form.Start_log_bt)
            Main_form.WaitOnGUI_mS(7000)
            Click(Main_form.but_read_status)
            Main_form.ch_bx_create_excel_file.Checked = True
            Main_form.ch_bx_create_excel_chart.Checked = True

            Click(Main_form.bt_download)

            Dim Data_lines As String() = File.ReadAllLines(Form_field(Main_form, "File_path_and_name"))
            ' The first line is the header, so the number of readings is the line count minus one.
            Assert.InRange(Data_lines.Length - 1, 3, 5)
            For Each Data_line In Data_lines.Skip(1)
                Dim Values As String() = Data_line.Split(";"c)
                ' The date and time columns are turned back into t, the seconds the logger's
                ' formulas use; for example, t = 120 gives activity 20, temperature raw 5472,
                ' shown as 15.02, and humidity raw 520, shown as 52.0.
                Dim t As Long = (Date.ParseExact(Values(0) + " " + Values(1), "dd\/MM\/yyyy HH:mm:ss", Nothing) - #1/1/2000#).TotalSeconds
                Assert.Equal(t Mod 50, CLng(Values(2)))
                Assert.Equal(((5470 + (t \ 60) Mod 1000) * 0.01 - 39.7).ToString("0.00"), Values(3))
                Assert.Equal(((400 + t Mod 300) * 0.1).ToString("0.0"), Values(4))
            Next
            Dim Workbook_lines As String() = File.ReadAllLines(Path.ChangeExtension(Form_field(Main_form, "File_path_and_name"), ".xls"))
            Assert.Equal(Data_lines(1).Split(";"c)(2), Workbook_lines(1).Split(vbTab)(2))
            Assert.Equal("Chart: B1:I" & Data_lines.Length, Workbook_lines.Last())
            Assert.Equal((Data_lines.Length - 1) & " Readings", Main_form.N_download_label.Text)
            Dim Frame_lines As String() = File.ReadAllLines(Form_field(Main_form, "act_session_folder_name_and_path") + "\" + Form_field(Main_form, "File_path_and_name_all_data"))
            ' The raw data file must hold one line per reading that begins with 123 1 and ends
            ' with 125, the bytes written as decimals.
            Assert.Equal(Data_lines.Length - 1, Frame_lines.Count(Function(Frame_line) Frame_line.StartsWith("123 1 ") And Frame_line.EndsWith(" 125 ")))

            ' Button2 must empty the reading count and the start, end and duration boxes.
            Click(Main_form.Button2)
            Assert.Equal("", Main_form.N_download_label.Text)
            Assert.Equal("", Main_form.Tx_bx_Log_data_start.Text + Main_form.Tx_bx_Log_data_end.Text + Main_form.Tx_bx_Log_data_duration.Text)

            ' Button3 and Apply put the interval back, so later tests do not find the shared
            ' logger at 2 s.
            Click(Main_form.Button3)
            Click(Main_form.Applay_config)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub A_record_frame_with_a_wrong_sum_is_counted_and_not_stored()
        ' This test uses its own fake line on Program_port instead of the shared logger, so the
        ' form receives exactly the bytes written below.
        Using Fake_line As New Fake_logger_line(), Main_form = Shown_form(Fake_logger_line.Program_port)
            Read_a_status_of_two_readings(Fake_line, Main_form)

            ' 145 bytes: two 70-byte record frames, then END with CR LF (5 bytes) from offset 140.
            Dim Records(144) As Byte
            ' Frame 1, record number 1: its bytes sum to 123 + 1 + 1 = 125, and byte 65 holds 125,
            ' so its checksum is right.
            Records(0) = 123 : Records(1) = 1 : Records(3) = 1 : Records(65) = 125 : Records(69) = 125
            ' Frame 2 starts at 70 and sums to 123 + 1 + 2 = 126, but its byte 65 (offset 135)
            ' holds 99, so only this frame has a wrong sum.
            Records(70) = 123 : Records(71) = 1 : Records(73) = 2 : Records(135) = 99 : Records(139) = 125
            System.Text.Encoding.ASCII.GetBytes("END" + vbCrLf).CopyTo(Records, 140)
            Fake_line.Answer_commands(Records, 1)
            Click(Main_form.bt_download)

            ' Only the good frame is stored; the bad one raises the CRC counter to 1 and is named
            ' in the log.
            Assert.Single(Form_field(Main_form, "Logger_data_struct"))
            Assert.Equal("1", Main_form.Counter_crc_errors_bx.Text)
            Assert.Contains("Bad record frame 2", Main_form.RichTextBox_data_files_log.Text)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub A_download_without_record_frames_ends_at_Max_Download_Time()
        Using Fake_line As New Fake_logger_line(), Main_form = Shown_form(Fake_logger_line.Program_port)
            ' With a 1 s limit and no record frames arriving, the download must stop at that limit
            ' and report it.
            Main_form.up_dwn_Max_downloadtime.Value = 1
            Read_a_status_of_two_readings(Fake_line, Main_form)

            Click(Main_form.bt_download)

            Assert.Contains("Download ended: Max Download-Time reached", Main_form.RichTextBox_data_files_log.Text)
            Assert.Equal(1.0, CDbl(Main_form.TextBox_downloadtime.Text))
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub The_demo_file_goes_into_a_workbook_only_when_ticked()
        Dim Data_file As String = Path.Combine(Path.GetTempPath(), "alrinix demo.txt")
        Dim Workbook_file As String = Path.ChangeExtension(Data_file, ".xls")
        File.WriteAllLines(Data_file, {"Date;Time;Activity;Temperature 'C;Humidity %;Light Lux;External mV;Weight CH1 g;Weight CH2 g",
                                       "15/12/2026;10:00:00;12;21.50;45.0;300;1200;10.5;0.0",
                                       "15/12/2026;10:01:00;14;21.75;45.5;310;1210;10.6;0.2"})
        ' Any old workbook is deleted first, so a workbook found afterwards can only come from
        ' this test; File.Delete does not fail when the file is missing.
        File.Delete(Workbook_file)
        Using Main_form As New Form1()
            Main_form.Show()
            Answer_next_file_dialog(Data_file)
            Click(Main_form.bt_Demo_file_to_xls)
            ' With the box unticked, the demo button must not create a workbook.
            Assert.False(File.Exists(Workbook_file))

            Main_form.ch_bx_use_example_txt_file.Checked = True
            Click(Main_form.bt_Demo_file_to_xls)

            Dim Data_lines As String() = File.ReadAllLines(Data_file)
            Dim Workbook_lines As String() = File.ReadAllLines(Workbook_file)
            For Line_no As Integer = 1 To 2
                Dim Values As String() = Data_lines(Line_no).Split(";"c)
                Dim Cells As String() = Workbook_lines(Line_no).Split(vbTab)
                Assert.Equal(Values.Take(2), Cells.Take(2))
                ' The numbers are compared as doubles because the workbook text may write them
                ' differently; for example, 21.50 can come back as 21.5.
                Assert.Equal(Values.Skip(2).Select(Function(Value) CDbl(Value)), Cells.Skip(2).Select(Function(Cell) CDbl(Cell)))
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Erase_empties_the_logger_seen_in_the_next_read()
        Using Main_form = Shown_form()
            Main_form.RadioButton_start_now.Checked = True
            Click(Main_form.but_read_status)
            Click(Main_form.Start_log_bt)

            ' The erase asks for confirmation; Yes is queued before the click, so the message box
            ' does not block the test.
            Answer_next_message_box("Yes")
            Click(Main_form.bt_erase)

            ' After erasing, the logger must report 0 readings and the form must show STANDBY.
            Assert.Equal("0", Main_form.Readings_bx.Text)
            Assert.Equal("STANDBY", Main_form.tx_bx_current_prog_status.Text)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    ' A read whose status frame, from the test's own line, counts 2 readings.
    Private Sub Read_a_status_of_two_readings(ByVal Fake_line As Fake_logger_line, ByVal Main_form As Form1)
        Dim Status_frame(69) As Byte
        ' The frame holds only 2 at offset 35, the low byte of the readings count, and the sum 123
        ' + 1 + 2 = 126 at offset 65, so its checksum is right.
        Status_frame(0) = 123 : Status_frame(1) = 1 : Status_frame(35) = 2 : Status_frame(65) = 126 : Status_frame(69) = 125
        Fake_line.Answer_commands(Status_frame, 1)
        Click(Main_form.but_read_status)
    End Sub

End Class
