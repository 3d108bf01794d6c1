Partial Class Form1
    Inherits System.Windows.Forms.Form

    'NOTE: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeSerialTab()
        '
        'Mouse_weight_Dev32
        '
        Me.Mouse_weight_Dev32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev32.Location = New System.Drawing.Point(404, 916)
        Me.Mouse_weight_Dev32.Name = "Mouse_weight_Dev32"
        Me.Mouse_weight_Dev32.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev32.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev32.TabIndex = 379
        '
        'Mouse_weight_Dev38
        '
        Me.Mouse_weight_Dev38.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev38.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev38.Location = New System.Drawing.Point(863, 916)
        Me.Mouse_weight_Dev38.Name = "Mouse_weight_Dev38"
        Me.Mouse_weight_Dev38.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev38.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev38.TabIndex = 385
        '
        'Mouse_weight_Dev37
        '
        Me.Mouse_weight_Dev37.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev37.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev37.Location = New System.Drawing.Point(787, 916)
        Me.Mouse_weight_Dev37.Name = "Mouse_weight_Dev37"
        Me.Mouse_weight_Dev37.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev37.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev37.TabIndex = 384
        '
        'Mouse_weight_Dev40
        '
        Me.Mouse_weight_Dev40.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev40.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev40.Location = New System.Drawing.Point(1015, 918)
        Me.Mouse_weight_Dev40.Name = "Mouse_weight_Dev40"
        Me.Mouse_weight_Dev40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev40.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev40.TabIndex = 387
        '
        'Mouse_weight_Dev39
        '
        Me.Mouse_weight_Dev39.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev39.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev39.Location = New System.Drawing.Point(939, 918)
        Me.Mouse_weight_Dev39.Name = "Mouse_weight_Dev39"
        Me.Mouse_weight_Dev39.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev39.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev39.TabIndex = 386
        '
        'Mouse_weight_Dev22
        '
        Me.Mouse_weight_Dev22.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev22.Location = New System.Drawing.Point(507, 892)
        Me.Mouse_weight_Dev22.Name = "Mouse_weight_Dev22"
        Me.Mouse_weight_Dev22.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev22.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev22.TabIndex = 390
        '
        'Mouse_weight_Dev122
        '
        Me.Mouse_weight_Dev122.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev122.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev122.Location = New System.Drawing.Point(431, 892)
        Me.Mouse_weight_Dev122.Name = "Mouse_weight_Dev122"
        Me.Mouse_weight_Dev122.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev122.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev122.TabIndex = 389
        '
        'Mouse_weight_Dev23
        '
        Me.Mouse_weight_Dev23.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev23.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev23.Location = New System.Drawing.Point(583, 892)
        Me.Mouse_weight_Dev23.Name = "Mouse_weight_Dev23"
        Me.Mouse_weight_Dev23.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev23.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev23.TabIndex = 391
        '
        'Mouse_weight_Dev21
        '
        Me.Mouse_weight_Dev21.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev21.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev21.Location = New System.Drawing.Point(355, 892)
        Me.Mouse_weight_Dev21.Name = "Mouse_weight_Dev21"
        Me.Mouse_weight_Dev21.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev21.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev21.TabIndex = 388
        '
        'Mouse_weight_Dev25
        '
        Me.Mouse_weight_Dev25.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev25.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev25.Location = New System.Drawing.Point(737, 892)
        Me.Mouse_weight_Dev25.Name = "Mouse_weight_Dev25"
        Me.Mouse_weight_Dev25.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev25.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev25.TabIndex = 393
        '
        'Mouse_weight_Dev24
        '
        Me.Mouse_weight_Dev24.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev24.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev24.Location = New System.Drawing.Point(661, 892)
        Me.Mouse_weight_Dev24.Name = "Mouse_weight_Dev24"
        Me.Mouse_weight_Dev24.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev24.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev24.TabIndex = 392
        '
        'Mouse_weight_Dev30
        '
        Me.Mouse_weight_Dev30.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev30.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev30.Location = New System.Drawing.Point(431, 849)
        Me.Mouse_weight_Dev30.Name = "Mouse_weight_Dev30"
        Me.Mouse_weight_Dev30.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev30.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev30.TabIndex = 398
        '
        'Dev0_error_bx
        '
        Me.Dev0_error_bx.BackColor = System.Drawing.Color.DarkGray
        Me.Dev0_error_bx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dev0_error_bx.Location = New System.Drawing.Point(220, 833)
        Me.Dev0_error_bx.Multiline = True
        Me.Dev0_error_bx.Name = "Dev0_error_bx"
        Me.Dev0_error_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Dev0_error_bx.Size = New System.Drawing.Size(Cmd_all_device_freeze, 113)
        Me.Dev0_error_bx.TabIndex = 436
        '
        'RichTextBox0
        '
        Me.RichTextBox0.Location = New System.Drawing.Point(260, 860)
        Me.RichTextBox0.Name = "RichTextBox0"
        Me.RichTextBox0.Size = New System.Drawing.Size(cmd_all_device_reset, 97)
        Me.RichTextBox0.TabIndex = 433
        Me.RichTextBox0.Text = ""
        '
        'Timer5
        '
        Me.Timer5.Interval = 1000
        '
        'Timer6
        '
        Me.Timer6.Interval = 1000
        '
        'Terminal
        '
        Me.Terminal.BackColor = System.Drawing.Color.LightGray
        Me.Terminal.Controls.Add(Me.Button4)
        Me.Terminal.Controls.Add(Me.TextBox20)
        Me.Terminal.Controls.Add(Me.All_rec_Data_bx)
        Me.Terminal.Controls.Add(Me.RS232_terminal_bx)
        Me.Terminal.Controls.Add(Me.Label2)
        Me.Terminal.Controls.Add(Me.Label_dev_31)
        Me.Terminal.Location = New System.Drawing.Point(4, 22)
        Me.Terminal.Name = "Terminal"
        Me.Terminal.Padding = New System.Windows.Forms.Padding(3)
        Me.Terminal.Size = New System.Drawing.Size(862, 649)
        Me.Terminal.TabIndex = 17
        Me.Terminal.Text = "Terminal"
        '
        'TextBox20
        '
        Me.TextBox20.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox20.Location = New System.Drawing.Point(590, Cmd_reset_start_bootl_and_freeze)
        Me.TextBox20.Multiline = True
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox20.Size = New System.Drawing.Size(266, 545)
        Me.TextBox20.TabIndex = 582
        '
        'All_rec_Data_bx
        '
        Me.All_rec_Data_bx.BackColor = System.Drawing.Color.DarkGray
        Me.All_rec_Data_bx.Location = New System.Drawing.Point(305, 65)
        Me.All_rec_Data_bx.Multiline = True
        Me.All_rec_Data_bx.Name = "All_rec_Data_bx"
        Me.All_rec_Data_bx.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.All_rec_Data_bx.Size = New System.Drawing.Size(266, 543)
        Me.All_rec_Data_bx.TabIndex = 580
        '
        'RS232_terminal_bx
        '
        Me.RS232_terminal_bx.BackColor = System.Drawing.Color.DarkGray
        Me.RS232_terminal_bx.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RS232_terminal_bx.Location = New System.Drawing.Point(cmd_read_time_grid, 73)
        Me.RS232_terminal_bx.Multiline = True
        Me.RS232_terminal_bx.Name = "RS232_terminal_bx"
        Me.RS232_terminal_bx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.RS232_terminal_bx.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.RS232_terminal_bx.Size = New System.Drawing.Size(266, 535)
        Me.RS232_terminal_bx.TabIndex = 577
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(382, 40)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(101, Temp_min_init_when_Virgin)
        Me.Label2.TabIndex = 581
        Me.Label2.Text = "All Rec. Data:"
        '
        'Label_dev_31
        '
        Me.Label_dev_31.AutoSize = True
        Me.Label_dev_31.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_dev_31.Location = New System.Drawing.Point(636, 40)
        Me.Label_dev_31.Name = "Label_dev_31"
        Me.Label_dev_31.Size = New System.Drawing.Size(122, Temp_min_init_when_Virgin)
        Me.Label_dev_31.TabIndex = 576
        Me.Label_dev_31.Text = "RS232 Terminal:"
        '
        'GroupBox19
        '
        Me.GroupBox19.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox19.Controls.Add(Me.Bt_wr_ee_adress)
        Me.GroupBox19.Controls.Add(Me.Label144)
        Me.GroupBox19.Controls.Add(Me.RadioButton_alias_GH123)
        Me.GroupBox19.Controls.Add(Me.RadioButton_alias_ABC)
        Me.GroupBox19.Controls.Add(Me.RadioButton_alias_empty)
        Me.GroupBox19.Controls.Add(Me.RadioButton_alias_abcd)
        Me.GroupBox19.Location = New System.Drawing.Point(282, 263)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(240, 216)
        Me.GroupBox19.TabIndex = 672
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "Write EE"
        '
        'Flag_lenght_status_bx
        '
        Me.Flag_lenght_status_bx.BackColor = System.Drawing.Color.Silver
        Me.Flag_lenght_status_bx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Flag_lenght_status_bx.Location = New System.Drawing.Point(538, 533)
        Me.Flag_lenght_status_bx.Name = "Flag_lenght_status_bx"
        Me.Flag_lenght_status_bx.Size = New System.Drawing.Size(46, 20)
        Me.Flag_lenght_status_bx.TabIndex = 578
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label126.Location = New System.Drawing.Point(456, 536)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(66, 13)
        Me.Label126.TabIndex = 579
        Me.Label126.Text = "Flag Lenght:"
        '
        'Tab_seriell
        '
        Me.Tab_seriell.BackColor = System.Drawing.Color.Silver
        Me.Tab_seriell.Controls.Add(Me.Label21)
        Me.Tab_seriell.Controls.Add(Me.GroupBox4)
        Me.Tab_seriell.Controls.Add(Me.Label9)
        Me.Tab_seriell.Controls.Add(Me.Button1)
        Me.Tab_seriell.Controls.Add(Me.GroupBox12)
        Me.Tab_seriell.Controls.Add(Me.TextBox10)
        Me.Tab_seriell.Controls.Add(Me.Readings_bx)
        Me.Tab_seriell.Controls.Add(Me.GroupBox3)
        Me.Tab_seriell.Controls.Add(Me.GroupBox13)
        Me.Tab_seriell.Controls.Add(Me.GroupBox16)
        Me.Tab_seriell.Location = New System.Drawing.Point(4, 22)
        Me.Tab_seriell.Name = "Tab_seriell"
        Me.Tab_seriell.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_seriell.Size = New System.Drawing.Size(862, 649)
        Me.Tab_seriell.TabIndex = 16
        Me.Tab_seriell.Text = "S Info"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label21.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label21.Location = New System.Drawing.Point(15, 567)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(104, 23)
        Me.Label21.TabIndex = 599
        Me.Label21.Text = "DummyBox:"
        '
        'GroupBox4
        '
        Me.GroupBox4.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox4.Controls.Add(Me.Radio_8_1)
        Me.GroupBox4.Controls.Add(Me.Ch_bx_f_string_debug)
        Me.GroupBox4.Controls.Add(Me.Regestry_wr_teas_bt)
        Me.GroupBox4.Controls.Add(Me.Port_label)
        Me.GroupBox4.Controls.Add(Me.Radio_8_0)
        Me.GroupBox4.Controls.Add(Me.Label143)
        Me.GroupBox4.Controls.Add(Me.Sendbyte_bx)
        Me.GroupBox4.Controls.Add(Me.Radio_6_7)
        Me.GroupBox4.Controls.Add(Me.Close_bt)
        Me.GroupBox4.Controls.Add(Me.Open_port_bt)
        Me.GroupBox4.Controls.Add(Me.Radio_6_3)
        Me.GroupBox4.Controls.Add(Me.Radio_6_6)
        Me.GroupBox4.Controls.Add(Me.Label292)
        Me.GroupBox4.Controls.Add(Me.Radio_6_2)
        Me.GroupBox4.Controls.Add(Me.Counter_crc_errors_bx)
        Me.GroupBox4.Controls.Add(Me.Radio_6_5)
        Me.GroupBox4.Controls.Add(Me.Label95)
        Me.GroupBox4.Controls.Add(Me.Radio_6_1)
        Me.GroupBox4.Controls.Add(Me.CRC_ERROR_TYP_bx)
        Me.GroupBox4.Controls.Add(Me.Radio_6_4)
        Me.GroupBox4.Controls.Add(Me.Label287)
        Me.GroupBox4.Controls.Add(Me.Radio_6_0)
        Me.GroupBox4.Controls.Add(Me.Crc_bytes_to_summe_bx)
        Me.GroupBox4.Controls.Add(Me.Label277)
        Me.GroupBox4.Controls.Add(Me.Chec_bx_fake_logger)
        Me.GroupBox4.Controls.Add(Me.Label183)
        Me.GroupBox4.Controls.Add(Me.Label109)
        Me.GroupBox4.Controls.Add(Me.Label94)
        Me.GroupBox4.Controls.Add(Me.CRC_OK_bx)
        Me.GroupBox4.Controls.Add(Me.Label85)
        Me.GroupBox4.Controls.Add(Me.Crc_summe_bx)
        Me.GroupBox4.Controls.Add(Me.Label66)
        Me.GroupBox4.Controls.Add(Me.Crc_bytes_bx)
        Me.GroupBox4.Location = New System.Drawing.Point(532, 12)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(320, 643)
        Me.GroupBox4.TabIndex = 200
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "CRC (Summe):"
        '
        'Radio_8_1
        '
        Me.Radio_8_1.AutoSize = True
        Me.Radio_8_1.Location = New System.Drawing.Point(108, 498)
        Me.Radio_8_1.Name = "Radio_8_1"
        Me.Radio_8_1.Size = New System.Drawing.Size(40, 17)
        Me.Radio_8_1.TabIndex = 611
        Me.Radio_8_1.TabStop = True
        Me.Radio_8_1.Text = "8.1"
        Me.Radio_8_1.UseVisualStyleBackColor = True
        '
        'Ch_bx_f_string_debug
        '
        Me.Ch_bx_f_string_debug.AutoSize = True
        Me.Ch_bx_f_string_debug.Location = New System.Drawing.Point(45, 574)
        Me.Ch_bx_f_string_debug.Name = "Ch_bx_f_string_debug"
        Me.Ch_bx_f_string_debug.Size = New System.Drawing.Size(106, 17)
        Me.Ch_bx_f_string_debug.TabIndex = 601
        Me.Ch_bx_f_string_debug.Text = "Findstring Debug"
        Me.Ch_bx_f_string_debug.UseVisualStyleBackColor = True
        '
        'Regestry_wr_teas_bt
        '
        Me.Regestry_wr_teas_bt.BackColor = System.Drawing.Color.MediumSeaGreen
        Me.Regestry_wr_teas_bt.Location = New System.Drawing.Point(157, 557)
        Me.Regestry_wr_teas_bt.Name = "Regestry_wr_teas_bt"
        Me.Regestry_wr_teas_bt.Size = New System.Drawing.Size(102, cmd_defreeze_selected_device)
        Me.Regestry_wr_teas_bt.TabIndex = 638
        Me.Regestry_wr_teas_bt.Text = "Rest Reg Wr"
        Me.Regestry_wr_teas_bt.UseVisualStyleBackColor = False
        '
        'Port_label
        '
        Me.Port_label.AutoSize = True
        Me.Port_label.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Port_label.Location = New System.Drawing.Point(207, 502)
        Me.Port_label.Name = "Port_label"
        Me.Port_label.Size = New System.Drawing.Size(51, 19)
        Me.Port_label.TabIndex = 226
        Me.Port_label.Text = "Port St"
        '
        'Radio_8_0
        '
        Me.Radio_8_0.AutoSize = True
        Me.Radio_8_0.Location = New System.Drawing.Point(Cmd_set_autostart_time, 497)
        Me.Radio_8_0.Name = "Radio_8_0"
        Me.Radio_8_0.Size = New System.Drawing.Size(40, 17)
        Me.Radio_8_0.TabIndex = 610
        Me.Radio_8_0.TabStop = True
        Me.Radio_8_0.Text = "8.0"
        Me.Radio_8_0.UseVisualStyleBackColor = True
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Location = New System.Drawing.Point(208, 489)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(67, 13)
        Me.Label143.TabIndex = 186
        Me.Label143.Text = "COM-PORT:"
        '
        'Sendbyte_bx
        '
        Me.Sendbyte_bx.BackColor = System.Drawing.Color.Silver
        Me.Sendbyte_bx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Sendbyte_bx.Location = New System.Drawing.Point(149, 296)
        Me.Sendbyte_bx.Name = "Sendbyte_bx"
        Me.Sendbyte_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Sendbyte_bx.Size = New System.Drawing.Size(102, 20)
        Me.Sendbyte_bx.TabIndex = 481
        '
        'Radio_6_7
        '
        Me.Radio_6_7.AutoSize = True
        Me.Radio_6_7.Location = New System.Drawing.Point(211, 459)
        Me.Radio_6_7.Name = "Radio_6_7"
        Me.Radio_6_7.Size = New System.Drawing.Size(40, 17)
        Me.Radio_6_7.TabIndex = 609
        Me.Radio_6_7.TabStop = True
        Me.Radio_6_7.Text = "6.7"
        Me.Radio_6_7.UseVisualStyleBackColor = True
        '
        'Close_bt
        '
        Me.Close_bt.BackColor = System.Drawing.Color.Silver
        Me.Close_bt.Location = New System.Drawing.Point(225, 397)
        Me.Close_bt.Name = "Close_bt"
        Me.Close_bt.Size = New System.Drawing.Size(Cmd_set_brightness, 23)
        Me.Close_bt.TabIndex = 182
        Me.Close_bt.Text = "Close Comport"
        Me.Close_bt.UseVisualStyleBackColor = False
        '
        'Open_port_bt
        '
        Me.Open_port_bt.BackColor = System.Drawing.Color.Silver
        Me.Open_port_bt.Location = New System.Drawing.Point(149, 399)
        Me.Open_port_bt.Name = "Open_port_bt"
        Me.Open_port_bt.Size = New System.Drawing.Size(Cmd_set_autostart_time, 23)
        Me.Open_port_bt.TabIndex = 183
        Me.Open_port_bt.Text = "Open Comport"
        Me.Open_port_bt.UseVisualStyleBackColor = False
        '
        'Radio_6_3
        '
        Me.Radio_6_3.AutoSize = True
        Me.Radio_6_3.Location = New System.Drawing.Point(211, 436)
        Me.Radio_6_3.Name = "Radio_6_3"
        Me.Radio_6_3.Size = New System.Drawing.Size(40, 17)
        Me.Radio_6_3.TabIndex = 608
        Me.Radio_6_3.TabStop = True
        Me.Radio_6_3.Text = "6.3"
        Me.Radio_6_3.UseVisualStyleBackColor = True
        '
        'Radio_6_6
        '
        Me.Radio_6_6.AutoSize = True
        Me.Radio_6_6.Location = New System.Drawing.Point(157, 459)
        Me.Radio_6_6.Name = "Radio_6_6"
        Me.Radio_6_6.Size = New System.Drawing.Size(40, 17)
        Me.Radio_6_6.TabIndex = 607
        Me.Radio_6_6.TabStop = True
        Me.Radio_6_6.Text = "6.6"
        Me.Radio_6_6.UseVisualStyleBackColor = True
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Location = New System.Drawing.Point(cmd_all_device_reset, 257)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(102, 13)
        Me.Label292.TabIndex = 480
        Me.Label292.Text = "Counter CRC Errors:"
        '
        'Radio_6_2
        '
        Me.Radio_6_2.AutoSize = True
        Me.Radio_6_2.Location = New System.Drawing.Point(157, 436)
        Me.Radio_6_2.Name = "Radio_6_2"
        Me.Radio_6_2.Size = New System.Drawing.Size(40, 17)
        Me.Radio_6_2.TabIndex = 606
        Me.Radio_6_2.TabStop = True
        Me.Radio_6_2.Text = "6.2"
        Me.Radio_6_2.UseVisualStyleBackColor = True
        '
        'Counter_crc_errors_bx
        '
        Me.Counter_crc_errors_bx.BackColor = System.Drawing.Color.Silver
        Me.Counter_crc_errors_bx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Counter_crc_errors_bx.Location = New System.Drawing.Point(149, 254)
        Me.Counter_crc_errors_bx.Name = "Counter_crc_errors_bx"
        Me.Counter_crc_errors_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Counter_crc_errors_bx.Size = New System.Drawing.Size(102, 20)
        Me.Counter_crc_errors_bx.TabIndex = 479
        '
        'Radio_6_5
        '
        Me.Radio_6_5.AutoSize = True
        Me.Radio_6_5.Location = New System.Drawing.Point(108, 459)
        Me.Radio_6_5.Name = "Radio_6_5"
        Me.Radio_6_5.Size = New System.Drawing.Size(40, 17)
        Me.Radio_6_5.TabIndex = 605
        Me.Radio_6_5.TabStop = True
        Me.Radio_6_5.Text = "6.5"
        Me.Radio_6_5.UseVisualStyleBackColor = True
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(Cmd_sel_device_hold_on, 193)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(105, 13)
        Me.Label95.TabIndex = 478
        Me.Label95.Text = "CRC ERROR TYPE:"
        '
        'Radio_6_1
        '
        Me.Radio_6_1.AutoSize = True
        Me.Radio_6_1.Location = New System.Drawing.Point(108, 436)
        Me.Radio_6_1.Name = "Radio_6_1"
        Me.Radio_6_1.Size = New System.Drawing.Size(40, 17)
        Me.Radio_6_1.TabIndex = 604
        Me.Radio_6_1.TabStop = True
        Me.Radio_6_1.Text = "6.1"
        Me.Radio_6_1.UseVisualStyleBackColor = True
        '
        'CRC_ERROR_TYP_bx
        '
        Me.CRC_ERROR_TYP_bx.BackColor = System.Drawing.Color.Silver
        Me.CRC_ERROR_TYP_bx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CRC_ERROR_TYP_bx.Location = New System.Drawing.Point(47, 209)
        Me.CRC_ERROR_TYP_bx.Name = "CRC_ERROR_TYP_bx"
        Me.CRC_ERROR_TYP_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CRC_ERROR_TYP_bx.Size = New System.Drawing.Size(204, 20)
        Me.CRC_ERROR_TYP_bx.TabIndex = 477
        '
        'Radio_6_4
        '
        Me.Radio_6_4.AutoSize = True
        Me.Radio_6_4.Location = New System.Drawing.Point(Cmd_set_autostart_time, 459)
        Me.Radio_6_4.Name = "Radio_6_4"
        Me.Radio_6_4.Size = New System.Drawing.Size(40, 17)
        Me.Radio_6_4.TabIndex = 603
        Me.Radio_6_4.TabStop = True
        Me.Radio_6_4.Text = "6.4"
        Me.Radio_6_4.UseVisualStyleBackColor = True
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Location = New System.Drawing.Point(cmd_all_device_reset, 159)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(95, 13)
        Me.Label287.TabIndex = 476
        Me.Label287.Text = "4 Bytes to Summe:"
        '
        'Radio_6_0
        '
        Me.Radio_6_0.AutoSize = True
        Me.Radio_6_0.Location = New System.Drawing.Point(Cmd_set_autostart_time, 436)
        Me.Radio_6_0.Name = "Radio_6_0"
        Me.Radio_6_0.Size = New System.Drawing.Size(40, 17)
        Me.Radio_6_0.TabIndex = 602
        Me.Radio_6_0.TabStop = True
        Me.Radio_6_0.Text = "6.0"
        Me.Radio_6_0.UseVisualStyleBackColor = True
        '
        'Crc_bytes_to_summe_bx
        '
        Me.Crc_bytes_to_summe_bx.BackColor = System.Drawing.Color.Silver
        Me.Crc_bytes_to_summe_bx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Crc_bytes_to_summe_bx.Location = New System.Drawing.Point(149, 156)
        Me.Crc_bytes_to_summe_bx.Name = "Crc_bytes_to_summe_bx"
        Me.Crc_bytes_to_summe_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Crc_bytes_to_summe_bx.Size = New System.Drawing.Size(102, 20)
        Me.Crc_bytes_to_summe_bx.TabIndex = 475
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Location = New System.Drawing.Point(42, 66)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(48, 13)
        Me.Label277.TabIndex = 474
        Me.Label277.Text = "VB Calc."
        '
        'Chec_bx_fake_logger
        '
        Me.Chec_bx_fake_logger.AutoSize = True
        Me.Chec_bx_fake_logger.Location = New System.Drawing.Point(Cmd_get_off_lim_max_values, 408)
        Me.Chec_bx_fake_logger.Name = "Chec_bx_fake_logger"
        Me.Chec_bx_fake_logger.Size = New System.Drawing.Size(86, 17)
        Me.Chec_bx_fake_logger.TabIndex = 437
        Me.Chec_bx_fake_logger.Text = "Fake Logger"
        Me.Chec_bx_fake_logger.UseVisualStyleBackColor = True
        '
        'Label183
        '
        Me.Label183.AutoSize = True
        Me.Label183.Location = New System.Drawing.Point(cmd_all_device_reset, 117)
        Me.Label183.Name = "Label183"
        Me.Label183.Size = New System.Drawing.Size(cmd_freeze_selected_device, 13)
        Me.Label183.TabIndex = 473
        Me.Label183.Text = "Rec. CRC"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(42, 93)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(77, 13)
        Me.Label109.TabIndex = 472
        Me.Label109.Text = "Rec. 65 Bytes:"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(Cmd_sel_device_hold_on, 27)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(76, 13)
        Me.Label94.TabIndex = 470
        Me.Label94.Text = "CRC NOT OK:"
        '
        'CRC_OK_bx
        '
        Me.CRC_OK_bx.BackColor = System.Drawing.Color.Silver
        Me.CRC_OK_bx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CRC_OK_bx.Location = New System.Drawing.Point(149, 24)
        Me.CRC_OK_bx.Name = "CRC_OK_bx"
        Me.CRC_OK_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.CRC_OK_bx.Size = New System.Drawing.Size(102, 20)
        Me.CRC_OK_bx.TabIndex = 469
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(cmd_all_device_reset, 130)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(48, 13)
        Me.Label85.TabIndex = 468
        Me.Label85.Text = "Bytes(4):"
        '
        'Crc_summe_bx
        '
        Me.Crc_summe_bx.BackColor = System.Drawing.Color.Silver
        Me.Crc_summe_bx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Crc_summe_bx.Location = New System.Drawing.Point(149, 74)
        Me.Crc_summe_bx.Name = "Crc_summe_bx"
        Me.Crc_summe_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Crc_summe_bx.Size = New System.Drawing.Size(102, 20)
        Me.Crc_summe_bx.TabIndex = 437
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(cmd_all_device_reset, 79)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(73, 13)
        Me.Label66.TabIndex = 466
        Me.Label66.Text = "CRC (Summe)"
        '
        'Crc_bytes_bx
        '
        Me.Crc_bytes_bx.BackColor = System.Drawing.Color.Silver
        Me.Crc_bytes_bx.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Crc_bytes_bx.Location = New System.Drawing.Point(149, 123)
        Me.Crc_bytes_bx.Name = "Crc_bytes_bx"
        Me.Crc_bytes_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Crc_bytes_bx.Size = New System.Drawing.Size(102, 20)
        Me.Crc_bytes_bx.TabIndex = 467
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label9.Location = New System.Drawing.Point(15, 544)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(84, 23)
        Me.Label9.TabIndex = 592
        Me.Label9.Text = "Readings:"
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.Silver
        Me.Button1.Location = New System.Drawing.Point(14, 513)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(Cmd_set_brightness, 23)
        Me.Button1.TabIndex = 227
        Me.Button1.Text = "clear"
        Me.Button1.UseVisualStyleBackColor = False
        '
        'GroupBox12
        '
        Me.GroupBox12.BackColor = System.Drawing.Color.DarkGray
        Me.GroupBox12.Controls.Add(Me.Label28)
        Me.GroupBox12.Controls.Add(Me.N_try_init_data_download_bx)
        Me.GroupBox12.Controls.Add(Me.Label99)
        Me.GroupBox12.Controls.Add(Me.Label80)
        Me.GroupBox12.Controls.Add(Me.Label124)
        Me.GroupBox12.Controls.Add(Me.TextBox21)
        Me.GroupBox12.Controls.Add(Me.All_N_Bytes_bx)
        Me.GroupBox12.Controls.Add(Me.Label98)
        Me.GroupBox12.Controls.Add(Me.TextBox22)
        Me.GroupBox12.Controls.Add(Me.Label128)
        Me.GroupBox12.Controls.Add(Me.Label92)
        Me.GroupBox12.Controls.Add(Me.Label74)
        Me.GroupBox12.Controls.Add(Me.Clear_cont_log_bt)
        Me.GroupBox12.Controls.Add(Me.tx_bx_n_call232)
        Me.GroupBox12.Controls.Add(Me.Label91)
        Me.GroupBox12.Controls.Add(Me.Label89)
        Me.GroupBox12.Controls.Add(Me.Rec_B_Rem_bx)
        Me.GroupBox12.Controls.Add(Me.up_dwn_size_erstes_datenpaket)
        Me.GroupBox12.Controls.Add(Me.Label87)
        Me.GroupBox12.Controls.Add(Me.Test_calc)
        Me.GroupBox12.Controls.Add(Me.Label123)
        Me.GroupBox12.Controls.Add(Me.Label79)
        Me.GroupBox12.Controls.Add(Me.Label75)
        Me.GroupBox12.Controls.Add(Me.Delay_time_bx)
        Me.GroupBox12.Controls.Add(Me.Chec_bx_read_all_232_buffer)
        Me.GroupBox12.Controls.Add(Me.beginn_byte_bx)
        Me.GroupBox12.Controls.Add(Me.Data_delay_init_delay)
        Me.GroupBox12.Controls.Add(Me.tx_bx_n_rest_buffer_bytes)
        Me.GroupBox12.Controls.Add(Me.Strange_B_Counter_bx)
        Me.GroupBox12.Controls.Add(Me.Label120)
        Me.GroupBox12.Controls.Add(Me.Com_Port_exep_counts_bx)
        Me.GroupBox12.Controls.Add(Me.Reset_update_extr_data_bx)
        Me.GroupBox12.Controls.Add(Me.Label116)
        Me.GroupBox12.Controls.Add(Me.Rec_buffer_lenght_bx)
        Me.GroupBox12.Controls.Add(Me.Strange_Bytes_bx)
        Me.GroupBox12.Controls.Add(Me.Label82)
        Me.GroupBox12.Controls.Add(Me.Reset_update_counts)
        Me.GroupBox12.Controls.Add(Me.Label84)
        Me.GroupBox12.Controls.Add(Me.Buffer_overload_bx)
        Me.GroupBox12.Controls.Add(Me.Buffer_empty_bx)
        Me.GroupBox12.Controls.Add(Me.Re_data_update_counts_bx)
        Me.GroupBox12.Controls.Add(Me.Label83)
        Me.GroupBox12.Controls.Add(Me.Update_extr_data_pac_bx)
        Me.GroupBox12.Controls.Add(Me.Label127)
        Me.GroupBox12.Controls.Add(Me.Label121)
        Me.GroupBox12.Location = New System.Drawing.Point(250, 12)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(266, 643)
        Me.GroupBox12.TabIndex = 198
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "Recieve Info"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label28.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label28.Location = New System.Drawing.Point(13, 372)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(199, 23)
        Me.Label28.TabIndex = 648
        Me.Label28.Text = "Read Status Timing 2017"
        '
        'N_try_init_data_download_bx
        '
        Me.N_try_init_data_download_bx.BackColor = System.Drawing.Color.Silver
        Me.N_try_init_data_download_bx.Location = New System.Drawing.Point(145, 340)
        Me.N_try_init_data_download_bx.Name = "N_try_init_data_download_bx"
        Me.N_try_init_data_download_bx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.N_try_init_data_download_bx.Size = New System.Drawing.Size(Cmd_set_brightness, 20)
        Me.N_try_init_data_download_bx.TabIndex = 653
        Me.N_try_init_data_download_bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label99.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label99.Location = New System.Drawing.Point(113, 416)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(24, 13)
        Me.Label99.TabIndex = 662
        Me.Label99.Text = "End"
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label80.Location = New System.Drawing.Point(cmd_start_bootloader, 319)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(78, 12)
        Me.Label80.TabIndex = 197
        Me.Label80.Text = "All Downlosd By.:"
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Location = New System.Drawing.Point(6, 184)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(49, 13)
        Me.Label124.TabIndex = 203
        Me.Label124.Text = "Rec.  B.:"
        '
        'TextBox21
        '
        Me.TextBox21.BackColor = System.Drawing.Color.Silver
        Me.TextBox21.Location = New System.Drawing.Point(189, 376)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox21.Size = New System.Drawing.Size(Cmd_set_brightness, 20)
        Me.TextBox21.TabIndex = 659
        Me.TextBox21.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'All_N_Bytes_bx
        '
        Me.All_N_Bytes_bx.BackColor = System.Drawing.Color.Silver
        Me.All_N_Bytes_bx.Location = New System.Drawing.Point(145, 314)
        Me.All_N_Bytes_bx.Name = "All_N_Bytes_bx"
        Me.All_N_Bytes_bx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.All_N_Bytes_bx.Size = New System.Drawing.Size(Cmd_set_brightness, 20)
        Me.All_N_Bytes_bx.TabIndex = 196
        Me.All_N_Bytes_bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label98.Location = New System.Drawing.Point(170, 598)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(78, 13)
        Me.Label98.TabIndex = 661
        Me.Label98.Text = "Anstossen N By"
        '
        'TextBox22
        '
        Me.TextBox22.BackColor = System.Drawing.Color.Silver
        Me.TextBox22.Location = New System.Drawing.Point(189, 402)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.TextBox22.Size = New System.Drawing.Size(Cmd_set_brightness, 20)
        Me.TextBox22.TabIndex = 658
        Me.TextBox22.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(123, 184)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(Cmd_set_autostart_time, 13)
        Me.Label128.TabIndex = 205
        Me.Label128.Text = "total Delay:"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label92.Location = New System.Drawing.Point(170, 575)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(78, 13)
        Me.Label92.TabIndex = 660
        Me.Label92.Text = "Anstossen N By"
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label74.Location = New System.Drawing.Point(3, 501)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(48, 15)
        Me.Label74.TabIndex = 637
        Me.Label74.Text = "N(Call):"
        '
        'Clear_cont_log_bt
        '
        Me.Clear_cont_log_bt.BackColor = System.Drawing.Color.Silver
        Me.Clear_cont_log_bt.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_cont_log_bt.ForeColor = System.Drawing.Color.IndianRed
        Me.Clear_cont_log_bt.Location = New System.Drawing.Point(154, 275)
        Me.Clear_cont_log_bt.Name = "Clear_cont_log_bt"
        Me.Clear_cont_log_bt.Size = New System.Drawing.Size(51, 28)
        Me.Clear_cont_log_bt.TabIndex = 96
        Me.Clear_cont_log_bt.Text = "Clear"
        Me.Clear_cont_log_bt.UseVisualStyleBackColor = False
        '
        'tx_bx_n_call232
        '
        Me.tx_bx_n_call232.BackColor = System.Drawing.Color.DarkGray
        Me.tx_bx_n_call232.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_bx_n_call232.Location = New System.Drawing.Point(11, 519)
        Me.tx_bx_n_call232.Multiline = True
        Me.tx_bx_n_call232.Name = "tx_bx_n_call232"
        Me.tx_bx_n_call232.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_bx_n_call232.Size = New System.Drawing.Size(36, 25)
        Me.tx_bx_n_call232.TabIndex = 638
        Me.tx_bx_n_call232.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label91.Location = New System.Drawing.Point(Temp_max_init_when_Virgin, 578)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(Cmd_reset_start_bootl_and_freeze, 13)
        Me.Label91.TabIndex = 657
        Me.Label91.Text = "Datenpaket"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label89.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label89.Location = New System.Drawing.Point(19, 565)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(77, 13)
        Me.Label89.TabIndex = 655
        Me.Label89.Text = "Min Size erstes"
        '
        'Rec_B_Rem_bx
        '
        Me.Rec_B_Rem_bx.BackColor = System.Drawing.Color.Silver
        Me.Rec_B_Rem_bx.Location = New System.Drawing.Point(Cmd_dev_manipulate_eeprom, 181)
        Me.Rec_B_Rem_bx.Name = "Rec_B_Rem_bx"
        Me.Rec_B_Rem_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Rec_B_Rem_bx.Size = New System.Drawing.Size(45, 20)
        Me.Rec_B_Rem_bx.TabIndex = 202
        '
        'up_dwn_size_erstes_datenpaket
        '
        Me.up_dwn_size_erstes_datenpaket.Increment = New Decimal(New Integer() {32, 0, 0, 0})
        Me.up_dwn_size_erstes_datenpaket.Location = New System.Drawing.Point(114, 568)
        Me.up_dwn_size_erstes_datenpaket.Maximum = New Decimal(New Integer() {1024, 0, 0, 0})
        Me.up_dwn_size_erstes_datenpaket.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.up_dwn_size_erstes_datenpaket.Name = "up_dwn_size_erstes_datenpaket"
        Me.up_dwn_size_erstes_datenpaket.Size = New System.Drawing.Size(46, 20)
        Me.up_dwn_size_erstes_datenpaket.TabIndex = 656
        Me.up_dwn_size_erstes_datenpaket.Value = New Decimal(New Integer() {128, 0, 0, 0})
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label87.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label87.Location = New System.Drawing.Point(Temp_max_init_when_Virgin, 591)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(85, 13)
        Me.Label87.TabIndex = 654
        Me.Label87.Text = "Anstossen Delay"
        '
        'Test_calc
        '
        Me.Test_calc.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.Test_calc.Location = New System.Drawing.Point(211, 277)
        Me.Test_calc.Name = "Test_calc"
        Me.Test_calc.Size = New System.Drawing.Size(49, 23)
        Me.Test_calc.TabIndex = 203
        Me.Test_calc.Text = "Test"
        Me.Test_calc.UseVisualStyleBackColor = False
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(2, 158)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(cmd_reset_selected_device, 13)
        Me.Label123.TabIndex = 201
        Me.Label123.Text = "Beginn B.:"
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label79.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label79.Location = New System.Drawing.Point(Temp_max_init_when_Virgin, 605)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(Value_means_calibr_is_ok, 13)
        Me.Label79.TabIndex = 651
        Me.Label79.Text = "DATA Delay INIT:"
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label75.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label75.Location = New System.Drawing.Point(8, 451)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(71, 15)
        Me.Label75.TabIndex = 639
        Me.Label75.Text = "N(Rest Buff)"
        '
        'Delay_time_bx
        '
        Me.Delay_time_bx.BackColor = System.Drawing.Color.Silver
        Me.Delay_time_bx.Location = New System.Drawing.Point(196, 183)
        Me.Delay_time_bx.Name = "Delay_time_bx"
        Me.Delay_time_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Delay_time_bx.Size = New System.Drawing.Size(Cmd_dev_manipulate_eeprom, 20)
        Me.Delay_time_bx.TabIndex = 204
        '
        'Chec_bx_read_all_232_buffer
        '
        Me.Chec_bx_read_all_232_buffer.AutoSize = True
        Me.Chec_bx_read_all_232_buffer.Location = New System.Drawing.Point(5, 411)
        Me.Chec_bx_read_all_232_buffer.Name = "Chec_bx_read_all_232_buffer"
        Me.Chec_bx_read_all_232_buffer.Size = New System.Drawing.Size(66, 17)
        Me.Chec_bx_read_all_232_buffer.TabIndex = 612
        Me.Chec_bx_read_all_232_buffer.Text = "Read All"
        Me.Chec_bx_read_all_232_buffer.UseVisualStyleBackColor = True
        '
        'beginn_byte_bx
        '
        Me.beginn_byte_bx.BackColor = System.Drawing.Color.Silver
        Me.beginn_byte_bx.Location = New System.Drawing.Point(Cmd_dev_manipulate_eeprom, 155)
        Me.beginn_byte_bx.Name = "beginn_byte_bx"
        Me.beginn_byte_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.beginn_byte_bx.Size = New System.Drawing.Size(45, 20)
        Me.beginn_byte_bx.TabIndex = 201
        '
        'Data_delay_init_delay
        '
        Me.Data_delay_init_delay.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Data_delay_init_delay.Location = New System.Drawing.Point(117, 595)
        Me.Data_delay_init_delay.Maximum = New Decimal(New Integer() {400, 0, 0, 0})
        Me.Data_delay_init_delay.Minimum = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Data_delay_init_delay.Name = "Data_delay_init_delay"
        Me.Data_delay_init_delay.Size = New System.Drawing.Size(46, 20)
        Me.Data_delay_init_delay.TabIndex = 652
        Me.Data_delay_init_delay.Value = New Decimal(New Integer() {25, 0, 0, 0})
        '
        'tx_bx_n_rest_buffer_bytes
        '
        Me.tx_bx_n_rest_buffer_bytes.BackColor = System.Drawing.Color.DarkGray
        Me.tx_bx_n_rest_buffer_bytes.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_bx_n_rest_buffer_bytes.Location = New System.Drawing.Point(11, 469)
        Me.tx_bx_n_rest_buffer_bytes.Multiline = True
        Me.tx_bx_n_rest_buffer_bytes.Name = "tx_bx_n_rest_buffer_bytes"
        Me.tx_bx_n_rest_buffer_bytes.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_bx_n_rest_buffer_bytes.Size = New System.Drawing.Size(cmd_all_device_reset, 25)
        Me.tx_bx_n_rest_buffer_bytes.TabIndex = 640
        Me.tx_bx_n_rest_buffer_bytes.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Strange_B_Counter_bx
        '
        Me.Strange_B_Counter_bx.BackColor = System.Drawing.Color.Silver
        Me.Strange_B_Counter_bx.Location = New System.Drawing.Point(79, cmd_all_device_tara)
        Me.Strange_B_Counter_bx.Name = "Strange_B_Counter_bx"
        Me.Strange_B_Counter_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
    End Sub
End Class
