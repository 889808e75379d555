' Declares the main window's controls and the form-level state its event handlers work on. Control
' fields are declared WithEvents so handler methods can bind to them through Handles clauses. The
' remaining fields cover the serial link, message counters, charger settings in two parallel sets,
' logging and charting data, firmware file contents, and the Win32 call used to flash the window.
' The fields are plain class members, so any method of the form can read or change them without
' locking.
Imports System.IO.Ports
Imports System.ComponentModel
Imports System.Runtime.InteropServices
Imports ZedGraph
Imports System.Drawing

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Home
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents makes every Handles clause that names this field follow the field, so assigning a
    ''' different control instance moves those handlers to the new control automatically.
    ''' </summary>
    Friend WithEvents Panel_brivivia As System.Windows.Forms.Panel
    Friend WithEvents BRIVIVIA_Passkey As System.Windows.Forms.MaskedTextBox
    Friend WithEvents BRIVIVIA_setupPanel As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' gradiant_button is a custom user control type, so the designer can only place and size these
    ''' buttons if that control's assembly is built and referenced.
    ''' </summary>
    Friend WithEvents brivivia_setup As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents brivivia_testreport As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents BRIVIVIA_PreserveTimers As System.Windows.Forms.CheckBox
    Friend WithEvents BRIVIVIA_Autocalibrate As System.Windows.Forms.CheckBox
    Friend WithEvents BRIVIVIA_returntoadvanced As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents BRIVIVIA_returntostandard As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    ''' <summary>
    ''' These are text box columns, so each grid cell holds and edits its value as text, and any
    ''' numeric work needs an explicit conversion.
    ''' </summary>
    Friend WithEvents register As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents Value As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents HB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LB As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents RegisterFunction As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents register_view_to_bottom As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents register_view_to_top As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents register_view_scroll_down As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents register_view_scroll_up As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents EEPROM_Scroll_Down As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents EEPROM_Scroll_Up As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents EEPROM_To_Top As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents EEPROM_To_Bottom As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    ''' <summary>
    ''' NumericUpDown clamps typed entries to its Minimum and Maximum and exposes Value as Decimal,
    ''' so storing it in the Integer fields below needs a conversion.
    ''' </summary>
    Friend WithEvents node_address_max As System.Windows.Forms.NumericUpDown
    Friend WithEvents node_address_min As System.Windows.Forms.NumericUpDown
    Friend WithEvents MessageBreakTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents ScanRateTime As System.Windows.Forms.NumericUpDown
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Panel_chargerstate As System.Windows.Forms.GroupBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents brivivia_calibrate As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents manufacturing_user_enabled As System.Windows.Forms.CheckBox
    Friend WithEvents currentchargersplashscreen As System.Windows.Forms.Label
    ''' <summary>
    ''' A Windows Forms Timer raises Tick on the UI thread, so its handler can update controls
    ''' directly without Invoke, but long work in it stalls the window.
    ''' </summary>
    Friend WithEvents envoronmentimer As System.Windows.Forms.Timer
    Friend WithEvents Label20 As System.Windows.Forms.Label
    ''' <summary>
    ''' Ax-prefixed types wrap ActiveX controls, so the underlying COM control must be registered on
    ''' the machine or the form fails to load.
    ''' </summary>
    Friend WithEvents soakteststatus2 As AxTOGGLELib.AxToggle
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents superuser_label As System.Windows.Forms.Label
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents poweron_hours As AxNUMLEDLib.AxNumLED
    Friend WithEvents superuser_code_change As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Gradiant_button10 As SNTL150P_Interface_Suite.Usercontrols.gradiant_button

#Region "1. Global Variable Declaration"
    ''' <summary>
    ''' SerialPort raises DataReceived on a thread-pool thread, not the UI thread, so a handler on
    ''' this port must marshal any control update back through Invoke or BeginInvoke.
    ''' </summary>
    Private _serialPort As SerialPort

    Private port_error As Boolean
    Private rxpointer As Integer

    Public MsgInLength As Integer
    Public MsgOutLength As Integer
    Private Msg_End As Boolean

    ''' <summary>
    ''' Separate counters for incoming messages, outgoing messages and outgoing messages that got no
    ''' reply, kept as form state so their totals last between calls.
    ''' </summary>
    Private MsgIn_Cnt As Integer
    Private MsgOut_Cnt As Integer
    Private Msg_Noreply_Cnt As Integer
    Private txmessage As String
    Private rxmessage As String

    Public slaveaddress As Integer
    Public brivivia_test_read As Boolean
    Public brivivia_stock_setup As Boolean
    Public setup_level As Integer
    Public erase_all_eeprom_progress As Integer

    Public brivivia_calibration As Boolean
    Public brivivia_panel_level As Integer

    Public low_nibble As Integer
    Public high_nibble As Integer
    Public battery_temperature As Decimal
    Public program_state As Integer
    Public old_program_state As Integer

    ''' <summary>
    ''' The charger_active_ fields and the user_ fields further down form two parallel sets with
    ''' matching names for many settings, such as current limit, power limit and battery detect
    ''' voltage, so a change to one setting usually touches both sets.
    ''' </summary>
    Public charger_active_currentlimit As Integer
    Public charger_active_alarmholdofftime As Integer
    Public charger_active_batterycheckminutes As Integer
    Public charger_active_batterydetectvoltage As Integer
    Public charger_active_batterydetectaction As Integer
    Public charger_active_batterymissingvoltage As Integer
    Public charger_active_boostdropout As Integer
    Public charger_active_autoboost As Integer
    Public charger_active_commissioning As Integer
    Public charger_active_relay1configuration As Integer
    Public charger_active_relay2configuration As Integer
    Public charger_active_relay3configuration As Integer
    Public charger_active_relay4configuration As Integer
    Public charger_active_powerlimit As Integer
    ''' <summary>
    ''' The identity fields in this set are Strings while their user_ counterparts differ in type,
    ''' for example user_batch_number, so copying between the two sets needs an explicit conversion.
    ''' </summary>
    Public charger_active_splashscreen As String
    Public charger_active_stockcode As String
    Public charger_active_serialnumber As String
    Public charger_active_batchnumber As String
    Public charger_active_datecode As String
    Public charger_active_volts As Integer
    Public charger_active_amps As Integer
    Public charger_active_state As Integer
    Public charger_active_pwm As Integer
    Public charger_active_minutes As Integer
    Public charger_active_seconds As Integer

    Public charger_active_highvolttimer As Integer
    Public charger_active_lowvolttimer As Integer
    Public charger_active_chargefailtimer As Integer
    Public charger_active_batterycheckcountdowntimer As Integer

    Public charger_active_nominal As Integer
    Public charger_active_psumin As Integer
    Public charger_active_voltagecal As Integer
    Public charger_active_currentcal As Integer

    Public user_profile_float As Integer
    Public user_profile_boost As Integer
    Public user_profile_boostextension As Integer
    Public user_profile_low As Integer
    Public user_profile_high As Integer

    Public user_profile_cell As Integer
    Public user_profile_boostinitiate As Integer

    Public user_input_setting As Integer
    Public user_boost_drop_out_current As Integer
    Public user_current_limit As Integer
    Public user_battery_check_time As Integer
    Public user_autoboost_days As Integer
    Public user_relay_function As Integer
    Public user_nominal_voltage As Integer
    Public user_voltage_calibration_factor As Integer
    Public user_current_calibration_factor As Integer
    Public user_power_limit As Integer
    Public user_battery_missing_output_voltage As Integer
    ''' <summary>
    ''' UInt32 is the only unsigned field in this region; it holds 0 to 4294967295, so converting a
    ''' negative or larger number into it throws an OverflowException.
    ''' </summary>
    Public user_batch_number As UInt32
    Public user_battery_detect_action As Integer
    Public user_battery_detect_voltage As Integer
    Public user_boost_commissioning_time As Integer
    Public user_alarm_holdoff_time As Integer
    Public user_master_slave_status As Integer
    Public user_soak_test_status As Integer
    Public user_serial_number As String
    Public user_stock_number As String
    Public user_splashscreen As String
    Public user_profile_name As String
    Public user_new_charger_state As Integer
    Public user_pwm_value As Integer
    Public user_targetvoltage As Integer
    Public user_hardware_control As Integer

    Public read_all_settings_connection As Integer
    Public write_all_settings_maximum As Integer
    Public erase_all_eeprom_maximum As Integer



    Private logname As String
    Private customlogname As String
    Private CurrentSample As Integer
    Public currentadcaverage As Integer
    Public voltageadcaverage As Integer
    Private chartfile As String
    ''' <summary>
    ''' The array stays Nothing until it is assigned, and numberoflines is kept as a separate
    ''' Integer, so the two must be updated together when a file is loaded.
    ''' </summary>
    Private datalines() As String
    Private numberoflines As Integer
    ''' <summary>
    ''' Kept as Double rather than Integer, so it can hold fractional values.
    ''' </summary>
    Private timeref As Double

    Private chartloadingline As Integer
    Private chartvaliddata As Boolean

    Public usage_result As Integer
    Public usage_days As Integer
    Public usage_hours As Integer
    Public usage_mins As Integer

    Private firmwarefilelocation As String
    ''' <summary>
    ''' Like datalines, this array is Nothing until assigned and has its own count field,
    ''' total_line_numbers, which must match the array once it is filled.
    ''' </summary>
    Private programdata() As String
    Private total_line_numbers As Integer

    ''' <summary>
    ''' These are the FlashWindowEx flag bits: 1 flashes the title bar and 2 flashes the taskbar
    ''' button, so FLASHW_ALL is 3, which is 1 Or 2 and flashes both.
    ''' </summary>
    Private Const FLASHW_CAPTION As Integer = 1
    Private Const FLASHW_TRAY As Integer = 2
    Private Const FLASHW_ALL As Integer = 3

    ''' <summary>
    ''' Win32 FlashWindowEx is called through P/Invoke; ByRef passes the FLASHWINFO structure as a
    ''' pointer, and its size field must be set to the structure's marshaled size before the call. A
    ''' nonzero return means the window was active before the call.
    ''' </summary>
    Private Declare Ansi Function FlashWindowEx Lib "user32.dll" (ByRef pfwi As FLASHWINFO) As Integer

#End Region

End Class
