Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(), _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "11.0.0.0"), _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase

        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()), MySettings)

#Region "My.Settings Auto-Save Functionality"
        Private Shared addedHandler As Boolean

        Private Shared addedHandlerLockObject As New Object

        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
        Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
            If My.Application.SaveMySettingsOnExit Then
                My.Settings.Save()
            End If
        End Sub
#End Region

        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
                Return defaultInstance
            End Get
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("1")> _
        Public Property Baudrate_Index() As Integer
            Get
                Return CType(Me("Baudrate_Index"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("Baudrate_Index") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("COM1")> _
        Public Property ComPortNo() As String
            Get
                Return CType(Me("ComPortNo"), String)
            End Get
            Set(ByVal value As String)
                Me("ComPortNo") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property create_excel_file() As Boolean
            Get
                Return CType(Me("create_excel_file"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("create_excel_file") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property create_excel_chart() As Boolean
            Get
                Return CType(Me("create_excel_chart"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("create_excel_chart") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("-1")> _
        Public Property PortIndex() As Integer
            Get
                Return CType(Me("PortIndex"), Integer)
            End Get
            Set(ByVal value As Integer)
                Me("PortIndex") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("9600")> _
        Public Property Baudrate_text_str() As String
            Get
                Return CType(Me("Baudrate_text_str"), String)
            End Get
            Set(ByVal value As String)
                Me("Baudrate_text_str") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("250")> _
        Public Property Timing_232_init_delay() As Decimal
            Get
                Return CType(Me("Timing_232_init_delay"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Timing_232_init_delay") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("10")> _
        Public Property Timing_after_watchdog_reset() As Decimal
            Get
                Return CType(Me("Timing_after_watchdog_reset"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Timing_after_watchdog_reset") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property Timing_com_data() As Decimal
            Get
                Return CType(Me("Timing_com_data"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Timing_com_data") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("False")> _
        Public Property watchdog_wait_method() As Boolean
            Get
                Return CType(Me("watchdog_wait_method"), Boolean)
            End Get
            Set(ByVal value As Boolean)
                Me("watchdog_wait_method") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("4096")> _
        Public Property Up_down_232Buff_size() As Decimal
            Get
                Return CType(Me("Up_down_232Buff_size"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Up_down_232Buff_size") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("60")> _
        Public Property Max_dwn_time_sec() As Decimal
            Get
                Return CType(Me("Max_dwn_time_sec"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Max_dwn_time_sec") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("60")> _
        Public Property Dwn_loop_time_msec() As Decimal
            Get
                Return CType(Me("Dwn_loop_time_msec"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Dwn_loop_time_msec") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("999")> _
        Public Property Up_down_232_delay_c() As Decimal
            Get
                Return CType(Me("Up_down_232_delay_c"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Up_down_232_delay_c") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("600")> _
        Public Property Up_down_232_delay_b() As Decimal
            Get
                Return CType(Me("Up_down_232_delay_b"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("Up_down_232_delay_b") = value
            End Set
        End Property

        <Global.System.Configuration.UserScopedSettingAttribute(), _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), _
         Global.System.Configuration.DefaultSettingValueAttribute("100")> _
        Public Property up_down_sw_timer() As Decimal
            Get
                Return CType(Me("up_down_sw_timer"), Decimal)
            End Get
            Set(ByVal value As Decimal)
                Me("up_down_sw_timer") = value
            End Set
        End Property
    End Class
End Namespace
