Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    '-------------------------------------------------------------
    'Config (C): the Config tab, filled in from the last read
    '-------------------------------------------------------------
    Private Sub Bt_config_logger_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_config_logger.Click

        ' Hide_some_tabs takes this page out at load, so the first click puts it back. The
        ' Contains check keeps later clicks from adding it a second time.
        If Not Tab_page_left.TabPages.Contains(TabPage_config) Then Tab_page_left.TabPages.Add(TabPage_config)
        Tab_page_left.SelectedTab = TabPage_config

        ' Each bit of the config byte from the last read sets one box, from bit 0 (value 1) to bit
        ' 7 (value 128). For example, 36 = 32 + 4 ticks temperature and activity only.
        CH_bx_enable_Motion_led.Checked = (Cfg_config_byte And 1) <> 0
        CH_bx_enable_battery_led.Checked = (Cfg_config_byte And 2) <> 0
        CH_bx_enable_activity.Checked = (Cfg_config_byte And 4) <> 0
        CH_bx_enable_light.Checked = (Cfg_config_byte And 8) <> 0
        CH_bx_enable_humidity.Checked = (Cfg_config_byte And 16) <> 0
        CH_bx_enable_temperature.Checked = (Cfg_config_byte And 32) <> 0
        CH_bx_enable_external_volt.Checked = (Cfg_config_byte And 64) <> 0
        CH_bx_enable_Weight_2CH.Checked = (Cfg_config_byte And 128) <> 0

        ' Both values are clamped into the control's Minimum to Maximum range first, because a
        ' NumericUpDown throws when Value is set outside that range.
        up_down_intervall.Value = Math.Max(up_down_intervall.Minimum, Math.Min(up_down_intervall.Maximum, Measurement_Intervall))
        up_down_granularity.Value = Math.Max(up_down_granularity.Minimum, Math.Min(up_down_granularity.Maximum, Logger_granularity_s_gl))
        Call Show_timing_strings()
        ' The longest log is memory readings × interval. For example, 1000 readings × 240 s =
        ' 240000 s.
        tx_bx_max_log_duration.Text = Seconds_as_h_min_sec(Logger_memory_readings_gl * Measurement_Intervall)
        tx_bx_new_alias_name.Text = Tx_bx_alias.Text

        ' Load disables these boxes through dont_enable_all_ch_box_sensor_on_off. The two LED
        ' boxes are not in that list.
        CH_bx_enable_activity.Enabled = True
        CH_bx_enable_humidity.Enabled = True
        CH_bx_enable_temperature.Enabled = True
        CH_bx_enable_light.Enabled = True
        CH_bx_enable_Weight_2CH.Enabled = True
        CH_bx_enable_external_volt.Enabled = True
        ' Apply becomes usable only after this tab has been filled from a read. Apply compares
        ' against those read values to decide what to send.
        Applay_config.Enabled = True

    End Sub

    Public Sub Show_timing_strings()
        ' Gives both up-down values as h:min:s text. Code that changes either value calls it
        ' afterwards.
        tx_bx_intervall_string.Text = Seconds_as_h_min_sec(up_down_intervall.Value)
        tx_bx_granularity_string.Text = Seconds_as_h_min_sec(up_down_granularity.Value)
    End Sub

    '-------------------------------------------------------------
    'Default (LOGGER TIMING): the designer's interval and granularity
    '-------------------------------------------------------------
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Interval 240 s, granularity 1 s.
        up_down_intervall.Value = 240
        up_down_granularity.Value = 1
        Call Show_timing_strings()
    End Sub

    '-------------------------------------------------------------
    'Apply (A): sends only what changed (code 64), then reads again
    '-------------------------------------------------------------
    Private Sub Applay_config_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Applay_config.Click

        Dim New_config_u16 As Integer
        Dim Written_ok As Boolean = True

        ' The two values are kept in globals as well as used here.
        Logger_new_prepare_intervall_as_int = up_down_intervall.Value
        Logger_new_prepare_granularity_as_int = up_down_granularity.Value

        ' Nothing is sent if granularity exceeds interval. For example, 300 with an interval of
        ' 240 is refused before any write.
        If Logger_new_prepare_granularity_as_int > Logger_new_prepare_intervall_as_int Then
            Status_and_log("Config not sent: GRANULARITY must not be larger than INTERVALL")
            Return
        End If
        ' The alias step would otherwise send six frames of code 0 and blank the alias.
        If CH_bx_change_alias.Checked And tx_bx_new_alias_name.Text = "" Then
            Status_and_log("Config not sent: ALIAS is ticked, but the alias is empty")
            Return
        End If

        ' And binds tighter than Or, and a ticked box converts to -1 (all bits set). So "True And
        ' 8" gives 8, and the Or joins one bit per ticked box into a value from 0 to 255.
        New_config_u16 = CH_bx_enable_Motion_led.Checked And 1 Or CH_bx_enable_battery_led.Checked And 2 Or _
                         CH_bx_enable_activity.Checked And 4 Or CH_bx_enable_light.Checked And 8 Or _
                         CH_bx_enable_humidity.Checked And 16 Or CH_bx_enable_temperature.Checked And 32 Or _
                         CH_bx_enable_external_volt.Checked And 64 Or CH_bx_enable_Weight_2CH.Checked And 128
        ' The value is split into two bytes for the frame. With at most 255 the high byte is 0;
        ' for example, 41 gives 0 and 41.
        new_config_high_byte_gl = New_config_u16 \ 256
        new_config_low_byte_gl = New_config_u16 Mod 256
        ' Shows the old and new values side by side on the form.
        Label_uint16_current.Text = Cfg_config_byte
        Label_uint16_new.Text = New_config_u16

        ' Each item is written only if it differs from the last read. Code 1 is the config, 2 the
        ' interval, 3 the granularity.
        If New_config_u16 <> Cfg_config_byte Then
            Written_ok = Write_eeprom_value(1, new_config_high_byte_gl, new_config_low_byte_gl)
        End If

        ' Written_ok chains the steps, so the first write without an OK stops all later ones.
        ' Earlier writes stay done. An interval of 300 goes out as 1 and 44.
        If Written_ok And Logger_new_prepare_intervall_as_int <> Measurement_Intervall Then
            new_Intervall_high_byte_gl = Logger_new_prepare_intervall_as_int \ 256
            new_Intervall_Low_byte_gl = Logger_new_prepare_intervall_as_int Mod 256
            Written_ok = Write_eeprom_value(2, new_Intervall_high_byte_gl, new_Intervall_Low_byte_gl)
        End If

        If Written_ok And Logger_new_prepare_granularity_as_int <> Logger_granularity_s_gl Then
            new_granularity_high_byte_gl = Logger_new_prepare_granularity_as_int \ 256
            new_granularity_Low_byte_gl = Logger_new_prepare_granularity_as_int Mod 256
            Written_ok = Write_eeprom_value(3, new_granularity_high_byte_gl, new_granularity_Low_byte_gl)
        End If

        If Written_ok And CH_bx_change_alias.Checked Then
            Written_ok = Write_alias_to_logger(tx_bx_new_alias_name.Text)
        End If

        ' One message covers a failure at any step.
        If Not Written_ok Then Write_log_box_and_file("Config not written: no OK from the logger" + vbNewLine)
        ' Reads the status again whether the writes succeeded or not.
        Call Read_logger_status()

    End Sub

    ' Code 64: p1 says what is modified, the value follows in p2-p4
    Public Function Write_eeprom_value(ByVal What_to_modify As UShort, ByVal Value_p2 As Long, ByVal Value_p3 As Long, Optional ByVal Value_p4 As Long = 0) As Boolean
        ' The modify code is kept in a global and shown in the label before it goes out as p1. The
        ' return value is the OK result of Send_command_wait_for_ok. p4 defaults to 0 for two-byte
        ' values.
        What_is_to_modify_u16 = What_to_modify
        What_is_to_modify_label.Text = What_is_to_modify_u16
        Return Send_command_wait_for_ok(Cmd_dev_manipulate_eeprom, What_is_to_modify_u16, Value_p2, Value_p3, Value_p4)
    End Function

    ' 16 + k carries the alias characters 3k+1 to 3k+3; char code 0 pads
    Public Function Write_alias_to_logger(ByVal Alias_str As String) As Boolean
        ' Eighteen slots (0 to 17) cover six frames of three. At most 16 characters are copied, so
        ' slots 16 and 17, and any slot past a short alias, stay 0.
        Dim Alias_codes(17) As Long
        Dim Char_no As Integer

        For Char_no = 0 To Math.Min(Alias_str.Length, 16) - 1
            Alias_codes(Char_no) = Asc(Alias_str.Chars(Char_no))
        Next
        ' All six frames are always sent, so a shorter alias overwrites the old characters with 0.
        ' For "GH123", frame 16 carries G, H, 1, frame 17 carries 2, 3, 0, and frames 18 to 21
        ' carry zeros. The loop stops at the first frame without an OK.
        For Char_no = 0 To 5
            If Not Write_eeprom_value(16 + Char_no, Alias_codes(3 * Char_no), Alias_codes(3 * Char_no + 1), Alias_codes(3 * Char_no + 2)) Then Return False
        Next
        Write_log_box_and_file("Alias written: " + Alias_str + vbNewLine)
        Return True
    End Function

    '-------------------------------------------------------------
    'Prog EE (Debug tab): the alias that the checked radio button names
    '-------------------------------------------------------------
    Private Sub Bt_wr_ee_adress_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Bt_wr_ee_adress.Click
        ' If no button is checked, the alias stays empty and all six frames carry 0.
        Dim Alias_str As String = ""

        ' This alias and the next fill all 16 positions; GH123 fills only five.
        If RadioButton_alias_ABC.Checked Then Alias_str = "ABCDEFGHIJKLMNOP"
        If RadioButton_alias_abcd.Checked Then Alias_str = "abcdefghijklmnop"
        If RadioButton_alias_GH123.Checked Then Alias_str = "GH123"

        ' The status is read again only when every frame got an OK.
        If Write_alias_to_logger(Alias_str) Then Call Read_logger_status()
    End Sub

End Class
