Partial Class Form1
    Inherits System.Windows.Forms.Form

    'HINWEIS: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist NICHT möglich.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.NotifyIcon1 = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Up_down_232_init_delay = New System.Windows.Forms.NumericUpDown()
        Me.ComboBox_Ports_aviable = New System.Windows.Forms.ComboBox()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Tx_bx_pc_time = New System.Windows.Forms.TextBox()
        Me.Fake_time_set = New System.Windows.Forms.CheckBox()
        Me.Label69 = New System.Windows.Forms.Label()
        Me.Time_between_com_and_data = New System.Windows.Forms.NumericUpDown()
        Me.fuell_adresse_bx = New System.Windows.Forms.TextBox()
        Me.Result_string_bx = New System.Windows.Forms.TextBox()
        Me.Extr_1_bx = New System.Windows.Forms.TextBox()
        Me.Extr_2_bx = New System.Windows.Forms.TextBox()
        Me.Curr_act_bx = New System.Windows.Forms.TextBox()
        Me.Extr_3_bx = New System.Windows.Forms.TextBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.Label70 = New System.Windows.Forms.Label()
        Me.Max_clock_Deviation_up_dw = New System.Windows.Forms.NumericUpDown()
        Me.Mouse_weight_Dev19 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev20 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev18 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev17 = New System.Windows.Forms.TextBox()
        Me.Label81 = New System.Windows.Forms.Label()
        Me.Label78 = New System.Windows.Forms.Label()
        Me.Mouse_weight_Dev15 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev16 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev9 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev10 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev11 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev14 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev12 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev13 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev7 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev8 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev1 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev2 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev3 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev6 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev4 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev5 = New System.Windows.Forms.TextBox()
        Me.Label118 = New System.Windows.Forms.Label()
        Me.Label117 = New System.Windows.Forms.Label()
        Me.Start_log_bt = New System.Windows.Forms.Button()
        Me.Bt_clear_formular = New System.Windows.Forms.Button()
        Me.Ch_bx_header_debug = New System.Windows.Forms.CheckBox()
        Me.upd_CanceL_info_box = New System.Windows.Forms.TextBox()
        Me.Tab_page_left = New System.Windows.Forms.TabControl()
        Me.Tab_page_one = New System.Windows.Forms.TabPage()
        Me.TabControl_Logger_time_start = New System.Windows.Forms.TabControl()
        Me.TabPage1_logger_start = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label163 = New System.Windows.Forms.Label()
        Me.Start_right_now_label = New System.Windows.Forms.Label()
        Me.Time_programmed_label = New System.Windows.Forms.Label()
        Me.RadioButton_start_later = New System.Windows.Forms.RadioButton()
        Me.RadioButton_start_now = New System.Windows.Forms.RadioButton()
        Me.Label104 = New System.Windows.Forms.Label()
        Me.tx_bx_max_log_duration2 = New System.Windows.Forms.TextBox()
        Me.Label147 = New System.Windows.Forms.Label()
        Me.TabPage_time_start = New System.Windows.Forms.TabPage()
        Me.Label160 = New System.Windows.Forms.Label()
        Me.Label159 = New System.Windows.Forms.Label()
        Me.Latest_log_start_label = New System.Windows.Forms.Label()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Now_DateTime_Label = New System.Windows.Forms.Label()
        Me.Label155 = New System.Windows.Forms.Label()
        Me.Label_last_log_end = New System.Windows.Forms.Label()
        Me.Label156 = New System.Windows.Forms.Label()
        Me.Label_earliest_log_start = New System.Windows.Forms.Label()
        Me.Label157 = New System.Windows.Forms.Label()
        Me.Max_duration_label = New System.Windows.Forms.Label()
        Me.Label158 = New System.Windows.Forms.Label()
        Me.Button_apply_start_time = New System.Windows.Forms.Button()
        Me.Label146 = New System.Windows.Forms.Label()
        Me.RadioButton4_log_duration = New System.Windows.Forms.RadioButton()
        Me.RadioButton_log_end_time = New System.Windows.Forms.RadioButton()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.DateTimePicker_end_time = New System.Windows.Forms.DateTimePicker()
        Me.Label145 = New System.Windows.Forms.Label()
        Me.DateTimePicker_start_time = New System.Windows.Forms.DateTimePicker()
        Me.Label88 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.Atempt_vor_text = New System.Windows.Forms.Label()
        Me.Read_Attempt_Label = New System.Windows.Forms.Label()
        Me.Label_Baudrate = New System.Windows.Forms.Label()
        Me.Label_comPort_no = New System.Windows.Forms.Label()
        Me.Label103 = New System.Windows.Forms.Label()
        Me.but_read_status = New System.Windows.Forms.Button()
        Me.Label102 = New System.Windows.Forms.Label()
        Me.Bt_config_logger = New System.Windows.Forms.Button()
        Me.Pic_bx_Read_sucess = New System.Windows.Forms.PictureBox()
        Me.Label71 = New System.Windows.Forms.Label()
        Me.TabPage12 = New System.Windows.Forms.TabPage()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.GroupBox20 = New System.Windows.Forms.GroupBox()
        Me.Label151 = New System.Windows.Forms.Label()
        Me.Bt_Baud_to_9K6KB = New System.Windows.Forms.Button()
        Me.Bt_Baud_to_115KB = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.bt_Demo_file_to_xls = New System.Windows.Forms.Button()
        Me.ch_bx_use_example_txt_file = New System.Windows.Forms.CheckBox()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.ComboBox_Baudrate = New System.Windows.Forms.ComboBox()
        Me.Label101 = New System.Windows.Forms.Label()
        Me.TabPage_Special = New System.Windows.Forms.TabPage()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label105 = New System.Windows.Forms.Label()
        Me.GroupBox8 = New System.Windows.Forms.GroupBox()
        Me.bt_set_fake_time = New System.Windows.Forms.Button()
        Me.GroupBox15 = New System.Windows.Forms.GroupBox()
        Me.Label161 = New System.Windows.Forms.Label()
        Me.up_dwn_Max_downloadtime = New System.Windows.Forms.NumericUpDown()
        Me.CheckBox_check_end_char = New System.Windows.Forms.CheckBox()
        Me.up_down_sw_timer = New System.Windows.Forms.NumericUpDown()
        Me.Label57 = New System.Windows.Forms.Label()
        Me.Up_down_232Buff_size = New System.Windows.Forms.NumericUpDown()
        Me.Up_dwn_download_timer_loop = New System.Windows.Forms.NumericUpDown()
        Me.Label68 = New System.Windows.Forms.Label()
        Me.Label148 = New System.Windows.Forms.Label()
        Me.Up_down_232_threshold = New System.Windows.Forms.NumericUpDown()
        Me.Label72 = New System.Windows.Forms.Label()
        Me.CheckBox_watchdog_wait = New System.Windows.Forms.CheckBox()
        Me.Label141 = New System.Windows.Forms.Label()
        Me.Label140 = New System.Windows.Forms.Label()
        Me.up_down_Timing_after_Watchdog = New System.Windows.Forms.NumericUpDown()
        Me.Label108 = New System.Windows.Forms.Label()
        Me.Up_down_232_delay_b = New System.Windows.Forms.NumericUpDown()
        Me.Label73 = New System.Windows.Forms.Label()
        Me.Label76 = New System.Windows.Forms.Label()
        Me.Up_down_232_delay_c = New System.Windows.Forms.NumericUpDown()
        Me.TabPage_config = New System.Windows.Forms.TabPage()
        Me.Intervall_granularity_default_bt = New System.Windows.Forms.GroupBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Label107 = New System.Windows.Forms.Label()
        Me.tx_bx_granularity_string = New System.Windows.Forms.TextBox()
        Me.tx_bx_intervall_string = New System.Windows.Forms.TextBox()
        Me.Label112 = New System.Windows.Forms.Label()
        Me.Label111 = New System.Windows.Forms.Label()
        Me.up_down_granularity = New System.Windows.Forms.NumericUpDown()
        Me.Label110 = New System.Windows.Forms.Label()
        Me.Granularity_label = New System.Windows.Forms.Label()
        Me.up_down_intervall = New System.Windows.Forms.NumericUpDown()
        Me.Intervall_label = New System.Windows.Forms.Label()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.tx_bx_new_alias_name = New System.Windows.Forms.TextBox()
        Me.CH_bx_change_alias = New System.Windows.Forms.CheckBox()
        Me.Label138 = New System.Windows.Forms.Label()
        Me.tx_bx_max_log_duration = New System.Windows.Forms.TextBox()
        Me.Label139 = New System.Windows.Forms.Label()
        Me.Applay_config = New System.Windows.Forms.Button()
        Me.CH_bx_enable_external_volt = New System.Windows.Forms.CheckBox()
        Me.CH_bx_enable_Weight_2CH = New System.Windows.Forms.CheckBox()
        Me.CH_bx_enable_temperature = New System.Windows.Forms.CheckBox()
        Me.CH_bx_enable_humidity = New System.Windows.Forms.CheckBox()
        Me.CH_bx_enable_light = New System.Windows.Forms.CheckBox()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label90 = New System.Windows.Forms.Label()
        Me.Label86 = New System.Windows.Forms.Label()
        Me.CH_bx_enable_activity = New System.Windows.Forms.CheckBox()
        Me.CH_bx_enable_battery_led = New System.Windows.Forms.CheckBox()
        Me.CH_bx_enable_Motion_led = New System.Windows.Forms.CheckBox()
        Me.PictureBox_hide = New System.Windows.Forms.PictureBox()
        Me.GroupBox18 = New System.Windows.Forms.GroupBox()
        Me.Pct_bx_Logger_data2 = New System.Windows.Forms.PictureBox()
        Me.RichTextBox_data_files_log = New System.Windows.Forms.RichTextBox()
        Me.RadioButton_alias_GH123 = New System.Windows.Forms.RadioButton()
        Me.RadioButton_alias_empty = New System.Windows.Forms.RadioButton()
        Me.RadioButton_alias_abcd = New System.Windows.Forms.RadioButton()
        Me.RadioButton_alias_ABC = New System.Windows.Forms.RadioButton()
        Me.Label144 = New System.Windows.Forms.Label()
        Me.Bt_wr_ee_adress = New System.Windows.Forms.Button()
        Me.TextBox35 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.TextBox8 = New System.Windows.Forms.TextBox()
        Me.Label114 = New System.Windows.Forms.Label()
        Me.Label115 = New System.Windows.Forms.Label()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Label129 = New System.Windows.Forms.Label()
        Me.Label130 = New System.Windows.Forms.Label()
        Me.Rec_data_P0 = New System.Windows.Forms.TextBox()
        Me.Dev_1_hum_bxClear_result_box_1_to_40 = New System.Windows.Forms.TextBox()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.PictureBox1_logo = New System.Windows.Forms.PictureBox()
        Me.Label106 = New System.Windows.Forms.Label()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.Wr_time_bt = New System.Windows.Forms.Button()
        Me.Clear_log_rt_bx = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Mouse_weight_Dev28 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev29 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev31 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev27 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev26 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev35 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev34 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev36 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev33 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev32 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev38 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev37 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev40 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev39 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev22 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev122 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev23 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev21 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev25 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev24 = New System.Windows.Forms.TextBox()
        Me.Mouse_weight_Dev30 = New System.Windows.Forms.TextBox()
        Me.Dev0_error_bx = New System.Windows.Forms.TextBox()
        Me.RichTextBox0 = New System.Windows.Forms.RichTextBox()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        Me.Terminal = New System.Windows.Forms.TabPage()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.All_rec_Data_bx = New System.Windows.Forms.TextBox()
        Me.RS232_terminal_bx = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label_dev_31 = New System.Windows.Forms.Label()
        Me.GroupBox19 = New System.Windows.Forms.GroupBox()
        Me.Flag_lenght_status_bx = New System.Windows.Forms.TextBox()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Tab_seriell = New System.Windows.Forms.TabPage()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Radio_8_1 = New System.Windows.Forms.RadioButton()
        Me.Ch_bx_f_string_debug = New System.Windows.Forms.CheckBox()
        Me.Regestry_wr_teas_bt = New System.Windows.Forms.Button()
        Me.Port_label = New System.Windows.Forms.Label()
        Me.Radio_8_0 = New System.Windows.Forms.RadioButton()
        Me.Label143 = New System.Windows.Forms.Label()
        Me.Sendbyte_bx = New System.Windows.Forms.TextBox()
        Me.Radio_6_7 = New System.Windows.Forms.RadioButton()
        Me.Close_bt = New System.Windows.Forms.Button()
        Me.Open_port_bt = New System.Windows.Forms.Button()
        Me.Radio_6_3 = New System.Windows.Forms.RadioButton()
        Me.Radio_6_6 = New System.Windows.Forms.RadioButton()
        Me.Label292 = New System.Windows.Forms.Label()
        Me.Radio_6_2 = New System.Windows.Forms.RadioButton()
        Me.Counter_crc_errors_bx = New System.Windows.Forms.TextBox()
        Me.Radio_6_5 = New System.Windows.Forms.RadioButton()
        Me.Label95 = New System.Windows.Forms.Label()
        Me.Radio_6_1 = New System.Windows.Forms.RadioButton()
        Me.CRC_ERROR_TYP_bx = New System.Windows.Forms.TextBox()
        Me.Radio_6_4 = New System.Windows.Forms.RadioButton()
        Me.Label287 = New System.Windows.Forms.Label()
        Me.Radio_6_0 = New System.Windows.Forms.RadioButton()
        Me.Crc_bytes_to_summe_bx = New System.Windows.Forms.TextBox()
        Me.Label277 = New System.Windows.Forms.Label()
        Me.Chec_bx_fake_logger = New System.Windows.Forms.CheckBox()
        Me.Label183 = New System.Windows.Forms.Label()
        Me.Label109 = New System.Windows.Forms.Label()
        Me.Label94 = New System.Windows.Forms.Label()
        Me.CRC_OK_bx = New System.Windows.Forms.TextBox()
        Me.Label85 = New System.Windows.Forms.Label()
        Me.Crc_summe_bx = New System.Windows.Forms.TextBox()
        Me.Label66 = New System.Windows.Forms.Label()
        Me.Crc_bytes_bx = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.N_try_init_data_download_bx = New System.Windows.Forms.TextBox()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label124 = New System.Windows.Forms.Label()
        Me.TextBox21 = New System.Windows.Forms.TextBox()
        Me.All_N_Bytes_bx = New System.Windows.Forms.TextBox()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.TextBox22 = New System.Windows.Forms.TextBox()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.Label92 = New System.Windows.Forms.Label()
        Me.Label74 = New System.Windows.Forms.Label()
        Me.Clear_cont_log_bt = New System.Windows.Forms.Button()
        Me.tx_bx_n_call232 = New System.Windows.Forms.TextBox()
        Me.Label91 = New System.Windows.Forms.Label()
        Me.Label89 = New System.Windows.Forms.Label()
        Me.Rec_B_Rem_bx = New System.Windows.Forms.TextBox()
        Me.up_dwn_size_erstes_datenpaket = New System.Windows.Forms.NumericUpDown()
        Me.Label87 = New System.Windows.Forms.Label()
        Me.Test_calc = New System.Windows.Forms.Button()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label79 = New System.Windows.Forms.Label()
        Me.Label75 = New System.Windows.Forms.Label()
        Me.Delay_time_bx = New System.Windows.Forms.TextBox()
        Me.Chec_bx_read_all_232_buffer = New System.Windows.Forms.CheckBox()
        Me.beginn_byte_bx = New System.Windows.Forms.TextBox()
        Me.Data_delay_init_delay = New System.Windows.Forms.NumericUpDown()
        Me.tx_bx_n_rest_buffer_bytes = New System.Windows.Forms.TextBox()
        Me.Strange_B_Counter_bx = New System.Windows.Forms.TextBox()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Com_Port_exep_counts_bx = New System.Windows.Forms.TextBox()
        Me.Reset_update_extr_data_bx = New System.Windows.Forms.Button()
        Me.Label116 = New System.Windows.Forms.Label()
        Me.Rec_buffer_lenght_bx = New System.Windows.Forms.TextBox()
        Me.Strange_Bytes_bx = New System.Windows.Forms.TextBox()
        Me.Label82 = New System.Windows.Forms.Label()
        Me.Reset_update_counts = New System.Windows.Forms.Button()
        Me.Label84 = New System.Windows.Forms.Label()
        Me.Buffer_overload_bx = New System.Windows.Forms.TextBox()
        Me.Buffer_empty_bx = New System.Windows.Forms.TextBox()
        Me.Re_data_update_counts_bx = New System.Windows.Forms.TextBox()
        Me.Label83 = New System.Windows.Forms.Label()
        Me.Update_extr_data_pac_bx = New System.Windows.Forms.TextBox()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Readings_bx = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.Port_reastart_Err_counter_bx = New System.Windows.Forms.TextBox()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.GroupBox13 = New System.Windows.Forms.GroupBox()
        Me.Numerb_of_dev_bx = New System.Windows.Forms.TextBox()
        Me.Label77 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Info_sequenz_read_bx = New System.Windows.Forms.TextBox()
        Me.GroupBox16 = New System.Windows.Forms.GroupBox()
        Me.Anti_vollision_off_chk_bx = New System.Windows.Forms.CheckBox()
        Me.Display_all_bytes_bt = New System.Windows.Forms.CheckBox()
        Me.Reserve_set = New System.Windows.Forms.CheckBox()
        Me.Disable_port_warning_bt = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.CheckBox_sequential = New System.Windows.Forms.CheckBox()
        Me.CRC_OFF_CHEK_BOX = New System.Windows.Forms.CheckBox()
        Me.Enable_Port_Warnings_bt = New System.Windows.Forms.RadioButton()
        Me.TabPage_Main = New System.Windows.Forms.TabPage()
        Me.Label149 = New System.Windows.Forms.Label()
        Me.tx_bx_current_prog_status = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label169 = New System.Windows.Forms.Label()
        Me.Dwn_Timeout_label = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.Label166 = New System.Windows.Forms.Label()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.TextBox23 = New System.Windows.Forms.TextBox()
        Me.Label165 = New System.Windows.Forms.Label()
        Me.Label164 = New System.Windows.Forms.Label()
        Me.Label162 = New System.Windows.Forms.Label()
        Me.TextBox_downloadtime = New System.Windows.Forms.TextBox()
        Me.Label_may_switchover = New System.Windows.Forms.Label()
        Me.Excel_start_happen_label = New System.Windows.Forms.Label()
        Me.Download_ok_label = New System.Windows.Forms.Label()
        Me.Label137 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.ch_bx_create_excel_chart = New System.Windows.Forms.CheckBox()
        Me.bt_erase = New System.Windows.Forms.Button()
        Me.ProgressBar_download = New System.Windows.Forms.ProgressBar()
        Me.pc_bx_download = New System.Windows.Forms.PictureBox()
        Me.ch_bx_create_excel_file = New System.Windows.Forms.CheckBox()
        Me.bt_download = New System.Windows.Forms.Button()
        Me.Gr_bx_logger_data = New System.Windows.Forms.GroupBox()
        Me.Label150 = New System.Windows.Forms.Label()
        Me.Tx_bx_downloadtime = New System.Windows.Forms.TextBox()
        Me.Label135 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label113 = New System.Windows.Forms.Label()
        Me.Label61 = New System.Windows.Forms.Label()
        Me.Label63 = New System.Windows.Forms.Label()
        Me.Label62 = New System.Windows.Forms.Label()
        Me.Tx_bx_last_Log_intervall = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label59 = New System.Windows.Forms.Label()
        Me.N_download_label = New System.Windows.Forms.Label()
        Me.Tx_bx_last_log_granularity = New System.Windows.Forms.TextBox()
        Me.Label60 = New System.Windows.Forms.Label()
        Me.Data_read_n_times_pic_bx = New System.Windows.Forms.PictureBox()
        Me.Label56 = New System.Windows.Forms.Label()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.two_CH_pc_bx_log_data = New System.Windows.Forms.PictureBox()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.External_pc_bx_log_data = New System.Windows.Forms.PictureBox()
        Me.Light_pc_bx_log_data = New System.Windows.Forms.PictureBox()
        Me.Hum_pc_bx_log_data = New System.Windows.Forms.PictureBox()
        Me.Label52 = New System.Windows.Forms.Label()
        Me.Temp_pc_bx_log_data = New System.Windows.Forms.PictureBox()
        Me.Label53 = New System.Windows.Forms.Label()
        Me.Act_pc_bx_log_data = New System.Windows.Forms.PictureBox()
        Me.Label54 = New System.Windows.Forms.Label()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Tx_bx_Log_data_duration = New System.Windows.Forms.TextBox()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Label55 = New System.Windows.Forms.Label()
        Me.Tx_bx_Log_data_end = New System.Windows.Forms.TextBox()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Pct_bx_Logger_data = New System.Windows.Forms.PictureBox()
        Me.Tx_bx_Log_data_start = New System.Windows.Forms.TextBox()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.Label132 = New System.Windows.Forms.Label()
        Me.Label133 = New System.Windows.Forms.Label()
        Me.Label131 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Pic_box_2CH_on_b = New System.Windows.Forms.PictureBox()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Balance_label_B = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.Balance_label_A = New System.Windows.Forms.Label()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Activity_label = New System.Windows.Forms.Label()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Light_label = New System.Windows.Forms.Label()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Hum_Label = New System.Windows.Forms.Label()
        Me.T_Label = New System.Windows.Forms.Label()
        Me.Pic_box_2CH_on = New System.Windows.Forms.PictureBox()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Pic_box_External_on = New System.Windows.Forms.PictureBox()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Pic_box_Ligth_on = New System.Windows.Forms.PictureBox()
        Me.Pic_box_Humidity_on = New System.Windows.Forms.PictureBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.Pic_box_Temperature_on = New System.Windows.Forms.PictureBox()
        Me.Pic_box_Aktivity_on = New System.Windows.Forms.PictureBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.label_delta_time = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Tx_bx_Differenz_Time = New System.Windows.Forms.RichTextBox()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Battery_Label = New System.Windows.Forms.Label()
        Me.Label64 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label65 = New System.Windows.Forms.Label()
        Me.Tx_bx_current_granularity = New System.Windows.Forms.TextBox()
        Me.Label67 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Tx_bx_current_Intervall = New System.Windows.Forms.TextBox()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Pic_box_motion_led_on = New System.Windows.Forms.PictureBox()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Pic_box_battery_led_on = New System.Windows.Forms.PictureBox()
        Me.Tx_bx_alias = New System.Windows.Forms.TextBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Tx_bx_ID = New System.Windows.Forms.TextBox()
        Me.Label180 = New System.Windows.Forms.Label()
        Me.L_Time_bx = New System.Windows.Forms.TextBox()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.Label_uint16_current = New System.Windows.Forms.Label()
        Me.Label_uint16_new = New System.Windows.Forms.Label()
        Me.Label152 = New System.Windows.Forms.Label()
        Me.Label142 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.What_is_to_modify_label = New System.Windows.Forms.Label()
        Me.TAB_Main = New System.Windows.Forms.TabControl()
        Me.Debug = New System.Windows.Forms.TabPage()
        CType(Me.Up_down_232_init_delay, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Time_between_com_and_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Max_clock_Deviation_up_dw, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Tab_page_left.SuspendLayout()
        Me.Tab_page_one.SuspendLayout()
        Me.TabControl_Logger_time_start.SuspendLayout()
        Me.TabPage1_logger_start.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_time_start.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        CType(Me.Pic_bx_Read_sucess, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.TabPage_Special.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        CType(Me.up_dwn_Max_downloadtime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.up_down_sw_timer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Up_down_232Buff_size, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Up_dwn_download_timer_loop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Up_down_232_threshold, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.up_down_Timing_after_Watchdog, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Up_down_232_delay_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Up_down_232_delay_c, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage_config.SuspendLayout()
        Me.Intervall_granularity_default_bt.SuspendLayout()
        CType(Me.up_down_granularity, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.up_down_intervall, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox6.SuspendLayout()
        CType(Me.PictureBox_hide, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_bx_Logger_data2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox1_logo, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Terminal.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.Tab_seriell.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        CType(Me.up_dwn_size_erstes_datenpaket, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Data_delay_init_delay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage_Main.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        CType(Me.pc_bx_download, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Gr_bx_logger_data.SuspendLayout()
        CType(Me.Data_read_n_times_pic_bx, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.two_CH_pc_bx_log_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.External_pc_bx_log_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Light_pc_bx_log_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Hum_pc_bx_log_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Temp_pc_bx_log_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Act_pc_bx_log_data, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pct_bx_Logger_data, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        CType(Me.Pic_box_2CH_on_b, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_box_2CH_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_box_External_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_box_Ligth_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_box_Humidity_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_box_Temperature_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_box_Aktivity_on, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.Pic_box_motion_led_on, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Pic_box_battery_led_on, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TAB_Main.SuspendLayout()
        Me.Debug.SuspendLayout()
        Me.SuspendLayout()
        '
        'NotifyIcon1
        '
        Me.NotifyIcon1.Text = "NotifyIcon1"
        Me.NotifyIcon1.Visible = True
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'Timer2
        '
        Me.Timer2.Interval = 1000
        '
        'Up_down_232_init_delay
        '
        Me.Up_down_232_init_delay.Increment = New Decimal(New Integer() {50, 0, 0, 0})
        Me.Up_down_232_init_delay.Location = New System.Drawing.Point(17, 86)
        Me.Up_down_232_init_delay.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.Up_down_232_init_delay.Name = "Up_down_232_init_delay"
        Me.Up_down_232_init_delay.Size = New System.Drawing.Size(46, 20)
        Me.Up_down_232_init_delay.TabIndex = 640
        Me.Up_down_232_init_delay.Value = New Decimal(New Integer() {250, 0, 0, 0})
        '
        'ComboBox_Ports_aviable
        '
        Me.ComboBox_Ports_aviable.BackColor = System.Drawing.Color.Silver
        Me.ComboBox_Ports_aviable.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox_Ports_aviable.Location = New System.Drawing.Point(Form1.Value_means_calibr_is_ok, 31)
        Me.ComboBox_Ports_aviable.Name = "ComboBox_Ports_aviable"
        Me.ComboBox_Ports_aviable.Size = New System.Drawing.Size(74, 21)
        Me.ComboBox_Ports_aviable.TabIndex = 192
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label42.Location = New System.Drawing.Point(10, Form1.Cmd_read_time_grid_without_bussy)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 15)
        Me.Label42.TabIndex = 651
        Me.Label42.Text = "COMPORT:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.Location = New System.Drawing.Point(719, 5)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(Form1.cmd_freeze_selected_device, 15)
        Me.Label25.TabIndex = 637
        Me.Label25.Text = "PC-TIME:"
        '
        'Tx_bx_pc_time
        '
        Me.Tx_bx_pc_time.BackColor = System.Drawing.Color.DarkGray
        Me.Tx_bx_pc_time.Font = New System.Drawing.Font("Calibri", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Tx_bx_pc_time.Location = New System.Drawing.Point(781, 2)
        Me.Tx_bx_pc_time.Multiline = True
        Me.Tx_bx_pc_time.Name = "Tx_bx_pc_time"
        Me.Tx_bx_pc_time.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Tx_bx_pc_time.Size = New System.Drawing.Size(140, 25)
        Me.Tx_bx_pc_time.TabIndex = 636
        Me.Tx_bx_pc_time.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Fake_time_set
        '
        Me.Fake_time_set.AutoSize = True
        Me.Fake_time_set.Location = New System.Drawing.Point(Form1.Temp_min_init_when_Virgin, 32)
        Me.Fake_time_set.Name = "Fake_time_set"
        Me.Fake_time_set.Size = New System.Drawing.Size(95, 17)
        Me.Fake_time_set.TabIndex = 639
        Me.Fake_time_set.Text = "Set Fake Time"
        Me.Fake_time_set.UseVisualStyleBackColor = True
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Vani", 8.25!)
        Me.Label69.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label69.Location = New System.Drawing.Point(71, Form1.cmd_all_device_reset)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(134, 20)
        Me.Label69.TabIndex = 586
        Me.Label69.Text = "Time between C and data"
        '
        'Time_between_com_and_data
        '
        Me.Time_between_com_and_data.Increment = New Decimal(New Integer() {5, 0, 0, 0})
        Me.Time_between_com_and_data.Location = New System.Drawing.Point(17, Form1.Cmd_read_time_grid_log_wo_busy)
        Me.Time_between_com_and_data.Maximum = New Decimal(New Integer() {777, 0, 0, 0})
        Me.Time_between_com_and_data.Name = "Time_between_com_and_data"
        Me.Time_between_com_and_data.Size = New System.Drawing.Size(46, 20)
        Me.Time_between_com_and_data.TabIndex = 663
        Me.Time_between_com_and_data.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'fuell_adresse_bx
        '
        Me.fuell_adresse_bx.BackColor = System.Drawing.Color.DarkGray
        Me.fuell_adresse_bx.Location = New System.Drawing.Point(272, 772)
        Me.fuell_adresse_bx.Name = "fuell_adresse_bx"
        Me.fuell_adresse_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.fuell_adresse_bx.Size = New System.Drawing.Size(902, 20)
        Me.fuell_adresse_bx.TabIndex = 134
        '
        'Result_string_bx
        '
        Me.Result_string_bx.BackColor = System.Drawing.Color.DarkGray
        Me.Result_string_bx.Location = New System.Drawing.Point(395, 639)
        Me.Result_string_bx.Name = "Result_string_bx"
        Me.Result_string_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Result_string_bx.Size = New System.Drawing.Size(659, 20)
        Me.Result_string_bx.TabIndex = 127
        '
        'Extr_1_bx
        '
        Me.Extr_1_bx.BackColor = System.Drawing.Color.DarkGray
        Me.Extr_1_bx.Location = New System.Drawing.Point(1130, 865)
        Me.Extr_1_bx.Name = "Extr_1_bx"
        Me.Extr_1_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Extr_1_bx.Size = New System.Drawing.Size(659, 20)
        Me.Extr_1_bx.TabIndex = 128
        '
        'Extr_2_bx
        '
        Me.Extr_2_bx.BackColor = System.Drawing.Color.DarkGray
        Me.Extr_2_bx.Location = New System.Drawing.Point(1133, 892)
        Me.Extr_2_bx.Name = "Extr_2_bx"
        Me.Extr_2_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Extr_2_bx.Size = New System.Drawing.Size(659, 20)
        Me.Extr_2_bx.TabIndex = 129
        '
        'Curr_act_bx
        '
        Me.Curr_act_bx.BackColor = System.Drawing.Color.DarkGray
        Me.Curr_act_bx.Location = New System.Drawing.Point(579, 613)
        Me.Curr_act_bx.Name = "Curr_act_bx"
        Me.Curr_act_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Curr_act_bx.Size = New System.Drawing.Size(427, 20)
        Me.Curr_act_bx.TabIndex = 135
        '
        'Extr_3_bx
        '
        Me.Extr_3_bx.BackColor = System.Drawing.Color.DarkGray
        Me.Extr_3_bx.Location = New System.Drawing.Point(1133, 918)
        Me.Extr_3_bx.Name = "Extr_3_bx"
        Me.Extr_3_bx.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Extr_3_bx.Size = New System.Drawing.Size(659, 20)
        Me.Extr_3_bx.TabIndex = 130
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(514, 616)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(40, 13)
        Me.Label97.TabIndex = 139
        Me.Label97.Text = "Action:"
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(345, 639)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(Form1.cmd_all_device_tara, 13)
        Me.Label96.TabIndex = 138
        Me.Label96.Text = "String:"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(354, 895)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(Form1.Cmd_read_time_grid_without_bussy, 13)
        Me.Label93.TabIndex = 133
        Me.Label93.Text = "Extr.3"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.Location = New System.Drawing.Point(10, 31)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(104, 14)
        Me.Label70.TabIndex = 228
        Me.Label70.Text = "Max Deviation (S):"
        '
        'Max_clock_Deviation_up_dw
        '
        Me.Max_clock_Deviation_up_dw.BackColor = System.Drawing.Color.Silver
        Me.Max_clock_Deviation_up_dw.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Max_clock_Deviation_up_dw.Location = New System.Drawing.Point(144, 27)
        Me.Max_clock_Deviation_up_dw.Maximum = New Decimal(New Integer() {360, 0, 0, 0})
        Me.Max_clock_Deviation_up_dw.Name = "Max_clock_Deviation_up_dw"
        Me.Max_clock_Deviation_up_dw.Size = New System.Drawing.Size(Form1.cmd_all_device_reset, 22)
        Me.Max_clock_Deviation_up_dw.TabIndex = 227
        Me.Max_clock_Deviation_up_dw.Value = New Decimal(New Integer() {15, 0, 0, 0})
        '
        'Mouse_weight_Dev19
        '
        Me.Mouse_weight_Dev19.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev19.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev19.Location = New System.Drawing.Point(1023, 809)
        Me.Mouse_weight_Dev19.Name = "Mouse_weight_Dev19"
        Me.Mouse_weight_Dev19.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev19.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev19.TabIndex = 376
        '
        'Mouse_weight_Dev20
        '
        Me.Mouse_weight_Dev20.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev20.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev20.Location = New System.Drawing.Point(1099, 809)
        Me.Mouse_weight_Dev20.Name = "Mouse_weight_Dev20"
        Me.Mouse_weight_Dev20.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev20.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev20.TabIndex = 377
        '
        'Mouse_weight_Dev18
        '
        Me.Mouse_weight_Dev18.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev18.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev18.Location = New System.Drawing.Point(945, 809)
        Me.Mouse_weight_Dev18.Name = "Mouse_weight_Dev18"
        Me.Mouse_weight_Dev18.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev18.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev18.TabIndex = 375
        '
        'Mouse_weight_Dev17
        '
        Me.Mouse_weight_Dev17.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev17.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev17.Location = New System.Drawing.Point(869, 809)
        Me.Mouse_weight_Dev17.Name = "Mouse_weight_Dev17"
        Me.Mouse_weight_Dev17.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev17.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev17.TabIndex = 374
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label81.Location = New System.Drawing.Point(314, 818)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(Form1.Value_means_calibr_is_ok, 16)
        Me.Label81.TabIndex = 219
        Me.Label81.Text = "Vers/Status:"
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label78.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label78.Location = New System.Drawing.Point(287, 835)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(Form1.Value_means_calibr_is_ok, 16)
        Me.Label78.TabIndex = 218
        Me.Label78.Text = "Vers/Status:"
        '
        'Mouse_weight_Dev15
        '
        Me.Mouse_weight_Dev15.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev15.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev15.Location = New System.Drawing.Point(717, 809)
        Me.Mouse_weight_Dev15.Name = "Mouse_weight_Dev15"
        Me.Mouse_weight_Dev15.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev15.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev15.TabIndex = 216
        '
        'Mouse_weight_Dev16
        '
        Me.Mouse_weight_Dev16.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev16.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev16.Location = New System.Drawing.Point(793, 809)
        Me.Mouse_weight_Dev16.Name = "Mouse_weight_Dev16"
        Me.Mouse_weight_Dev16.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev16.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev16.TabIndex = 217
        '
        'Mouse_weight_Dev9
        '
        Me.Mouse_weight_Dev9.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev9.Location = New System.Drawing.Point(995, 835)
        Me.Mouse_weight_Dev9.Name = "Mouse_weight_Dev9"
        Me.Mouse_weight_Dev9.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev9.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev9.TabIndex = 210
        '
        'Mouse_weight_Dev10
        '
        Me.Mouse_weight_Dev10.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev10.Location = New System.Drawing.Point(1071, 835)
        Me.Mouse_weight_Dev10.Name = "Mouse_weight_Dev10"
        Me.Mouse_weight_Dev10.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev10.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev10.TabIndex = 211
        '
        'Mouse_weight_Dev11
        '
        Me.Mouse_weight_Dev11.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev11.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev11.Location = New System.Drawing.Point(411, 809)
        Me.Mouse_weight_Dev11.Name = "Mouse_weight_Dev11"
        Me.Mouse_weight_Dev11.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev11.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev11.TabIndex = 212
        '
        'Mouse_weight_Dev14
        '
        Me.Mouse_weight_Dev14.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev14.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev14.Location = New System.Drawing.Point(639, 809)
        Me.Mouse_weight_Dev14.Name = "Mouse_weight_Dev14"
        Me.Mouse_weight_Dev14.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev14.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev14.TabIndex = 215
        '
        'Mouse_weight_Dev12
        '
        Me.Mouse_weight_Dev12.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev12.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev12.Location = New System.Drawing.Point(487, 809)
        Me.Mouse_weight_Dev12.Name = "Mouse_weight_Dev12"
        Me.Mouse_weight_Dev12.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev12.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev12.TabIndex = 213
        '
        'Mouse_weight_Dev13
        '
        Me.Mouse_weight_Dev13.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev13.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev13.Location = New System.Drawing.Point(563, 809)
        Me.Mouse_weight_Dev13.Name = "Mouse_weight_Dev13"
        Me.Mouse_weight_Dev13.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev13.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev13.TabIndex = 214
        '
        'Mouse_weight_Dev7
        '
        Me.Mouse_weight_Dev7.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev7.Location = New System.Drawing.Point(843, 833)
        Me.Mouse_weight_Dev7.Name = "Mouse_weight_Dev7"
        Me.Mouse_weight_Dev7.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev7.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev7.TabIndex = 208
        '
        'Mouse_weight_Dev8
        '
        Me.Mouse_weight_Dev8.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev8.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev8.Location = New System.Drawing.Point(919, 833)
        Me.Mouse_weight_Dev8.Name = "Mouse_weight_Dev8"
        Me.Mouse_weight_Dev8.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev8.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev8.TabIndex = 209
        '
        'Mouse_weight_Dev1
        '
        Me.Mouse_weight_Dev1.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev1.Location = New System.Drawing.Point(384, 833)
        Me.Mouse_weight_Dev1.Name = "Mouse_weight_Dev1"
        Me.Mouse_weight_Dev1.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev1.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev1.TabIndex = 202
        '
        'Mouse_weight_Dev2
        '
        Me.Mouse_weight_Dev2.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev2.Location = New System.Drawing.Point(460, 833)
        Me.Mouse_weight_Dev2.Name = "Mouse_weight_Dev2"
        Me.Mouse_weight_Dev2.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev2.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev2.TabIndex = 203
        '
        'Mouse_weight_Dev3
        '
        Me.Mouse_weight_Dev3.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev3.Location = New System.Drawing.Point(537, 833)
        Me.Mouse_weight_Dev3.Name = "Mouse_weight_Dev3"
        Me.Mouse_weight_Dev3.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev3.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev3.TabIndex = 204
        '
        'Mouse_weight_Dev6
        '
        Me.Mouse_weight_Dev6.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev6.Location = New System.Drawing.Point(765, 833)
        Me.Mouse_weight_Dev6.Name = "Mouse_weight_Dev6"
        Me.Mouse_weight_Dev6.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev6.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev6.TabIndex = 207
        '
        'Mouse_weight_Dev4
        '
        Me.Mouse_weight_Dev4.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev4.Location = New System.Drawing.Point(613, 833)
        Me.Mouse_weight_Dev4.Name = "Mouse_weight_Dev4"
        Me.Mouse_weight_Dev4.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        Me.Mouse_weight_Dev4.Size = New System.Drawing.Size(Form1.Cmd_all_device_freeze, 20)
        Me.Mouse_weight_Dev4.TabIndex = 205
        '
        'Mouse_weight_Dev5
        '
        Me.Mouse_weight_Dev5.BackColor = System.Drawing.Color.DarkGray
        Me.Mouse_weight_Dev5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Mouse_weight_Dev5.Location = New System.Drawing.Point(689, 833)
        Me.Mouse_weight_Dev5.Name = "Mouse_weight_Dev5"
        Me.Mouse_weight_Dev5.RightToLeft = System.Windows.Forms.RightToLeft.Yes
        InitializeStartAndOptionTabs()
        InitializeConfigTabAndLog()
        InitializeSerialTab()
        InitializeDebugAndDownload()
        InitializeLoggerData()
        InitializeLayout()
    End Sub
End Class
