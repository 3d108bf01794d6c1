Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------
    'Clear Form (ESC): the logger views back to the state before a read
    '-------------------------------------------------------------
    Private Sub Bt_clear_formular_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_clear_formular.Click

        ' Every read result on the left panel is blanked, so no value from the previous logger
        ' stays on screen for the next read.
        L_Time_bx.Text = ""
        Tx_bx_ID.Text = ""
        Tx_bx_alias.Text = ""
        Tx_bx_Differenz_Time.Text = ""
        ' The colour is copied from the ID box rather than set to a fixed colour, so the
        ' difference box always matches the ID box's background.
        Tx_bx_Differenz_Time.BackColor = Tx_bx_ID.BackColor
        label_delta_time.Text = ""
        Tx_bx_current_Intervall.Text = ""
        Tx_bx_current_granularity.Text = ""
        Battery_Label.Text = ""
        Read_Attempt_Label.Text = ""
        Atempt_vor_text.Text = ""
        Call Erase_struckture_and_Display()

        ' Setting Image to Nothing darkens each LED picture; only the pictures in this array are
        ' cleared, so a new LED picture must be added here to be reset by ESC.
        For Each Sensor_picture As PictureBox In {Pic_bx_Read_sucess, Pic_box_motion_led_on, Pic_box_battery_led_on, Pic_box_Aktivity_on, Pic_box_Temperature_on, Pic_box_Humidity_on, Pic_box_Ligth_on, Pic_box_External_on, Pic_box_2CH_on, Pic_box_2CH_on_b}
            Sensor_picture.Image = Nothing
        Next

        ' These actions need a logger that has been read, so they are switched off; nothing in
        ' this method switches them on again.
        bt_download.Enabled = False
        Bt_config_logger.Enabled = False
        Start_log_bt.Enabled = False
        Wr_time_bt.Enabled = False
        Applay_config.Enabled = False
        bt_Demo_file_to_xls.Enabled = False
        ch_bx_create_excel_file.Enabled = False
        ch_bx_create_excel_chart.Enabled = False
        Call dont_enable_all_ch_box_sensor_on_off()
        Call Start_at_x_Time_Elements_disabled()

        Call status_tx_bx_standby()

    End Sub

    ' ESC on the main window does what Clear Form (ESC) does
    Private Sub Form1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' The form sees keys pressed while a child control has the focus only when its KeyPreview
        ' is True; PerformClick runs the same handler as a mouse click.
        If e.KeyCode = Keys.Escape Then Bt_clear_formular.PerformClick()
    End Sub

    ' Clear, under the program log: the box only, the log file stays
    Private Sub Clear_log_rt_bx_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Clear_log_rt_bx.Click
        RichTextBox_data_files_log.Clear()
    End Sub

    ' Clear, Terminal tab
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' The shared string is reset together with the two boxes; otherwise its old content would
        ' remain for whatever code appends to it next.
        RS232_terminal_bx.Clear()
        All_rec_Data_bx.Clear()
        Empfang_string = ""
    End Sub

    ' clear, S Info tab: the receive and CRC boxes and their counters
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' OfType keeps only the TextBox children of the two group boxes, so labels and other
        ' controls keep their text; Controls holds direct children only, so boxes inside a nested
        ' panel are not cleared.
        For Each Info_box As TextBox In GroupBox12.Controls.OfType(Of TextBox)().Concat(GroupBox4.Controls.OfType(Of TextBox)())
            Info_box.Text = ""
        Next
        ' The counters are zeroed with the boxes, so new counts start from zero instead of adding
        ' to the old totals.
        Counter_Checksumm_ok = 0
        Counter_Checksumm_not_ok = 0
        All_rec_Data_bx_update_counter = 0
    End Sub

    ' The S Info and Debug tabs, shown and hidden again in turn
    Private Sub PictureBox_hide_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PictureBox_hide.Click
        ' The flag is toggled before it is tested, so True means the pages are being added now;
        ' added pages go after all other tabs of TAB_Main.
        Hide_tabs_aktiv = Not Hide_tabs_aktiv
        If Hide_tabs_aktiv Then
            TAB_Main.TabPages.Add(Tab_seriell)
            TAB_Main.TabPages.Add(Debug)
        Else
            TAB_Main.TabPages.Remove(Tab_seriell)
            TAB_Main.TabPages.Remove(Debug)
        End If
    End Sub

    ''' <summary>
    ''' Clicks on two labels and two tab page backgrounds all lead to Focus_to_dymmy_bx; adding a
    ''' control to Handles gives it the same behaviour.
    ''' </summary>
    Private Sub Background_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click, Label47.Click, TabPage_Main.Click, Tab_page_one.Click
        Call Focus_to_dymmy_bx()
    End Sub

    '-------------------------------------------------------------
    'Rest Reg Wr (S Info tab): the program's registry values, written and read back
    '-------------------------------------------------------------
    Private Sub Regestry_wr_teas_bt_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Regestry_wr_teas_bt.Click

        ' The path and value names are set here before use, so this button does not depend on
        ' other code having set them; SetValue creates the key under HKEY_CURRENT_USER if it does
        ' not exist.
        Regestry_path_string_gl = "HKEY_CURRENT_USER\Software\alrinix"
        Regestry_key_name_for_act_txt_file = "Actual txt file"
        Regestry_key_name_for_Options = "Options"

        ' Adding an empty string turns a path that is Nothing into an empty string, because
        ' SetValue does not accept Nothing as a value.
        My.Computer.Registry.SetValue(Regestry_path_string_gl, Regestry_key_name_for_act_txt_file, File_path_and_name + "")
        ' Port and baud rate are stored as one string joined by a semicolon, for example
        ' COM3;9600, so code that reads the options back must split at the semicolon.
        My.Computer.Registry.SetValue(Regestry_path_string_gl, Regestry_key_name_for_Options, Port_no_from_aviable_list + ";" + Baudrate_rate_from_combo_box)

        ' Each value is read back right after it is written, so a mismatch shows in the log;
        ' GetValue gives the default empty string when the value name is absent but Nothing when
        ' the key is missing, and Nothing adds no text here.
        Write_log_box_and_file("Registry written: " + File_path_and_name + " | " + Port_no_from_aviable_list + ";" + Baudrate_rate_from_combo_box + vbNewLine + _
                               "Registry read: " + My.Computer.Registry.GetValue(Regestry_path_string_gl, Regestry_key_name_for_act_txt_file, "") + " | " + _
                               My.Computer.Registry.GetValue(Regestry_path_string_gl, Regestry_key_name_for_Options, "") + vbNewLine)

    End Sub

End Class
