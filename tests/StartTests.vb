<Assembly: CollectionBehavior(DisableTestParallelization:=True)>

Public Class StartTests

    <Fact>
    Public Sub Start_writes_the_log_header_stands_by_and_hides_the_service_tabs()
        ' The saved port is gone, as after an adapter is unplugged: the start chooses none.
        alrinix.My.MySettings.Default.PortIndex = IO.Ports.SerialPort.GetPortNames().Length
        Using Main_form As New Form1()
            Main_form.Show()
            ' Resets the saved choice as soon as the form has loaded, so forms opened later do not
            ' inherit the out-of-range index.
            alrinix.My.MySettings.Default.PortIndex = -1
            Assert.Equal(-1, Main_form.ComboBox_Ports_aviable.SelectedIndex)

            Assert.Contains("Load Programm", Main_form.RichTextBox_data_files_log.Text)
            Assert.Contains("dd/mm/yyyy  hh/mm /ss", Main_form.RichTextBox_data_files_log.Text)
            Assert.Equal("STANDBY", Main_form.tx_bx_current_prog_status.Text)
            Assert.False(Main_form.TAB_Main.TabPages.Contains(Main_form.Tab_seriell))
            Assert.False(Main_form.TAB_Main.TabPages.Contains(Main_form.Debug))
            ' At start the configuration page and the time-start page are also hidden, not only
            ' the service tabs.
            Assert.False(Main_form.Tab_page_left.TabPages.Contains(Main_form.TabPage_config))
            Assert.False(Main_form.TabControl_Logger_time_start.TabPages.Contains(Main_form.TabPage_time_start))
        End Using
    End Sub

End Class
