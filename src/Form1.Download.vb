Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ' The columns of the txt data file and of the workbook
    ReadOnly Data_column_names As String() = {"Date", "Time", "Activity", "Temperature 'C", "Humidity %", "Light Lux", "External mV", "Weight CH1 g", "Weight CH2 g"}

    '-------------------------------------------------------------
    'DATA Download (D): record frames until END or the count of the last status
    '-------------------------------------------------------------
    Private Sub bt_download_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_download.Click

        ' Counts every frame received, bad ones included, so the loop ends after
        ' Readings_counter_all frames whatever their checksums.
        Dim Readings_received As Integer

        If Not Port_ready() Then Return

        tx_bx_current_prog_status.Text = "DOWNLOAD"
        ' The ID is copied now, so the folder and file names use the ID as it was at download
        ' time.
        Logger_id_kopie_for_file_str_gl = Tx_bx_ID.Text
        ' An empty array (Length 0) lets each good frame grow it by one with ReDim Preserve.
        ReDim Logger_data_struct(-1)
        ' Frames are stored from index 1. With 70 per reading, ReDim 70·N gives indices up to
        ' exactly 70·N; for example, 3 readings use 1 to 210. The Max keeps the array and the
        ' progress bar non-empty when the count is 0.
        ReDim RS232_reading_array_glob_b(70 * Math.Max(Readings_counter_all, 1))
        RAS232_reading_lengh = 0
        ProgressBar_download.Maximum = Math.Max(Readings_counter_all, 1)
        ProgressBar_download.Value = 0
        ' Timer1_Tick sets this flag at the time limit; the loop below checks it before each
        ' frame.
        Cancel_update_flag = False
        Timer1_Tick_1_counter = 0
        Timer1.Start()

        Call Send_command_frame(Cmd_read_time_grid_logging)

        ' The loop also ends when Receive_frame_70 returns False.
        Do While Readings_received < Readings_counter_all And Not Cancel_update_flag
            If Not Receive_frame_70() Then Exit Do
            Readings_received = Readings_received + 1

            ' Frame k (counting from 0) lands at 70k+1 to 70k+70; the second frame goes to 71 to
            ' 140. Write_rec_RS232_buffer_in_file later writes this buffer one frame per line.
            For RS232_index_int_gl = 1 To 70
                RS232_reading_array_glob_b(RAS232_reading_lengh + RS232_index_int_gl) = Rec_data(RS232_index_int_gl)
            Next
            RAS232_reading_lengh = RAS232_reading_lengh + 70

            ' Check_checksumm sets Flag_Checksumm_not_ok. A bad frame stays in the raw buffer but
            ' gives no reading, so the saved readings can be fewer than the frames.
            Call Check_checksumm()
            If Flag_Checksumm_not_ok Then
                Write_log_box_and_file("Bad record frame " & Readings_received & ": " + CRC_ERROR_TYP_bx.Text + vbNewLine)
            Else
                ReDim Preserve Logger_data_struct(Logger_data_struct.Length)
                Logger_data_struct(Logger_data_struct.Length - 1) = Reading_of_record_frame()
            End If
            ' Min keeps Value within Maximum, which the progress bar requires.
            ProgressBar_download.Value = Math.Min(Readings_received, ProgressBar_download.Maximum)
        Loop

        ' Waits up to 10 × 50 ms, about 0.5 s, for "END". The result is not used, and the wait
        ' also runs after a timeout or a failed frame.
        Function_wait_for_one_string(50, 10, "END")
        Timer1.Stop()

        Write_log_box_and_file("Downloaded " & Logger_data_struct.Length & " of " & Readings_counter_all & " readings" + vbNewLine)
        Call Show_download_details()
        ' Without readings, no files and no session folder are made.
        If Logger_data_struct.Length > 0 Then Call Write_download_files()

        ch_bx_create_excel_file.Enabled = True
        ch_bx_create_excel_chart.Enabled = True
        bt_Demo_file_to_xls.Enabled = True
        Call status_tx_bx_standby()

    End Sub

    ' One reading from the record frame in Rec_data
    Public Function Reading_of_record_frame() As Logger_download_data_container
        Dim Reading As Logger_download_data_container

        ' The raw values are scaled into units. A temperature of 2345 becomes 23.45 °C plus
        ' TemperatureOffsetCoefficient, humidity 456 becomes 45.6 %, and a weight of 1234 becomes
        ' 123.4 g.
        Reading.Time_of_reading = Date_of_clock_value(Rec_data_value(5, 4))
        Reading.Activity_counts = Rec_data_value(9, 2)
        Reading.Temperature_deg_c = Rec_data_value(11, 2) * 0.01 + TemperatureOffsetCoefficient
        Reading.Humidity_percent = Rec_data_value(13, 2) * 0.1
        Reading.Light_lux = Rec_data_value(15, 2)
        Reading.External_volt_mv = Rec_data_value(17, 2)
        Reading.Weight_ch1_g = Rec_data_value(19, 2) * 0.1
        Reading.Weight_ch2_g = Rec_data_value(21, 2) * 0.1
        Return Reading
    End Function

    Public Sub Show_download_details()
        Tx_bx_last_Log_intervall.Text = Measurement_Intervall
        Tx_bx_last_log_granularity.Text = Logger_granularity_s_gl
        N_download_label.Text = Logger_data_struct.Length & " Readings"
        ' The escaped slash keeps "/" as the separator whatever the culture's date separator is.
        Tx_bx_downloadtime.Text = Now.ToString("dd\/MM\/yyyy HH:mm:ss")
        If Logger_data_struct.Length > 0 Then
            Tx_bx_Log_data_start.Text = Logger_data_struct(0).Time_of_reading.ToString("dd\/MM\/yyyy    HH:mm:ss")
            Tx_bx_Log_data_end.Text = Logger_data_struct(Logger_data_struct.Length - 1).Time_of_reading.ToString("dd\/MM\/yyyy    HH:mm:ss")
            ' The duration runs from the first to the last reading in download order; for example,
            ' 10:00:00 to 14:00:00 gives 14400 s.
            Tx_bx_Log_data_duration.Text = Seconds_as_h_min_sec((Logger_data_struct(Logger_data_struct.Length - 1).Time_of_reading - Logger_data_struct(0).Time_of_reading).TotalSeconds)
        End If
        Pct_bx_Logger_data.Image = My.Resources.Haken_grün
        Show_bit_picture(Act_pc_bx_log_data, 2)
        Show_bit_picture(Light_pc_bx_log_data, 3)
        Show_bit_picture(Hum_pc_bx_log_data, 4)
        Show_bit_picture(Temp_pc_bx_log_data, 5)
        Show_bit_picture(External_pc_bx_log_data, 6)
        Show_bit_picture(two_CH_pc_bx_log_data, 7)
    End Sub

    '-------------------------------------------------------------
    'The session folder under My Documents: the txt data file, the "All Data" file and the workbook
    '-------------------------------------------------------------
    Public Sub Write_download_files()

        Dim Data_lines As New System.Text.StringBuilder

        ' Hyphens replace colons, which Windows does not allow in file names.
        ' Write_rec_RS232_buffer_in_file builds its path from this timestamp and from
        ' act_session_folder_name_and_path, so both must be set before it is called.
        Timestamp_Folder_in_use = Now.ToString("yyyy-MM-dd HH-mm-ss")
        act_session_folder_name_and_path = strMyDokumentsVerz + "\alrinix\" + Logger_id_kopie_for_file_str_gl + " " + Timestamp_Folder_in_use
        ' Missing parent folders are created too.
        My.Computer.FileSystem.CreateDirectory(act_session_folder_name_and_path)
        File_path_and_name = act_session_folder_name_and_path + "\" + Logger_id_kopie_for_file_str_gl + " " + Timestamp_Folder_in_use + ".txt"

        ' Same columns as the workbook, separated by semicolons.
        Data_lines.AppendLine(String.Join(";", Data_column_names))
        For Each Reading In Logger_data_struct
            ' The ";" inside the date format splits date and time into two fields. The numbers
            ' follow the current culture, so the decimal sign may be a comma. The demo import
            ' reads them back under the same culture.
            Data_lines.AppendLine(Reading.Time_of_reading.ToString("dd\/MM\/yyyy;HH:mm:ss") & ";" & Reading.Activity_counts & ";" & _
                                  Reading.Temperature_deg_c.ToString("0.00") & ";" & Reading.Humidity_percent.ToString("0.0") & ";" & _
                                  Reading.Light_lux & ";" & Reading.External_volt_mv & ";" & _
                                  Reading.Weight_ch1_g.ToString("0.0") & ";" & Reading.Weight_ch2_g.ToString("0.0"))
        Next
        ' False overwrites any file of that name.
        My.Computer.FileSystem.WriteAllText(File_path_and_name, Data_lines.ToString(), False)
        Write_log_box_and_file("Data file: " + File_path_and_name + vbNewLine)

        ' These two globals feed the "Sec:" and "Tick:" header line of the All Data file.
        all_secunde_after_log_start = (Now - Date_of_clock_value(Logger_log_start_clock_gl)).TotalSeconds
        Gesamtinervalle_events = Logger_data_struct.Length
        Call Write_rec_RS232_buffer_in_file()
        ' That routine only counts its write errors, so this line is logged even when the file was
        ' not written.
        Write_log_box_and_file("All Data file: " + Str_Folder_curr_in_use + "\" + File_path_and_name_all_data + vbNewLine)

        ' The workbook gets the data file's name with .xls.
        If ch_bx_create_excel_file.Checked Then Call Write_excel_workbook(System.IO.Path.ChangeExtension(File_path_and_name, ".xls"))

    End Sub

    ' The readings in Logger_data_struct into a workbook through Excel, with a chart when ticked
    Public Sub Write_excel_workbook(ByVal Workbook_path_str As String)

        ' Late binding through the COM ProgID. CreateObject throws if Excel is not registered on
        ' the PC.
        Dim Excel_app As Object = CreateObject("Excel.Application")
        Dim Excel_workbook As Object = Excel_app.Workbooks.Add()
        Dim Excel_sheet As Object = Excel_workbook.Worksheets(1)
        ' Row 1 holds the headers and the readings start in row 2.
        Dim Row_no As Integer = 1
        Dim Column_no As Integer

        ' Column_no starts at 0 and is incremented before use, so the headers fill columns 1 to 9.
        For Each Header_str As String In Data_column_names
            Column_no = Column_no + 1
            Excel_sheet.Cells(Row_no, Column_no).Value = Header_str
        Next
        For Each Reading In Logger_data_struct
            Row_no = Row_no + 1
            ' Date and time go in as text, in the same two fields as the txt file.
            Excel_sheet.Cells(Row_no, 1).Value = Reading.Time_of_reading.ToString("dd\/MM\/yyyy")
            Excel_sheet.Cells(Row_no, 2).Value = Reading.Time_of_reading.ToString("HH:mm:ss")
            Excel_sheet.Cells(Row_no, 3).Value = Reading.Activity_counts
            Excel_sheet.Cells(Row_no, 4).Value = Reading.Temperature_deg_c
            Excel_sheet.Cells(Row_no, 5).Value = Reading.Humidity_percent
            Excel_sheet.Cells(Row_no, 6).Value = Reading.Light_lux
            Excel_sheet.Cells(Row_no, 7).Value = Reading.External_volt_mv
            Excel_sheet.Cells(Row_no, 8).Value = Reading.Weight_ch1_g
            Excel_sheet.Cells(Row_no, 9).Value = Reading.Weight_ch2_g
        Next

        If ch_bx_create_excel_chart.Checked Then
            Dim Excel_chart As Object = Excel_workbook.Charts.Add()
            ' The chart leaves out column A (date) and takes Time to Weight CH2 with the header
            ' row. For example, 100 readings give B1:I101.
            Excel_chart.SetSourceData(Excel_sheet.Range("B1:I" & Row_no))
        End If

        Excel_workbook.SaveAs(Workbook_path_str)
        Excel_workbook.Close()
        ' Quit ends the Excel instance started above.
        Excel_app.Quit()
        Excel_start_happen_label.Text = "Excel launched!"
        Write_log_box_and_file("Excel file: " + Workbook_path_str + vbNewLine)

    End Sub

    '-------------------------------------------------------------
    'Download time, every 200 ms while a download runs; ends it at Max Download-Time
    '-------------------------------------------------------------
    Private Sub Timer1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Elapsed seconds are ticks × Interval / 1000; at 200 ms, 25 ticks show 5.0.
        Timer1_Tick_1_counter = Timer1_Tick_1_counter + 1
        TextBox_downloadtime.Text = Format(Timer1_Tick_1_counter * Timer1.Interval / 1000, "0.0")
        TextBox23.Text = TextBox_downloadtime.Text
        ' Once the elapsed time reaches Max Download-Time in seconds, the flag ends the frame loop
        ' in bt_download_Click.
        If Timer1_Tick_1_counter * Timer1.Interval / 1000 >= up_dwn_Max_downloadtime.Value Then
            Cancel_update_flag = True
            Timer1.Stop()
            tx_bx_current_prog_status.Text = "DOWNLOAD TIMEOUT"
            Write_log_box_and_file("Download ended: Max Download-Time reached" + vbNewLine)
        End If
    End Sub

    '-------------------------------------------------------------
    'demo file to xls* (OPTIONS tab): a txt data file into a workbook
    '-------------------------------------------------------------
    Private Sub bt_Demo_file_to_xls_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_Demo_file_to_xls.Click

        ' The import runs only while the demo box is ticked.
        If Not ch_bx_use_example_txt_file.Checked Then
            Status_and_log("No demo file: tick ""Use demo file"" first")
            Return
        End If

        openFileDialog1 = New OpenFileDialog
        openFileDialog1.Filter = "txt data file (*.txt)|*.txt"
        If openFileDialog1.ShowDialog() <> DialogResult.OK Then Return

        ' The file's rows replace the readings held so far.
        ReDim Logger_data_struct(-1)
        ' Skip(1) drops the header line that Write_download_files puts first.
        For Each Line_str As String In System.IO.File.ReadAllLines(openFileDialog1.FileName).Skip(1)
            ' The fields come in the order of Data_column_names.
            Dim Values_str As String() = Line_str.Split(";"c)
            ReDim Preserve Logger_data_struct(Logger_data_struct.Length)
            With Logger_data_struct(Logger_data_struct.Length - 1)
                ' The date and time fields are joined with a space to match this format. Nothing
                ' as provider means the current culture.
                .Time_of_reading = Date.ParseExact(Values_str(0) + " " + Values_str(1), "dd\/MM\/yyyy HH:mm:ss", Nothing)
                ' The text is converted to the numeric field type under the current culture, the
                ' same culture used when the file was written.
                .Activity_counts = Values_str(2)
                .Temperature_deg_c = Values_str(3)
                .Humidity_percent = Values_str(4)
                .Light_lux = Values_str(5)
                .External_volt_mv = Values_str(6)
                .Weight_ch1_g = Values_str(7)
                .Weight_ch2_g = Values_str(8)
            End With
        Next
        ' The workbook goes next to the chosen file, with the same name and .xls.
        Call Write_excel_workbook(System.IO.Path.ChangeExtension(openFileDialog1.FileName, ".xls"))

    End Sub

    '-------------------------------------------------------------
    'ERASE DATA (E): asks first, then erases (code 40) and reads again
    '-------------------------------------------------------------
    Private Sub bt_erase_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles bt_erase.Click
        ' Only Yes goes on to the erase.
        If MessageBox.Show("Erase all readings in the logger?", "ERASE DATA", MessageBoxButtons.YesNo, MessageBoxIcon.Question) <> DialogResult.Yes Then Return

        ' The status is read again only after an OK from the logger.
        If Send_command_wait_for_ok(Cmd_erase_logged_data) Then
            Write_log_box_and_file("Logger data erased" + vbNewLine)
            Call Read_logger_status()
        Else
            Write_log_box_and_file("Logger data not erased: no OK from the logger" + vbNewLine)
        End If
    End Sub

End Class
