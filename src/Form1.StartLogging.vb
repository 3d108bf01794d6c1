Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------
    'Start (S): right now, or the Progr. tab for a programmed start
    '-------------------------------------------------------------
    Private Sub Start_log_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Start_log_bt.Click

        ' Start right now sends the same autostart command as a programmed start, but with 0 in
        ' place of a clock value.
        If RadioButton_start_now.Checked Then
            If Send_clock_wait_for_ok(Cmd_set_autostart_time, 0) Then
                Write_log_box_and_file("Logger started now" + vbNewLine)
                ' The status is read again only after an OK, so the displayed state comes from the
                ' logger and is not assumed.
                Call Read_logger_status()
            Else
                Write_log_box_and_file("Logger not started: no OK from the logger" + vbNewLine)
            End If

        ElseIf RadioButton_start_later.Checked Then
            ' The Progr. tab is added back only when it is absent from the tab control, then
            ' selected.
            If Not TabControl_Logger_time_start.TabPages.Contains(TabPage_time_start) Then TabControl_Logger_time_start.TabPages.Add(TabPage_time_start)
            TabControl_Logger_time_start.SelectedTab = TabPage_time_start
            ' In this branch nothing is sent to the logger; the user picks the time on the Progr.
            ' tab and confirms it with Apply.
            Call Start_at_x_Time_Elements_enabled()
            Call Show_start_window()

        Else
            ' Neither radio button is checked, so nothing is sent.
            Status_and_log("Logger not started: choose START RIGHT NOW or TIME PROGRAMMED")
        End If

    End Sub

    ' The Progr. tab's start elements, enabled, or disabled with False
    Public Sub Start_at_x_Time_Elements_enabled(Optional ByVal Enabled As Boolean = True)
        ' Passing False switches the same five controls off, so this one list serves both states;
        ' a new start control must be added here.
        DateTimePicker_start_time.Enabled = Enabled
        DateTimePicker_end_time.Enabled = Enabled
        RadioButton_log_end_time.Enabled = Enabled
        RadioButton4_log_duration.Enabled = Enabled
        Button_apply_start_time.Enabled = Enabled
    End Sub

    ' Now, the earliest and the latest allowed start, and the maximum duration
    Public Sub Show_start_window()
        ' The slashes are escaped, so they stay slashes whatever the culture's date separator is;
        ' the text shows day, month, four-digit year and 24-hour time.
        Now_DateTime_Label.Text = Now.ToString("dd\/MM\/yyyy HH:mm")
        ' These labels are computed from Now at the moment they are shown; Apply recomputes the
        ' limits from Now instead of reading these labels.
        Label_earliest_log_start.Text = Now.AddMinutes(log_start_min_minutes_in_the_future_int_gl).ToString("dd\/MM\/yyyy HH:mm")
        Latest_log_start_label.Text = Now.AddDays(log_start_max_Days_in_the_future_int_gl).ToString("dd\/MM\/yyyy HH:mm")
        ' The maximum duration is memory size times interval in seconds; for example, 4000
        ' readings at 240 s give 960000 s, which Seconds_as_h_min_sec formats.
        Max_duration_label.Text = Seconds_as_h_min_sec(Logger_memory_readings_gl * Measurement_Intervall)
    End Sub

    '-------------------------------------------------------------
    'Apply (Progr. tab): the programmed start time (code 60)
    '-------------------------------------------------------------
    Private Sub Button_apply_start_time_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button_apply_start_time.Click

        Dim Start_date As Date = DateTimePicker_start_time.Value
        ' The last possible end adds one interval for each reading the memory holds; for example,
        ' 4000 readings at 60 s add 240000 s, about 66.7 hours.
        Dim Last_end_date As Date = Start_date.AddSeconds(Logger_memory_readings_gl * Measurement_Intervall)

        ' Both limits come from Now at the click, but the refusal message quotes the label texts
        ' from when the window was shown, which may be older.
        If Start_date < Now.AddMinutes(log_start_min_minutes_in_the_future_int_gl) Or Start_date > Now.AddDays(log_start_max_Days_in_the_future_int_gl) Then
            Status_and_log("Start refused: the start time is outside " + Label_earliest_log_start.Text + " to " + Latest_log_start_label.Text)
            Return
        End If

        If RadioButton_log_end_time.Checked Or RadioButton4_log_duration.Checked Then
            ' The maximum end is shown before the comparison, so the user sees it whether or not
            ' the end is refused.
            Label_last_log_end.Text = Last_end_date.ToString("dd\/MM\/yyyy HH:mm")
            ' In both end modes, the end picker's value is what is compared with the maximum end.
            If DateTimePicker_end_time.Value > Last_end_date Then
                Status_and_log("Start refused: the end is past the maximum duration (" + Label_last_log_end.Text + ")")
                Return
            End If
        End If

        ' Clock_value_of_date turns the start into the value sent with the command; the programmed
        ' time is shown and the inputs locked only after an OK.
        If Send_clock_wait_for_ok(Cmd_set_autostart_time, Clock_value_of_date(Start_date)) Then
            Time_programmed_label.Text = "TIME PROGRAMMED: " + Start_date.ToString("dd\/MM\/yyyy HH:mm")
            Write_log_box_and_file("Logger start programmed for " + Start_date.ToString("dd\/MM\/yyyy HH:mm") + vbNewLine)
            Call Read_logger_status()
            ' After success the inputs are locked, so the shown time matches what was sent; on
            ' failure they stay enabled for another try.
            Call Start_at_x_Time_Elements_disabled()
        Else
            Write_log_box_and_file("Start time not set: no OK from the logger" + vbNewLine)
        End If

    End Sub

End Class
