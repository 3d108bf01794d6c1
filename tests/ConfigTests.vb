''' <summary>
''' Drives Form1 through button clicks against the logger shared by the "Logger line" collection and
''' checks the configuration round trip. One test applies a new interval and a flipped light sensor,
''' then sees both in the next read; it then clicks Button3 and applies again until the interval
''' reads 240, so later tests find the logger as before. Another checks that a too-large granularity
''' and an empty alias are refused without any output on the line. The last writes a chosen alias
''' with Prog EE.
''' </summary>
<Collection("Logger line")>
Public Class ConfigTests

    ReadOnly Line As Logger_line_fixture

    Public Sub New(ByVal Line As Logger_line_fixture)
        Me.Line = Line
    End Sub

    <Fact>
    Public Sub Apply_changes_the_interval_and_a_sensor_seen_in_the_next_read()
        Using Main_form = Shown_form()
            Click(Main_form.but_read_status)
            Click(Main_form.Bt_config_logger)
            Assert.True(Main_form.Tab_page_left.TabPages.Contains(Main_form.TabPage_config))
            ' The light box's state is saved, so the test can flip it whatever it was and put it
            ' back afterwards.
            Dim Light_was_on As Boolean = Main_form.CH_bx_enable_light.Checked

            Main_form.up_down_intervall.Value = 120
            Main_form.CH_bx_enable_light.Checked = Not Light_was_on
            Click(Main_form.Applay_config)

            Assert.Equal("120", Main_form.Tx_bx_current_Intervall.Text)
            Click(Main_form.Bt_config_logger)
            Assert.Equal(Not Light_was_on, Main_form.CH_bx_enable_light.Checked)

            Click(Main_form.Button3)
            Main_form.CH_bx_enable_light.Checked = Light_was_on
            Click(Main_form.Applay_config)
            ' The interval must read 240 again, so the shared logger is left as the other tests
            ' expect.
            Assert.Equal("240", Main_form.Tx_bx_current_Intervall.Text)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub Apply_refuses_a_granularity_above_the_interval_and_an_empty_alias()
        Using Main_form = Shown_form()
            Click(Main_form.but_read_status)
            Click(Main_form.Bt_config_logger)
            ' The length of the line's output before the refused applies; the same length at the
            ' end shows that neither Apply sent anything.
            Dim Frames_before As Integer = Line.Output().Length

            ' One above the interval is the smallest granularity that must be refused.
            Main_form.up_down_granularity.Value = Main_form.up_down_intervall.Value + 1
            Click(Main_form.Applay_config)
            Assert.Contains("GRANULARITY", Main_form.tx_bx_current_prog_status.Text)

            Main_form.up_down_granularity.Value = 1
            Main_form.CH_bx_change_alias.Checked = True
            Main_form.tx_bx_new_alias_name.Text = ""
            Click(Main_form.Applay_config)
            Assert.Contains("ALIAS", Main_form.tx_bx_current_prog_status.Text)

            Assert.Equal(Frames_before, Line.Output().Length)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub Prog_EE_writes_the_chosen_alias()
        Using Main_form = Shown_form()
            Main_form.RadioButton_alias_GH123.Checked = True
            Click(Main_form.Bt_wr_ee_adress)
            Assert.Equal("GH123", Main_form.Tx_bx_alias.Text)
            Click(Main_form.Close_bt)
        End Using
    End Sub

End Class
