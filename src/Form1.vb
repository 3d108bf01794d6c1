' Declares the shared state of the main window: four Win32 functions (two for INI files, two for
' keyboard and input polling), the controls and timers placed on the form, and a large set of
' form-level fields for send and receive buffers, command codes, per-device result arrays,
' counters, timestamps and file paths. Every field is an instance member of Form1, so all code in
' the partial class reads and writes the same values, and those values persist across timer ticks
' and events until something resets them. Tick events of the Windows Forms timers arrive on the UI
' thread, while Thread_warten holds a separate Thread, and only UI-thread code may touch the
' controls. Most per-device arrays are declared without bounds and stay Nothing until sized, while
' a few buffers have fixed upper bounds of 70, 85 or 222.
Imports System.IO 'Files ansprechen
Imports System.Text 'Writer und Reader für gefilterten Datenlesen und schreiben
Imports System.Threading
Imports System.IO.Ports
Imports System.ComponentModel

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Reads the value of a key in a section of an INI file into the caller's string buffer. The
    ''' buffer must already hold at least nSize characters, because the function writes into it. The
    ''' return value is the number of characters copied, not counting the terminating null, so the
    ''' caller keeps only that many leading characters. If the key is absent, lpDefault is copied
    ''' instead. The ANSI alias converts strings to the system code page, so characters outside that
    ''' page arrive as question marks, including in file paths.
    ''' </summary>
    Private Declare Function GetPrivateProfileString Lib "kernel32.dll" Alias "GetPrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpDefault As String, ByVal lpReturnedString As String, ByVal nSize As Integer, ByVal lpFileName As String) As Integer
    ''' <summary>
    ''' Writes key=value under a section, creating the file, section or key as needed; it returns
    ''' nonzero on success and zero on failure. Passing Nothing as lpKeyName deletes the whole
    ''' section, and passing Nothing as lpString deletes the key. A file name without a directory is
    ''' resolved against the Windows directory rather than the program folder, so callers pass a
    ''' full path to stay in the program's own INI file.
    ''' </summary>
    Private Declare Function WritePrivateProfileString Lib "kernel32.dll" Alias "WritePrivateProfileStringA" (ByVal lpApplicationName As String, ByVal lpKeyName As String, ByVal lpString As String, ByVal lpFileName As String) As Integer

    ''' <summary>
    ''' vKey is a virtual-key code. The bit with value &amp;H8000 in the native 16-bit result is set
    ''' while the key is down at the moment of the call, and the lowest bit reports a press since
    ''' the previous call. Any process's calls share that lowest bit, so it is not a dependable
    ''' per-program signal.
    ''' </summary>
    Public Declare Function GetAsyncKeyState Lib "user32" (ByVal vKey As Integer) As Integer  'Kontrolliert ob Taste gedrück worden ist. Nur funktionsweise bei Betriebssystem NT4 und höher
    ''' <summary>
    ''' Returns nonzero when mouse-button or keyboard messages are waiting in the calling thread's
    ''' message queue. Its result therefore depends on which thread calls it and on whether the
    ''' queue has already been pumped, not on the physical key state.
    ''' </summary>
    Public Declare Function GetInputState Lib "user32" () As Integer 'Kontrolliert ob Taste oder Maustaste im Moment gedrückt wird. => Achtung: fehler-behaftet bei bestimmten Programmen
    'Der Wert der 0 ist, wird keine Taste gedrückt. Ein Wert ungleich 0 bedeutet, dass eine Taste gedrückt wird.

    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handlers bind to these controls through Handles clauses, and Friend lets any
    ''' code in the same assembly reach them. The designer assigns them, so they are Nothing until
    ''' InitializeComponent has run.
    ''' </summary>
    Friend WithEvents NotifyIcon1 As System.Windows.Forms.NotifyIcon
    ''' <summary>
    ''' Windows Forms timers raise Tick on the UI thread through the message loop, so a handler can
    ''' touch controls directly, and a second Tick cannot interrupt a handler that is still running;
    ''' a long handler delays every later tick and all other UI events.
    ''' </summary>
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents fuell_adresse_bx As System.Windows.Forms.TextBox
    Friend WithEvents Result_string_bx As System.Windows.Forms.TextBox
    Friend WithEvents Extr_1_bx As System.Windows.Forms.TextBox
    Friend WithEvents Extr_2_bx As System.Windows.Forms.TextBox
    Friend WithEvents Curr_act_bx As System.Windows.Forms.TextBox
    Friend WithEvents Extr_3_bx As System.Windows.Forms.TextBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label96 As System.Windows.Forms.Label
    Friend WithEvents Label93 As System.Windows.Forms.Label
    Friend WithEvents Start_log_bt As System.Windows.Forms.Button
    Friend WithEvents Bt_clear_formular As System.Windows.Forms.Button
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents Label78 As System.Windows.Forms.Label
    ''' <summary>
    ''' The numbered suffixes are not declared in ascending order; field order has no effect on
    ''' where the boxes appear or on their tab order, which come from the designer's Location and
    ''' TabIndex settings.
    ''' </summary>
    Friend WithEvents Mouse_weight_Dev15 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev16 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev9 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev10 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev11 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev14 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev12 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev13 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev7 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev8 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev1 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev2 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev3 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev6 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev4 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev5 As System.Windows.Forms.TextBox
    Friend WithEvents Label118 As System.Windows.Forms.Label
    Friend WithEvents Label117 As System.Windows.Forms.Label
    Friend WithEvents ComboBox_Ports_aviable As System.Windows.Forms.ComboBox
    ''' <summary>
    ''' TabPage.Hide does not remove a page's header from the tab strip; a page leaves the strip
    ''' only when it is removed from TabControl.TabPages and reappears when it is added back, at the
    ''' position it is inserted.
    ''' </summary>
    Friend WithEvents Tab_page_left As System.Windows.Forms.TabControl
    Friend WithEvents Tab_page_one As System.Windows.Forms.TabPage
    Friend WithEvents TabPage12 As System.Windows.Forms.TabPage
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label114 As System.Windows.Forms.Label
    Friend WithEvents Label115 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label129 As System.Windows.Forms.Label
    Friend WithEvents Label130 As System.Windows.Forms.Label
    Friend WithEvents Rec_data_P0 As System.Windows.Forms.TextBox
    Friend WithEvents Dev_1_hum_bxClear_result_box_1_to_40 As System.Windows.Forms.TextBox
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Mouse_weight_Dev19 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev20 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev18 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev17 As System.Windows.Forms.TextBox
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents Timer4 As System.Windows.Forms.Timer
    Friend WithEvents upd_CanceL_info_box As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev28 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev29 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev31 As System.Windows.Forms.TextBox
    Friend WithEvents Mouse_weight_Dev27 As System.Windows.Forms.TextBox
    Friend WithEvents Bt_Baud_to_115KB As System.Windows.Forms.Button
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents CheckBox_check_end_char As System.Windows.Forms.CheckBox
    Friend WithEvents What_is_to_modify_label As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents Label_uint16_current As System.Windows.Forms.Label
    Friend WithEvents Label_uint16_new As System.Windows.Forms.Label
    Friend WithEvents Label152 As System.Windows.Forms.Label
    Friend WithEvents Label142 As System.Windows.Forms.Label
    Friend WithEvents Read_Attempt_Label As System.Windows.Forms.Label
    Friend WithEvents Atempt_vor_text As System.Windows.Forms.Label
    ''' <summary>
    ''' Because a member named Debug exists in this class, an unqualified Debug inside Form1
    ''' resolves to this TabPage rather than to System.Diagnostics.Debug; diagnostic output needs
    ''' the fully qualified name.
    ''' </summary>
    Friend WithEvents Debug As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Assigning a Value outside MinDate..MaxDate throws ArgumentOutOfRangeException, so bounds
    ''' have to be set before a value that depends on them is written.
    ''' </summary>
    Friend WithEvents DateTimePicker_start_time As System.Windows.Forms.DateTimePicker
    Friend WithEvents Button_apply_start_time As System.Windows.Forms.Button
    Friend WithEvents TabControl_Logger_time_start As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1_logger_start As System.Windows.Forms.TabPage
    Friend WithEvents TabPage_time_start As System.Windows.Forms.TabPage
    ''' <summary>
    ''' RadioButtons with AutoCheck that share one parent container clear each other when one is
    ''' checked; buttons placed in different containers do not, and code has to keep them
    ''' consistent.
    ''' </summary>
    Friend WithEvents RadioButton_start_later As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_start_now As System.Windows.Forms.RadioButton
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents RadioButton4_log_duration As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton_log_end_time As System.Windows.Forms.RadioButton
    Friend WithEvents DateTimePicker_end_time As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label145 As System.Windows.Forms.Label
    Friend WithEvents Label146 As System.Windows.Forms.Label
    Friend WithEvents Latest_log_start_label As System.Windows.Forms.Label
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Now_DateTime_Label As System.Windows.Forms.Label
    Friend WithEvents Label155 As System.Windows.Forms.Label
    Friend WithEvents Label_last_log_end As System.Windows.Forms.Label
    Friend WithEvents Label156 As System.Windows.Forms.Label
    Friend WithEvents Label_earliest_log_start As System.Windows.Forms.Label
    Friend WithEvents Label157 As System.Windows.Forms.Label
    Friend WithEvents Max_duration_label As System.Windows.Forms.Label
    Friend WithEvents Label158 As System.Windows.Forms.Label
    Friend WithEvents Label160 As System.Windows.Forms.Label
    Friend WithEvents Label159 As System.Windows.Forms.Label
    Friend WithEvents Label163 As System.Windows.Forms.Label
    Friend WithEvents Start_right_now_label As System.Windows.Forms.Label
    Friend WithEvents Time_programmed_label As System.Windows.Forms.Label
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Clear_log_rt_bx As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents TextBox_downloadtime As System.Windows.Forms.TextBox
    Friend WithEvents Label161 As System.Windows.Forms.Label
    ''' <summary>
    ''' Value is a Decimal and must stay within Minimum..Maximum, otherwise setting it throws
    ''' ArgumentOutOfRangeException; converting it with CInt applies banker's rounding, so 2.5 gives
    ''' 2.
    ''' </summary>
    Friend WithEvents up_dwn_Max_downloadtime As System.Windows.Forms.NumericUpDown
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Dwn_Timeout_label As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents Label166 As System.Windows.Forms.Label
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label165 As System.Windows.Forms.Label
    Friend WithEvents Label164 As System.Windows.Forms.Label
    Friend WithEvents Label162 As System.Windows.Forms.Label
    Friend WithEvents Label169 As System.Windows.Forms.Label
    Friend WithEvents Button4 As System.Windows.Forms.Button

    ''' <summary>
    ''' The bound 70 is the upper index, so the array holds 71 Integer elements, indexed 0 to 70.
    ''' Unlike the Byte-typed RS232_reading_array_glob_b, it is allocated at construction.
    ''' </summary>
    Private _rS232_reading_array_b(70) As Integer

    ''' <summary>
    ''' Code running on this thread must not read or write controls directly; Windows Forms controls
    ''' belong to the UI thread, and cross-thread access needs Invoke or BeginInvoke.
    ''' </summary>
    Dim Thread_warten As System.Threading.Thread
    ''' <summary>
    ''' Dim at class level declares a Private instance field. Long is 64-bit in VB.NET. When the
    ''' form is constructed, numeric fields start at 0 and Boolean fields start at False.
    ''' </summary>
    Dim Result_string_laenge As Long
    Dim minimal_content_weight As Integer
    Dim Result_string_max_laenge As Long
    Dim Flag_recieve_end_char_boo_gl As Boolean
    Dim Flag_crop_org_message_boo_gl As Boolean
    ''' <summary>
    ''' String fields start as Nothing, not as an empty string. VB's Len and the comparison = ""
    ''' treat Nothing as empty, but calling .Length or other members on it throws
    ''' NullReferenceException.
    ''' </summary>
    Dim Empfang_string_between As String
    ''' <summary>
    ''' Arrays declared with empty parentheses are Nothing until ReDim or an assignment gives them
    ''' storage; indexing one before that throws NullReferenceException, and UBound on it fails the
    ''' same way.
    ''' </summary>
    Dim Pc_time_as_byte_gl() As Byte
    Dim no_msg_box_boo_gl As Boolean
    Dim Return_Value_wait_for_ok_boo_gl As Boolean
    ''' <summary>
    ''' UShort covers 0 to 65535, so a 16-bit selector fits without sign issues; negative values or
    ''' values above 65535 throw OverflowException on conversion.
    ''' </summary>
    Dim What_is_to_modify_u16 As UShort
    ''' <summary>
    ''' Each Byte field holds 0 to 255, and CByte(300) throws OverflowException. A 16-bit quantity
    ''' therefore goes into two bytes by masking: 1000 becomes high 3 and low 232, since 3*256+232 =
    ''' 1000, and the same rule applies to the interval and granularity pairs below.
    ''' </summary>
    Dim new_config_low_byte_gl As Byte
    Dim new_config_high_byte_gl As Byte
    Dim new_Intervall_high_byte_gl As Byte
    Dim new_Intervall_Low_byte_gl As Byte
    Dim new_granularity_high_byte_gl As Byte
    Dim new_granularity_Low_byte_gl As Byte
    Dim Logger_new_prepare_intervall_as_int As Integer
    Dim Logger_new_prepare_granularity_as_int As Integer
    Dim Flag_sezzion_folder_created_boo As Boolean

    ''' <summary>
    ''' The value equals the number of Gruppe1 to Gruppe45 fields declared further down; changing
    ''' the constant does not add or remove any of those fields.
    ''' </summary>
    Private Const N_Devices As Integer = 45
    Dim CFG_DATA_dir As String

    Dim Minimum_content_warning_typ As Integer

    Dim Flag_Commentar_box_input_aktiv As Boolean

    Dim Count_detected_devices_remember As Integer

    Dim Count_detected_lost_devices As Integer
    Dim Count_detected_lost_devices_events As Integer
    Dim ALL_CFG_DATA_folder_name As String
    Dim read_devices_counter_long As Long
    Dim Calibration_OK As Boolean
    Dim Cancel_update_flag As Boolean

    Dim Counter_recieve_char As Integer
    Dim Sendbyte_buffer() As Byte

    Dim send123_x_time_limit As Integer

    Dim Sensor_error_info_byte() As Byte
    Dim Special_byte_no11_disable_sensors_info() As Byte

    Dim bytes() As Byte
    Dim byteoffset As Integer

    Dim TabIndex_tab_page_byte_gl() As Byte
    Dim for_next_one_time_loop_easy_exit As Byte

    Dim inhibit_second_event_flag As Boolean

    Dim Blocks_size_div5 As Byte

    Dim ScanIndex As Integer

    Dim Form1_Load_finish_totaly As Boolean
    Dim Programm_status_string As String
    Dim Flag_reset_in_progr_while_start_log As Boolean

    Dim InnerIndex As Integer
    Dim OuterIndex As Integer
    Dim Hide_tabs_aktiv As Boolean


    Dim checkSum As Integer
    ''' <summary>
    ''' BlockNr is a Byte, so counting past 255 throws OverflowException rather than wrapping, while
    ''' Blocks is a Short reaching 32767, so BlockNr can index at most 256 of them.
    ''' </summary>
    Dim BlockNr As Byte
    ''' <summary>
    ''' ProgressBar.Value is an Integer within Minimum..Maximum, so a Double position needs
    ''' conversion and clamping before assignment, or ArgumentOutOfRangeException is thrown.
    ''' </summary>
    Dim BlockNr_for_progress_bar As Double

    Dim komplement_BlockNr As Byte
    Dim Blocks As Short
    Dim Flag_new_prepare_config_are_diffrent As Boolean


    Dim status As Integer


    Dim FilePath As String
    Dim New_Version_as_integer As Integer

    Dim ende As Byte
    Dim Flag_bin_in_freeze_routine As Boolean

    Dim Flag_device_up_to_date As Boolean
    Dim Flag_read_device_cfg_ready As Boolean

    Dim Bascom_file_laenge As Integer
    Dim Version_as_string As String

    Dim Wait_time_in_100mSec As Integer
    Dim Wait_time_in_Sec As Integer

    Dim Timer5_ticks As Long
    Dim Counter_device_was_left As Integer
    Dim Counter_Update_device_flash_error As Integer

    Dim Counter_device_was_up_to_date As Integer
    Dim counter_device_ready_flash As Integer
    Dim Counter_device_open_job As Integer


    Dim flash_runns As Integer
    Dim flash_written_blocks As Integer
    ''' <summary>
    ''' FileInfo caches attributes such as Length and Exists at first access; after the file changes
    ''' on disk, Refresh is needed before those properties show the new state.
    ''' </summary>
    Dim oFile As System.IO.FileInfo
    Dim SerialPort1_ReadByte_nothing_error_counter As Double


    Dim Baudrate_rate_from_combo_box As String

    Dim Flag_Port_serial1_is_create As Boolean

    ''' <summary>
    ''' Declared without New, so it stays Nothing until an OpenFileDialog instance is assigned;
    ''' ShowDialog on Nothing throws NullReferenceException.
    ''' </summary>
    Dim openFileDialog1 As OpenFileDialog

    Dim Betrag_Diff_int_gl As Integer
    Dim Beginn_length_int_loc As Integer
    Dim End_length_int_loc As Integer

    Dim Logger_id_kopie_for_file_str_gl As String

    Dim act_session_folder_name_and_path As String
    Dim act_session_folder_name_and_path_update As String

    Dim RS232_int_counter_gl_int As Integer
    Dim Log_Start_Time_String As String
    Dim Timestamp_String_gl As String
    Dim Folder_Präfix_with_start_time_str As String
    Dim Log_path_string As String

    Dim Array_counter_add_buffersize_loc As Integer
    Dim N_bytes_inside_buffer_int_loc As Integer
    Dim Counter_n_bytes_to_char As Integer
    Dim Counter_n_bytes_to_recieve_array As Integer

    Dim Path_Dir_Actuel_txt_Log_data_str_gl As String
    Dim Path_Dir_Actuel_xls_Log_data_str_gl As String

    'for Rs232.......................
    Dim RS232_interrupt_enable_bo As Boolean
    Dim RS232_index_int_gl As Integer


    Dim SerialPort1_BytesToRea_rem_loc_int As Integer
    Dim Return_string_global As String
    Dim Message_check_byte_in_bit_gl As Byte
    Dim Validmessage_recieve_bol_gl As Boolean

    ''' <summary>
    ''' This buffer is Byte-typed and unsized, the element type SerialPort.Read(Byte(), Integer,
    ''' Integer) fills. That call throws unless offset plus count fits within the array's length.
    ''' </summary>
    Dim RS232_reading_array_glob_b() As Byte

    Dim Empfang_string_char As String
    Dim Empfang_string_char_erstes_Paket As String

    Dim Minimum_data_length_int As Integer
    Dim Maximum_data_length_int As Integer

    Dim RS232_Buffersize As Integer
    ''' <summary>
    ''' Upper bound 85 gives 86 Integer elements, indexed 0 to 85.
    ''' </summary>
    Dim Rec_data_time_grid_integer(85) As Integer
    Dim Rec_data_byte() As Integer
    Dim Char_type_message_start_str_gl As String
    Dim Logger_timestamp_long As Long
    ''' <summary>
    ''' Upper bound 6 gives seven bytes, indexed 0 to 6.
    ''' </summary>
    Dim Serialnumber_bytes_gl(6) As Byte

    Dim Zeichenfolge_enthalten_bol_loc As Boolean

    Dim Empfang_string As String
    Dim Return_values_str_gl() As String
    ''' <summary>
    ''' Both target arrays have upper bound 222, so each holds 223 elements; Zielarray_index_length
    ''' is a separate counter, and nothing in the declarations ties it to these bounds.
    ''' </summary>
    Dim Zielarray_str(222) As String
    Dim Zielarray_int_glo(222) As Integer
    Dim Zielarray_index_length As Integer
    Dim No_data_inside_string_bol As Boolean
    ''' <summary>
    ''' DateTime.Ticks counts 100-nanosecond units, 10,000,000 per second, and fits a Long. Reducing
    ''' a tick difference to the Integer seconds field beside it drops the fraction: 25,000,000
    ''' ticks gives 2 with CInt (banker's rounding of 2.5) and also 2 with integer division \
    ''' 10000000.
    ''' </summary>
    Dim PC_ticks_long As Long
    Dim Diff_PC_ticks_Logger_time_long As Long
    Dim Diff_PC_sek_Logger_time_int As Integer
    Dim PC_time_date_time As DateTime
    Dim Key_down_inhibit_bo_gl As Boolean

    Dim Logger_data_struct() As Logger_download_data_container
    Dim Logger_no As Integer
    Dim Header_debug_boo_global As Boolean

    ''' <summary>
    ''' Command codes are plain constants rather than an enumeration, typed Integer from their
    ''' literals. The values are not contiguous, so a new code must not reuse a number already
    ''' listed.
    ''' </summary>
    Const Cmd_all_dev_send_me_a_replay = 1
    Const Cmd_sel_dev_send_me_a_replay = 2

    ''' <summary>
    ''' Together the constants define 26 codes: 1 and 2, then 33 to 45, then 53 and 55 to 64. Every
    ''' value is at most 64, so each fits the Byte command fields such as Command_sendbyte_2 without
    ''' overflow.
    ''' </summary>
    Const cmd_read_time_grid = 33
    Const Cmd_read_time_grid_without_bussy = 34
    Const Cmd_read_immediately = 35
    Const Cmd_set_logger_clock = 36
    Const cmd_all_device_tara = 37
    Const Cmd_read_time_grid_logging = 38
    Const Cmd_read_time_grid_log_wo_busy = 39
    Const Cmd_erase_logged_data = 40
    Const cmd_all_device_reset = 41
    Const Cmd_set_logger_baudrate = 42
    Const cmd_all_device_new_avg = 43
    Const Cmd_sel_device_hold_on = 44
    Const Cmd_sel_dev_set_excel_debug_type = 45

    Const cmd_defreeze_selected_device = 53
    Const cmd_freeze_selected_device = 55
    Const cmd_reset_selected_device = 56
    Const cmd_start_bootloader = 57
    Const cmd_read_config = 58
    Const Cmd_set_brightness = 59
    Const Cmd_set_autostart_time = 60
    Const Cmd_all_device_freeze = 61
    Const Cmd_get_off_lim_max_values = 62
    Const Cmd_reset_start_bootl_and_freeze = 63
    Const Cmd_dev_manipulate_eeprom = 64
    ''' <summary>
    ''' As Bytes these counters top out at 255, comfortably above N_Devices of 45; incrementing past
    ''' 255 throws OverflowException.
    ''' </summary>
    Dim counter_detected_devices As Byte
    Dim new_counter_detected_devices As Byte
    Dim strProgVerz As String
    Dim Skip_wit_time_flag As Boolean

    Dim Recieve_buffer_lenght_remeber As Long
    Dim Overload_counts As Long
    Dim Buffer_empty_counts As Long
    Dim Flag_buffer_length_OK As Boolean
    Dim Timer3_ticks As Long
    ''' <summary>
    ''' A count of Windows Forms timer ticks runs slower than the clock when the Interval is below
    ''' the system timer granularity, commonly about 15.6 ms, so 100 ticks at Interval 10 can take
    ''' about 1.56 s; elapsed time measured by counting is a lower bound.
    ''' </summary>
    Dim Timer4_ticks_10ms As Long
    Dim Monitor_Acknowled_Mess_OK As Boolean
    Dim Counter_write_data_for_device_x() As Long
    Dim programm_in_place_x As Long
    Dim Calibration_status_dev_x As Long
    ''' <summary>
    ''' Upper bound 50 gives 51 Long elements, indexed 0 to 50.
    ''' </summary>
    Dim Adress_beginn(50) As Long
    Dim Strange_bytes_counts As Long
    Dim Wartezeit_vorgegeben As Integer
    Dim Wartezeit_flash_timeout As Integer

    Dim Port_no_from_aviable_list As String

    ''' <summary>
    ''' Text converted to the Long fields with CLng must be numeric, since CLng("") throws
    ''' InvalidCastException. The Boolean fields accept "True", "False" or a number through CBool,
    ''' where 0 is False and any other number True, while text such as "yes" throws.
    ''' </summary>
    Dim Ini_file_val2 As Long
    Dim Ini_file_val3 As Long
    Dim Ini_file_val4 As Long
    Dim Ini_file_val5 As Long
    Dim Ini_file_val6 As Boolean
    Dim Ini_file_val7 As Long
    Dim Ini_file_val8 As Long
    Dim Ini_file_val9 As Long
    ''' <summary>
    ''' The Port_no_from_aviable_list0 to 9 fields mix Boolean, Long and String types despite the
    ''' shared name pattern, so each one needs the conversion that matches its own type.
    ''' </summary>
    Dim Port_no_from_aviable_list0 As Boolean
    Dim Port_no_from_aviable_list1 As Long
    Dim Port_no_from_aviable_list2 As Long
    Dim Port_no_from_aviable_list3 As Long
    Dim Port_no_from_aviable_list4 As Boolean
    Dim Port_no_from_aviable_list5 As String
    Dim Port_no_from_aviable_list6 As Boolean
    Dim Port_no_from_aviable_list7 As Long
    Dim Port_no_from_aviable_list8 As Long
    Dim Port_no_from_aviable_list9 As Long
    Dim Ini_file_val20 As Long
    Dim Ini_file_val21 As Long
    Dim Ini_file_val22 As Long
    Dim Ini_file_val23 As Long
    Dim Ini_file_val24 As Long
    Dim Ini_file_val25 As Long
    Dim Ini_file_val26 As Long
    Dim Ini_file_val27 As Long

    Dim Ini_file_val28 As Long
    Dim Ini_file_val29 As Long
    Dim Ini_file_val30 As Long
    Dim All_rec_Data_bx_update_counter As Long
    Dim Trail_anotation_text As String
    Dim PufferString As String
    Dim Zahl_als_ascii_type_val_1 As String
    Dim Zahl_als_ascii_type_val_2 As String
    Dim Zahl_als_ascii_type_val_3 As String
    Dim Zahl_als_ascii_type_val_4 As String
    Dim Zahl_als_ascii_type_val_5 As String
    Dim Zahl_als_ascii_type_val_6 As String
    Dim Zahl_als_ascii_type_val_7 As String
    Dim Zahl_als_ascii_type_val_8 As String
    Dim Update_write_counts As Long
    Dim Update_mis_or_not_counter As Long
    Dim diplay_all_bytes As Boolean
    Dim ID_string1 As String
    Dim Device_ID_string() As String
    Dim Last_Intervall_with_error As Long
    Dim Zahl_als_type As String
    Dim acht_bytes_as_string As String
    Dim sendbyte_3_string As String
    Dim sendbyte_4_string As String
    Dim sendbyte_5_string As String
    Dim sendbyte_6_string As String
    Dim Bytes_ToRead_remember As Long
    Dim Update_in_use_counts_counter As Long
    ''' <summary>
    ''' Long fields beside the Byte send fields can hold any intermediate result, but storing one
    ''' back into a Byte requires 0 to 255; 256 must first be masked with And &amp;HFF, which gives
    ''' 0.
    ''' </summary>
    Dim sendbyte_1_long As Long
    Dim sendbyte_2_long As Long
    Dim sendbyte_3_long As Long
    Dim Firstsendbyte_1_long As Long
    Dim Command_byte_sendbyte_2_long As Long
    Dim sendbyte_4_long As Long
    Dim sendbyte_5_long As Long
    Dim sendbyte_6_long As Long

    Dim TimestampFileInfo As String


    Dim without_tara_flag As Boolean
    Dim ValidFlag As Boolean





    Dim WeiterGehts As Boolean
    Dim Watezeit_ms As Integer
    Dim Warte_flag As Boolean
    Dim Counter_restart_Port_open_error_counter As Long
    Dim Rest_wartezeit As Long
    Dim Stringarray() As String
    Dim Hour_ten As String
    Dim Hour_one As String
    Dim Min_ten As String
    Dim Min_one As String
    Dim Sec_ten As String
    Dim Sec_one As String

    Dim Y_one, Y_teen, Y_cent, Y_mil As String


    Dim Month_one As String
    Dim Month_teen As String
    Dim Day_ten As String
    Dim Day_one As String
    Dim Current_path As String
    Dim All_readings_in_session As Long
    Dim Style2 As String


    Dim Actuall_update_monitor_lng As Long
    Dim Counter1 As Long
    Dim Counter2 As Long
    Dim Counter3 As Long
    Dim Counter4 As Long
    Dim Counter_detect_aktiv_devices As Integer

    Dim strMyDokumentsVerz As String

    Dim Time_format As Long

    Dim File_path_and_name As String
    Dim Str_Folder_curr_in_use As String
    Dim Str_Folder_update_log As String
    Dim str_Filename_in_use As String

    Dim File_path_and_name_all_data As String
    Dim str_Filename_in_use_all_data As String
    Dim DevNo As Long
    Dim Number_of_devices As Long
    Dim Hold_Flag As Boolean
    Dim Flag_Port_is_close As Boolean
    Dim Reserve_flag1 As Boolean
    Dim Enable_hide_panels_boolean As Boolean
    Dim Hold_time_counter As Long
    Dim Debug_dev_x As Byte
    Dim Restart_hours_value As Long
    Dim Timing_mode_infinite As Long
    Dim faktor_1 As Long
    Dim faktor_2 As Long
    Dim Offs_cor_value_ch1_single As Single
    Dim Offs_cor_value_ch2_single As Single
    Dim Span_cor_value_ch1_single As Single
    Dim Span_cor_value_ch2_single As Single


    Dim Max_pos_pos_diff As Long
    Dim Max_neg_pos_diff As Long


    Dim Metainfo As Long
    Dim Request_timeout As Long
    Dim Led_flash_time As Long
    Dim accurancy As Long
    Dim int0_debug_on As Long
    Dim File_Missing_counter_summe As Long
    Dim Read_suc_counter_summe_all_dev As Long
    Dim Read_error_counter_summe_all_dev As Long
    Dim Counter_write_errors As Long
    ''' <summary>
    ''' Per-device counter arrays are Nothing until sized. After ReDim Preserve the existing counts
    ''' remain, while a plain ReDim resets every element to 0.
    ''' </summary>
    Dim File_Missing_counter_dev() As Long
    Dim Restart_device_counter_dev() As Long
    Dim Counter_crc_errors_dev() As Long
    Dim Counter_Read_and_write_dev_x() As Long
    ''' <summary>
    ''' Single has a 24-bit mantissa, so once an accumulated time reaches 16,777,216, adding 1 no
    ''' longer changes it; at one unit per second that is about 194 days, and smaller increments
    ''' stop registering much sooner.
    ''' </summary>
    Dim Dev_on_Time_since_start() As Single
    Dim Dev_on_Time_since_start_remember() As Single

    Dim Start_Time_komplett_Info As String

    Dim Actual_timestamp_string_gl As String

    Dim Update_folder_name As String
    Dim Update_folder_name_short As String
    Dim Config_folder_name As String
    Dim Lfd_Time_komplett_Info As String
    Dim Timestamp_Folder_in_use As String
    Dim X_devices_reading_counter As Long
    Dim Rest_time_counter As Long
    Dim Timer2_200ms_counter As Long
    Dim Timer1_Tick_1_counter As Long
    Dim Flag_Checksumm_not_ok As Boolean
    Dim all_secunde_after_log_start As Long
    Dim Readings_counter_all As Long
    Dim Finally_write_file_counter As Long
    Dim Intervall_SelectedIndex_remember As Long
    Dim Num_of_dev_SelectedIndex_remember As Long

    Dim Restart_hour_counter As Long
    Dim Zwischenzeitcounter As Long

    Dim Counter_Checksumm_ok As Long
    Dim Counter_Checksumm_not_ok As Long
    Dim Logging_is_aktiv_flag As Boolean
    Dim Counter_aktivity As Long
    Dim lengh_counter As Long

    Dim Flag_Recieve_mode_step_by_step_aktiv As Boolean

    Dim Flag_rs232_flush_disable As Boolean
    Dim Flag_reserve4 As Boolean
    Dim Flag_reserve3 As Boolean
    Dim Flag_reserve2 As Boolean
    Dim Flag_reserve1 As Boolean
    Dim Span_cor_value_ch1 As Long

    Dim Offs_cor_value_ch2 As Long
    Dim Span_cor_value_ch2 As Long
    Dim Offs_cor_value_ch1 As Long
    Dim Cfg_config_byte As Long
    Dim Autostart_Timeout As Long
    Dim Temp_comp_off_flag As Long
    Dim SCfg_config_byte As Long
    Dim SAutostart_Timeout As Long
    Dim STemp_comp_off_flag As Long
    Dim LCD_rate As Long
    Dim Alg_rate As Long
    Dim Valid_rate As Long
    Dim Callibr_happens_byte As Long

    Dim Debug_Type As Long

    'Hier die neue Logger gemessene rec-data Daten.......
    Dim Returnadresse As Byte

    Dim Weight1_raw_value As Single
    Dim Weight1_init_300g_zero_raw_value As Single
    Dim Weight2_init_300g_zero_raw_value As Single

    Dim Weight1_aktuall_tara_raw_value As Single 'Die aktuelle Tara-Werte
    Dim Weight2_aktuall_tara_raw_value As Single

    Dim Weight2_raw_value As Single
    Dim Weight3_raw_value As Single
    Dim Weight4_raw_value As Single
    Dim Bodyweight1_raw_value As Single
    Dim Bodyweight2_raw_value As Single
    Dim Weight2_real_value As Single

    Dim Weight1_real_value As Single
    Dim Weight3_real_value As Single
    Dim Weight4_real_value As Single

    Dim Grundoffset_ch1_s As Single
    Dim Grundoffset_ch2_s As Single
    Dim Brueke_ch1_run_offset_s As Single
    Dim Brueke_ch2_run_offset_s As Single
    Dim Light_Real_value As Single
    Dim Sht_temp_real_value As Single
    Dim Sht_hum_real_value As Single

    Dim Measurement_Intervall As Long
    Dim one_shot_Dev_no As Long
    Dim toggle_flag As Boolean
    Dim global_dev_bo As Integer

    Dim Flag As Boolean
    Dim Buffer_empty_flag As Boolean
    Dim Weight1_Faktor As Long
    Dim Weight2_Faktor As Long
    Dim Kty81_raw_value As Long
    Dim Kty81_real_value As Single
    Dim Kty81_Divider As Single
    Dim Kty81_offset As Single

    Dim Light_raw_value As Long

    Dim Sht_temp_raw_value As Long
    Dim Sht_hum_raw_value As Long
    Dim port_as_string As String

    Dim Temp_kopie_Rec_data As Byte
    Dim Comport_Catch_counter As Long
    Dim extra_bytes_summe As Decimal
    Dim Crc_x_bytes_value As Long

    Dim By_Recieve_byte As Long
    Dim Rec As Long

    Dim RS232_error_counter As Long

    Dim Rec_data_dummy As Single 'use to change Rec_data to long integer
    Dim In_extract_data_p_counter As Long

    Dim BitB As Boolean
    Dim Bit4 As Boolean
    Dim Bit6 As Boolean

    Dim Pos_value As Byte

    Dim Flag_read_rs232_bytes_error As Byte

    Dim long_comport As Long
    Dim long_combo_box_baudrate As Long
    Dim Hintergrund_1Sec_counter As Long
    Dim Dev_no_in_programm As Long
    Dim Reading_Methode As Long
    Dim all_minute_after_log_start As Long

    Dim lengh As Long
    Dim RAS232_reading_lengh As Long

    Dim Rec_data(70) As Single

    ''' <summary>
    ''' The two constants bound an inclusive range of 15 port numbers, 1 through 15.
    ''' </summary>
    Const long_highest_comport As Long = 15
    Const lon_Lowest_comport As Long = 1

    Dim Call_Dev_no_sendbyte_1 As Byte
    Dim Command_sendbyte_2 As Byte

    ''' <summary>
    ''' Summing Byte values into a Long cannot overflow for any realistic count, e.g. 200 + 100 =
    ''' 300; only when the sum goes back into a Byte must it be reduced, 300 And &amp;HFF giving 44,
    ''' otherwise CByte throws.
    ''' </summary>
    Dim Summe_sendbytes_remember As Long
    Dim Summe_sendbytes As Long
    Dim Firstsendbyte_1 As Byte
    Dim Command_byte_sendbyte_2 As Byte
    Dim Command_sendbyte_3 As Byte
    Dim sendbyte_1 As Byte
    Dim sendbyte_2 As Byte
    Dim sendbyte_3 As Byte
    Dim sendbyte_4 As Byte
    Dim sendbyte_5 As Byte
    Dim sendbyte_6 As Byte
    Dim sendbyte_6_single As Single
    ''' <summary>
    ''' A 16-bit value splits into these two bytes as value And &amp;HFF for the low byte and value
    ''' &gt;&gt; 8 for the high byte; &amp;H1234 gives &amp;H34 and &amp;H12.
    ''' </summary>
    Dim crc_lsb_sendbyte_7 As Byte
    Dim crc_msb_sendbyte_8 As Byte
    Dim Flag_send_wrong_acq As Boolean
    Dim Flag_add_a_byte As Boolean
    Dim Acq_wait_time As Long
    Dim ACQ_byte As Long
    Dim Timestamp_last_successful_reading As Long
    Dim Time_since_last_succsessful_reading As Long
    Dim Restart_time As Long
    Dim Selected_device As Byte


    Dim time_stamp_start As TimeSpan
    Dim time_stamp_stop As TimeSpan
    Dim FirstCount As Integer
    Dim SecondCount As Integer
    Dim FirstValue As Double
    Dim SecondValue As Double
    Dim ts_start As TimeSpan
    Dim ts_stop As TimeSpan
    ''' <summary>
    ''' Date and DateTime are the same type in VB. Subtracting two of them yields a TimeSpan like
    ''' those declared here, and an unassigned Date field holds DateTime.MinValue.
    ''' </summary>
    Dim starttime_date As Date
    Dim Zwischenzeit_date As Date
    Dim stoptime_date As Date
    ''' <summary>
    ''' TimeSpan.Seconds is only the 0..59 component while TotalSeconds is the whole span; for 90
    ''' seconds Seconds is 30 and TotalSeconds is 90. An unassigned TimeSpan field is TimeSpan.Zero.
    ''' </summary>
    Dim totaltime As TimeSpan
    Dim Secundenzeit As String
    Dim Startzeit_string As String
    Dim Stopzeit_string As String
    Dim TSpan As TimeSpan
    Dim vergangene_zeit As TimeSpan
    Dim aktuelle_zeit As DateTime
    Dim delay_time_half As Long
    Dim delay_time As Long
    Dim Total_Delay As Long
    Dim Flag_CRC_PC_Send_off As Boolean
    Dim Additional_log_file_text_gl As String
    Dim Gesamtinervalle_events As Long
    Dim Intervalle_mal_Measurement_Intervall As Long

    ''' <summary>
    ''' After ReDim every element starts False, so a device is left out of evaluation until its
    ''' entry is set True.
    ''' </summary>
    Dim Device_in_use() As Boolean 'Nicht den Logger für die Auswertung berücksichtigen, wenn False.
    Dim Devices_one_value_result_array_sw_version_befor_update() As Integer
    Dim Devices_one_value_result_array_sw_version_after_update() As Integer
    Dim Devices_one_value_result_array_Special_byte_no15_() As Byte
    Dim Devices_one_value_result_array_Special_byte_no16_() As Byte
    Dim Devices_one_value_result_array_bootloader_version_() As Byte

    Dim Devices_one_value_result_array_absolut_offset_CH1_value() As Single
    Dim Devices_one_value_result_array_absolut_offset_CH2_value() As Single
    Dim Devices_one_value_result_array_running_offset_CH1_value() As Single
    Dim Devices_one_value_result_array_running_offset_CH2_value() As Single
    Dim Devices_one_value_result_array_absolut_offset_CH1_realvalue() As Single
    Dim Devices_one_value_result_array_absolut_offset_CH2_realvalue() As Single
    Dim Devices_one_value_result_array_running_offset_CH1_realvalue() As Single
    Dim Devices_one_value_result_array_running_offset_CH2_realvalue() As Single
    Dim Devices_one_value_result_array_real_weight_CH1() As Single
    Dim Devices_one_value_result_array_real_weight_CH2() As Single
    Dim Devices_one_value_result_array_body_weight_CH1() As Single
    Dim Devices_one_value_result_array_body_weight_CH2() As Single
    Dim Devices_one_value_result_array_real_body_weight_CH1() As Single
    Dim Devices_one_value_result_array_real_body_weight_CH2() As Single

    Dim Devices_one_value_result_array_act_real_weight_CH1() As Single
    Dim Devices_one_value_result_array_act_real_weight_CH2() As Single


    ''' <summary>
    ''' These limit arrays are Integer while the neighbouring result arrays are Single, so assigning
    ''' a Single drops the fraction with banker's rounding: 2.5 becomes 2 and 3.5 becomes 4.
    ''' </summary>
    Dim Devices_one_value_result_CH1_Limit_max_value() As Integer
    Dim Devices_one_value_result_CH2_Limit_max_value() As Integer

    Dim Devices_one_value_result_CH1_Limit_max_value_realvalue() As Integer
    Dim Devices_one_value_result_CH2_Limit_max_value_realvalue() As Integer


    Dim Devices_one_value_result_CH1_Limit_min_value() As Integer
    Dim Devices_one_value_result_CH2_Limit_min_value() As Integer
    Dim Devices_one_value_result_CH1_Limit_min_value_realvalue() As Integer
    Dim Devices_one_value_result_CH2_Limit_min_value_realvalue() As Integer

    Dim Form1_Load_beginn_happen As Boolean

    Dim Devices_one_value_result_array_device_status() As Integer

    Dim Device_write_happen_sucess() As Boolean

    Const Pc_Fifo_buffer_lengh As Long = 64

    Dim Temp_max_alert_value As Long
    Dim Temp_min_alert_value As Long
    Dim Hum_max_alert_value As Long
    Dim Hum_min_alert_value As Long

    Const Read_Delay_init_when_Virgin As Long = 130
    Const Spread_Delay_init_when_Virgin As Long = 23
    Const Value_means_calibr_is_ok As Integer = 80
    ''' <summary>
    ''' The virgin defaults keep each minimum below its maximum: temperature 18 to 26 and humidity
    ''' 35 to 75.
    ''' </summary>
    Const Temp_max_init_when_Virgin As Integer = 26
    Const Temp_min_init_when_Virgin As Integer = 18
    Const Hum_max_init_when_Virgin As Integer = 75
    Const Hum_min_init_when_Virgin As Integer = 35
    ''' <summary>
    ''' Single keeps about seven significant digits, and -39.7 has no exact binary form, so widening
    ''' this constant to Double gives about -39.70000076 rather than -39.7.
    ''' </summary>
    Const TemperatureOffsetCoefficient As Single = -39.7

    ''' <summary>
    ''' Each FileStream keeps an operating-system handle, and so holds the file open, until Close or
    ''' Dispose; another open of the same path with an incompatible share mode throws IOException
    ''' meanwhile.
    ''' </summary>
    Dim FileStream1 As System.IO.FileStream
    Dim FileStream2 As System.IO.FileStream
    Dim FileStream_update_progress As System.IO.FileStream
    Dim FileStream1_all_data As System.IO.FileStream
    ''' <summary>
    ''' StreamWriter buffers text in memory, so written data reaches the file only on Flush, Close
    ''' or Dispose, or when AutoFlush is True; text still buffered when the process ends is lost.
    ''' </summary>
    Dim LogWriter As System.IO.StreamWriter
    ''' <summary>
    ''' Forty-five TextBox arrays, Gruppe1 to Gruppe45, each Nothing until filled; an array of
    ''' controls holds references, so changing a box through the array changes the box on the form.
    ''' </summary>
    Dim Gruppe1() As TextBox
    Dim Gruppe2() As TextBox
    Dim Gruppe3() As TextBox
    Dim Gruppe4() As TextBox
    Dim Gruppe5() As TextBox
    Dim Gruppe6() As TextBox
    Dim Gruppe7() As TextBox
    Dim Gruppe8() As TextBox
    Dim Gruppe9() As TextBox
    Dim Gruppe10() As TextBox
    Dim Gruppe11() As TextBox
    Dim Gruppe12() As TextBox
    Dim Gruppe13() As TextBox
    Dim Gruppe14() As TextBox
    Dim Gruppe15() As TextBox
    Dim Gruppe16() As TextBox
    Dim Gruppe17() As TextBox
    Dim Gruppe18() As TextBox
    Dim Gruppe19() As TextBox
    Dim Gruppe20() As TextBox
    Dim Gruppe21() As TextBox
    Dim Gruppe22() As TextBox
    Dim Gruppe23() As TextBox
    Dim Gruppe24() As TextBox
    Dim Gruppe25() As TextBox
    Dim Gruppe26() As TextBox
    Dim Gruppe27() As TextBox
    Dim Gruppe28() As TextBox
    Dim Gruppe29() As TextBox
    Dim Gruppe30() As TextBox
    Dim Gruppe31() As TextBox
    Dim Gruppe32() As TextBox
    Dim Gruppe33() As TextBox
    Dim Gruppe34() As TextBox
    Dim Gruppe35() As TextBox
    Dim Gruppe36() As TextBox
    Dim Gruppe37() As TextBox
    Dim Gruppe38() As TextBox
    Dim Gruppe39() As TextBox
    Dim Gruppe40() As TextBox
    Dim Gruppe41() As TextBox
    Dim Gruppe42() As TextBox
    Dim Gruppe43() As TextBox
    Dim Gruppe44() As TextBox
    Dim Gruppe45() As TextBox
    ''' <summary>
    ''' Forty Event_Gruppe arrays, one fewer set than N_Devices, each Nothing until assigned.
    ''' </summary>
    Dim Event_Gruppe1() As TextBox
    Dim Event_Gruppe2() As TextBox
    Dim Event_Gruppe3() As TextBox
    Dim Event_Gruppe4() As TextBox
    Dim Event_Gruppe5() As TextBox
    Dim Event_Gruppe6() As TextBox
    Dim Event_Gruppe7() As TextBox
    Dim Event_Gruppe8() As TextBox
    Dim Event_Gruppe9() As TextBox
    Dim Event_Gruppe10() As TextBox
    Dim Event_Gruppe11() As TextBox
    Dim Event_Gruppe12() As TextBox
    Dim Event_Gruppe13() As TextBox
    Dim Event_Gruppe14() As TextBox
    Dim Event_Gruppe15() As TextBox
    Dim Event_Gruppe16() As TextBox
    Dim Event_Gruppe17() As TextBox
    Dim Event_Gruppe18() As TextBox
    Dim Event_Gruppe19() As TextBox
    Dim Event_Gruppe20() As TextBox
    Dim Event_Gruppe21() As TextBox
    Dim Event_Gruppe22() As TextBox
    Dim Event_Gruppe23() As TextBox
    Dim Event_Gruppe24() As TextBox
    Dim Event_Gruppe25() As TextBox
    Dim Event_Gruppe26() As TextBox
    Dim Event_Gruppe27() As TextBox
    Dim Event_Gruppe28() As TextBox
    Dim Event_Gruppe29() As TextBox
    Dim Event_Gruppe30() As TextBox
    Dim Event_Gruppe31() As TextBox
    Dim Event_Gruppe32() As TextBox
    Dim Event_Gruppe33() As TextBox
    Dim Event_Gruppe34() As TextBox
    Dim Event_Gruppe35() As TextBox
    Dim Event_Gruppe36() As TextBox
    Dim Event_Gruppe37() As TextBox
    Dim Event_Gruppe38() As TextBox
    Dim Event_Gruppe39() As TextBox
    Dim Event_Gruppe40() As TextBox

    Dim Gruppe_Device_weight1_bx() As TextBox
    Dim Gruppe_Device_weight2_bx() As TextBox
    Dim Gruppe_Device_misc_bx() As TextBox

    Dim Gruppe_rec_packets_bx() As TextBox
    Dim Gruppe_rec_config_data_rtbx() As System.Windows.Forms.RichTextBox

    ''' <summary>
    ''' ProgressBar.Value has to stay within Minimum..Maximum, and assigning outside that range
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Dim Progress_bar_start As ProgressBar
    Dim Meldefenster_start As RichTextBox

    Dim EndOfCommand As String

    Dim Pure_number_beginn0 As String
    Dim Pure_number_beginn1 As String

    Dim ApplicatonPath As String 'The directory when the program was started 

    Dim Regestry_path_string_gl As String
    Dim Regestry_key_name_for_act_txt_file As String
    Dim Regestry_key_name_for_Options As String
    Dim Log_file_extension_str_gl As String
    Dim txt_log_data_folder_name_str_gl As String
    Dim Excel_log_data_folder_name_str_gl As String

    Dim Macro_name_str_with_extension As String


    ''' <summary>
    ''' Declared As Object, so it accepts any value and member calls on it are resolved at run time;
    ''' a wrong member name fails only when the call runs.
    ''' </summary>
    Dim Exelcmacro_folder_name As Object

    Dim log_start_min_minutes_in_the_future_int_gl As Integer
    Dim log_start_max_Days_in_the_future_int_gl As Integer

    Const Debug_Readout_Header As Integer = 1
End Class
