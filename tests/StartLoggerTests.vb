<Collection("Logger line")>
Public Class StartLoggerTests

    ReadOnly Line As Logger_line_fixture

    Public Sub New(ByVal Line As Logger_line_fixture)
        Me.Line = Line
    End Sub

    <Fact>
    Public Sub Start_now_shows_logging_in_the_next_read()
        Using Main_form = Shown_form()
            Click(Main_form.but_read_status)
            Main_form.RadioButton_start_now.Checked = True
            Click(Main_form.Start_log_bt)

            ' The next read must report logging since today's date.
            Assert.StartsWith("LOGGING since " + Now.ToString("dd\/MM\/yyyy"), Main_form.tx_bx_current_prog_status.Text)
            Assert.StartsWith(Now.ToString("dd\/MM\/yyyy"), Main_form.Tx_bx_Log_data_start.Text)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub A_programmed_start_inside_the_window_is_accepted()
        Using Main_form = Shown_form()
            Click(Main_form.but_read_status)
            Main_form.RadioButton_start_later.Checked = True
            Click(Main_form.Start_log_bt)
            ' Choosing a later start must switch to the time-start page and enable the apply
            ' button before any time is set.
            Assert.Same(Main_form.TabPage_time_start, Main_form.TabControl_Logger_time_start.SelectedTab)
            Assert.True(Main_form.Button_apply_start_time.Enabled)

            Dim Start_date As Date = Now.AddHours(2)
            Main_form.DateTimePicker_start_time.Value = Start_date
            Click(Main_form.Button_apply_start_time)

            ' The label puts one space between date and time, while the start box below expects
            ' four.
            Assert.Equal("TIME PROGRAMMED: " + Start_date.ToString("dd\/MM\/yyyy HH:mm"), Main_form.Time_programmed_label.Text)
            Assert.StartsWith(Start_date.ToString("dd\/MM\/yyyy    HH:mm"), Main_form.Tx_bx_Log_data_start.Text)
            Assert.False(Main_form.Button_apply_start_time.Enabled)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub A_programmed_start_outside_the_window_is_refused()
        Using Main_form = Shown_form()
            Click(Main_form.but_read_status)
            Main_form.RadioButton_start_later.Checked = True
            Click(Main_form.Start_log_bt)
            Dim Frames_before As Integer = Line.Output().Length

            ' 31 days ahead falls outside the accepted window, whereas the 2 hours in the test
            ' above falls inside it.
            Main_form.DateTimePicker_start_time.Value = Now.AddDays(31)
            Click(Main_form.Button_apply_start_time)

            Assert.StartsWith("Start refused", Main_form.tx_bx_current_prog_status.Text)
            Assert.Equal(Frames_before, Line.Output().Length)
            Click(Main_form.Close_bt)
        End Using
    End Sub

End Class
