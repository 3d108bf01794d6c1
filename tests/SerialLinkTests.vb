<Collection("Logger line")>
Public Class SerialLinkTests

    ReadOnly Line As Logger_line_fixture

    Public Sub New(ByVal Line As Logger_line_fixture)
        Me.Line = Line
    End Sub

    <Fact>
    Public Sub Open_then_close_the_stand_in_port()
        Using Main_form = Shown_form()
            Click(Main_form.Open_port_bt)
            Assert.Equal("Open", Main_form.Port_label.Text)
            Assert.Equal("Port: " + Logger_line_fixture.Program_port, Main_form.Label_comPort_no.Text)

            Click(Main_form.Close_bt)
            Assert.Equal("Closed", Main_form.Port_label.Text)
            ' Form_field reads the private _SerialPort1 field by reflection; IsOpen is then called
            ' late-bound on the object it returns.
            Assert.False(Form_field(Main_form, "_SerialPort1").IsOpen)
        End Using
    End Sub

    <Fact>
    Public Sub Baud_change_reaches_the_logger_and_the_program()
        Using Main_form = Shown_form()
            Click(Main_form.Bt_Baud_to_115KB)
            Assert.Contains("baud 115200", Line.Output())
            Assert.Equal("115200", Main_form.ComboBox_Baudrate.SelectedItem)
            Assert.Equal("Baud: 115200", Main_form.Label_Baudrate.Text)
            Assert.Equal(115200, Form_field(Main_form, "_SerialPort1").BaudRate)
            ' The new rate must also be kept in the saved settings, not only on the open port.
            Assert.Equal("115200", alrinix.My.MySettings.Default.Baudrate_text_str)

            ' Returns to 9600, the rate the fixture waited for, so the next tests in the
            ' collection find the line as it started.
            Click(Main_form.Bt_Baud_to_9K6KB)
            Assert.Equal("Baud: 9600", Main_form.Label_Baudrate.Text)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub Wait_functions_find_an_answer_and_time_out_without_one()
        Using Main_form = Shown_form()
            Assert.True(Main_form.Port_ready())
            Main_form.Send_command_frame(99)

            ' The reply to command 99 must contain ERR. The second wait must still succeed on any
            ' of E, R or CrLf.
            Assert.True(Main_form.Function_wait_for_one_string(50, 40, "ERR"))
            Assert.True(Main_form.Function_Wait_for_few_diffrent_strings(50, 10, "E", "R", vbCrLf))

            Dim Started As Date = Now
            ' No OK arrives, so the call must give up and return False. The 450 ms lower bound
            ' sits just under 50 × 10 ms.
            Assert.False(Main_form.Function_wait_for_one_string(50, 10, "OK"))
            Assert.InRange((Now - Started).TotalMilliseconds, 450, 3000)
            Click(Main_form.Close_bt)
        End Using
    End Sub

    <Fact>
    Public Sub Frame_bytes_above_127_arrive_unchanged()
        Using Main_form = Shown_form()
            Assert.True(Main_form.Send_command_wait_for_ok(36, 200, 201, 202, 203))
            Assert.Contains("frame 1 36 200 201 202 203 75 3", Line.Output())

            ' Sends the current time as a clock value; its result is not asserted.
            Main_form.Send_clock_wait_for_ok(36, Main_form.Clock_value_of_date(Now))
            Click(Main_form.Close_bt)
        End Using
    End Sub

End Class
