Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeConfigTabAndLog()
        '
        'up_down_Timing_after_Watchdog
        '
        Me.up_down_Timing_after_Watchdog.Location = New System.Drawing.Point(17, Cmd_reset_start_bootl_and_freeze)
        Me.up_down_Timing_after_Watchdog.Maximum = New Decimal(New Integer() {1100, 0, 0, 0})
        Me.up_down_Timing_after_Watchdog.Name = "up_down_Timing_after_Watchdog"
        Me.up_down_Timing_after_Watchdog.Size = New System.Drawing.Size(46, 20)
        Me.up_down_Timing_after_Watchdog.TabIndex = 661
        Me.up_down_Timing_after_Watchdog.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label108.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label108.Location = New System.Drawing.Point(72, 66)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(69, 13)
        Me.Label108.TabIndex = 662
        Me.Label108.Text = "RS232 Timing"
        '
        'Up_down_232_delay_b
        '
        Me.Up_down_232_delay_b.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Up_down_232_delay_b.Location = New System.Drawing.Point(Temp_min_init_when_Virgin, 343)
        Me.Up_down_232_delay_b.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Up_down_232_delay_b.Name = "Up_down_232_delay_b"
        Me.Up_down_232_delay_b.Size = New System.Drawing.Size(46, 20)
        Me.Up_down_232_delay_b.TabIndex = 643
        Me.Up_down_232_delay_b.Value = New Decimal(New Integer() {600, 0, 0, 0})
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label73.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label73.Location = New System.Drawing.Point(68, 346)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(95, 13)
        Me.Label73.TabIndex = 642
        Me.Label73.Text = "RS232 Delay short:"
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label76.Location = New System.Drawing.Point(68, 316)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(90, 13)
        Me.Label76.TabIndex = 644
        Me.Label76.Text = "RS232 Delay long:"
        '
        'Up_down_232_delay_c
        '
        Me.Up_down_232_delay_c.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Up_down_232_delay_c.Location = New System.Drawing.Point(16, 311)
        Me.Up_down_232_delay_c.Maximum = New Decimal(New Integer() {1500, 0, 0, 0})
        Me.Up_down_232_delay_c.Name = "Up_down_232_delay_c"
        Me.Up_down_232_delay_c.Size = New System.Drawing.Size(46, 20)
        Me.Up_down_232_delay_c.TabIndex = 647
        Me.Up_down_232_delay_c.Value = New Decimal(New Integer() {999, 0, 0, 0})
        '
        'TabPage_config
        '
        Me.TabPage_config.BackColor = System.Drawing.Color.Silver
        Me.TabPage_config.Controls.Add(Me.Intervall_granularity_default_bt)
        Me.TabPage_config.Controls.Add(Me.GroupBox6)
        Me.TabPage_config.Location = New System.Drawing.Point(4, 22)
        Me.TabPage_config.Name = "TabPage_config"
        Me.TabPage_config.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage_config.Size = New System.Drawing.Size(288, 671)
        Me.TabPage_config.TabIndex = 4
        Me.TabPage_config.Text = "Config"
        '
        'Intervall_granularity_default_bt
        '
        Me.Intervall_granularity_default_bt.Controls.Add(Me.Button3)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.Label107)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.tx_bx_granularity_string)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.tx_bx_intervall_string)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.Label112)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.Label111)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.up_down_granularity)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.Label110)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.Granularity_label)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.up_down_intervall)
        Me.Intervall_granularity_default_bt.Controls.Add(Me.Intervall_label)
        Me.Intervall_granularity_default_bt.Location = New System.Drawing.Point(8, 463)
        Me.Intervall_granularity_default_bt.Name = "Intervall_granularity_default_bt"
        Me.Intervall_granularity_default_bt.Size = New System.Drawing.Size(255, 130)
        Me.Intervall_granularity_default_bt.TabIndex = 662
        Me.Intervall_granularity_default_bt.TabStop = False
        '
        'Button3
        '
        Me.Button3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button3.ForeColor = System.Drawing.Color.MediumPurple
        Me.Button3.Location = New System.Drawing.Point(184, 101)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(51, 22)
        Me.Button3.TabIndex = 681
        Me.Button3.Text = "Default"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label107.Location = New System.Drawing.Point(180, 30)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(65, 15)
        Me.Label107.TabIndex = 673
        Me.Label107.Text = "H/Min/Sec"
        '
        'tx_bx_granularity_string
        '
        Me.tx_bx_granularity_string.BackColor = System.Drawing.Color.DarkGray
        Me.tx_bx_granularity_string.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_bx_granularity_string.Location = New System.Drawing.Point(184, 76)
        Me.tx_bx_granularity_string.Multiline = True
        Me.tx_bx_granularity_string.Name = "tx_bx_granularity_string"
        Me.tx_bx_granularity_string.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_bx_granularity_string.Size = New System.Drawing.Size(51, 22)
        Me.tx_bx_granularity_string.TabIndex = 672
        Me.tx_bx_granularity_string.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'tx_bx_intervall_string
        '
        Me.tx_bx_intervall_string.BackColor = System.Drawing.Color.DarkGray
        Me.tx_bx_intervall_string.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_bx_intervall_string.Location = New System.Drawing.Point(183, 48)
        Me.tx_bx_intervall_string.Multiline = True
        Me.tx_bx_intervall_string.Name = "tx_bx_intervall_string"
        Me.tx_bx_intervall_string.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_bx_intervall_string.Size = New System.Drawing.Size(52, 22)
        Me.tx_bx_intervall_string.TabIndex = 653
        Me.tx_bx_intervall_string.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label112.Location = New System.Drawing.Point(150, Value_means_calibr_is_ok)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(28, 14)
        Me.Label112.TabIndex = 671
        Me.Label112.Text = "Sec."
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label111.Location = New System.Drawing.Point(150, cmd_defreeze_selected_device)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(28, 14)
        Me.Label111.TabIndex = 653
        Me.Label111.Text = "Sec."
        '
        'up_down_granularity
        '
        Me.up_down_granularity.BackColor = System.Drawing.Color.Silver
        Me.up_down_granularity.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.up_down_granularity.Location = New System.Drawing.Point(103, 76)
        Me.up_down_granularity.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.up_down_granularity.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.up_down_granularity.Name = "up_down_granularity"
        Me.up_down_granularity.Size = New System.Drawing.Size(Cmd_sel_device_hold_on, 22)
        Me.up_down_granularity.TabIndex = 670
        Me.up_down_granularity.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.Location = New System.Drawing.Point(15, 23)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(98, 15)
        Me.Label110.TabIndex = 668
        Me.Label110.Text = "LOGGER TIMING:"
        '
        'Granularity_label
        '
        Me.Granularity_label.AutoSize = True
        Me.Granularity_label.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Granularity_label.Location = New System.Drawing.Point(12, 81)
        Me.Granularity_label.Name = "Granularity_label"
        Me.Granularity_label.Size = New System.Drawing.Size(82, 15)
        Me.Granularity_label.TabIndex = 664
        Me.Granularity_label.Text = "GRANULARITY:"
        '
        'up_down_intervall
        '
        Me.up_down_intervall.BackColor = System.Drawing.Color.Silver
        Me.up_down_intervall.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.up_down_intervall.Location = New System.Drawing.Point(103, 51)
        Me.up_down_intervall.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.up_down_intervall.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.up_down_intervall.Name = "up_down_intervall"
        Me.up_down_intervall.Size = New System.Drawing.Size(Cmd_sel_device_hold_on, 22)
        Me.up_down_intervall.TabIndex = 669
        Me.up_down_intervall.Value = New Decimal(New Integer() {240, 0, 0, 0})
        '
        'Intervall_label
        '
        Me.Intervall_label.AutoSize = True
        Me.Intervall_label.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Intervall_label.Location = New System.Drawing.Point(12, 50)
        Me.Intervall_label.Name = "Intervall_label"
        Me.Intervall_label.Size = New System.Drawing.Size(Cmd_dev_manipulate_eeprom, 15)
        Me.Intervall_label.TabIndex = 662
        Me.Intervall_label.Text = "INTERVALL:"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.tx_bx_new_alias_name)
        Me.GroupBox6.Controls.Add(Me.CH_bx_change_alias)
        Me.GroupBox6.Controls.Add(Me.Label138)
        Me.GroupBox6.Controls.Add(Me.tx_bx_max_log_duration)
        Me.GroupBox6.Controls.Add(Me.Label139)
        Me.GroupBox6.Controls.Add(Me.Applay_config)
        Me.GroupBox6.Controls.Add(Me.CH_bx_enable_external_volt)
        Me.GroupBox6.Controls.Add(Me.CH_bx_enable_Weight_2CH)
        Me.GroupBox6.Controls.Add(Me.CH_bx_enable_temperature)
        Me.GroupBox6.Controls.Add(Me.CH_bx_enable_humidity)
        Me.GroupBox6.Controls.Add(Me.CH_bx_enable_light)
        Me.GroupBox6.Controls.Add(Me.Label100)
        Me.GroupBox6.Controls.Add(Me.Label90)
        Me.GroupBox6.Controls.Add(Me.Label86)
        Me.GroupBox6.Controls.Add(Me.CH_bx_enable_activity)
        Me.GroupBox6.Controls.Add(Me.CH_bx_enable_battery_led)
        Me.GroupBox6.Controls.Add(Me.CH_bx_enable_Motion_led)
        Me.GroupBox6.Location = New System.Drawing.Point(6, 22)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(257, 418)
        Me.GroupBox6.TabIndex = 660
        Me.GroupBox6.TabStop = False
        '
        'tx_bx_new_alias_name
        '
        Me.tx_bx_new_alias_name.BackColor = System.Drawing.Color.DarkGray
        Me.tx_bx_new_alias_name.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_bx_new_alias_name.Location = New System.Drawing.Point(Hum_max_init_when_Virgin, 371)
        Me.tx_bx_new_alias_name.MaxLength = 16
        Me.tx_bx_new_alias_name.Multiline = True
        Me.tx_bx_new_alias_name.Name = "tx_bx_new_alias_name"
        Me.tx_bx_new_alias_name.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_bx_new_alias_name.Size = New System.Drawing.Size(147, 22)
        Me.tx_bx_new_alias_name.TabIndex = 678
        Me.tx_bx_new_alias_name.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'CH_bx_change_alias
        '
        Me.CH_bx_change_alias.AutoSize = True
        Me.CH_bx_change_alias.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_change_alias.Location = New System.Drawing.Point(13, 374)
        Me.CH_bx_change_alias.Name = "CH_bx_change_alias"
        Me.CH_bx_change_alias.Size = New System.Drawing.Size(cmd_reset_selected_device, 17)
        Me.CH_bx_change_alias.TabIndex = 680
        Me.CH_bx_change_alias.Text = "ALIAS"
        Me.CH_bx_change_alias.UseVisualStyleBackColor = True
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.Location = New System.Drawing.Point(135, 317)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(65, 15)
        Me.Label138.TabIndex = 679
        Me.Label138.Text = "H/Min/Sec"
        '
        'tx_bx_max_log_duration
        '
        Me.tx_bx_max_log_duration.BackColor = System.Drawing.Color.DarkGray
        Me.tx_bx_max_log_duration.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tx_bx_max_log_duration.Location = New System.Drawing.Point(111, 333)
        Me.tx_bx_max_log_duration.Multiline = True
        Me.tx_bx_max_log_duration.Name = "tx_bx_max_log_duration"
        Me.tx_bx_max_log_duration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.tx_bx_max_log_duration.Size = New System.Drawing.Size(111, 22)
        Me.tx_bx_max_log_duration.TabIndex = 677
        Me.tx_bx_max_log_duration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label139.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label139.Location = New System.Drawing.Point(14, 336)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(85, 14)
        Me.Label139.TabIndex = 676
        Me.Label139.Text = "Max. Duration:"
        '
        'Applay_config
        '
        Me.Applay_config.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Applay_config.ForeColor = System.Drawing.Color.Purple
        Me.Applay_config.Location = New System.Drawing.Point(148, 51)
        Me.Applay_config.Name = "Applay_config"
        Me.Applay_config.Size = New System.Drawing.Size(89, 30)
        Me.Applay_config.TabIndex = 659
        Me.Applay_config.Text = "Apply (A)"
        Me.Applay_config.UseVisualStyleBackColor = True
        '
        'CH_bx_enable_external_volt
        '
        Me.CH_bx_enable_external_volt.AutoSize = True
        Me.CH_bx_enable_external_volt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_enable_external_volt.Location = New System.Drawing.Point(14, 276)
        Me.CH_bx_enable_external_volt.Name = "CH_bx_enable_external_volt"
        Me.CH_bx_enable_external_volt.Size = New System.Drawing.Size(117, 17)
        Me.CH_bx_enable_external_volt.TabIndex = 667
        Me.CH_bx_enable_external_volt.Text = "EXTERNAL VOLT:"
        Me.CH_bx_enable_external_volt.UseVisualStyleBackColor = True
        '
        'CH_bx_enable_Weight_2CH
        '
        Me.CH_bx_enable_Weight_2CH.AutoSize = True
        Me.CH_bx_enable_Weight_2CH.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_enable_Weight_2CH.Location = New System.Drawing.Point(14, 299)
        Me.CH_bx_enable_Weight_2CH.Name = "CH_bx_enable_Weight_2CH"
        Me.CH_bx_enable_Weight_2CH.Size = New System.Drawing.Size(100, 17)
        Me.CH_bx_enable_Weight_2CH.TabIndex = 666
        Me.CH_bx_enable_Weight_2CH.Text = "WEIGHT 2 CH."
        Me.CH_bx_enable_Weight_2CH.UseVisualStyleBackColor = True
        '
        'CH_bx_enable_temperature
        '
        Me.CH_bx_enable_temperature.AutoSize = True
        Me.CH_bx_enable_temperature.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_enable_temperature.Location = New System.Drawing.Point(14, 253)
        Me.CH_bx_enable_temperature.Name = "CH_bx_enable_temperature"
        Me.CH_bx_enable_temperature.Size = New System.Drawing.Size(108, 17)
        Me.CH_bx_enable_temperature.TabIndex = 665
        Me.CH_bx_enable_temperature.Text = "TEMPERATURE"
        Me.CH_bx_enable_temperature.UseVisualStyleBackColor = True
        '
        'CH_bx_enable_humidity
        '
        Me.CH_bx_enable_humidity.AutoSize = True
        Me.CH_bx_enable_humidity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_enable_humidity.Location = New System.Drawing.Point(14, 230)
        Me.CH_bx_enable_humidity.Name = "CH_bx_enable_humidity"
        Me.CH_bx_enable_humidity.Size = New System.Drawing.Size(79, 17)
        Me.CH_bx_enable_humidity.TabIndex = 664
        Me.CH_bx_enable_humidity.Text = "HUMIDITY"
        Me.CH_bx_enable_humidity.UseVisualStyleBackColor = True
        '
        'CH_bx_enable_light
        '
        Me.CH_bx_enable_light.AutoSize = True
        Me.CH_bx_enable_light.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_enable_light.Location = New System.Drawing.Point(13, 206)
        Me.CH_bx_enable_light.Name = "CH_bx_enable_light"
        Me.CH_bx_enable_light.Size = New System.Drawing.Size(cmd_read_config, 17)
        Me.CH_bx_enable_light.TabIndex = 663
        Me.CH_bx_enable_light.Text = "LIGHT"
        Me.CH_bx_enable_light.UseVisualStyleBackColor = True
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(11, 155)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(Cmd_set_autostart_time, 15)
        Me.Label100.TabIndex = 662
        Me.Label100.Text = "SENSORS:"
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label90.Location = New System.Drawing.Point(10, 66)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(Cmd_read_time_grid_log_wo_busy, 15)
        Me.Label90.TabIndex = 659
        Me.Label90.Text = "LED's:"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.Location = New System.Drawing.Point(13, 16)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(209, 23)
        Me.Label86.TabIndex = 658
        Me.Label86.Text = "Prep. New Logger Config."
        '
        'CH_bx_enable_activity
        '
        Me.CH_bx_enable_activity.AutoSize = True
        Me.CH_bx_enable_activity.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_enable_activity.Location = New System.Drawing.Point(13, 183)
        Me.CH_bx_enable_activity.Name = "CH_bx_enable_activity"
        Me.CH_bx_enable_activity.Size = New System.Drawing.Size(74, 17)
        Me.CH_bx_enable_activity.TabIndex = 661
        Me.CH_bx_enable_activity.Text = "ACTIVITY"
        Me.CH_bx_enable_activity.UseVisualStyleBackColor = True
        '
        'CH_bx_enable_battery_led
        '
        Me.CH_bx_enable_battery_led.AutoSize = True
        Me.CH_bx_enable_battery_led.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_enable_battery_led.Location = New System.Drawing.Point(13, 121)
        Me.CH_bx_enable_battery_led.Name = "CH_bx_enable_battery_led"
        Me.CH_bx_enable_battery_led.Size = New System.Drawing.Size(146, 17)
        Me.CH_bx_enable_battery_led.TabIndex = 660
        Me.CH_bx_enable_battery_led.Text = "BATERY LED ENABLED"
        Me.CH_bx_enable_battery_led.UseVisualStyleBackColor = True
        '
        'CH_bx_enable_Motion_led
        '
        Me.CH_bx_enable_Motion_led.AutoSize = True
        Me.CH_bx_enable_Motion_led.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CH_bx_enable_Motion_led.Location = New System.Drawing.Point(13, 95)
        Me.CH_bx_enable_Motion_led.Name = "CH_bx_enable_Motion_led"
        Me.CH_bx_enable_Motion_led.Size = New System.Drawing.Size(146, 17)
        Me.CH_bx_enable_Motion_led.TabIndex = 659
        Me.CH_bx_enable_Motion_led.Text = "MOTION LED ENABLED"
        Me.CH_bx_enable_Motion_led.UseVisualStyleBackColor = True
        '
        'PictureBox_hide
        '
        Me.PictureBox_hide.Location = New System.Drawing.Point(356, 236)
        Me.PictureBox_hide.Name = "PictureBox_hide"
        Me.PictureBox_hide.Size = New System.Drawing.Size(cmd_freeze_selected_device, cmd_defreeze_selected_device)
        Me.PictureBox_hide.TabIndex = 659
        Me.PictureBox_hide.TabStop = False
        '
        'GroupBox18
        '
        Me.GroupBox18.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox18.Location = New System.Drawing.Point(16, 263)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(257, 216)
        Me.GroupBox18.TabIndex = 663
        Me.GroupBox18.TabStop = False
        '
        'Pct_bx_Logger_data2
        '
        Me.Pct_bx_Logger_data2.Location = New System.Drawing.Point(573, 371)
        Me.Pct_bx_Logger_data2.Name = "Pct_bx_Logger_data2"
        Me.Pct_bx_Logger_data2.Size = New System.Drawing.Size(cmd_freeze_selected_device, 97)
        Me.Pct_bx_Logger_data2.TabIndex = 683
        Me.Pct_bx_Logger_data2.TabStop = False
        '
        'RichTextBox_data_files_log
        '
        Me.RichTextBox_data_files_log.BackColor = System.Drawing.Color.LightGray
        Me.RichTextBox_data_files_log.Location = New System.Drawing.Point(1204, cmd_start_bootloader)
        Me.RichTextBox_data_files_log.Name = "RichTextBox_data_files_log"
        Me.RichTextBox_data_files_log.Size = New System.Drawing.Size(193, 618)
        Me.RichTextBox_data_files_log.TabIndex = 666
        Me.RichTextBox_data_files_log.Text = ""
        '
        'RadioButton_alias_GH123
        '
        Me.RadioButton_alias_GH123.AutoSize = True
        Me.RadioButton_alias_GH123.Location = New System.Drawing.Point(40, 161)
        Me.RadioButton_alias_GH123.Name = "RadioButton_alias_GH123"
        Me.RadioButton_alias_GH123.Size = New System.Drawing.Size(87, 17)
        Me.RadioButton_alias_GH123.TabIndex = 669
        Me.RadioButton_alias_GH123.TabStop = True
        Me.RadioButton_alias_GH123.Text = "Alias. GH123"
        Me.RadioButton_alias_GH123.UseVisualStyleBackColor = True
        '
        'RadioButton_alias_empty
        '
        Me.RadioButton_alias_empty.AutoSize = True
        Me.RadioButton_alias_empty.Location = New System.Drawing.Point(40, 143)
        Me.RadioButton_alias_empty.Name = "RadioButton_alias_empty"
        Me.RadioButton_alias_empty.Size = New System.Drawing.Size(81, 17)
        Me.RadioButton_alias_empty.TabIndex = 668
        Me.RadioButton_alias_empty.TabStop = True
        Me.RadioButton_alias_empty.Text = "Alias. empty"
        Me.RadioButton_alias_empty.UseVisualStyleBackColor = True
        '
        'RadioButton_alias_abcd
        '
        Me.RadioButton_alias_abcd.AutoSize = True
        Me.RadioButton_alias_abcd.Location = New System.Drawing.Point(40, 125)
        Me.RadioButton_alias_abcd.Name = "RadioButton_alias_abcd"
        Me.RadioButton_alias_abcd.Size = New System.Drawing.Size(83, 17)
        Me.RadioButton_alias_abcd.TabIndex = 667
        Me.RadioButton_alias_abcd.TabStop = True
        Me.RadioButton_alias_abcd.Text = "Alias. abc...."
        Me.RadioButton_alias_abcd.UseVisualStyleBackColor = True
        '
        'RadioButton_alias_ABC
        '
        Me.RadioButton_alias_ABC.AutoSize = True
        Me.RadioButton_alias_ABC.Location = New System.Drawing.Point(40, 107)
        Me.RadioButton_alias_ABC.Name = "RadioButton_alias_ABC"
        Me.RadioButton_alias_ABC.Size = New System.Drawing.Size(101, 17)
        Me.RadioButton_alias_ABC.TabIndex = 666
        Me.RadioButton_alias_ABC.TabStop = True
        Me.RadioButton_alias_ABC.Text = "Alias. ABCDE...."
        Me.RadioButton_alias_ABC.UseVisualStyleBackColor = True
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.Location = New System.Drawing.Point(cmd_all_device_tara, cmd_all_device_reset)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(94, 15)
        Me.Label144.TabIndex = 662
        Me.Label144.Text = "Write EE Adress"
        '
        'Bt_wr_ee_adress
        '
        Me.Bt_wr_ee_adress.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Bt_wr_ee_adress.ForeColor = System.Drawing.Color.Crimson
        Me.Bt_wr_ee_adress.Location = New System.Drawing.Point(40, 66)
        Me.Bt_wr_ee_adress.Name = "Bt_wr_ee_adress"
        Me.Bt_wr_ee_adress.Size = New System.Drawing.Size(89, 30)
        Me.Bt_wr_ee_adress.TabIndex = 661
        Me.Bt_wr_ee_adress.Text = "Prog EE"
        Me.Bt_wr_ee_adress.UseVisualStyleBackColor = True
        '
        'TextBox35
        '
        Me.TextBox35.BackColor = System.Drawing.Color.Silver
        Me.TextBox35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.Location = New System.Drawing.Point(197, 776)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox35.Size = New System.Drawing.Size(Cmd_set_brightness, 20)
        Me.TextBox35.TabIndex = 481
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.Location = New System.Drawing.Point(575, 242)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox1.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox1.TabIndex = 195
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox2.Location = New System.Drawing.Point(651, 242)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox2.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox2.TabIndex = 196
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox3.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(116, 242)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox3.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox3.TabIndex = 189
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox4.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox4.Location = New System.Drawing.Point(192, 242)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox4.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox4.TabIndex = 190
        '
        'TextBox5
        '
        Me.TextBox5.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox5.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox5.Location = New System.Drawing.Point(269, 242)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox5.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox5.TabIndex = 191
        '
        'TextBox6
        '
        Me.TextBox6.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox6.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox6.Location = New System.Drawing.Point(497, 242)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox6.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox6.TabIndex = 194
        '
        'TextBox7
        '
        Me.TextBox7.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox7.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox7.Location = New System.Drawing.Point(345, 242)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox7.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox7.TabIndex = 192
        '
        'TextBox8
        '
        Me.TextBox8.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox8.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox8.Location = New System.Drawing.Point(421, 242)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox8.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox8.TabIndex = 193
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label114.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label114.Location = New System.Drawing.Point(32, 242)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(73, 17)
        Me.Label114.TabIndex = 197
        Me.Label114.Text = "Suc.Read"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(cmd_all_device_tara, 342)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(81, 13)
        Me.Label115.TabIndex = 179
        Me.Label115.Text = "All Errors (Sum):"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox9.Location = New System.Drawing.Point(159, 342)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox9.Size = New System.Drawing.Size(139, 20)
        Me.TextBox9.TabIndex = 178
        '
        'TextBox11
        '
        Me.TextBox11.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox11.Location = New System.Drawing.Point(529, 342)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox11.Size = New System.Drawing.Size(139, 20)
        Me.TextBox11.TabIndex = 176
        '
        'TextBox12
        '
        Me.TextBox12.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox12.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox12.Location = New System.Drawing.Point(575, 106)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox12.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox12.TabIndex = 173
        '
        'TextBox13
        '
        Me.TextBox13.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox13.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox13.Location = New System.Drawing.Point(651, 106)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox13.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox13.TabIndex = 174
        '
        'TextBox14
        '
        Me.TextBox14.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox14.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox14.Location = New System.Drawing.Point(116, 106)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox14.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox14.TabIndex = 167
        '
        'TextBox15
        '
        Me.TextBox15.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox15.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox15.Location = New System.Drawing.Point(192, 106)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox15.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox15.TabIndex = 168
        '
        'TextBox16
        '
        Me.TextBox16.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox16.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox16.Location = New System.Drawing.Point(269, 106)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox16.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox16.TabIndex = 169
        '
        'TextBox17
        '
        Me.TextBox17.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox17.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox17.Location = New System.Drawing.Point(497, 106)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox17.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox17.TabIndex = 172
        '
        'TextBox18
        '
        Me.TextBox18.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox18.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox18.Location = New System.Drawing.Point(345, 106)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox18.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox18.TabIndex = 170
        '
        'TextBox19
        '
        Me.TextBox19.BackColor = System.Drawing.Color.DarkGray
        Me.TextBox19.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox19.Location = New System.Drawing.Point(421, 106)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.TextBox19.Size = New System.Drawing.Size(Cmd_all_device_freeze, Temp_min_init_when_Virgin)
        Me.TextBox19.TabIndex = 171
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(354, 342)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(145, 13)
        Me.Label129.TabIndex = 177
        Me.Label129.Text = "Mising Val Data Count (Sum):"
        '
        'Label130
        '
        Me.Label130.AutoSize = True
        Me.Label130.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label130.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label130.Location = New System.Drawing.Point(32, 106)
        Me.Label130.Name = "Label130"
        Me.Label130.Size = New System.Drawing.Size(73, 17)
        Me.Label130.TabIndex = 175
        Me.Label130.Text = "Suc.Read"
        '
        'Rec_data_P0
        '
        Me.Rec_data_P0.BackColor = System.Drawing.Color.DarkGray
        Me.Rec_data_P0.Location = New System.Drawing.Point(12, 776)
        Me.Rec_data_P0.Multiline = True
        Me.Rec_data_P0.Name = "Rec_data_P0"
        Me.Rec_data_P0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Rec_data_P0.Size = New System.Drawing.Size(174, 218)
        Me.Rec_data_P0.TabIndex = 134
        '
        'Dev_1_hum_bxClear_result_box_1_to_40
        '
        Me.Dev_1_hum_bxClear_result_box_1_to_40.BackColor = System.Drawing.Color.DarkGray
        Me.Dev_1_hum_bxClear_result_box_1_to_40.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Dev_1_hum_bxClear_result_box_1_to_40.Location = New System.Drawing.Point(312, 864)
        Me.Dev_1_hum_bxClear_result_box_1_to_40.Name = "Dev_1_hum_bxClear_result_box_1_to_40"
        Me.Dev_1_hum_bxClear_result_box_1_to_40.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Dev_1_hum_bxClear_result_box_1_to_40.Size = New System.Drawing.Size(Cmd_all_device_freeze, 22)
        Me.Dev_1_hum_bxClear_result_box_1_to_40.TabIndex = 224
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Silver
        Me.Panel1.Controls.Add(Me.PictureBox1_logo)
        Me.Panel1.Controls.Add(Me.Label106)
        Me.Panel1.Controls.Add(Me.Label25)
        Me.Panel1.Controls.Add(Me.Label118)
        Me.Panel1.Controls.Add(Me.Tx_bx_pc_time)
        Me.Panel1.Controls.Add(Me.Bt_clear_formular)
        Me.Panel1.Controls.Add(Me.Label117)
        Me.Panel1.Location = New System.Drawing.Point(328, 3)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1069, 30)
        Me.Panel1.TabIndex = 225
        '
        'PictureBox1_logo
        '
        Me.PictureBox1_logo.Location = New System.Drawing.Point(421, 6)
        Me.PictureBox1_logo.Name = "PictureBox1_logo"
        Me.PictureBox1_logo.Size = New System.Drawing.Size(79, 23)
        Me.PictureBox1_logo.TabIndex = 664
        Me.PictureBox1_logo.TabStop = False
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label106.Location = New System.Drawing.Point(156, 7)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(246, 15)
        Me.Label106.TabIndex = 638
        Me.Label106.Text = "CONTOSO LOGGER TERMINAL 3.0.0 .2"
        '
        'ToolTip1
        '
        Me.ToolTip1.ToolTipTitle = "Read_button_tooltip"
        '
        'Wr_time_bt
        '
        Me.Wr_time_bt.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Wr_time_bt.ForeColor = System.Drawing.Color.Green
        Me.Wr_time_bt.Location = New System.Drawing.Point(299, 112)
        Me.Wr_time_bt.Name = "Wr_time_bt"
        Me.Wr_time_bt.Size = New System.Drawing.Size(88, 23)
        Me.Wr_time_bt.TabIndex = 638
        Me.Wr_time_bt.Text = "Set Clock"
        Me.ToolTip1.SetToolTip(Me.Wr_time_bt, "zweite verwendung von Tip1")
        Me.Wr_time_bt.UseVisualStyleBackColor = True
        '
        'Clear_log_rt_bx
        '
        Me.Clear_log_rt_bx.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Clear_log_rt_bx.ForeColor = System.Drawing.Color.Black
        Me.Clear_log_rt_bx.Location = New System.Drawing.Point(1204, 683)
        Me.Clear_log_rt_bx.Name = "Clear_log_rt_bx"
        Me.Clear_log_rt_bx.Size = New System.Drawing.Size(45, 23)
        Me.Clear_log_rt_bx.TabIndex = 654
        Me.Clear_log_rt_bx.Text = "Clear"
        Me.ToolTip1.SetToolTip(Me.Clear_log_rt_bx, "zweite verwendung von Tip1")
        Me.Clear_log_rt_bx.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(cmd_read_time_grid, 614)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 23)
        Me.Button4.TabIndex = 667
        Me.Button4.Text = "Clear"
        Me.ToolTip1.SetToolTip(Me.Button4, "zweite verwendung von Tip1")
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Timer3
        '
        Me.Timer3.Interval = 1000
        '
        'Timer4
        '
        Me.Timer4.Interval = 10
        '
        'Mouse_weight_Dev28
        '
        Me.Mouse_weight_Dev28.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev28.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev28.Location = New System.Drawing.Point(967, 892)
        Me.Mouse_weight_Dev28.Name = "Mouse_weight_Dev28"
        Me.Mouse_weight_Dev28.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev28.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev28.TabIndex = 396
        '
        'Mouse_weight_Dev29
        '
        Me.Mouse_weight_Dev29.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev29.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev29.Location = New System.Drawing.Point(1043, 892)
        Me.Mouse_weight_Dev29.Name = "Mouse_weight_Dev29"
        Me.Mouse_weight_Dev29.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev29.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev29.TabIndex = 397
        '
        'Mouse_weight_Dev31
        '
        Me.Mouse_weight_Dev31.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev31.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev31.Location = New System.Drawing.Point(328, 916)
        Me.Mouse_weight_Dev31.Name = "Mouse_weight_Dev31"
        Me.Mouse_weight_Dev31.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev31.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev31.TabIndex = 378
        '
        'Mouse_weight_Dev27
        '
        Me.Mouse_weight_Dev27.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev27.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev27.Location = New System.Drawing.Point(889, 892)
        Me.Mouse_weight_Dev27.Name = "Mouse_weight_Dev27"
        Me.Mouse_weight_Dev27.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev27.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev27.TabIndex = 395
        '
        'Mouse_weight_Dev26
        '
        Me.Mouse_weight_Dev26.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev26.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev26.Location = New System.Drawing.Point(813, 892)
        Me.Mouse_weight_Dev26.Name = "Mouse_weight_Dev26"
        Me.Mouse_weight_Dev26.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev26.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev26.TabIndex = 394
        '
        'Mouse_weight_Dev35
        '
        Me.Mouse_weight_Dev35.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev35.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev35.Location = New System.Drawing.Point(633, 916)
        Me.Mouse_weight_Dev35.Name = "Mouse_weight_Dev35"
        Me.Mouse_weight_Dev35.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev35.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev35.TabIndex = 382
        '
        'Mouse_weight_Dev34
        '
        Me.Mouse_weight_Dev34.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev34.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev34.Location = New System.Drawing.Point(557, 916)
        Me.Mouse_weight_Dev34.Name = "Mouse_weight_Dev34"
        Me.Mouse_weight_Dev34.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev34.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev34.TabIndex = 381
        '
        'Mouse_weight_Dev36
        '
        Me.Mouse_weight_Dev36.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev36.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev36.Location = New System.Drawing.Point(709, 916)
        Me.Mouse_weight_Dev36.Name = "Mouse_weight_Dev36"
        Me.Mouse_weight_Dev36.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev36.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev36.TabIndex = 383
        '
        'Mouse_weight_Dev33
        '
        Me.Mouse_weight_Dev33.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev33.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev33.Location = New System.Drawing.Point(481, 916)
        Me.Mouse_weight_Dev33.Name = "Mouse_weight_Dev33"
        Me.Mouse_weight_Dev33.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev33.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev33.TabIndex = 380
        '
        'Mouse_weight_Dev32
        '
        Me.Mouse_weight_Dev32.BackColor = System.Drawing.Color.DarkGray
    End Sub

End Class
