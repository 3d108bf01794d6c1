Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeDebugAndDownload()
        Strange_B_Counter_bx.Size = New System.Drawing.Size(30, 20)
        Strange_B_Counter_bx.TabIndex = 200
        '
        'Label120
        '
        Label120.AutoSize = True
        Label120.Location = New System.Drawing.Point(13, 103)
        Label120.Name = "Label120"
        Label120.Size = New System.Drawing.Size(96, 13)
        Label120.TabIndex = 199
        Label120.Text = "ComPort Problems:"
        '
        'Com_Port_exep_counts_bx
        '
        Com_Port_exep_counts_bx.BackColor = System.Drawing.Color.Silver
        Com_Port_exep_counts_bx.Location = New System.Drawing.Point(11, 119)
        Com_Port_exep_counts_bx.Name = "Com_Port_exep_counts_bx"
        Com_Port_exep_counts_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Com_Port_exep_counts_bx.Size = New System.Drawing.Size(98, 20)
        Com_Port_exep_counts_bx.TabIndex = 198
        '
        'Reset_update_extr_data_bx
        '
        Reset_update_extr_data_bx.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Reset_update_extr_data_bx.Location = New System.Drawing.Point(211, 222)
        Reset_update_extr_data_bx.Name = "Reset_update_extr_data_bx"
        Reset_update_extr_data_bx.Size = New System.Drawing.Size(49, 23)
        Reset_update_extr_data_bx.TabIndex = 202
        Reset_update_extr_data_bx.Text = "Reset"
        Reset_update_extr_data_bx.UseVisualStyleBackColor = False
        '
        'Label116
        '
        Label116.AutoSize = True
        Label116.Location = New System.Drawing.Point(13, 25)
        Label116.Name = "Label116"
        Label116.Size = New System.Drawing.Size(91, 13)
        Label116.TabIndex = 197
        Label116.Text = "Strange Bytes  (n)"
        '
        'Rec_buffer_lenght_bx
        '
        Rec_buffer_lenght_bx.BackColor = System.Drawing.Color.Silver
        Rec_buffer_lenght_bx.Location = New System.Drawing.Point(137, cmd_all_device_tara)
        Rec_buffer_lenght_bx.Name = "Rec_buffer_lenght_bx"
        Rec_buffer_lenght_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Rec_buffer_lenght_bx.Size = New System.Drawing.Size(123, 20)
        Rec_buffer_lenght_bx.TabIndex = 193
        '
        'Strange_Bytes_bx
        '
        Strange_Bytes_bx.BackColor = System.Drawing.Color.Silver
        Strange_Bytes_bx.Location = New System.Drawing.Point(12, cmd_all_device_tara)
        Strange_Bytes_bx.Name = "Strange_Bytes_bx"
        Strange_Bytes_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Strange_Bytes_bx.Size = New System.Drawing.Size(Cmd_all_device_freeze, 20)
        Strange_Bytes_bx.TabIndex = 196
        '
        'Label82
        '
        Label82.AutoSize = True
        Label82.Location = New System.Drawing.Point(130, 21)
        Label82.Name = "Label82"
        Label82.Size = New System.Drawing.Size(94, 13)
        Label82.TabIndex = 193
        Label82.Text = "Rec. Buff. Lenght:"
        '
        'Reset_update_counts
        '
        Reset_update_counts.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Reset_update_counts.Location = New System.Drawing.Point(211, 248)
        Reset_update_counts.Name = "Reset_update_counts"
        Reset_update_counts.Size = New System.Drawing.Size(49, 23)
        Reset_update_counts.TabIndex = 199
        Reset_update_counts.Text = "Reset"
        Reset_update_counts.UseVisualStyleBackColor = False
        '
        'Label84
        '
        Label84.AutoSize = True
        Label84.Location = New System.Drawing.Point(134, 103)
        Label84.Name = "Label84"
        Label84.Size = New System.Drawing.Size(70, 13)
        Label84.TabIndex = 197
        Label84.Text = "Buffer Empty:"
        '
        'Buffer_overload_bx
        '
        Buffer_overload_bx.BackColor = System.Drawing.Color.Silver
        Buffer_overload_bx.Location = New System.Drawing.Point(137, 76)
        Buffer_overload_bx.Name = "Buffer_overload_bx"
        Buffer_overload_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Buffer_overload_bx.Size = New System.Drawing.Size(121, 20)
        Buffer_overload_bx.TabIndex = 194
        '
        'Buffer_empty_bx
        '
        Buffer_empty_bx.BackColor = System.Drawing.Color.Silver
        Buffer_empty_bx.Location = New System.Drawing.Point(137, 119)
        Buffer_empty_bx.Name = "Buffer_empty_bx"
        Buffer_empty_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Buffer_empty_bx.Size = New System.Drawing.Size(121, 20)
        Buffer_empty_bx.TabIndex = 196
        '
        'Re_data_update_counts_bx
        '
        Re_data_update_counts_bx.BackColor = System.Drawing.Color.DarkGray
        Re_data_update_counts_bx.Location = New System.Drawing.Point(150, 250)
        Re_data_update_counts_bx.Name = "Re_data_update_counts_bx"
        Re_data_update_counts_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Re_data_update_counts_bx.Size = New System.Drawing.Size(54, 20)
        Re_data_update_counts_bx.TabIndex = 140
        '
        'Label83
        '
        Label83.AutoSize = True
        Label83.Location = New System.Drawing.Point(134, 65)
        Label83.Name = "Label83"
        Label83.Size = New System.Drawing.Size(Hum_max_init_when_Virgin, 13)
        Label83.TabIndex = 195
        Label83.Text = "Buff Overload:"
        '
        'Update_extr_data_pac_bx
        '
        Update_extr_data_pac_bx.BackColor = System.Drawing.Color.DarkGray
        Update_extr_data_pac_bx.Location = New System.Drawing.Point(150, 224)
        Update_extr_data_pac_bx.Name = "Update_extr_data_pac_bx"
        Update_extr_data_pac_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Update_extr_data_pac_bx.Size = New System.Drawing.Size(54, 20)
        Update_extr_data_pac_bx.TabIndex = 200
        '
        'Label127
        '
        Label127.AutoSize = True
        Label127.Location = New System.Drawing.Point(20, 227)
        Label127.Name = "Label127"
        Label127.Size = New System.Drawing.Size(125, 13)
        Label127.TabIndex = 201
        Label127.Text = "Extr. Data Upate Counts:"
        '
        'Label121
        '
        Label121.AutoSize = True
        Label121.Location = New System.Drawing.Point(20, 253)
        Label121.Name = "Label121"
        Label121.Size = New System.Drawing.Size(124, 13)
        Label121.TabIndex = 141
        Label121.Text = "Rec Data Upate Counts:"
        '
        'TextBox10
        '
        TextBox10.BackColor = System.Drawing.Color.DarkGray
        TextBox10.Font = New System.Drawing.Font("Calibri", 15.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox10.Location = New System.Drawing.Point(13, 594)
        TextBox10.Multiline = True
        TextBox10.Name = "TextBox10"
        TextBox10.RightToLeft = System.Windows.Forms.RightToLeft.No
        TextBox10.Size = New System.Drawing.Size(209, cmd_all_device_reset)
        TextBox10.TabIndex = 598
        TextBox10.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Readings_bx
        '
        Readings_bx.BackColor = System.Drawing.Color.DarkGray
        Readings_bx.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Readings_bx.Location = New System.Drawing.Point(125, 539)
        Readings_bx.Multiline = True
        Readings_bx.Name = "Readings_bx"
        Readings_bx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Readings_bx.Size = New System.Drawing.Size(47, 28)
        Readings_bx.TabIndex = 597
        Readings_bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox3
        '
        GroupBox3.BackColor = System.Drawing.Color.DarkGray
        GroupBox3.Controls.Add(Label19)
        GroupBox3.Controls.Add(Label18)
        GroupBox3.Controls.Add(RadioButton1)
        GroupBox3.Controls.Add(CheckBox2)
        GroupBox3.Controls.Add(Port_reastart_Err_counter_bx)
        GroupBox3.Controls.Add(RadioButton2)
        GroupBox3.Location = New System.Drawing.Point(11, 409)
        GroupBox3.Name = "GroupBox3"
        GroupBox3.Size = New System.Drawing.Size(220, 97)
        GroupBox3.TabIndex = 198
        GroupBox3.TabStop = False
        GroupBox3.Text = "ERROR COUNTER"
        '
        'Label19
        '
        Label19.AutoSize = True
        Label19.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label19.ForeColor = System.Drawing.SystemColors.ControlText
        Label19.Location = New System.Drawing.Point(6, 29)
        Label19.Name = "Label19"
        Label19.Size = New System.Drawing.Size(83, 12)
        Label19.TabIndex = 195
        Label19.Text = "In Timer2 (Counts)"
        '
        'Label18
        '
        Label18.AutoSize = True
        Label18.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label18.ForeColor = System.Drawing.SystemColors.ControlText
        Label18.Location = New System.Drawing.Point(6, 14)
        Label18.Name = "Label18"
        Label18.Size = New System.Drawing.Size(cmd_reset_selected_device, 12)
        Label18.TabIndex = 192
        Label18.Text = "Port Restart"
        '
        'RadioButton1
        '
        RadioButton1.AutoSize = True
        RadioButton1.Checked = True
        RadioButton1.Location = New System.Drawing.Point(14, 51)
        RadioButton1.Name = "RadioButton1"
        RadioButton1.Size = New System.Drawing.Size(32, 17)
        RadioButton1.TabIndex = 174
        RadioButton1.TabStop = True
        RadioButton1.Text = "X"
        RadioButton1.UseVisualStyleBackColor = True
        '
        'CheckBox2
        '
        CheckBox2.AutoSize = True
        CheckBox2.Location = New System.Drawing.Point(122, 51)
        CheckBox2.Name = "CheckBox2"
        CheckBox2.Size = New System.Drawing.Size(cmd_read_time_grid, 17)
        CheckBox2.TabIndex = 119
        CheckBox2.Text = "X"
        CheckBox2.UseVisualStyleBackColor = True
        '
        'Port_reastart_Err_counter_bx
        '
        Port_reastart_Err_counter_bx.BackColor = System.Drawing.Color.Silver
        Port_reastart_Err_counter_bx.Location = New System.Drawing.Point(95, 24)
        Port_reastart_Err_counter_bx.Name = "Port_reastart_Err_counter_bx"
        Port_reastart_Err_counter_bx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Port_reastart_Err_counter_bx.Size = New System.Drawing.Size(cmd_all_device_reset, 20)
        Port_reastart_Err_counter_bx.TabIndex = 122
        Port_reastart_Err_counter_bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'RadioButton2
        '
        RadioButton2.AutoSize = True
        RadioButton2.Location = New System.Drawing.Point(66, 51)
        RadioButton2.Name = "RadioButton2"
        RadioButton2.Size = New System.Drawing.Size(32, 17)
        RadioButton2.TabIndex = 175
        RadioButton2.Text = "X"
        RadioButton2.UseVisualStyleBackColor = True
        '
        'GroupBox13
        '
        GroupBox13.BackColor = System.Drawing.Color.DarkGray
        GroupBox13.Controls.Add(Numerb_of_dev_bx)
        GroupBox13.Controls.Add(Label77)
        GroupBox13.Controls.Add(Label3)
        GroupBox13.Controls.Add(Info_sequenz_read_bx)
        GroupBox13.Location = New System.Drawing.Point(11, 301)
        GroupBox13.Name = "GroupBox13"
        GroupBox13.Size = New System.Drawing.Size(215, 98)
        GroupBox13.TabIndex = 199
        GroupBox13.TabStop = False
        GroupBox13.Text = "INFO:"
        '
        'Numerb_of_dev_bx
        '
        Numerb_of_dev_bx.BackColor = System.Drawing.Color.Silver
        Numerb_of_dev_bx.Location = New System.Drawing.Point(95, 17)
        Numerb_of_dev_bx.Name = "Numerb_of_dev_bx"
        Numerb_of_dev_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Numerb_of_dev_bx.Size = New System.Drawing.Size(Hum_max_init_when_Virgin, 20)
        Numerb_of_dev_bx.TabIndex = 200
        '
        'Label77
        '
        Label77.AutoSize = True
        Label77.Location = New System.Drawing.Point(16, 24)
        Label77.Name = "Label77"
        Label77.Size = New System.Drawing.Size(cmd_read_config, 13)
        Label77.TabIndex = 199
        Label77.Text = "Num. of D:"
        '
        'Label3
        '
        Label3.AutoSize = True
        Label3.Location = New System.Drawing.Point(22, cmd_defreeze_selected_device)
        Label3.Name = "Label3"
        Label3.Size = New System.Drawing.Size(52, 13)
        Label3.TabIndex = 123
        Label3.Text = "Methode:"
        '
        'Info_sequenz_read_bx
        '
        Info_sequenz_read_bx.BackColor = System.Drawing.Color.Silver
        Info_sequenz_read_bx.Location = New System.Drawing.Point(95, 46)
        Info_sequenz_read_bx.Name = "Info_sequenz_read_bx"
        Info_sequenz_read_bx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Info_sequenz_read_bx.Size = New System.Drawing.Size(Hum_max_init_when_Virgin, 20)
        Info_sequenz_read_bx.TabIndex = 122
        Info_sequenz_read_bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox16
        '
        GroupBox16.BackColor = System.Drawing.Color.DarkGray
        GroupBox16.Controls.Add(Anti_vollision_off_chk_bx)
        GroupBox16.Controls.Add(Display_all_bytes_bt)
        GroupBox16.Controls.Add(Reserve_set)
        GroupBox16.Controls.Add(Disable_port_warning_bt)
        GroupBox16.Controls.Add(Label6)
        GroupBox16.Controls.Add(CheckBox_sequential)
        GroupBox16.Controls.Add(CRC_OFF_CHEK_BOX)
        GroupBox16.Controls.Add(Enable_Port_Warnings_bt)
        GroupBox16.Location = New System.Drawing.Point(6, 12)
        GroupBox16.Name = "GroupBox16"
        GroupBox16.Size = New System.Drawing.Size(220, 276)
        GroupBox16.TabIndex = 197
        GroupBox16.TabStop = False
        GroupBox16.Text = "METHODE:"
        '
        'Anti_vollision_off_chk_bx
        '
        Anti_vollision_off_chk_bx.AutoSize = True
        Anti_vollision_off_chk_bx.Location = New System.Drawing.Point(8, 193)
        Anti_vollision_off_chk_bx.Name = "Anti_vollision_off_chk_bx"
        Anti_vollision_off_chk_bx.Size = New System.Drawing.Size(108, 17)
        Anti_vollision_off_chk_bx.TabIndex = 197
        Anti_vollision_off_chk_bx.Text = "Anti Collision OFF"
        Anti_vollision_off_chk_bx.UseVisualStyleBackColor = True
        '
        'Display_all_bytes_bt
        '
        Display_all_bytes_bt.AutoSize = True
        Display_all_bytes_bt.Location = New System.Drawing.Point(8, 167)
        Display_all_bytes_bt.Name = "Display_all_bytes_bt"
        Display_all_bytes_bt.Size = New System.Drawing.Size(98, 17)
        Display_all_bytes_bt.TabIndex = 196
        Display_all_bytes_bt.Text = "Diplay All Bytes"
        Display_all_bytes_bt.UseVisualStyleBackColor = True
        '
        'Reserve_set
        '
        Reserve_set.AutoSize = True
        Reserve_set.Location = New System.Drawing.Point(8, 103)
        Reserve_set.Name = "Reserve_set"
        Reserve_set.Size = New System.Drawing.Size(85, 17)
        Reserve_set.TabIndex = 176
        Reserve_set.Text = "Reserve Set"
        Reserve_set.UseVisualStyleBackColor = True
        '
        'Disable_port_warning_bt
        '
        Disable_port_warning_bt.AutoSize = True
        Disable_port_warning_bt.Checked = True
        Disable_port_warning_bt.Location = New System.Drawing.Point(8, 24)
        Disable_port_warning_bt.Name = "Disable_port_warning_bt"
        Disable_port_warning_bt.Size = New System.Drawing.Size(130, 17)
        Disable_port_warning_bt.TabIndex = 174
        Disable_port_warning_bt.TabStop = True
        Disable_port_warning_bt.Text = "Disable Port Warnings"
        Disable_port_warning_bt.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label6.ForeColor = System.Drawing.SystemColors.ControlText
        Label6.Location = New System.Drawing.Point(11, 146)
        Label6.Name = "Label6"
        Label6.Size = New System.Drawing.Size(102, 12)
        Label6.TabIndex = 195
        Label6.Text = "(Dis.: Send 111 and 49)"
        '
        'CheckBox_sequential
        '
        CheckBox_sequential.AutoSize = True
        CheckBox_sequential.Location = New System.Drawing.Point(8, 78)
        CheckBox_sequential.Name = "CheckBox_sequential"
        CheckBox_sequential.Size = New System.Drawing.Size(71, 17)
        CheckBox_sequential.TabIndex = 119
        CheckBox_sequential.Text = "Time Grid"
        CheckBox_sequential.UseVisualStyleBackColor = True
        '
        'CRC_OFF_CHEK_BOX
        '
        CRC_OFF_CHEK_BOX.AutoSize = True
        CRC_OFF_CHEK_BOX.Location = New System.Drawing.Point(8, 126)
        CRC_OFF_CHEK_BOX.Name = "CRC_OFF_CHEK_BOX"
        CRC_OFF_CHEK_BOX.Size = New System.Drawing.Size(101, 17)
        CRC_OFF_CHEK_BOX.TabIndex = 194
        CRC_OFF_CHEK_BOX.Text = "PC-TX CRC ON"
        CRC_OFF_CHEK_BOX.UseVisualStyleBackColor = True
        '
        'Enable_Port_Warnings_bt
        '
        Enable_Port_Warnings_bt.AutoSize = True
        Enable_Port_Warnings_bt.Location = New System.Drawing.Point(8, cmd_freeze_selected_device)
        Enable_Port_Warnings_bt.Name = "Enable_Port_Warnings_bt"
        Enable_Port_Warnings_bt.Size = New System.Drawing.Size(128, 17)
        Enable_Port_Warnings_bt.TabIndex = 175
        Enable_Port_Warnings_bt.Text = "Enable Port Warnings"
        Enable_Port_Warnings_bt.UseVisualStyleBackColor = True
        '
        'TabPage_Main
        '
        TabPage_Main.BackColor = System.Drawing.Color.Silver
        TabPage_Main.Controls.Add(Label149)
        TabPage_Main.Controls.Add(tx_bx_current_prog_status)
        TabPage_Main.Controls.Add(GroupBox5)
        TabPage_Main.Controls.Add(Gr_bx_logger_data)
        TabPage_Main.Controls.Add(GroupBox2)
        TabPage_Main.Controls.Add(GroupBox1)
        TabPage_Main.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TabPage_Main.Location = New System.Drawing.Point(4, 22)
        TabPage_Main.Name = "TabPage_Main"
        TabPage_Main.Padding = New System.Windows.Forms.Padding(3)
        TabPage_Main.Size = New System.Drawing.Size(862, 649)
        TabPage_Main.TabIndex = 5
        TabPage_Main.Text = "Logger"
        TabPage_Main.ToolTipText = "PELNEVEL Help"
        '
        'Label149
        '
        Label149.AutoSize = True
        Label149.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label149.Location = New System.Drawing.Point(19, 626)
        Label149.Name = "Label149"
        Label149.Size = New System.Drawing.Size(136, 15)
        Label149.TabIndex = 663
        Label149.Text = "CURRENT PROG. STATUS:"
        '
        'tx_bx_current_prog_status
        '
        tx_bx_current_prog_status.BackColor = System.Drawing.Color.DarkGray
        tx_bx_current_prog_status.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        tx_bx_current_prog_status.Location = New System.Drawing.Point(163, 624)
        tx_bx_current_prog_status.Multiline = True
        tx_bx_current_prog_status.Name = "tx_bx_current_prog_status"
        tx_bx_current_prog_status.RightToLeft = System.Windows.Forms.RightToLeft.No
        tx_bx_current_prog_status.Size = New System.Drawing.Size(687, 22)
        tx_bx_current_prog_status.TabIndex = 684
        tx_bx_current_prog_status.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'GroupBox5
        '
        GroupBox5.BackColor = System.Drawing.Color.LightGray
        GroupBox5.Controls.Add(Label169)
        GroupBox5.Controls.Add(Dwn_Timeout_label)
        GroupBox5.Controls.Add(Label168)
        GroupBox5.Controls.Add(Label166)
        GroupBox5.Controls.Add(Label167)
        GroupBox5.Controls.Add(TextBox23)
        GroupBox5.Controls.Add(Label165)
        GroupBox5.Controls.Add(Label164)
        GroupBox5.Controls.Add(Label162)
        GroupBox5.Controls.Add(TextBox_downloadtime)
        GroupBox5.Controls.Add(Label_may_switchover)
        GroupBox5.Controls.Add(Excel_start_happen_label)
        GroupBox5.Controls.Add(Download_ok_label)
        GroupBox5.Controls.Add(Label137)
        GroupBox5.Controls.Add(Label8)
        GroupBox5.Controls.Add(ch_bx_create_excel_chart)
        GroupBox5.Controls.Add(bt_erase)
        GroupBox5.Controls.Add(ProgressBar_download)
        GroupBox5.Controls.Add(pc_bx_download)
        GroupBox5.Controls.Add(ch_bx_create_excel_file)
        GroupBox5.Controls.Add(bt_download)
        GroupBox5.Location = New System.Drawing.Point(447, 322)
        GroupBox5.Name = "GroupBox5"
        GroupBox5.Size = New System.Drawing.Size(403, 296)
        GroupBox5.TabIndex = 603
        GroupBox5.TabStop = False
        '
        'Label169
        '
        Label169.AutoSize = True
        Label169.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label169.ForeColor = System.Drawing.SystemColors.ControlText
        Label169.Location = New System.Drawing.Point(326, 185)
        Label169.Name = "Label169"
        Label169.Size = New System.Drawing.Size(Temp_max_init_when_Virgin, 13)
        Label169.TabIndex = 690
        Label169.Text = "Sec."
        '
        'Dwn_Timeout_label
        '
        Dwn_Timeout_label.AutoSize = True
        Dwn_Timeout_label.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Dwn_Timeout_label.ForeColor = System.Drawing.SystemColors.ControlText
        Dwn_Timeout_label.Location = New System.Drawing.Point(302, 185)
        Dwn_Timeout_label.Name = "Dwn_Timeout_label"
        Dwn_Timeout_label.Size = New System.Drawing.Size(19, 13)
        Dwn_Timeout_label.TabIndex = 689
        Dwn_Timeout_label.Text = "XX"
        '
        'Label168
        '
        Label168.AutoSize = True
        Label168.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label168.ForeColor = System.Drawing.SystemColors.ControlText
        Label168.Location = New System.Drawing.Point(201, 185)
        Label168.Name = "Label168"
        Label168.Size = New System.Drawing.Size(102, 13)
        Label168.TabIndex = 688
        Label168.Text = "Download -Timeout:"
        '
        'Label166
        '
        Label166.AutoSize = True
        Label166.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label166.ForeColor = System.Drawing.SystemColors.ControlText
        Label166.Location = New System.Drawing.Point(291, 32)
        Label166.Name = "Label166"
        Label166.Size = New System.Drawing.Size(cmd_read_time_grid, 13)
        Label166.TabIndex = 687
        Label166.Text = "Time:"
        '
        'Label167
        '
        Label167.AutoSize = True
        Label167.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label167.ForeColor = System.Drawing.SystemColors.ControlText
        Label167.Location = New System.Drawing.Point(291, 17)
        Label167.Name = "Label167"
        Label167.Size = New System.Drawing.Size(40, 13)
        Label167.TabIndex = 686
        Label167.Text = "Downl."
        '
        'TextBox23
        '
        TextBox23.BackColor = System.Drawing.Color.Silver
        TextBox23.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox23.Location = New System.Drawing.Point(330, 17)
        TextBox23.Multiline = True
        TextBox23.Name = "TextBox23"
        TextBox23.RightToLeft = System.Windows.Forms.RightToLeft.No
        TextBox23.Size = New System.Drawing.Size(52, 32)
        TextBox23.TabIndex = 685
        TextBox23.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label165
        '
        Label165.AutoSize = True
        Label165.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label165.ForeColor = System.Drawing.SystemColors.ControlText
        Label165.Location = New System.Drawing.Point(24, 172)
        Label165.Name = "Label165"
        Label165.Size = New System.Drawing.Size(Cmd_dev_manipulate_eeprom, 13)
        Label165.TabIndex = 684
        Label165.Text = "Progressbar"
        '
        'Label164
        '
        Label164.AutoSize = True
        Label164.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label164.ForeColor = System.Drawing.SystemColors.ControlText
        Label164.Location = New System.Drawing.Point(282, 157)
        Label164.Name = "Label164"
        Label164.Size = New System.Drawing.Size(cmd_read_time_grid, 13)
        Label164.TabIndex = 683
        Label164.Text = "Time:"
        '
        'Label162
        '
        Label162.AutoSize = True
        Label162.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label162.ForeColor = System.Drawing.SystemColors.ControlText
        Label162.Location = New System.Drawing.Point(282, 142)
        Label162.Name = "Label162"
        Label162.Size = New System.Drawing.Size(40, 13)
        Label162.TabIndex = 682
        Label162.Text = "Downl."
        '
        'TextBox_downloadtime
        '
        TextBox_downloadtime.BackColor = System.Drawing.Color.Silver
        TextBox_downloadtime.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        TextBox_downloadtime.Location = New System.Drawing.Point(321, 142)
        TextBox_downloadtime.Multiline = True
        TextBox_downloadtime.Name = "TextBox_downloadtime"
        TextBox_downloadtime.RightToLeft = System.Windows.Forms.RightToLeft.No
        TextBox_downloadtime.Size = New System.Drawing.Size(52, 32)
        TextBox_downloadtime.TabIndex = 681
        TextBox_downloadtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label_may_switchover
        '
        Label_may_switchover.AutoSize = True
        Label_may_switchover.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label_may_switchover.ForeColor = System.Drawing.SystemColors.ControlText
        Label_may_switchover.Location = New System.Drawing.Point(271, 107)
        Label_may_switchover.Name = "Label_may_switchover"
        Label_may_switchover.Size = New System.Drawing.Size(125, 13)
        Label_may_switchover.TabIndex = 665
        Label_may_switchover.Text = "May switchover too Excel"
        '
        'Excel_start_happen_label
        '
        Excel_start_happen_label.AutoSize = True
        Excel_start_happen_label.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Excel_start_happen_label.ForeColor = System.Drawing.SystemColors.ControlText
        Excel_start_happen_label.Location = New System.Drawing.Point(271, 82)
        Excel_start_happen_label.Name = "Excel_start_happen_label"
        Excel_start_happen_label.Size = New System.Drawing.Size(81, 13)
        Excel_start_happen_label.TabIndex = 664
        Excel_start_happen_label.Text = "Excel launched!"
        '
        'Download_ok_label
        '
        Download_ok_label.AutoSize = True
        Download_ok_label.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Download_ok_label.ForeColor = System.Drawing.SystemColors.ControlText
        Download_ok_label.Location = New System.Drawing.Point(271, cmd_reset_selected_device)
        Download_ok_label.Name = "Download_ok_label"
        Download_ok_label.Size = New System.Drawing.Size(74, 13)
        Download_ok_label.TabIndex = 663
        Download_ok_label.Text = "Download OK!"
        '
        'Label137
        '
        Label137.AutoSize = True
        Label137.Location = New System.Drawing.Point(6, 200)
        Label137.Name = "Label137"
        Label137.Size = New System.Drawing.Size(380, 12)
        Label137.TabIndex = 660
        Label137.Text = "-----------------------------------------------------------------------------------------------------------------------------"
        '
        'Label8
        '
        Label8.AutoSize = True
        Label8.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label8.Location = New System.Drawing.Point(72, 12)
        Label8.Name = "Label8"
        Label8.Size = New System.Drawing.Size(162, 23)
        Label8.TabIndex = 637
        Label8.Text = "DOWNLOAD DATA:"
        '
        'ch_bx_create_excel_chart
        '
        ch_bx_create_excel_chart.AutoSize = True
        ch_bx_create_excel_chart.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ch_bx_create_excel_chart.Location = New System.Drawing.Point(27, 114)
        ch_bx_create_excel_chart.Name = "ch_bx_create_excel_chart"
        ch_bx_create_excel_chart.Size = New System.Drawing.Size(90, 19)
        ch_bx_create_excel_chart.TabIndex = 656
        ch_bx_create_excel_chart.Text = "create chart"
        ch_bx_create_excel_chart.UseVisualStyleBackColor = True
        '
        'bt_erase
        '
        bt_erase.BackColor = System.Drawing.Color.Silver
        bt_erase.Location = New System.Drawing.Point(22, 230)
        bt_erase.Name = "bt_erase"
        bt_erase.Size = New System.Drawing.Size(116, 27)
        bt_erase.TabIndex = 651
        bt_erase.Text = "ERASE DATA (E)"
        bt_erase.UseVisualStyleBackColor = False
        '
        'ProgressBar_download
        '
        ProgressBar_download.Location = New System.Drawing.Point(22, 139)
        ProgressBar_download.Name = "ProgressBar_download"
        ProgressBar_download.Size = New System.Drawing.Size(254, 32)
        ProgressBar_download.TabIndex = 650
        '
        'pc_bx_download
        '
        pc_bx_download.Location = New System.Drawing.Point(179, cmd_reset_selected_device)
        pc_bx_download.Name = "pc_bx_download"
        pc_bx_download.Size = New System.Drawing.Size(81, 70)
        pc_bx_download.TabIndex = 612
        pc_bx_download.TabStop = False
        '
        'ch_bx_create_excel_file
        '
        ch_bx_create_excel_file.AutoSize = True
        ch_bx_create_excel_file.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        ch_bx_create_excel_file.Location = New System.Drawing.Point(27, 89)
        ch_bx_create_excel_file.Name = "ch_bx_create_excel_file"
        ch_bx_create_excel_file.Size = New System.Drawing.Size(111, 19)
        ch_bx_create_excel_file.TabIndex = 655
        ch_bx_create_excel_file.Text = "create excel file"
        ch_bx_create_excel_file.UseVisualStyleBackColor = True
        '
        'bt_download
        '
        bt_download.BackColor = System.Drawing.Color.Silver
        bt_download.Location = New System.Drawing.Point(22, cmd_reset_selected_device)
        bt_download.Name = "bt_download"
        bt_download.Size = New System.Drawing.Size(128, 27)
        bt_download.TabIndex = 612
        bt_download.Text = "DATA Download (D)"
        bt_download.UseVisualStyleBackColor = False
        '
        'Gr_bx_logger_data
        '
        Gr_bx_logger_data.BackColor = System.Drawing.Color.LightGray
        Gr_bx_logger_data.Controls.Add(Label150)
        Gr_bx_logger_data.Controls.Add(Tx_bx_downloadtime)
        Gr_bx_logger_data.Controls.Add(Label135)
        Gr_bx_logger_data.Controls.Add(Label119)
        Gr_bx_logger_data.Controls.Add(Label113)
        Gr_bx_logger_data.Controls.Add(Label61)
        Gr_bx_logger_data.Controls.Add(Label63)
        Gr_bx_logger_data.Controls.Add(Label62)
        Gr_bx_logger_data.Controls.Add(Tx_bx_last_Log_intervall)
        Gr_bx_logger_data.Controls.Add(Label1)
        Gr_bx_logger_data.Controls.Add(Label59)
        Gr_bx_logger_data.Controls.Add(N_download_label)
        Gr_bx_logger_data.Controls.Add(Tx_bx_last_log_granularity)
        Gr_bx_logger_data.Controls.Add(Label60)
        Gr_bx_logger_data.Controls.Add(Data_read_n_times_pic_bx)
        Gr_bx_logger_data.Controls.Add(Label56)
        Gr_bx_logger_data.Controls.Add(Label50)
        Gr_bx_logger_data.Controls.Add(two_CH_pc_bx_log_data)
        Gr_bx_logger_data.Controls.Add(Label51)
        Gr_bx_logger_data.Controls.Add(External_pc_bx_log_data)
        Gr_bx_logger_data.Controls.Add(Light_pc_bx_log_data)
        Gr_bx_logger_data.Controls.Add(Hum_pc_bx_log_data)
        Gr_bx_logger_data.Controls.Add(Label52)
        Gr_bx_logger_data.Controls.Add(Temp_pc_bx_log_data)
        Gr_bx_logger_data.Controls.Add(Label53)
        Gr_bx_logger_data.Controls.Add(Act_pc_bx_log_data)
        Gr_bx_logger_data.Controls.Add(Label54)
        Gr_bx_logger_data.Controls.Add(Label49)
        Gr_bx_logger_data.Controls.Add(Label47)
        Gr_bx_logger_data.Controls.Add(Tx_bx_Log_data_duration)
        Gr_bx_logger_data.Controls.Add(Label46)
        Gr_bx_logger_data.Controls.Add(Label55)
        Gr_bx_logger_data.Controls.Add(Tx_bx_Log_data_end)
        Gr_bx_logger_data.Controls.Add(Label45)
        Gr_bx_logger_data.Controls.Add(Pct_bx_Logger_data)
        Gr_bx_logger_data.Controls.Add(Tx_bx_Log_data_start)
        Gr_bx_logger_data.Controls.Add(Label38)
        Gr_bx_logger_data.Location = New System.Drawing.Point(447, 15)
        Gr_bx_logger_data.Name = "Gr_bx_logger_data"
        Gr_bx_logger_data.Size = New System.Drawing.Size(403, 297)
        Gr_bx_logger_data.TabIndex = 602
        Gr_bx_logger_data.TabStop = False
        '
        'Label150
        '
        Label150.AutoSize = True
        Label150.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label150.ForeColor = System.Drawing.SystemColors.ControlText
        Label150.Location = New System.Drawing.Point(11, 266)
        Label150.Name = "Label150"
        Label150.Size = New System.Drawing.Size(88, 14)
        Label150.TabIndex = 662
        Label150.Text = "Last Download"
        '
        'Tx_bx_downloadtime
        '
        Tx_bx_downloadtime.BackColor = System.Drawing.Color.DarkGray
        Tx_bx_downloadtime.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tx_bx_downloadtime.Location = New System.Drawing.Point(101, 264)
        Tx_bx_downloadtime.Multiline = True
        Tx_bx_downloadtime.Name = "Tx_bx_downloadtime"
        Tx_bx_downloadtime.RightToLeft = System.Windows.Forms.RightToLeft.No
        Tx_bx_downloadtime.Size = New System.Drawing.Size(111, Temp_min_init_when_Virgin)
        Tx_bx_downloadtime.TabIndex = 661
        Tx_bx_downloadtime.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label135
        '
        Label135.AutoSize = True
        Label135.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label135.ForeColor = System.Drawing.SystemColors.ControlText
        Label135.Location = New System.Drawing.Point(14, 174)
        Label135.Name = "Label135"
        Label135.Size = New System.Drawing.Size(35, 14)
        Label135.TabIndex = 660
        Label135.Text = "Used"
        '
        'Label119
        '
        Label119.AutoSize = True
        Label119.Location = New System.Drawing.Point(12, 283)
        Label119.Name = "Label119"
        Label119.Size = New System.Drawing.Size(380, 12)
        Label119.TabIndex = 659
        Label119.Text = "-----------------------------------------------------------------------------------------------------------------------------"
        '
        'Label113
        '
        Label113.AutoSize = True
        Label113.Location = New System.Drawing.Point(12, 212)
        Label113.Name = "Label113"
        Label113.Size = New System.Drawing.Size(380, 12)
        Label113.TabIndex = 658
        Label113.Text = "-----------------------------------------------------------------------------------------------------------------------------"
        '
        'Label61
        '
        Label61.AutoSize = True
        Label61.Location = New System.Drawing.Point(12, 159)
        Label61.Name = "Label61"
        Label61.Size = New System.Drawing.Size(380, 12)
        Label61.TabIndex = 657
        Label61.Text = "-----------------------------------------------------------------------------------------------------------------------------"
        '
        'Label63
        '
        Label63.AutoSize = True
        Label63.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label63.ForeColor = System.Drawing.SystemColors.ControlText
        Label63.Location = New System.Drawing.Point(343, 256)
        Label63.Name = "Label63"
        Label63.Size = New System.Drawing.Size(25, 14)
        Label63.TabIndex = 636
        Label63.Text = "Sec"
        '
        'Label62
        '
        Label62.AutoSize = True
        Label62.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label62.ForeColor = System.Drawing.SystemColors.ControlText
        Label62.Location = New System.Drawing.Point(343, 230)
        Label62.Name = "Label62"
        Label62.Size = New System.Drawing.Size(25, 14)
        Label62.TabIndex = 635
        Label62.Text = "Sec"
        '
        'Tx_bx_last_Log_intervall
        '
        Tx_bx_last_Log_intervall.BackColor = System.Drawing.Color.DarkGray
        Tx_bx_last_Log_intervall.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tx_bx_last_Log_intervall.Location = New System.Drawing.Point(305, 227)
        Tx_bx_last_Log_intervall.Multiline = True
        Tx_bx_last_Log_intervall.Name = "Tx_bx_last_Log_intervall"
        Tx_bx_last_Log_intervall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Tx_bx_last_Log_intervall.Size = New System.Drawing.Size(35, 20)
        Tx_bx_last_Log_intervall.TabIndex = 611
        Tx_bx_last_Log_intervall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label1
        '
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label1.ForeColor = System.Drawing.SystemColors.ControlText
        Label1.Location = New System.Drawing.Point(92, 47)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(179, 15)
        Label1.TabIndex = 634
        Label1.Text = "dd/mm/yyyy               hh/mm /ss"
        '
        'Label59
        '
        Label59.AutoSize = True
        Label59.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label59.ForeColor = System.Drawing.SystemColors.ControlText
        Label59.Location = New System.Drawing.Point(225, 229)
        Label59.Name = "Label59"
        Label59.Size = New System.Drawing.Size(cmd_start_bootloader, 15)
        Label59.TabIndex = 612
        Label59.Text = "Intervall:"
        '
        'N_download_label
        '
        N_download_label.AutoSize = True
        N_download_label.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        N_download_label.ForeColor = System.Drawing.SystemColors.ControlText
        N_download_label.Location = New System.Drawing.Point(137, 233)
        N_download_label.Name = "N_download_label"
        N_download_label.Size = New System.Drawing.Size(48, 14)
        N_download_label.TabIndex = 633
        N_download_label.Text = "x Times"
        '
        'Tx_bx_last_log_granularity
        '
        Tx_bx_last_log_granularity.BackColor = System.Drawing.Color.DarkGray
        Tx_bx_last_log_granularity.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Tx_bx_last_log_granularity.Location = New System.Drawing.Point(305, 253)
        Tx_bx_last_log_granularity.Multiline = True
        Tx_bx_last_log_granularity.Name = "Tx_bx_last_log_granularity"
        Tx_bx_last_log_granularity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Tx_bx_last_log_granularity.Size = New System.Drawing.Size(35, 20)
        Tx_bx_last_log_granularity.TabIndex = 613
        Tx_bx_last_log_granularity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Label60.AutoSize = True
        Label60.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label60.ForeColor = System.Drawing.SystemColors.ControlText
        Label60.Location = New System.Drawing.Point(225, 255)
        Label60.Name = "Label60"
        Label60.Size = New System.Drawing.Size(74, 15)
        Label60.TabIndex = 614
        Label60.Text = "Granularity:"
        '
        'Data_read_n_times_pic_bx
        '
        Data_read_n_times_pic_bx.Location = New System.Drawing.Point(102, 231)
        Data_read_n_times_pic_bx.Name = "Data_read_n_times_pic_bx"
        Data_read_n_times_pic_bx.Size = New System.Drawing.Size(22, 22)
        Data_read_n_times_pic_bx.TabIndex = 632
        Data_read_n_times_pic_bx.TabStop = False
        '
        'Label56
        '
        Label56.AutoSize = True
        Label56.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label56.ForeColor = System.Drawing.SystemColors.ControlText
        Label56.Location = New System.Drawing.Point(11, 233)
        Label56.Name = "Label56"
        Label56.Size = New System.Drawing.Size(67, 14)
        Label56.TabIndex = 631
        Label56.Text = "Data Read:"
        '
        'Label50
        '
        Label50.AutoSize = True
        Label50.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label50.ForeColor = System.Drawing.SystemColors.ControlText
        Label50.Location = New System.Drawing.Point(312, 171)
        Label50.Name = "Label50"
        Label50.Size = New System.Drawing.Size(Temp_max_init_when_Virgin, 13)
        Label50.TabIndex = 630
        Label50.Text = "2CH"
        '
        'two_CH_pc_bx_log_data
        '
        two_CH_pc_bx_log_data.Location = New System.Drawing.Point(315, 187)
        two_CH_pc_bx_log_data.Name = "two_CH_pc_bx_log_data"
        two_CH_pc_bx_log_data.Size = New System.Drawing.Size(22, 22)
        two_CH_pc_bx_log_data.TabIndex = 629
        two_CH_pc_bx_log_data.TabStop = False
        '
        'Label51
        '
        Label51.AutoSize = True
        Label51.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label51.ForeColor = System.Drawing.SystemColors.ControlText
        Label51.Location = New System.Drawing.Point(271, 171)
        Label51.Name = "Label51"
        Label51.Size = New System.Drawing.Size(24, 13)
        Label51.TabIndex = 618
        Label51.Text = "Ext."
        '
        'External_pc_bx_log_data
        '
        External_pc_bx_log_data.Location = New System.Drawing.Point(271, 187)
        External_pc_bx_log_data.Name = "External_pc_bx_log_data"
        External_pc_bx_log_data.Size = New System.Drawing.Size(22, 22)
        External_pc_bx_log_data.TabIndex = 628
        External_pc_bx_log_data.TabStop = False
        '
        'Light_pc_bx_log_data
        '
        Light_pc_bx_log_data.Location = New System.Drawing.Point(231, 187)
        Light_pc_bx_log_data.Name = "Light_pc_bx_log_data"
        Light_pc_bx_log_data.Size = New System.Drawing.Size(22, 22)
        Light_pc_bx_log_data.TabIndex = 627
        Light_pc_bx_log_data.TabStop = False
        '
        'Hum_pc_bx_log_data
        '
        Hum_pc_bx_log_data.Location = New System.Drawing.Point(185, 187)
        Hum_pc_bx_log_data.Name = "Hum_pc_bx_log_data"
        Hum_pc_bx_log_data.Size = New System.Drawing.Size(22, 22)
        Hum_pc_bx_log_data.TabIndex = 625
        Hum_pc_bx_log_data.TabStop = False
        '
        'Label52
        '
        Label52.AutoSize = True
        Label52.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label52.ForeColor = System.Drawing.SystemColors.ControlText
        Label52.Location = New System.Drawing.Point(232, 171)
        Label52.Name = "Label52"
        Label52.Size = New System.Drawing.Size(cmd_read_time_grid, 13)
        Label52.TabIndex = 617
        Label52.Text = "Light:"
        '
        'Temp_pc_bx_log_data
        '
        Temp_pc_bx_log_data.Location = New System.Drawing.Point(138, 187)
        Temp_pc_bx_log_data.Name = "Temp_pc_bx_log_data"
        Temp_pc_bx_log_data.Size = New System.Drawing.Size(22, 22)
        Temp_pc_bx_log_data.TabIndex = 623
        Temp_pc_bx_log_data.TabStop = False
        '
        'Label53
        '
        Label53.AutoSize = True
        Label53.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label53.ForeColor = System.Drawing.SystemColors.ControlText
        Label53.Location = New System.Drawing.Point(184, 171)
        Label53.Name = "Label53"
        Label53.Size = New System.Drawing.Size(36, 13)
        Label53.TabIndex = 616
        Label53.Text = "Humy."
        '
        'Act_pc_bx_log_data
        '
        Act_pc_bx_log_data.Location = New System.Drawing.Point(92, 187)
        Act_pc_bx_log_data.Name = "Act_pc_bx_log_data"
        Act_pc_bx_log_data.Size = New System.Drawing.Size(22, 22)
        Act_pc_bx_log_data.TabIndex = 614
        Act_pc_bx_log_data.TabStop = False
        '
        'Label54
        '
        Label54.AutoSize = True
        Label54.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label54.ForeColor = System.Drawing.SystemColors.ControlText
        Label54.Location = New System.Drawing.Point(139, 171)
        Label54.Name = "Label54"
        Label54.Size = New System.Drawing.Size(35, 13)
        Label54.TabIndex = 615
        Label54.Text = "Temp."
        '
        'Label49
        '
        Label49.AutoSize = True
        Label49.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label49.ForeColor = System.Drawing.SystemColors.ControlText
        Label49.Location = New System.Drawing.Point(14, 195)
        Label49.Name = "Label49"
        Label49.Size = New System.Drawing.Size(cmd_defreeze_selected_device, 14)
        Label49.TabIndex = 622
        Label49.Text = "Sensors:"
        '
        'Label47
        '
        Label47.AutoSize = True
        Label47.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label47.ForeColor = System.Drawing.SystemColors.ControlText
        Label47.Location = New System.Drawing.Point(10, 135)
        Label47.Name = "Label47"
        Label47.Size = New System.Drawing.Size(69, 19)
        Label47.TabIndex = 620
        Label47.Text = "Duration:"
        '
        'Tx_bx_Log_data_duration
        '
        Tx_bx_Log_data_duration.BackColor = System.Drawing.Color.DarkGray
    End Sub

End Class
