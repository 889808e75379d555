' Holds the state of the main form: 256-entry message buffers, mirrors of holding registers and
' EEPROM, mode and firmware flags, profile tables and chart buffers, all shared by the members of
' the partial class Home. The constructor builds the designer controls, and Dispose frees the
' component container before handing off to the base form.
Imports System.IO.IsolatedStorage
Imports System.Security.Cryptography
Imports System.Data.OleDb
Imports System.IO.Ports
Imports System.IO

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    'Required by the Windows Form Designer

    Dim _functions As New functions
    ''' <summary>
    ''' Both helper objects are created by field initializers, which run before the constructor
    ''' body, so they already exist when InitializeComponent runs.
    ''' </summary>
    Dim _150P As New SDR150P

    ''' <summary>
    ''' VB array bounds are inclusive, so this holds 3 rows of 256 strings, with indexes 0 to 2 and
    ''' 0 to 255.
    ''' </summary>
    Dim settings_coms(2, 255) As String
    Public CompMsgOut(255) As Integer
    Dim MsgOut(255) As Byte
    Dim MsgIn(255) As Byte
    Dim messagereplystate As Boolean = False
    Dim sleep_between_messages As Integer = 120
    Public chargerfound As Boolean = False
    ''' <summary>
    ''' 256 rows by 4 columns, with indexes 0 to 255 and 0 to 3.
    ''' </summary>
    Public HOLDING_REGISTERS(255, 3) As Integer
    Public EEPROM(255) As Integer
    Public SDR(99) As Boolean
    Public program_paused As Boolean = False
    Public ccl_test_read As Boolean = False
    Public ccl_stock_setup As Boolean = False
    Public erase_all_eeprom As Boolean = False
    Public ccl_calibration As Boolean = False
    Public ccl_panel_level As Integer = 0
    Public pc_voltage_control As Boolean = False
    Public pc_test_control As Boolean = False
    Public firmware_pending As Boolean = False
    Public firmware_uploading As Boolean = False
    Public firmware_updated As Boolean = False
    Public firemware_byremote As Boolean = False
    Public remote_update As Boolean = False
    Public remote_pending As Boolean = False

    Public initial_sdr_connections As Boolean = False
    Public chargerstatus(255) As String
    Public faultstatus(7) As String
    Public input1actionlist(255) As String
    Public input1setaction(255) As Integer
    Public status(8) As Integer


    Dim hint_status As Integer = 1
    Dim firstprogramrun As Boolean = True
    Dim flipflop As Boolean = False

    Dim userloginlevel(2) As Boolean
    Dim programpasskey(2) As String
    Dim super_user As Boolean = False

    Dim standardprofile_name(255) As String
    Dim standardprofile_float(255) As Decimal
    Dim standardprofile_boost(255) As Decimal
    Dim standardprofile_boostinititate(255) As Decimal
    Dim standardprofile_boostextension(255) As Decimal
    Dim standardprofile_cellcount(255) As Decimal
    Dim standardprofile_low(255) As Decimal
    Dim standardprofile_high(255) As Decimal
    Dim fixed_profile_count As Integer = 0

    ''' <summary>
    ''' Read once per form instance, so both paths keep the working directory from when the form was
    ''' created, even if it changes later.
    ''' </summary>
    Public appPath As String = System.IO.Directory.GetCurrentDirectory
    Dim logpath As String = System.IO.Directory.GetCurrentDirectory
    Dim batterytemp_info As String = ""

    Dim current_measurement(50) As Integer
    Dim voltage_measurement(50) As Integer
    Dim chartdatawrite As Boolean = True
    Dim translateddata(50) As String
    Dim datapointer As Integer = 0
    Dim firsttime As Double = 0
    Dim lasttime As Double = 0
    Dim expectedmessage(8) As String
    Dim pieslice(10) As ZedGraph.PieItem
    Dim pievalue(10) As Integer
    Dim piecolor(10) As Color
    Dim pielabel(10) As String
    Dim piedisplacement(10) As Decimal
    Dim history_boostcycle_times(20) As Integer

    ''' <summary>
    ''' Five column titles joined by tabs, giving a tab-delimited header row.
    ''' </summary>
    Public usn_header As String = "S/No." & vbTab & "Date" & vbTab & "Batch" & vbTab & "Stock Code" & vbTab & "Time Stamp"
    Dim buildrevision As String = "March-15 v1.1.0"

    Public Sub New()
        InitializeComponent()
    End Sub

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes the base form release its own resources even if disposing the
        ' components throws.
        Try
            ' When disposing is False, only the base call runs and the component container is left
            ' alone.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
