Option Strict On
Option Explicit On


Namespace My

    <Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("Microsoft.VisualStudio.Editors.SettingsDesigner.SettingsSingleFileGenerator", "10.0.0.0"),  _
     Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)>  _
    Partial Friend NotInheritable Class MySettings
        Inherits Global.System.Configuration.ApplicationSettingsBase
        
        Private Shared defaultInstance As MySettings = CType(Global.System.Configuration.ApplicationSettingsBase.Synchronized(New MySettings()),MySettings)
        
#Region "My.Settings Auto-Save Functionality"
#If _MyType = "WindowsForms" Then
    Private Shared addedHandler As Boolean

    Private Shared addedHandlerLockObject As New Object

    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(), Global.System.ComponentModel.EditorBrowsableAttribute(Global.System.ComponentModel.EditorBrowsableState.Advanced)> _
    Private Shared Sub AutoSaveSettings(ByVal sender As Global.System.Object, ByVal e As Global.System.EventArgs)
        If My.Application.SaveMySettingsOnExit Then
            My.Settings.Save()
        End If
    End Sub
#End If
#End Region
        
        Public Shared ReadOnly Property [Default]() As MySettings
            Get
                
#If _MyType = "WindowsForms" Then
               If Not addedHandler Then
                    SyncLock addedHandlerLockObject
                        If Not addedHandler Then
                            AddHandler My.Application.Shutdown, AddressOf AutoSaveSettings
                            addedHandler = True
                        End If
                    End SyncLock
                End If
#End If
                Return defaultInstance
            End Get
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PASSKEY1_PLACEHOLDER")>  _
        Public Property passkey1() As String
            Get
                Return CType(Me("passkey1"),String)
            End Get
            Set
                Me("passkey1") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PASSKEY2_PLACEHOLDER")>  _
        Public Property passkey2() As String
            Get
                Return CType(Me("passkey2"),String)
            End Get
            Set
                Me("passkey2") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("PASSKEY3_PLACEHOLDER")>  _
        Public Property passkey3() As String
            Get
                Return CType(Me("passkey3"),String)
            End Get
            Set
                Me("passkey3") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property manufacturing_user() As Boolean
            Get
                Return CType(Me("manufacturing_user"),Boolean)
            End Get
            Set
                Me("manufacturing_user") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property rememberlogin() As Boolean
            Get
                Return CType(Me("rememberlogin"),Boolean)
            End Get
            Set
                Me("rememberlogin") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property port_id() As Integer
            Get
                Return CType(Me("port_id"),Integer)
            End Get
            Set
                Me("port_id") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property baud_id() As Integer
            Get
                Return CType(Me("baud_id"),Integer)
            End Get
            Set
                Me("baud_id") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property logpath() As String
            Get
                Return CType(Me("logpath"),String)
            End Get
            Set
                Me("logpath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SNTL150P Log")>  _
        Public Property logname() As String
            Get
                Return CType(Me("logname"),String)
            End Get
            Set
                Me("logname") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SNTL150P Custom Log")>  _
        Public Property customlogname() As String
            Get
                Return CType(Me("customlogname"),String)
            End Get
            Set
                Me("customlogname") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property customelogenabled() As Boolean
            Get
                Return CType(Me("customelogenabled"),Boolean)
            End Get
            Set
                Me("customelogenabled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_datetime() As Boolean
            Get
                Return CType(Me("cl_datetime"),Boolean)
            End Get
            Set
                Me("cl_datetime") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_pwm() As Boolean
            Get
                Return CType(Me("cl_pwm"),Boolean)
            End Get
            Set
                Me("cl_pwm") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_temp() As Boolean
            Get
                Return CType(Me("cl_temp"),Boolean)
            End Get
            Set
                Me("cl_temp") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_faults() As Boolean
            Get
                Return CType(Me("cl_faults"),Boolean)
            End Get
            Set
                Me("cl_faults") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_chargestate() As Boolean
            Get
                Return CType(Me("cl_chargestate"),Boolean)
            End Get
            Set
                Me("cl_chargestate") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_adc() As Boolean
            Get
                Return CType(Me("cl_adc"),Boolean)
            End Get
            Set
                Me("cl_adc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_vdc() As Boolean
            Get
                Return CType(Me("cl_vdc"),Boolean)
            End Get
            Set
                Me("cl_vdc") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_firmware() As Boolean
            Get
                Return CType(Me("cl_firmware"),Boolean)
            End Get
            Set
                Me("cl_firmware") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property cl_dutid() As Boolean
            Get
                Return CType(Me("cl_dutid"),Boolean)
            End Get
            Set
                Me("cl_dutid") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property logenabled() As Boolean
            Get
                Return CType(Me("logenabled"),Boolean)
            End Get
            Set
                Me("logenabled") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property nar_start() As Integer
            Get
                Return CType(Me("nar_start"),Integer)
            End Get
            Set
                Me("nar_start") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("100")>  _
        Public Property nar_end() As Integer
            Get
                Return CType(Me("nar_end"),Integer)
            End Get
            Set
                Me("nar_end") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property scan_timer_value() As Integer
            Get
                Return CType(Me("scan_timer_value"),Integer)
            End Get
            Set
                Me("scan_timer_value") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("200")>  _
        Public Property msg_break_value() As String
            Get
                Return CType(Me("msg_break_value"),String)
            End Get
            Set
                Me("msg_break_value") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("50")>  _
        Public Property no_reply_value() As Integer
            Get
                Return CType(Me("no_reply_value"),Integer)
            End Get
            Set
                Me("no_reply_value") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("False")>  _
        Public Property disabletimeout() As Boolean
            Get
                Return CType(Me("disabletimeout"),Boolean)
            End Get
            Set
                Me("disabletimeout") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mtf_view_path() As String
            Get
                Return CType(Me("mtf_view_path"),String)
            End Get
            Set
                Me("mtf_view_path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("UL")>  _
        Public Property mtf_datecode_year() As String
            Get
                Return CType(Me("mtf_datecode_year"),String)
            End Get
            Set
                Me("mtf_datecode_year") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mtf_save_path() As String
            Get
                Return CType(Me("mtf_save_path"),String)
            End Get
            Set
                Me("mtf_save_path") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property new_serial_number() As Integer
            Get
                Return CType(Me("new_serial_number"),Integer)
            End Get
            Set
                Me("new_serial_number") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("06")>  _
        Public Property mtf_datecode_month() As String
            Get
                Return CType(Me("mtf_datecode_month"),String)
            End Get
            Set
                Me("mtf_datecode_month") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property manual_new_serial_number() As Integer
            Get
                Return CType(Me("manual_new_serial_number"),Integer)
            End Get
            Set
                Me("manual_new_serial_number") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("")>  _
        Public Property mtf_save_fullpath() As String
            Get
                Return CType(Me("mtf_save_fullpath"),String)
            End Get
            Set
                Me("mtf_save_fullpath") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("0")>  _
        Public Property loginlevel() As Integer
            Get
                Return CType(Me("loginlevel"),Integer)
            End Get
            Set
                Me("loginlevel") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("SUPERUSER_PASSCODE_PLACEHOLDER")>  _
        Public Property superuserpasscode() As String
            Get
                Return CType(Me("superuserpasscode"),String)
            End Get
            Set
                Me("superuserpasscode") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("15")>  _
        Public Property last_cal_voltage() As String
            Get
                Return CType(Me("last_cal_voltage"),String)
            End Get
            Set
                Me("last_cal_voltage") = value
            End Set
        End Property
        
        <Global.System.Configuration.UserScopedSettingAttribute(),  _
         Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.Configuration.DefaultSettingValueAttribute("5")>  _
        Public Property last_cal_current() As String
            Get
                Return CType(Me("last_cal_current"),String)
            End Get
            Set
                Me("last_cal_current") = value
            End Set
        End Property
    End Class
End Namespace

Namespace My
    
    <Global.Microsoft.VisualBasic.HideModuleNameAttribute(),  _
     Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.Runtime.CompilerServices.CompilerGeneratedAttribute()>  _
    Friend Module MySettingsProperty
        
        <Global.System.ComponentModel.Design.HelpKeywordAttribute("My.Settings")>  _
        Friend ReadOnly Property Settings() As Global.SNTL150P_Interface_Suite.My.MySettings
            Get
                Return Global.SNTL150P_Interface_Suite.My.MySettings.Default
            End Get
        End Property
    End Module
End Namespace
