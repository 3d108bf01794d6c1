Imports System.IO

Public Class ServiceTests

    <Fact>
    Public Sub Each_clear_leaves_its_boxes_empty()
        Using Main_form As New Form1()
            Main_form.Show()
            Main_form.Tx_bx_ID.Text = "LG12345"
            Main_form.Tx_bx_Log_data_start.Text = "15/12/2026"
            Main_form.bt_download.Enabled = True
            Main_form.tx_bx_current_prog_status.Text = "READ FAILED"
            Main_form.RS232_terminal_bx.Text = "OK"
            Main_form.CRC_ERROR_TYP_bx.Text = "No answer"
            Main_form.Re_data_update_counts_bx.Text = "4"

            ' The clear must empty the data boxes, disable the logger buttons and return the
            ' status to STANDBY.
            Click(Main_form.Bt_clear_formular)
            Assert.Equal("", Main_form.Tx_bx_ID.Text)
            Assert.Equal("", Main_form.Tx_bx_Log_data_start.Text)
            Assert.False(Main_form.bt_download.Enabled)
            Assert.Equal("STANDBY", Main_form.tx_bx_current_prog_status.Text)

            Click(Main_form.Clear_log_rt_bx)
            Assert.Equal("", Main_form.RichTextBox_data_files_log.Text)

            ' Button4 clears the terminal box and Button1 clears the CRC error box.
            Click(Main_form.Button4)
            Assert.Equal("", Main_form.RS232_terminal_bx.Text)

            Click(Main_form.Button1)
            Assert.Equal("", Main_form.CRC_ERROR_TYP_bx.Text)

            ' Sets the count again so that the check proves Reset_update_counts emptied it, and
            ' not one of the earlier clears.
            Main_form.Re_data_update_counts_bx.Text = "4"
            Click(Main_form.Reset_update_counts)
            Assert.Equal("", Main_form.Re_data_update_counts_bx.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Escape_clears_the_form_as_the_click_does()
        Using Main_form As New Form1()
            Main_form.Show()
            Main_form.Tx_bx_ID.Text = "LG12345"

            ' Calls the protected OnKeyDown by reflection, as a key press reaching the form would.
            ' Escape must clear the form just as Bt_clear_formular does.
            GetType(Control).GetMethod("OnKeyDown", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(Main_form, {New KeyEventArgs(Keys.Escape)})

            Assert.Equal("", Main_form.Tx_bx_ID.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Rest_Reg_Wr_writes_the_txt_file_and_the_port_options_into_the_registry()
        ' Removes the key first, without throwing if it is absent, so the values read back can
        ' only come from this click.
        My.Computer.Registry.CurrentUser.DeleteSubKeyTree("Software\alrinix", False)
        Using Main_form As New Form1()
            Main_form.Show()

            Click(Main_form.Regestry_wr_teas_bt)

            ' Adding "" turns a Nothing path into an empty string before it is compared with the
            ' registry value.
            Assert.Equal(Form_field(Main_form, "File_path_and_name") + "", My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\alrinix", "Actual txt file", Nothing))
            ' The Options value is the saved port number and the chosen baud rate, joined by a
            ' semicolon.
            Assert.Equal(alrinix.My.MySettings.Default.ComPortNo + ";" + Main_form.ComboBox_Baudrate.SelectedItem, My.Computer.Registry.GetValue("HKEY_CURRENT_USER\Software\alrinix", "Options", Nothing))
        End Using
    End Sub

    <Fact>
    Public Sub The_service_tabs_are_shown_and_hidden_again()
        Using Main_form As New Form1()
            Main_form.Show()
            ' PictureBox_hide toggles the service tabs: the first click adds Tab_seriell and
            ' Debug, and the second click removes them.
            Click(Main_form.PictureBox_hide)
            Assert.True(Main_form.TAB_Main.TabPages.Contains(Main_form.Tab_seriell))
            Assert.True(Main_form.TAB_Main.TabPages.Contains(Main_form.Debug))

            Click(Main_form.PictureBox_hide)
            Assert.False(Main_form.TAB_Main.TabPages.Contains(Main_form.Tab_seriell))
            Assert.False(Main_form.TAB_Main.TabPages.Contains(Main_form.Debug))
        End Using
    End Sub

    <Fact>
    Public Sub An_INI_value_is_written_and_read_back_and_a_missing_key_gives_the_default()
        ' GetTempFileName creates an empty file, so each key read back must come from the writes
        ' below.
        Dim Ini_file As String = Path.GetTempFileName()
        Using Main_form As New Form1()
            Assert.True(Main_form.INI_WriteValueToFile("Port", "Name", "/dev/ttyUSB0", Ini_file))
            Assert.True(Main_form.INI_WriteValueToFile("Port", "Baud", "9600", Ini_file))

            Assert.Equal("/dev/ttyUSB0", Main_form.INI_ReadValueFromFile("Port", "Name", "none", Ini_file))
            ' A key that was never written gives back the default passed in.
            Assert.Equal("none", Main_form.INI_ReadValueFromFile("Port", "Parity", "none", Ini_file))
            ' A path inside a folder that does not exist must make the write return False rather
            ' than throw.
            Assert.False(Main_form.INI_WriteValueToFile("Port", "Name", "x", "/no such folder/alrinix.ini"))
        End Using
    End Sub

End Class
