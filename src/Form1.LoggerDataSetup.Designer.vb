Imports System.IO.Ports
Imports System.Runtime.InteropServices
Imports System.Drawing.Printing
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "AlriNix_Dialog"

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeLoggerData()
        '  
        ' Tx_bx_Log_data_duration
        '  
        Me.Tx_bx_Log_data_duration.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_Log_data_duration.Location = New System.Drawing.Point(91, 131)
        Me.Tx_bx_Log_data_duration.Multiline = True
        Me.Tx_bx_Log_data_duration.Name = "Tx_bx_Log_data_duration"
        Me.Tx_bx_Log_data_duration.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_bx_Log_data_duration.Size = New System.Drawing.Size(174, 25)
        Me.Tx_bx_Log_data_duration.TabIndex = 621
        Me.Tx_bx_Log_data_duration.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '  
        ' Label46
        '  
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label46.Location = New System.Drawing.Point(13, 104)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(66, 19)
        Me.Label46.TabIndex = 618
        Me.Label46.Text = "Endtime:"
        '  
        ' Label55
        '  
        Me.Label55.AutoSize = True
        Me.Label55.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label55.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label55.Location = New System.Drawing.Point(89, 171)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(Cmd_sel_device_hold_on, 13)
        Me.Label55.TabIndex = 614
        Me.Label55.Text = "Aktivity:"
        '  
        ' Tx_bx_Log_data_end
        '  
        Me.Tx_bx_Log_data_end.BackColor = System.Drawing.Color.DarkGray
        Me.Tx_bx_Log_data_end.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_Log_data_end.Location = New System.Drawing.Point(91, 100)
        Me.Tx_bx_Log_data_end.Multiline = True
        Me.Tx_bx_Log_data_end.Name = "Tx_bx_Log_data_end"
        Me.Tx_bx_Log_data_end.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_bx_Log_data_end.Size = New System.Drawing.Size(173, 25)
        Me.Tx_bx_Log_data_end.TabIndex = 619
        Me.Tx_bx_Log_data_end.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '  
        ' Label45
        '  
        Me.Label45.AutoSize = True
        Me.Label45.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label45.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label45.Location = New System.Drawing.Point(10, 71)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(67, 19)
        Me.Label45.TabIndex = 616
        Me.Label45.Text = "Startime:"
        '  
        ' Pct_bx_Logger_data
        '  
        Me.Pct_bx_Logger_data.Location = New System.Drawing.Point(291, Cmd_set_brightness)
        Me.Pct_bx_Logger_data.Name = "Pct_bx_Logger_data"
        Me.Pct_bx_Logger_data.Size = New System.Drawing.Size(cmd_freeze_selected_device, 97)
        Me.Pct_bx_Logger_data.TabIndex = 577
        Me.Pct_bx_Logger_data.TabStop = False
        '  
        ' Tx_bx_Log_data_start
        '  
        Me.Tx_bx_Log_data_start.BackColor = System.Drawing.Color.DarkGray
        Me.Tx_bx_Log_data_start.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_Log_data_start.Location = New System.Drawing.Point(91, 67)
        Me.Tx_bx_Log_data_start.Multiline = True
        Me.Tx_bx_Log_data_start.Name = "Tx_bx_Log_data_start"
        Me.Tx_bx_Log_data_start.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_bx_Log_data_start.Size = New System.Drawing.Size(170, 25)
        Me.Tx_bx_Log_data_start.TabIndex = 617
        Me.Tx_bx_Log_data_start.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '  
        ' Label38
        '  
        Me.Label38.AutoSize = True
        Me.Label38.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label38.Location = New System.Drawing.Point(67, 14)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(186, 23)
        Me.Label38.TabIndex = 600
        Me.Label38.Text = "DETAIL RECORD DATA:"
        '  
        ' GroupBox2
        '  
        Me.GroupBox2.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox2.Controls.Add(Me.Label136)
        Me.GroupBox2.Controls.Add(Me.Label134)
        Me.GroupBox2.Controls.Add(Me.Label132)
        Me.GroupBox2.Controls.Add(Me.Label133)
        Me.GroupBox2.Controls.Add(Me.Label131)
        Me.GroupBox2.Controls.Add(Me.Label125)
        Me.GroupBox2.Controls.Add(Me.Pic_box_2CH_on_b)
        Me.GroupBox2.Controls.Add(Me.Label43)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Controls.Add(Me.Balance_label_B)
        Me.GroupBox2.Controls.Add(Me.Label26)
        Me.GroupBox2.Controls.Add(Me.Balance_label_A)
        Me.GroupBox2.Controls.Add(Me.Label23)
        Me.GroupBox2.Controls.Add(Me.Label20)
        Me.GroupBox2.Controls.Add(Me.Label22)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.Label40)
        Me.GroupBox2.Controls.Add(Me.Activity_label)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label41)
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label39)
        Me.GroupBox2.Controls.Add(Me.Light_label)
        Me.GroupBox2.Controls.Add(Me.Label27)
        Me.GroupBox2.Controls.Add(Me.Hum_Label)
        Me.GroupBox2.Controls.Add(Me.T_Label)
        Me.GroupBox2.Controls.Add(Me.Pic_box_2CH_on)
        Me.GroupBox2.Controls.Add(Me.Label32)
        Me.GroupBox2.Controls.Add(Me.Pic_box_External_on)
        Me.GroupBox2.Controls.Add(Me.Label31)
        Me.GroupBox2.Controls.Add(Me.Pic_box_Ligth_on)
        Me.GroupBox2.Controls.Add(Me.Pic_box_Humidity_on)
        Me.GroupBox2.Controls.Add(Me.Label29)
        Me.GroupBox2.Controls.Add(Me.Label30)
        Me.GroupBox2.Controls.Add(Me.Pic_box_Temperature_on)
        Me.GroupBox2.Controls.Add(Me.Pic_box_Aktivity_on)
        Me.GroupBox2.Controls.Add(Me.Label13)
        Me.GroupBox2.Controls.Add(Me.Label48)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Location = New System.Drawing.Point(16, 322)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(417, 296)
        Me.GroupBox2.TabIndex = 596
        Me.GroupBox2.TabStop = False
        '  
        ' Label136
        '  
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(8, 275)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(395, 12)
        Me.Label136.TabIndex = 667
        Me.Label136.Text = "----------------------------------------------------------------------------------------------------------------------------------"
        '  
        ' Label134
        '  
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(8, 215)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(395, 12)
        Me.Label134.TabIndex = 665
        Me.Label134.Text = "----------------------------------------------------------------------------------------------------------------------------------"
        '  
        ' Label132
        '  
        Me.Label132.AutoSize = True
        Me.Label132.Location = New System.Drawing.Point(8, 185)
        Me.Label132.Margin = New System.Windows.Forms.Padding(0)
        Me.Label132.Name = "Label132"
        Me.Label132.Size = New System.Drawing.Size(395, 12)
        Me.Label132.TabIndex = 664
        Me.Label132.Text = "----------------------------------------------------------------------------------------------------------------------------------"
        '  
        ' Label133
        '  
        Me.Label133.AutoSize = True
        Me.Label133.Location = New System.Drawing.Point(8, 155)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(395, 12)
        Me.Label133.TabIndex = 663
        Me.Label133.Text = "----------------------------------------------------------------------------------------------------------------------------------"
        '  
        ' Label131
        '  
        Me.Label131.AutoSize = True
        Me.Label131.Location = New System.Drawing.Point(8, 125)
        Me.Label131.Name = "Label131"
        Me.Label131.Size = New System.Drawing.Size(395, 12)
        Me.Label131.TabIndex = 662
        Me.Label131.Text = "----------------------------------------------------------------------------------------------------------------------------------"
        '  
        ' Label125
        '  
        Me.Label125.AutoSize = True
        Me.Label125.Location = New System.Drawing.Point(8, 95)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(395, 12)
        Me.Label125.TabIndex = 661
        Me.Label125.Text = "----------------------------------------------------------------------------------------------------------------------------------"
        '  
        ' Pic_box_2CH_on_b
        '  
        Me.Pic_box_2CH_on_b.Location = New System.Drawing.Point(147, 260)
        Me.Pic_box_2CH_on_b.Name = "Pic_box_2CH_on_b"
        Me.Pic_box_2CH_on_b.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_2CH_on_b.TabIndex = 614
        Me.Pic_box_2CH_on_b.TabStop = False
        '  
        ' Label43
        '  
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label43.Location = New System.Drawing.Point(23, 49)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(28, 15)
        Me.Label43.TabIndex = 613
        Me.Label43.Text = "Typ:"
        '  
        ' Label10
        '  
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label10.Location = New System.Drawing.Point(256, 257)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(Cmd_get_off_lim_max_values, 19)
        Me.Label10.TabIndex = 612
        Me.Label10.Text = "g (CH 2)"
        '  
        ' Balance_label_B
        '  
        Me.Balance_label_B.AutoSize = True
        Me.Balance_label_B.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Balance_label_B.Location = New System.Drawing.Point(195, 257)
        Me.Balance_label_B.Name = "Balance_label_B"
        Me.Balance_label_B.Size = New System.Drawing.Size(17, 19)
        Me.Balance_label_B.TabIndex = 611
        Me.Balance_label_B.Text = "#"
        '  
        ' Label26
        '  
        Me.Label26.AutoSize = True
        Me.Label26.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label26.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label26.Location = New System.Drawing.Point(256, 227)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(Cmd_get_off_lim_max_values, 19)
        Me.Label26.TabIndex = 609
        Me.Label26.Text = "g (CH 1)"
        '  
        ' Balance_label_A
        '  
        Me.Balance_label_A.AutoSize = True
        Me.Balance_label_A.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Balance_label_A.Location = New System.Drawing.Point(195, 230)
        Me.Balance_label_A.Name = "Balance_label_A"
        Me.Balance_label_A.Size = New System.Drawing.Size(17, 19)
        Me.Balance_label_A.TabIndex = 608
        Me.Balance_label_A.Text = "#"
        '  
        ' Label23
        '  
        Me.Label23.AutoSize = True
        Me.Label23.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label23.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label23.Location = New System.Drawing.Point(242, 49)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(cmd_read_time_grid, 15)
        Me.Label23.TabIndex = 607
        Me.Label23.Text = "Unit:"
        '  
        ' Label20
        '  
        Me.Label20.AutoSize = True
        Me.Label20.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label20.Location = New System.Drawing.Point(196, 49)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(40, 15)
        Me.Label20.TabIndex = 606
        Me.Label20.Text = "Value:"
        '  
        ' Label22
        '  
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label22.Location = New System.Drawing.Point(255, 200)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(Cmd_read_time_grid_without_bussy, 19)
        Me.Label22.TabIndex = 605
        Me.Label22.Text = "Volt"
        '  
        ' Label24
        '  
        Me.Label24.AutoSize = True
        Me.Label24.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.Location = New System.Drawing.Point(195, 201)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(17, 19)
        Me.Label24.TabIndex = 604
        Me.Label24.Text = "#"
        '  
        ' Label40
        '  
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label40.Location = New System.Drawing.Point(254, 77)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(72, 19)
        Me.Label40.TabIndex = 603
        Me.Label40.Text = "Detection"
        '  
        ' Activity_label
        '  
        Me.Activity_label.AutoSize = True
        Me.Activity_label.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Activity_label.Location = New System.Drawing.Point(194, 77)
        Me.Activity_label.Name = "Activity_label"
        Me.Activity_label.Size = New System.Drawing.Size(17, 19)
        Me.Activity_label.TabIndex = 594
        Me.Activity_label.Text = "#"
        '  
        ' Label17
        '  
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(133, 49)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(50, 15)
        Me.Label17.TabIndex = 601
        Me.Label17.Text = "Enable?"
        '  
        ' Label41
        '  
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label41.Location = New System.Drawing.Point(254, 170)
        Me.Label41.Margin = New System.Windows.Forms.Padding(0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(31, 19)
        Me.Label41.TabIndex = 602
        Me.Label41.Text = "Lux"
        '  
        ' Label12
        '  
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label12.Location = New System.Drawing.Point(22, 257)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(71, 19)
        Me.Label12.TabIndex = 600
        Me.Label12.Text = "(Balance)"
        '  
        ' Label39
        '  
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label39.Location = New System.Drawing.Point(254, 140)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(20, 19)
        Me.Label39.TabIndex = 601
        Me.Label39.Text = "%"
        '  
        ' Light_label
        '  
        Me.Light_label.AutoSize = True
        Me.Light_label.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Light_label.Location = New System.Drawing.Point(194, 170)
        Me.Light_label.Name = "Light_label"
        Me.Light_label.Size = New System.Drawing.Size(17, 19)
        Me.Light_label.TabIndex = 592
        Me.Light_label.Text = "#"
        '  
        ' Label27
        '  
        Me.Label27.AutoSize = True
        Me.Label27.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label27.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label27.Location = New System.Drawing.Point(254, 110)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(22, 19)
        Me.Label27.TabIndex = 600
        Me.Label27.Text = "'C"
        '  
        ' Hum_Label
        '  
        Me.Hum_Label.AutoSize = True
        Me.Hum_Label.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Hum_Label.Location = New System.Drawing.Point(194, 140)
        Me.Hum_Label.Name = "Hum_Label"
        Me.Hum_Label.Size = New System.Drawing.Size(17, 19)
        Me.Hum_Label.TabIndex = 590
        Me.Hum_Label.Text = "#"
        '  
        ' T_Label
        '  
        Me.T_Label.AutoSize = True
        Me.T_Label.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_Label.Location = New System.Drawing.Point(194, 110)
        Me.T_Label.Name = "T_Label"
        Me.T_Label.Size = New System.Drawing.Size(17, 19)
        Me.T_Label.TabIndex = 588
        Me.T_Label.Text = "#"
        '  
        ' Pic_box_2CH_on
        '  
        Me.Pic_box_2CH_on.Location = New System.Drawing.Point(147, 227)
        Me.Pic_box_2CH_on.Name = "Pic_box_2CH_on"
        Me.Pic_box_2CH_on.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_2CH_on.TabIndex = 586
        Me.Pic_box_2CH_on.TabStop = False
        '  
        ' Label32
        '  
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label32.Location = New System.Drawing.Point(22, 227)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(78, 19)
        Me.Label32.TabIndex = 585
        Me.Label32.Text = "2 Channel:"
        '  
        ' Pic_box_External_on
        '  
        Me.Pic_box_External_on.Location = New System.Drawing.Point(147, 197)
        Me.Pic_box_External_on.Name = "Pic_box_External_on"
        Me.Pic_box_External_on.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_External_on.TabIndex = 584
        Me.Pic_box_External_on.TabStop = False
        '  
        ' Label31
        '  
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label31.Location = New System.Drawing.Point(22, 197)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(66, 19)
        Me.Label31.TabIndex = 583
        Me.Label31.Text = "External:"
        '  
        ' Pic_box_Ligth_on
        '  
        Me.Pic_box_Ligth_on.Location = New System.Drawing.Point(147, 167)
        Me.Pic_box_Ligth_on.Name = "Pic_box_Ligth_on"
        Me.Pic_box_Ligth_on.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_Ligth_on.TabIndex = 582
        Me.Pic_box_Ligth_on.TabStop = False
        '  
        ' Pic_box_Humidity_on
        '  
        Me.Pic_box_Humidity_on.Location = New System.Drawing.Point(147, 137)
        Me.Pic_box_Humidity_on.Name = "Pic_box_Humidity_on"
        Me.Pic_box_Humidity_on.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_Humidity_on.TabIndex = 581
        Me.Pic_box_Humidity_on.TabStop = False
        '  
        ' Label29
        '  
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label29.Location = New System.Drawing.Point(22, 167)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(45, 19)
        Me.Label29.TabIndex = 580
        Me.Label29.Text = "Light:"
        '  
        ' Label30
        '  
        Me.Label30.AutoSize = True
        Me.Label30.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label30.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label30.Location = New System.Drawing.Point(22, 137)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(71, 19)
        Me.Label30.TabIndex = 579
        Me.Label30.Text = "Humidity:"
        '  
        ' Pic_box_Temperature_on
        '  
        Me.Pic_box_Temperature_on.Location = New System.Drawing.Point(147, 107)
        Me.Pic_box_Temperature_on.Name = "Pic_box_Temperature_on"
        Me.Pic_box_Temperature_on.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_Temperature_on.TabIndex = 578
        Me.Pic_box_Temperature_on.TabStop = False
        '  
        ' Pic_box_Aktivity_on
        '  
        Me.Pic_box_Aktivity_on.Location = New System.Drawing.Point(147, 77)
        Me.Pic_box_Aktivity_on.Name = "Pic_box_Aktivity_on"
        Me.Pic_box_Aktivity_on.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_Aktivity_on.TabIndex = 577
        Me.Pic_box_Aktivity_on.TabStop = False
        '  
        ' Label13
        '  
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label13.Location = New System.Drawing.Point(22, 107)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(95, 19)
        Me.Label13.TabIndex = 576
        Me.Label13.Text = "Temperature:"
        '  
        ' Label48
        '  
        Me.Label48.AutoSize = True
        Me.Label48.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label48.Location = New System.Drawing.Point(Cmd_sel_device_hold_on, 12)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(288, 23)
        Me.Label48.TabIndex = 227
        Me.Label48.Text = "LOGGER SENSOR CONFIGURATION:"
        '  
        ' Label7
        '  
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label7.Location = New System.Drawing.Point(22, 77)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(Cmd_all_device_freeze, 19)
        Me.Label7.TabIndex = 575
        Me.Label7.Text = "Aktivity:"
        '  
        ' GroupBox1
        '  
        Me.GroupBox1.BackColor = System.Drawing.Color.LightGray
        Me.GroupBox1.Controls.Add(Me.label_delta_time)
        Me.GroupBox1.Controls.Add(Me.Label122)
        Me.GroupBox1.Controls.Add(Me.PictureBox_hide)
        Me.GroupBox1.Controls.Add(Me.Tx_bx_Differenz_Time)
        Me.GroupBox1.Controls.Add(Me.Label44)
        Me.GroupBox1.Controls.Add(Me.Battery_Label)
        Me.GroupBox1.Controls.Add(Me.Label64)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label65)
        Me.GroupBox1.Controls.Add(Me.Tx_bx_current_granularity)
        Me.GroupBox1.Controls.Add(Me.Wr_time_bt)
        Me.GroupBox1.Controls.Add(Me.Label67)
        Me.GroupBox1.Controls.Add(Me.Label34)
        Me.GroupBox1.Controls.Add(Me.Tx_bx_current_Intervall)
        Me.GroupBox1.Controls.Add(Me.Label36)
        Me.GroupBox1.Controls.Add(Me.Label33)
        Me.GroupBox1.Controls.Add(Me.Label58)
        Me.GroupBox1.Controls.Add(Me.Label16)
        Me.GroupBox1.Controls.Add(Me.Pic_box_motion_led_on)
        Me.GroupBox1.Controls.Add(Me.Label37)
        Me.GroupBox1.Controls.Add(Me.Pic_box_battery_led_on)
        Me.GroupBox1.Controls.Add(Me.Tx_bx_alias)
        Me.GroupBox1.Controls.Add(Me.Label4)
        Me.GroupBox1.Controls.Add(Me.Label5)
        Me.GroupBox1.Controls.Add(Me.Tx_bx_ID)
        Me.GroupBox1.Controls.Add(Me.Label180)
        Me.GroupBox1.Controls.Add(Me.L_Time_bx)
        Me.GroupBox1.Location = New System.Drawing.Point(16, 15)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(417, 297)
        Me.GroupBox1.TabIndex = 578
        Me.GroupBox1.TabStop = False
        '  
        ' label_delta_time
        '  
        Me.label_delta_time.AutoSize = True
        Me.label_delta_time.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.label_delta_time.ForeColor = System.Drawing.SystemColors.ControlText
        Me.label_delta_time.Location = New System.Drawing.Point(296, 96)
        Me.label_delta_time.Name = "label_delta_time"
        Me.label_delta_time.Size = New System.Drawing.Size(91, 13)
        Me.label_delta_time.TabIndex = 661
        Me.label_delta_time.Text = "Cl.OCK DEVIATION:"
        '  
        ' Label122
        '  
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(8, 212)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(395, 12)
        Me.Label122.TabIndex = 660
        Me.Label122.Text = "----------------------------------------------------------------------------------------------------------------------------------"
        '  
        ' Tx_bx_Differenz_Time
        '  
        Me.Tx_bx_Differenz_Time.BackColor = System.Drawing.Color.Silver
        Me.Tx_bx_Differenz_Time.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_Differenz_Time.Location = New System.Drawing.Point(299, Cmd_dev_manipulate_eeprom)
        Me.Tx_bx_Differenz_Time.Name = "Tx_bx_Differenz_Time"
        Me.Tx_bx_Differenz_Time.Size = New System.Drawing.Size(88, 29)
        Me.Tx_bx_Differenz_Time.TabIndex = 652
        Me.Tx_bx_Differenz_Time.Text = ""
        '  
        ' Label44
        '  
        Me.Label44.AutoSize = True
        Me.Label44.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label44.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label44.Location = New System.Drawing.Point(319, 162)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(Cmd_set_autostart_time, 19)
        Me.Label44.TabIndex = 614
        Me.Label44.Text = "Battery:"
        '  
        ' Battery_Label
        '  
        Me.Battery_Label.AutoSize = True
        Me.Battery_Label.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Battery_Label.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Battery_Label.Location = New System.Drawing.Point(327, 187)
        Me.Battery_Label.Name = "Battery_Label"
        Me.Battery_Label.Size = New System.Drawing.Size(25, 19)
        Me.Battery_Label.TabIndex = 614
        Me.Battery_Label.Text = "11"
        '  
        ' Label64
        '  
        Me.Label64.AutoSize = True
        Me.Label64.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label64.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label64.Location = New System.Drawing.Point(306, 237)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(31, 19)
        Me.Label64.TabIndex = 638
        Me.Label64.Text = "Sec"
        '  
        ' Label11
        '  
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label11.Location = New System.Drawing.Point(363, 187)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(24, 19)
        Me.Label11.TabIndex = 615
        Me.Label11.Text = "'%"
        '  
        ' Label65
        '  
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label65.Location = New System.Drawing.Point(303, 265)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(31, 19)
        Me.Label65.TabIndex = 637
        Me.Label65.Text = "Sec"
        '  
        ' Tx_bx_current_granularity
        '  
        Me.Tx_bx_current_granularity.BackColor = System.Drawing.Color.LightGray
        Me.Tx_bx_current_granularity.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_current_granularity.Location = New System.Drawing.Point(245, 234)
        Me.Tx_bx_current_granularity.Multiline = True
        Me.Tx_bx_current_granularity.Name = "Tx_bx_current_granularity"
        Me.Tx_bx_current_granularity.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_bx_current_granularity.Size = New System.Drawing.Size(cmd_freeze_selected_device, 23)
        Me.Tx_bx_current_granularity.TabIndex = 598
        Me.Tx_bx_current_granularity.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '  
        ' Label67
        '  
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Calibri", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label67.Location = New System.Drawing.Point(296, cmd_all_device_reset)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(91, 13)
        Me.Label67.TabIndex = 637
        Me.Label67.Text = "Cl.OCK DEVIATION:"
        '  
        ' Label34
        '  
        Me.Label34.AutoSize = True
        Me.Label34.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label34.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label34.Location = New System.Drawing.Point(154, 236)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(85, 19)
        Me.Label34.TabIndex = 599
        Me.Label34.Text = "Granularity:"
        '  
        ' Tx_bx_current_Intervall
        '  
        Me.Tx_bx_current_Intervall.BackColor = System.Drawing.Color.LightGray
        Me.Tx_bx_current_Intervall.Font = New System.Drawing.Font("Calibri", 11.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_current_Intervall.Location = New System.Drawing.Point(245, 263)
        Me.Tx_bx_current_Intervall.Multiline = True
        Me.Tx_bx_current_Intervall.Name = "Tx_bx_current_Intervall"
        Me.Tx_bx_current_Intervall.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_bx_current_Intervall.Size = New System.Drawing.Size(cmd_freeze_selected_device, 23)
        Me.Tx_bx_current_Intervall.TabIndex = 596
        Me.Tx_bx_current_Intervall.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '  
        ' Label36
        '  
        Me.Label36.AutoSize = True
        Me.Label36.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label36.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label36.Location = New System.Drawing.Point(11, 265)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(99, 19)
        Me.Label36.TabIndex = 588
        Me.Label36.Text = "Battery (LED):"
        '  
        ' Label33
        '  
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label33.Location = New System.Drawing.Point(154, 267)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(66, 19)
        Me.Label33.TabIndex = 597
        Me.Label33.Text = "Intervall:"
        '  
        ' Label58
        '  
        Me.Label58.AutoSize = True
        Me.Label58.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label58.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label58.Location = New System.Drawing.Point(89, cmd_all_device_reset)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(179, 15)
        Me.Label58.TabIndex = 635
        Me.Label58.Text = "dd/mm/yyyy               hh/mm /ss"
        '  
        ' Label16
        '  
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label16.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label16.Location = New System.Drawing.Point(19, 167)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(49, 19)
        Me.Label16.TabIndex = 587
        Me.Label16.Text = "ALIAS:"
        '  
        ' Pic_box_motion_led_on
        '  
        Me.Pic_box_motion_led_on.Location = New System.Drawing.Point(116, 235)
        Me.Pic_box_motion_led_on.Name = "Pic_box_motion_led_on"
        Me.Pic_box_motion_led_on.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_motion_led_on.TabIndex = 591
        Me.Pic_box_motion_led_on.TabStop = False
        '  
        ' Label37
        '  
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label37.Location = New System.Drawing.Point(11, 235)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(98, 19)
        Me.Label37.TabIndex = 590
        Me.Label37.Text = "Motion (LED):"
        '  
        ' Pic_box_battery_led_on
        '  
        Me.Pic_box_battery_led_on.Location = New System.Drawing.Point(116, 266)
        Me.Pic_box_battery_led_on.Name = "Pic_box_battery_led_on"
        Me.Pic_box_battery_led_on.Size = New System.Drawing.Size(22, 22)
        Me.Pic_box_battery_led_on.TabIndex = 589
        Me.Pic_box_battery_led_on.TabStop = False
        '  
        ' Tx_bx_alias
        '  
        Me.Tx_bx_alias.BackColor = System.Drawing.Color.DarkGray
        Me.Tx_bx_alias.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_alias.Location = New System.Drawing.Point(85, 159)
        Me.Tx_bx_alias.Multiline = True
        Me.Tx_bx_alias.Name = "Tx_bx_alias"
        Me.Tx_bx_alias.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_bx_alias.Size = New System.Drawing.Size(190, 30)
        Me.Tx_bx_alias.TabIndex = 586
        Me.Tx_bx_alias.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '  
        ' Label4
        '  
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label4.Location = New System.Drawing.Point(19, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(27, 19)
        Me.Label4.TabIndex = 574
        Me.Label4.Text = "ID:"
        '  
        ' Label5
        '  
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(112, 9)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(159, 23)
        Me.Label5.TabIndex = 227
        Me.Label5.Text = "LOGGER (DETAILS):"
        '  
        ' Tx_bx_ID
        '  
        Me.Tx_bx_ID.BackColor = System.Drawing.Color.DarkGray
        Me.Tx_bx_ID.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_ID.Location = New System.Drawing.Point(85, 112)
        Me.Tx_bx_ID.Multiline = True
        Me.Tx_bx_ID.Name = "Tx_bx_ID"
        Me.Tx_bx_ID.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_bx_ID.Size = New System.Drawing.Size(190, 30)
        Me.Tx_bx_ID.TabIndex = 573
        Me.Tx_bx_ID.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '  
        ' Label180
        '  
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label180.Location = New System.Drawing.Point(13, 70)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(45, 19)
        Me.Label180.TabIndex = 517
        Me.Label180.Text = "Time:"
        '  
        ' L_Time_bx
        '  
        Me.L_Time_bx.BackColor = System.Drawing.Color.DarkGray
        Me.L_Time_bx.Font = New System.Drawing.Font("Calibri", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.L_Time_bx.Location = New System.Drawing.Point(85, Cmd_reset_start_bootl_and_freeze)
        Me.L_Time_bx.Multiline = True
        Me.L_Time_bx.Name = "L_Time_bx"
        Me.L_Time_bx.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.L_Time_bx.Size = New System.Drawing.Size(190, 30)
        Me.L_Time_bx.TabIndex = 572
        Me.L_Time_bx.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '  
        ' Label153
        '  
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.Location = New System.Drawing.Point(661, 533)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(86, 15)
        Me.Label153.TabIndex = 692
        Me.Label153.Text = "Modify Debug:"
        '  
        ' Label_uint16_current
        '  
        Me.Label_uint16_current.AutoSize = True
        Me.Label_uint16_current.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_uint16_current.Location = New System.Drawing.Point(743, 552)
        Me.Label_uint16_current.Name = "Label_uint16_current"
        Me.Label_uint16_current.Size = New System.Drawing.Size(68, 15)
        Me.Label_uint16_current.TabIndex = 691
        Me.Label_uint16_current.Text = "Uint16_Var"
        '  
        ' Label_uint16_new
        '  
        Me.Label_uint16_new.AutoSize = True
        Me.Label_uint16_new.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label_uint16_new.Location = New System.Drawing.Point(743, 603)
        Me.Label_uint16_new.Name = "Label_uint16_new"
        Me.Label_uint16_new.Size = New System.Drawing.Size(68, 15)
        Me.Label_uint16_new.TabIndex = 690
        Me.Label_uint16_new.Text = "Uint16_Var"
        '  
        ' Label152
        '  
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.Location = New System.Drawing.Point(661, 603)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(72, 15)
        Me.Label152.TabIndex = 689
    End Sub

#End Region

End Class
