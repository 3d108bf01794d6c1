Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeStartAndOptionTabs()
        '
        'Mouse_weight_Dev5
        '
        Me.Mouse_weight_Dev5.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev5.TabIndex = 206
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label118.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label118.Location = New System.Drawing.Point(984, 7)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(69, 15)
        Me.Label118.TabIndex = 222
        Me.Label118.Text = "15/02/2018"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label117.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label117.Location = New System.Drawing.Point(923, 6)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(46, 15)
        Me.Label117.TabIndex = 180
        Me.Label117.Text = "Logger"
        '
        'Start_log_bt
        '
        Me.Start_log_bt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_log_bt.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), Cmd_dev_manipulate_eeprom, Cmd_dev_manipulate_eeprom)
        Me.Start_log_bt.Location = New System.Drawing.Point(82, 172)
        Me.Start_log_bt.Name = "Start_log_bt"
        Me.Start_log_bt.Size = New System.Drawing.Size(111, 30)
        Me.Start_log_bt.TabIndex = 151
        Me.Start_log_bt.Text = "Start (S)"
        Me.Start_log_bt.UseVisualStyleBackColor = True
        '
        'Bt_clear_formular
        '
        Me.Bt_clear_formular.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_clear_formular.ForeColor = System.Drawing.Color.IndianRed
        Me.Bt_clear_formular.Location = New System.Drawing.Point(4, 2)
        Me.Bt_clear_formular.Name = "Bt_clear_formular"
        Me.Bt_clear_formular.Size = New System.Drawing.Size(146, 24)
        Me.Bt_clear_formular.TabIndex = 97
        Me.Bt_clear_formular.Text = "Clear Form (ESC)"
        Me.ToolTip1.SetToolTip(Me.Bt_clear_formular, "zweite verwendung von Tip1")
        Me.Bt_clear_formular.UseVisualStyleBackColor = True
        '
        'Ch_bx_header_debug
        '
        Me.Ch_bx_header_debug.AutoSize = True
        Me.Ch_bx_header_debug.Location = New System.Drawing.Point(459, 559)
        Me.Ch_bx_header_debug.Name = "Ch_bx_header_debug"
        Me.Ch_bx_header_debug.Size = New System.Drawing.Size(96, 17)
        Me.Ch_bx_header_debug.TabIndex = 600
        Me.Ch_bx_header_debug.Text = "Header Debug"
        Me.Ch_bx_header_debug.UseVisualStyleBackColor = True
        '
        'upd_CanceL_info_box
        '
        Me.upd_CanceL_info_box.BackColor = System.Drawing.Color.DarkGray
        Me.upd_CanceL_info_box.Location = New System.Drawing.Point(240, 800)
        Me.upd_CanceL_info_box.Name = "upd_CanceL_info_box"
        Me.upd_CanceL_info_box.Size = New System.Drawing.Size(66, 20)
        Me.upd_CanceL_info_box.TabIndex = 364
        '
        'Tab_page_left
        '
        Me.Tab_page_left.Controls.Add(Me.Tab_page_one)
        Me.Tab_page_left.Controls.Add(Me.TabPage12)
        Me.Tab_page_left.Controls.Add(Me.TabPage_Special)
        Me.Tab_page_left.Controls.Add(Me.TabPage_config)
        Me.Tab_page_left.Location = New System.Drawing.Point(12, 13)
        Me.Tab_page_left.Name = "Tab_page_left"
        Me.Tab_page_left.SelectedIndex = 0
        Me.Tab_page_left.Size = New System.Drawing.Size(296, 697)
        Me.Tab_page_left.TabIndex = 207
        '
        'Tab_page_one
        '
        Me.Tab_page_one.BackColor = System.Drawing.Color.Silver
        Me.Tab_page_one.Controls.Add(Me.TabControl_Logger_time_start)
        Me.Tab_page_one.Controls.Add(Me.GroupBox9)
        Me.Tab_page_one.Controls.Add(Me.Label71)
        Me.Tab_page_one.Location = New System.Drawing.Point(4, 22)
        Me.Tab_page_one.Name = "Tab_page_one"
        Me.Tab_page_one.Padding = New System.Windows.Forms.Padding(3)
        Me.Tab_page_one.Size = New System.Drawing.Size(288, 671)
        Me.Tab_page_one.TabIndex = 0
        Me.Tab_page_one.Text = "START"
        '
        'TabControl_Logger_time_start
        '
        Me.TabControl_Logger_time_start.Controls.Add(Me.TabPage1_logger_start)
        Me.TabControl_Logger_time_start.Controls.Add(Me.TabPage_time_start)
        Me.TabControl_Logger_time_start.Location = New System.Drawing.Point(13, 194)
        Me.TabControl_Logger_time_start.Name = "TabControl_Logger_time_start"
        Me.TabControl_Logger_time_start.SelectedIndex = 0
        Me.TabControl_Logger_time_start.Size = New System.Drawing.Size(257, 469)
        Me.TabControl_Logger_time_start.TabIndex = 693
        '
        'TabPage1_logger_start
        '
        Me.TabPage1_logger_start.BackColor = System.Drawing.Color.Silver
        Me.TabPage1_logger_start.Controls.Add(Me.PictureBox1)
        Me.TabPage1_logger_start.Controls.Add(Me.Label163)
        Me.TabPage1_logger_start.Controls.Add(Me.Start_right_now_label)
        Me.TabPage1_logger_start.Controls.Add(Me.Time_programmed_label)
        Me.TabPage1_logger_start.Controls.Add(Me.RadioButton_start_later)
        Me.TabPage1_logger_start.Controls.Add(Me.RadioButton_start_now)
        Me.TabPage1_logger_start.Controls.Add(Me.Label104)
        Me.TabPage1_logger_start.Controls.Add(Me.tx_bx_max_log_duration2)
        Me.TabPage1_logger_start.Controls.Add(Me.Start_log_bt)
        Me.TabPage1_logger_start.Controls.Add(Me.Label147)
        Me.TabPage1_logger_start.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1_logger_start.Name = "TabPage1_logger_start"
        Me.TabPage1_logger_start.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1_logger_start.Size = New System.Drawing.Size(249, 443)
        Me.TabPage1_logger_start.TabIndex = 0
        Me.TabPage1_logger_start.Text = "Start"
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(178, 84)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(cmd_freeze_selected_device, cmd_defreeze_selected_device)
        Me.PictureBox1.TabIndex = 664
        Me.PictureBox1.TabStop = False
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.Location = New System.Drawing.Point(67, 7)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(133, 23)
        Me.Label163.TabIndex = 697
        Me.Label163.Text = "START LOGGER:"
        '
        'Start_right_now_label
        '
        Me.Start_right_now_label.AutoSize = True
        Me.Start_right_now_label.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start_right_now_label.Location = New System.Drawing.Point(10, 85)
        Me.Start_right_now_label.Name = "Start_right_now_label"
        Me.Start_right_now_label.Size = New System.Drawing.Size(109, 15)
        Me.Start_right_now_label.TabIndex = 696
        Me.Start_right_now_label.Text = "START RIGHT NOW:"
        '
        'Time_programmed_label
        '
        Me.Time_programmed_label.AutoSize = True
        Me.Time_programmed_label.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Time_programmed_label.Location = New System.Drawing.Point(10, 115)
        Me.Time_programmed_label.Name = "Time_programmed_label"
        Me.Time_programmed_label.Size = New System.Drawing.Size(121, 15)
        Me.Time_programmed_label.TabIndex = 695
        Me.Time_programmed_label.Text = "TIME PROGRAMMED:"
        '
        'RadioButton_start_later
        '
        Me.RadioButton_start_later.AutoSize = True
        Me.RadioButton_start_later.Location = New System.Drawing.Point(143, 115)
        Me.RadioButton_start_later.Name = "RadioButton_start_later"
        Me.RadioButton_start_later.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_start_later.TabIndex = 694
        Me.RadioButton_start_later.TabStop = True
        Me.RadioButton_start_later.UseVisualStyleBackColor = True
        '
        'RadioButton_start_now
        '
        Me.RadioButton_start_now.AutoSize = True
        Me.RadioButton_start_now.Location = New System.Drawing.Point(143, 83)
        Me.RadioButton_start_now.Name = "RadioButton_start_now"
        Me.RadioButton_start_now.Size = New System.Drawing.Size(14, 13)
        Me.RadioButton_start_now.TabIndex = 693
        Me.RadioButton_start_now.TabStop = True
        Me.RadioButton_start_now.UseVisualStyleBackColor = True
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label104.Location = New System.Drawing.Point(90, 146)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(91, 15)
        Me.Label104.TabIndex = 658
        Me.Label104.Text = "Start Logger (S)"
        '
        'tx_bx_max_log_duration2
        '
        Me.tx_bx_max_log_duration2.BackColor = System.Drawing.Color.DarkGray
        Me.tx_bx_max_log_duration2.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_bx_max_log_duration2.Location = New System.Drawing.Point(122, 46)
        Me.tx_bx_max_log_duration2.Multiline = True
        Me.tx_bx_max_log_duration2.Name = "tx_bx_max_log_duration2"
        Me.tx_bx_max_log_duration2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_bx_max_log_duration2.Size = New System.Drawing.Size(111, 22)
        Me.tx_bx_max_log_duration2.TabIndex = 681
        Me.tx_bx_max_log_duration2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label147
        '
        Me.Label147.AutoSize = True
        Me.Label147.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label147.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label147.Location = New System.Drawing.Point(9, 49)
        Me.Label147.Name = "Label147"
        Me.Label147.Size = New System.Drawing.Size(109, 14)
        Me.Label147.TabIndex = 680
        Me.Label147.Text = "Max. Log. Duration:"
        '
        'TabPage_time_start
        '
        Me.TabPage_time_start.BackColor = System.Drawing.Color.Silver
        Me.TabPage_time_start.Controls.Add(Me.Label160)
        Me.TabPage_time_start.Controls.Add(Me.Label159)
        Me.TabPage_time_start.Controls.Add(Me.Latest_log_start_label)
        Me.TabPage_time_start.Controls.Add(Me.Label154)
        Me.TabPage_time_start.Controls.Add(Me.Now_DateTime_Label)
        Me.TabPage_time_start.Controls.Add(Me.Label155)
        Me.TabPage_time_start.Controls.Add(Me.Label_last_log_end)
        Me.TabPage_time_start.Controls.Add(Me.Label156)
        Me.TabPage_time_start.Controls.Add(Me.Label_earliest_log_start)
        Me.TabPage_time_start.Controls.Add(Me.Label157)
        Me.TabPage_time_start.Controls.Add(Me.Max_duration_label)
        Me.TabPage_time_start.Controls.Add(Me.Label158)
        Me.TabPage_time_start.Controls.Add(Me.Button_apply_start_time)
        Me.TabPage_time_start.Controls.Add(Me.Label146)
        Me.TabPage_time_start.Controls.Add(Me.RadioButton4_log_duration)
        Me.TabPage_time_start.Controls.Add(Me.RadioButton_log_end_time)
        Me.TabPage_time_start.Controls.Add(Me.Label35)
        Me.TabPage_time_start.Controls.Add(Me.DateTimePicker_end_time)
        Me.TabPage_time_start.Controls.Add(Me.Label145)
        Me.TabPage_time_start.Controls.Add(Me.DateTimePicker_start_time)
        Me.TabPage_time_start.Controls.Add(Me.Label88)
        Me.TabPage_time_start.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_time_start.Name = "TabPage_time_start"
        Me.TabPage_time_start.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_time_start.Size = New System.Drawing.Size(249, 443)
        Me.TabPage_time_start.TabIndex = 1
        Me.TabPage_time_start.Text = "Progr."
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.Location = New System.Drawing.Point(15, 269)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(54, 12)
        Me.Label160.TabIndex = 731
        Me.Label160.Text = "(Now + 4 D)"
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.Location = New System.Drawing.Point(15, 242)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(68, 12)
        Me.Label159.TabIndex = 730
        Me.Label159.Text = "(Now + 60 Min)"
        '
        'Latest_log_start_label
        '
        Me.Latest_log_start_label.AutoSize = True
        Me.Latest_log_start_label.Location = New System.Drawing.Point(135, 258)
        Me.Latest_log_start_label.Name = "Latest_log_start_label"
        Me.Latest_log_start_label.Size = New System.Drawing.Size(Cmd_all_device_freeze, 13)
        Me.Latest_log_start_label.TabIndex = 729
        Me.Latest_log_start_label.Text = "XX.xx.2018"
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(15, 258)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(85, 13)
        Me.Label154.TabIndex = 728
        Me.Label154.Text = "Latest Log-Start:"
        '
        'Now_DateTime_Label
        '
        Me.Now_DateTime_Label.AutoSize = True
        Me.Now_DateTime_Label.Location = New System.Drawing.Point(135, 176)
        Me.Now_DateTime_Label.Name = "Now_DateTime_Label"
        Me.Now_DateTime_Label.Size = New System.Drawing.Size(Cmd_all_device_freeze, 13)
        Me.Now_DateTime_Label.TabIndex = 727
        Me.Now_DateTime_Label.Text = "XX.xx.2018"
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Location = New System.Drawing.Point(15, 176)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(87, 13)
        Me.Label155.TabIndex = 726
        Me.Label155.Text = "Now (DateTime):"
        '
        'Label_last_log_end
        '
        Me.Label_last_log_end.AutoSize = True
        Me.Label_last_log_end.Location = New System.Drawing.Point(135, 285)
        Me.Label_last_log_end.Name = "Label_last_log_end"
        Me.Label_last_log_end.Size = New System.Drawing.Size(Cmd_all_device_freeze, 13)
        Me.Label_last_log_end.TabIndex = 725
        Me.Label_last_log_end.Text = "XX.xx.2018"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Location = New System.Drawing.Point(15, 285)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(73, 13)
        Me.Label156.TabIndex = 724
        Me.Label156.Text = "Last Log-End:"
        '
        'Label_earliest_log_start
        '
        Me.Label_earliest_log_start.AutoSize = True
        Me.Label_earliest_log_start.Location = New System.Drawing.Point(135, 231)
        Me.Label_earliest_log_start.Name = "Label_earliest_log_start"
        Me.Label_earliest_log_start.Size = New System.Drawing.Size(Cmd_all_device_freeze, 13)
        Me.Label_earliest_log_start.TabIndex = 723
        Me.Label_earliest_log_start.Text = "XX.xx.2018"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Location = New System.Drawing.Point(15, 231)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(90, 13)
        Me.Label157.TabIndex = 722
        Me.Label157.Text = "Earliest Log-Start:"
        '
        'Max_duration_label
        '
        Me.Max_duration_label.AutoSize = True
        Me.Max_duration_label.Location = New System.Drawing.Point(135, 204)
        Me.Max_duration_label.Name = "Max_duration_label"
        Me.Max_duration_label.Size = New System.Drawing.Size(Cmd_set_autostart_time, 13)
        Me.Max_duration_label.TabIndex = 721
        Me.Max_duration_label.Text = "1D 22H 0S"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Location = New System.Drawing.Point(15, 204)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(97, 13)
        Me.Label158.TabIndex = 720
        Me.Label158.Text = "Max. Log-Duration:"
        '
        'Button_apply_start_time
        '
        Me.Button_apply_start_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button_apply_start_time.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), Cmd_dev_manipulate_eeprom, Cmd_dev_manipulate_eeprom)
        Me.Button_apply_start_time.Location = New System.Drawing.Point(181, 82)
        Me.Button_apply_start_time.Name = "Button_apply_start_time"
        Me.Button_apply_start_time.Size = New System.Drawing.Size(cmd_start_bootloader, 42)
        Me.Button_apply_start_time.TabIndex = 685
        Me.Button_apply_start_time.Text = "Apply"
        Me.Button_apply_start_time.UseVisualStyleBackColor = True
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label146.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label146.Location = New System.Drawing.Point(10, 425)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(207, 15)
        Me.Label146.TabIndex = 663
        Me.Label146.Text = "Format: dd/mm/yyyy                hh/mm"
        '
        'RadioButton4_log_duration
        '
        Me.RadioButton4_log_duration.AutoSize = True
        Me.RadioButton4_log_duration.Location = New System.Drawing.Point(108, 83)
        Me.RadioButton4_log_duration.Name = "RadioButton4_log_duration"
        Me.RadioButton4_log_duration.Size = New System.Drawing.Size(65, 17)
        Me.RadioButton4_log_duration.TabIndex = 696
        Me.RadioButton4_log_duration.TabStop = True
        Me.RadioButton4_log_duration.Text = "Duration"
        Me.RadioButton4_log_duration.UseVisualStyleBackColor = True
        '
        'RadioButton_log_end_time
        '
        Me.RadioButton_log_end_time.AutoSize = True
        Me.RadioButton_log_end_time.Location = New System.Drawing.Point(12, 83)
        Me.RadioButton_log_end_time.Name = "RadioButton_log_end_time"
        Me.RadioButton_log_end_time.Size = New System.Drawing.Size(91, 17)
        Me.RadioButton_log_end_time.TabIndex = 695
        Me.RadioButton_log_end_time.TabStop = True
        Me.RadioButton_log_end_time.Text = "Log End Time"
        Me.RadioButton_log_end_time.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(9, 3)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(235, 23)
        Me.Label35.TabIndex = 664
        Me.Label35.Text = "TIME PROGRAMMED START:"
        '
        'DateTimePicker_end_time
        '
        Me.DateTimePicker_end_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker_end_time.Location = New System.Drawing.Point(10, 129)
        Me.DateTimePicker_end_time.Name = "DateTimePicker_end_time"
        Me.DateTimePicker_end_time.Size = New System.Drawing.Size(228, 22)
        Me.DateTimePicker_end_time.TabIndex = 685
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.Location = New System.Drawing.Point(10, 111)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(83, 15)
        Me.Label145.TabIndex = 686
        Me.Label145.Text = "Log End Time:"
        '
        'DateTimePicker_start_time
        '
        Me.DateTimePicker_start_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.DateTimePicker_start_time.Location = New System.Drawing.Point(10, cmd_freeze_selected_device)
        Me.DateTimePicker_start_time.Name = "DateTimePicker_start_time"
        Me.DateTimePicker_start_time.Size = New System.Drawing.Size(228, 22)
        Me.DateTimePicker_start_time.TabIndex = 666
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label88.Location = New System.Drawing.Point(10, 35)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(90, 15)
        Me.Label88.TabIndex = 684
        Me.Label88.Text = "Log Start Time:"
        '
        'GroupBox9
        '
        Me.GroupBox9.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox9.Controls.Add(Me.Atempt_vor_text)
        Me.GroupBox9.Controls.Add(Me.Read_Attempt_Label)
        Me.GroupBox9.Controls.Add(Me.Label_Baudrate)
        Me.GroupBox9.Controls.Add(Me.Label_comPort_no)
        Me.GroupBox9.Controls.Add(Me.Label103)
        Me.GroupBox9.Controls.Add(Me.but_read_status)
        Me.GroupBox9.Controls.Add(Me.Label102)
        Me.GroupBox9.Controls.Add(Me.Bt_config_logger)
        Me.GroupBox9.Controls.Add(Me.Pic_bx_Read_sucess)
        Me.GroupBox9.Location = New System.Drawing.Point(13, Cmd_read_time_grid_log_wo_busy)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(257, 140)
        Me.GroupBox9.TabIndex = 657
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Tag = ""
        '
        'Atempt_vor_text
        '
        Me.Atempt_vor_text.AutoSize = True
        Me.Atempt_vor_text.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Atempt_vor_text.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Atempt_vor_text.Location = New System.Drawing.Point(22, 78)
        Me.Atempt_vor_text.Name = "Atempt_vor_text"
        Me.Atempt_vor_text.Size = New System.Drawing.Size(49, 14)
        Me.Atempt_vor_text.TabIndex = 663
        Me.Atempt_vor_text.Text = "Atempt:"
        '
        'Read_Attempt_Label
        '
        Me.Read_Attempt_Label.AutoSize = True
        Me.Read_Attempt_Label.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Read_Attempt_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Read_Attempt_Label.Location = New System.Drawing.Point(72, 78)
        Me.Read_Attempt_Label.Name = "Read_Attempt_Label"
        Me.Read_Attempt_Label.Size = New System.Drawing.Size(11, 15)
        Me.Read_Attempt_Label.TabIndex = 662
        Me.Read_Attempt_Label.Text = "-"
        '
        'Label_Baudrate
        '
        Me.Label_Baudrate.AutoSize = True
        Me.Label_Baudrate.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_Baudrate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_Baudrate.Location = New System.Drawing.Point(182, Hum_max_init_when_Virgin)
        Me.Label_Baudrate.Name = "Label_Baudrate"
        Me.Label_Baudrate.Size = New System.Drawing.Size(cmd_freeze_selected_device, 13)
        Me.Label_Baudrate.TabIndex = 661
        Me.Label_Baudrate.Text = "COM PORT"
        '
        'Label_comPort_no
        '
        Me.Label_comPort_no.AutoSize = True
        Me.Label_comPort_no.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_comPort_no.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label_comPort_no.Location = New System.Drawing.Point(182, cmd_freeze_selected_device)
        Me.Label_comPort_no.Name = "Label_comPort_no"
        Me.Label_comPort_no.Size = New System.Drawing.Size(cmd_freeze_selected_device, 13)
        Me.Label_comPort_no.TabIndex = 660
        Me.Label_comPort_no.Text = "COM PORT"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.Location = New System.Drawing.Point(14, 108)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(99, 15)
        Me.Label103.TabIndex = 657
        Me.Label103.Text = "Config Logger (C)"
        '
        'but_read_status
        '
        Me.but_read_status.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.but_read_status.ForeColor = System.Drawing.Color.Green
        Me.but_read_status.Location = New System.Drawing.Point(12, 45)
        Me.but_read_status.Name = "but_read_status"
        Me.but_read_status.Size = New System.Drawing.Size(89, 30)
        Me.but_read_status.TabIndex = 223
        Me.but_read_status.Text = "Read (R)"
        Me.ToolTip1.SetToolTip(Me.but_read_status, "zweite verwendung von Tip1")
        Me.but_read_status.UseVisualStyleBackColor = True
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.Location = New System.Drawing.Point(14, 27)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(92, 15)
        Me.Label102.TabIndex = 656
        Me.Label102.Text = "Read Logger (R)"
        '
        'Bt_config_logger
        '
        Me.Bt_config_logger.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_config_logger.ForeColor = System.Drawing.Color.Purple
        Me.Bt_config_logger.Location = New System.Drawing.Point(119, 100)
        Me.Bt_config_logger.Name = "Bt_config_logger"
        Me.Bt_config_logger.Size = New System.Drawing.Size(89, 30)
        Me.Bt_config_logger.TabIndex = 224
        Me.Bt_config_logger.Text = "Config (C)"
        Me.Bt_config_logger.UseVisualStyleBackColor = True
        '
        'Pic_bx_Read_sucess
        '
        Me.Pic_bx_Read_sucess.Location = New System.Drawing.Point(112, Cmd_read_time_grid_without_bussy)
        Me.Pic_bx_Read_sucess.Name = "Pic_bx_Read_sucess"
        Me.Pic_bx_Read_sucess.Size = New System.Drawing.Size(cmd_freeze_selected_device, cmd_defreeze_selected_device)
        Me.Pic_bx_Read_sucess.TabIndex = 576
        Me.Pic_bx_Read_sucess.TabStop = False
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.Location = New System.Drawing.Point(86, 13)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(102, 23)
        Me.Label71.TabIndex = 653
        Me.Label71.Text = "GET STATUS"
        '
        'TabPage12
        '
        Me.TabPage12.BackColor = System.Drawing.Color.Silver
        Me.TabPage12.Controls.Add(Me.Button2)
        Me.TabPage12.Controls.Add(Me.GroupBox10)
        Me.TabPage12.Controls.Add(Me.GroupBox20)
        Me.TabPage12.Controls.Add(Me.GroupBox7)
        Me.TabPage12.Controls.Add(Me.GroupBox11)
        Me.TabPage12.Location = New System.Drawing.Point(4, 22)
        Me.TabPage12.Name = "TabPage12"
        Me.TabPage12.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage12.Size = New System.Drawing.Size(288, 671)
        Me.TabPage12.TabIndex = 2
        Me.TabPage12.Text = "OPTIONS:"
        '
        'Button2
        '
        Me.Button2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), Cmd_dev_manipulate_eeprom, Cmd_dev_manipulate_eeprom)
        Me.Button2.Location = New System.Drawing.Point(212, 478)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(cmd_start_bootloader, 42)
        Me.Button2.TabIndex = 732
        Me.Button2.Text = "Test"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'GroupBox10
        '
        Me.GroupBox10.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox10.Controls.Add(Me.Max_clock_Deviation_up_dw)
        Me.GroupBox10.Controls.Add(Me.Label70)
        Me.GroupBox10.Location = New System.Drawing.Point(10, 310)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(259, 100)
        Me.GroupBox10.TabIndex = 656
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "Logger internal Clock"
        '
        'GroupBox20
        '
        Me.GroupBox20.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox20.Controls.Add(Me.Label151)
        Me.GroupBox20.Controls.Add(Me.Bt_Baud_to_9K6KB)
        Me.GroupBox20.Controls.Add(Me.Bt_Baud_to_115KB)
        Me.GroupBox20.Location = New System.Drawing.Point(10, 137)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(259, Cmd_all_device_freeze)
        Me.GroupBox20.TabIndex = 686
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "Change Device Baudrate:"
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.Location = New System.Drawing.Point(3, 27)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(117, 15)
        Me.Label151.TabIndex = 674
        Me.Label151.Text = "Set Logger Baudrate:"
        '
        'Bt_Baud_to_9K6KB
        '
        Me.Bt_Baud_to_9K6KB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_Baud_to_9K6KB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), Cmd_dev_manipulate_eeprom, Cmd_dev_manipulate_eeprom)
        Me.Bt_Baud_to_9K6KB.Location = New System.Drawing.Point(193, 19)
        Me.Bt_Baud_to_9K6KB.Name = "Bt_Baud_to_9K6KB"
        Me.Bt_Baud_to_9K6KB.Size = New System.Drawing.Size(cmd_freeze_selected_device, 30)
        Me.Bt_Baud_to_9K6KB.TabIndex = 685
        Me.Bt_Baud_to_9K6KB.Text = "9,6KB"
        Me.Bt_Baud_to_9K6KB.UseVisualStyleBackColor = True
        '
        'Bt_Baud_to_115KB
        '
        Me.Bt_Baud_to_115KB.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_Baud_to_115KB.ForeColor = System.Drawing.Color.FromArgb(CType(CType(128, Byte), Integer), Cmd_dev_manipulate_eeprom, Cmd_dev_manipulate_eeprom)
        Me.Bt_Baud_to_115KB.Location = New System.Drawing.Point(123, 19)
        Me.Bt_Baud_to_115KB.Name = "Bt_Baud_to_115KB"
        Me.Bt_Baud_to_115KB.Size = New System.Drawing.Size(cmd_freeze_selected_device, 30)
        Me.Bt_Baud_to_115KB.TabIndex = 684
        Me.Bt_Baud_to_115KB.Text = "115KB"
        Me.Bt_Baud_to_115KB.UseVisualStyleBackColor = True
        '
        'GroupBox7
        '
        Me.GroupBox7.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox7.Controls.Add(Me.bt_Demo_file_to_xls)
        Me.GroupBox7.Controls.Add(Me.ch_bx_use_example_txt_file)
        Me.GroupBox7.Location = New System.Drawing.Point(10, 204)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(259, 100)
        Me.GroupBox7.TabIndex = 655
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "Demo-File Actions"
        '
        'bt_Demo_file_to_xls
        '
        Me.bt_Demo_file_to_xls.BackColor = System.Drawing.Color.Silver
        Me.bt_Demo_file_to_xls.Location = New System.Drawing.Point(128, 23)
        Me.bt_Demo_file_to_xls.Name = "bt_Demo_file_to_xls"
        Me.bt_Demo_file_to_xls.Size = New System.Drawing.Size(90, 27)
        Me.bt_Demo_file_to_xls.TabIndex = 652
        Me.bt_Demo_file_to_xls.Text = "demo file to xls*"
        Me.bt_Demo_file_to_xls.UseVisualStyleBackColor = False
        '
        'ch_bx_use_example_txt_file
        '
        Me.ch_bx_use_example_txt_file.AutoSize = True
        Me.ch_bx_use_example_txt_file.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ch_bx_use_example_txt_file.Location = New System.Drawing.Point(23, 29)
        Me.ch_bx_use_example_txt_file.Name = "ch_bx_use_example_txt_file"
        Me.ch_bx_use_example_txt_file.Size = New System.Drawing.Size(102, 19)
        Me.ch_bx_use_example_txt_file.TabIndex = 654
        Me.ch_bx_use_example_txt_file.Text = "Use demo file"
        Me.ch_bx_use_example_txt_file.UseVisualStyleBackColor = True
        '
        'GroupBox11
        '
        Me.GroupBox11.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox11.Controls.Add(Me.ComboBox_Ports_aviable)
        Me.GroupBox11.Controls.Add(Me.Label42)
        Me.GroupBox11.Controls.Add(Me.ComboBox_Baudrate)
        Me.GroupBox11.Controls.Add(Me.Label101)
        Me.GroupBox11.FlatStyle = System.Windows.Forms.FlatStyle.System
        Me.GroupBox11.Location = New System.Drawing.Point(10, 31)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(257, 100)
        Me.GroupBox11.TabIndex = 657
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "Change Program Baudrate and Port:"
        '
        'ComboBox_Baudrate
        '
        Me.ComboBox_Baudrate.BackColor = System.Drawing.Color.Silver
        Me.ComboBox_Baudrate.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Baudrate.Items.AddRange(New Object() {"115200", "9600"})
        Me.ComboBox_Baudrate.Location = New System.Drawing.Point(Value_means_calibr_is_ok, Cmd_all_device_freeze)
        Me.ComboBox_Baudrate.Name = "ComboBox_Baudrate"
        Me.ComboBox_Baudrate.Size = New System.Drawing.Size(74, 21)
        Me.ComboBox_Baudrate.TabIndex = 654
        '
        'Label101
        '
        Me.Label101.AutoSize = True
        Me.Label101.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label101.Location = New System.Drawing.Point(10, Cmd_dev_manipulate_eeprom)
        Me.Label101.Name = "Label101"
        Me.Label101.Size = New System.Drawing.Size(65, 15)
        Me.Label101.TabIndex = 655
        Me.Label101.Text = "BAUDRATE:"
        '
        'TabPage_Special
        '
        Me.TabPage_Special.BackColor = System.Drawing.Color.Silver
        Me.TabPage_Special.Controls.Add(Me.Label14)
        Me.TabPage_Special.Controls.Add(Me.Label105)
        Me.TabPage_Special.Controls.Add(Me.GroupBox8)
        Me.TabPage_Special.Controls.Add(Me.GroupBox15)
        Me.TabPage_Special.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_Special.Name = "TabPage_Special"
        Me.TabPage_Special.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_Special.Size = New System.Drawing.Size(288, 671)
        Me.TabPage_Special.TabIndex = 3
        Me.TabPage_Special.Text = "Special"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.Location = New System.Drawing.Point(20, 22)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(191, 23)
        Me.Label14.TabIndex = 687
        Me.Label14.Text = "Logger Special Actions:"
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label105.Location = New System.Drawing.Point(cmd_all_device_tara, 482)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(191, 23)
        Me.Label105.TabIndex = 657
        Me.Label105.Text = "Logger Special Actions:"
        '
        'GroupBox8
        '
        Me.GroupBox8.BackColor = System.Drawing.Color.Silver
        Me.GroupBox8.Controls.Add(Me.Fake_time_set)
        Me.GroupBox8.Controls.Add(Me.bt_set_fake_time)
        Me.GroupBox8.Location = New System.Drawing.Point(6, 516)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(257, Value_means_calibr_is_ok)
        Me.GroupBox8.TabIndex = 656
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "Fake Time (Test)"
        '
        'bt_set_fake_time
        '
        Me.bt_set_fake_time.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.bt_set_fake_time.ForeColor = System.Drawing.Color.Black
        Me.bt_set_fake_time.Location = New System.Drawing.Point(129, 32)
        Me.bt_set_fake_time.Name = "bt_set_fake_time"
        Me.bt_set_fake_time.Size = New System.Drawing.Size(104, 23)
        Me.bt_set_fake_time.TabIndex = 653
        Me.bt_set_fake_time.Text = "Set fake Time"
        Me.ToolTip1.SetToolTip(Me.bt_set_fake_time, "zweite verwendung von Tip1")
        Me.bt_set_fake_time.UseVisualStyleBackColor = True
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox15.Controls.Add(Me.Label161)
        Me.GroupBox15.Controls.Add(Me.up_dwn_Max_downloadtime)
        Me.GroupBox15.Controls.Add(Me.CheckBox_check_end_char)
        Me.GroupBox15.Controls.Add(Me.up_down_sw_timer)
        Me.GroupBox15.Controls.Add(Me.Label57)
        Me.GroupBox15.Controls.Add(Me.Up_down_232Buff_size)
        Me.GroupBox15.Controls.Add(Me.Up_dwn_download_timer_loop)
        Me.GroupBox15.Controls.Add(Me.Label68)
        Me.GroupBox15.Controls.Add(Me.Label148)
        Me.GroupBox15.Controls.Add(Me.Up_down_232_threshold)
        Me.GroupBox15.Controls.Add(Me.Label72)
        Me.GroupBox15.Controls.Add(Me.CheckBox_watchdog_wait)
        Me.GroupBox15.Controls.Add(Me.Up_down_232_init_delay)
        Me.GroupBox15.Controls.Add(Me.Label141)
        Me.GroupBox15.Controls.Add(Me.Label140)
        Me.GroupBox15.Controls.Add(Me.up_down_Timing_after_Watchdog)
        Me.GroupBox15.Controls.Add(Me.Label69)
        Me.GroupBox15.Controls.Add(Me.Label108)
        Me.GroupBox15.Controls.Add(Me.Time_between_com_and_data)
        Me.GroupBox15.Controls.Add(Me.Up_down_232_delay_b)
        Me.GroupBox15.Controls.Add(Me.Label73)
        Me.GroupBox15.Controls.Add(Me.Label76)
        Me.GroupBox15.Controls.Add(Me.Up_down_232_delay_c)
        Me.GroupBox15.Location = New System.Drawing.Point(6, cmd_read_config)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(257, 421)
        Me.GroupBox15.TabIndex = 668
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "232 Timing"
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label161.Location = New System.Drawing.Point(70, 164)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(135, 13)
        Me.Label161.TabIndex = 673
        Me.Label161.Text = "Max Download -Time (Seec)"
        '
        'up_dwn_Max_downloadtime
        '
        Me.up_dwn_Max_downloadtime.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.up_dwn_Max_downloadtime.Location = New System.Drawing.Point(Temp_min_init_when_Virgin, 161)
        Me.up_dwn_Max_downloadtime.Maximum = New Decimal(New Integer() {180, 0, 0, 0})
        Me.up_dwn_Max_downloadtime.Name = "up_dwn_Max_downloadtime"
        Me.up_dwn_Max_downloadtime.Size = New System.Drawing.Size(46, 20)
        Me.up_dwn_Max_downloadtime.TabIndex = 672
        Me.up_dwn_Max_downloadtime.Value = New Decimal(New Integer() {Cmd_set_autostart_time, 0, 0, 0})
        '
        'CheckBox_check_end_char
        '
        Me.CheckBox_check_end_char.AutoSize = True
        Me.CheckBox_check_end_char.Location = New System.Drawing.Point(cmd_defreeze_selected_device, 264)
        Me.CheckBox_check_end_char.Name = "CheckBox_check_end_char"
        Me.CheckBox_check_end_char.Size = New System.Drawing.Size(132, 17)
        Me.CheckBox_check_end_char.TabIndex = 654
        Me.CheckBox_check_end_char.Text = "Check for End Chr ""¶"""
        Me.CheckBox_check_end_char.UseVisualStyleBackColor = True
        '
        'up_down_sw_timer
        '
        Me.up_down_sw_timer.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.up_down_sw_timer.Location = New System.Drawing.Point(16, 186)
        Me.up_down_sw_timer.Maximum = New Decimal(New Integer() {777, 0, 0, 0})
        Me.up_down_sw_timer.Name = "up_down_sw_timer"
        Me.up_down_sw_timer.Size = New System.Drawing.Size(46, 20)
        Me.up_down_sw_timer.TabIndex = 671
        Me.up_down_sw_timer.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Vani", 8.25!)
        Me.Label57.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label57.Location = New System.Drawing.Point(68, 187)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(87, 20)
        Me.Label57.TabIndex = 670
        Me.Label57.Text = "SW Start Timer"
        '
        'Up_down_232Buff_size
        '
        Me.Up_down_232Buff_size.Increment = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Up_down_232Buff_size.Location = New System.Drawing.Point(11, 211)
        Me.Up_down_232Buff_size.Maximum = New Decimal(New Integer() {16348, 0, 0, 0})
        Me.Up_down_232Buff_size.Name = "Up_down_232Buff_size"
        Me.Up_down_232Buff_size.Size = New System.Drawing.Size(cmd_freeze_selected_device, 20)
        Me.Up_down_232Buff_size.TabIndex = 438
        Me.Up_down_232Buff_size.Value = New Decimal(New Integer() {4096, 0, 0, 0})
        '
        'Up_dwn_download_timer_loop
        '
        Me.Up_dwn_download_timer_loop.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Up_dwn_download_timer_loop.Location = New System.Drawing.Point(17, 135)
        Me.Up_dwn_download_timer_loop.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Up_dwn_download_timer_loop.Name = "Up_dwn_download_timer_loop"
        Me.Up_dwn_download_timer_loop.Size = New System.Drawing.Size(46, 20)
        Me.Up_dwn_download_timer_loop.TabIndex = 668
        Me.Up_dwn_download_timer_loop.Value = New Decimal(New Integer() {Cmd_set_autostart_time, 0, 0, 0})
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Vani", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label68.Location = New System.Drawing.Point(72, 213)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(97, 20)
        Me.Label68.TabIndex = 638
        Me.Label68.Text = "RS232 BufferSize:"
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label148.Location = New System.Drawing.Point(69, 139)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(144, 13)
        Me.Label148.TabIndex = 669
        Me.Label148.Text = "Download Loop Time (mSeec)"
        '
        'Up_down_232_threshold
        '
        Me.Up_down_232_threshold.Increment = New Decimal(New Integer() {32, 0, 0, 0})
        Me.Up_down_232_threshold.Location = New System.Drawing.Point(Temp_min_init_when_Virgin, 238)
        Me.Up_down_232_threshold.Maximum = New Decimal(New Integer() {4096, 0, 0, 0})
        Me.Up_down_232_threshold.Name = "Up_down_232_threshold"
        Me.Up_down_232_threshold.Size = New System.Drawing.Size(46, 20)
        Me.Up_down_232_threshold.TabIndex = 639
        Me.Up_down_232_threshold.Value = New Decimal(New Integer() {32, 0, 0, 0})
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Vani", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label72.Location = New System.Drawing.Point(69, 239)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(96, 20)
        Me.Label72.TabIndex = 641
        Me.Label72.Text = "RS232 Threshold:"
        '
        'CheckBox_watchdog_wait
        '
        Me.CheckBox_watchdog_wait.AutoSize = True
        Me.CheckBox_watchdog_wait.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CheckBox_watchdog_wait.Location = New System.Drawing.Point(50, 110)
        Me.CheckBox_watchdog_wait.Name = "CheckBox_watchdog_wait"
        Me.CheckBox_watchdog_wait.Size = New System.Drawing.Size(136, 17)
        Me.CheckBox_watchdog_wait.TabIndex = 666
        Me.CheckBox_watchdog_wait.Text = "Watchdog wait method"
        Me.CheckBox_watchdog_wait.UseVisualStyleBackColor = True
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label141.Location = New System.Drawing.Point(20, 22)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(32, 13)
        Me.Label141.TabIndex = 667
        Me.Label141.Text = "mSec"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label140.Location = New System.Drawing.Point(72, 89)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(122, 13)
        Me.Label140.TabIndex = 666
        Me.Label140.Text = "Adapter Switch On Delay"
        '
        'up_down_Timing_after_Watchdog
        '
        Me.up_down_Timing_after_Watchdog.Increment = New Decimal(New Integer() {10, 0, 0, 0})
    End Sub
End Class
