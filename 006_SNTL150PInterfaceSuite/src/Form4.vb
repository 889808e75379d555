' Declares the state behind a Windows Forms editor for saved setups and charge profiles. The state
' is held in three groups: event-bound controls, eight parallel profile arrays that share one
' index, and a few scalars (a counter, status slots, an error flag and a setups file path). The
' controls cover voltage and timing values, alarm check boxes, profile and setup lists, a splash
' text box, action buttons and file dialogs. The constructor builds the controls before any of
' these fields can be used. Dispose releases the component container and then always hands off to
' the base form.
Imports System.Security.Cryptography
Imports SNTL150P_Interface_Suite.modbus

<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Public Class Form4
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The Finally block makes sure the base form is disposed even if disposing the component
        ' container throws.
        Try
            ' The container is disposed only on the explicit-dispose path (disposing True) and
            ' only if it was created, so a finalizer-path call or a form with no components skips
            ' it.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' The base Form disposes its window handle and child controls, so it must run on both
            ' the True and False paths.
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' WithEvents lets handler methods bind to these controls with Handles clauses, and Friend
    ''' access exposes them to other code in the same assembly.
    ''' </summary>
    Friend WithEvents delete_Setup As Usercontrols.gradiant_button
    Friend WithEvents Save_setup As Usercontrols.gradiant_button
    Friend WithEvents Voltage_Info_Label As System.Windows.Forms.Label
    Friend WithEvents Gradiant_button3 As Usercontrols.gradiant_button
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Label320 As System.Windows.Forms.Label
    Friend WithEvents Label317 As System.Windows.Forms.Label
    ''' <summary>
    ''' NumericUpDown values are Decimal, the same type as the profile arrays below, so values can
    ''' move between them without conversion.
    ''' </summary>
    Friend WithEvents Newbattchecktime As System.Windows.Forms.NumericUpDown
    Friend WithEvents newbattcheck_outputoff As System.Windows.Forms.CheckBox
    Friend WithEvents Label314 As System.Windows.Forms.Label
    Friend WithEvents NewBattDetectVoltage As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label318 As System.Windows.Forms.Label
    Friend WithEvents newbatterymissing_outputoff As System.Windows.Forms.CheckBox
    Friend WithEvents newbatterymissing_remainatfloat As System.Windows.Forms.CheckBox
    Friend WithEvents Label312 As System.Windows.Forms.Label
    Friend WithEvents Label313 As System.Windows.Forms.Label
    Friend WithEvents NewBatteryMissingvdc As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label315 As System.Windows.Forms.Label
    Friend WithEvents Label295 As System.Windows.Forms.Label
    Friend WithEvents Profile_BoostDropOutDisabled As System.Windows.Forms.CheckBox
    Friend WithEvents NewSlaveAddress As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label154 As System.Windows.Forms.Label
    Friend WithEvents Label136 As System.Windows.Forms.Label
    ''' <summary>
    ''' The combo box's selected item or index is what any code reading this field receives; the
    ''' control itself holds no action logic.
    ''' </summary>
    Friend WithEvents NewInput1Action As System.Windows.Forms.ComboBox
    Friend WithEvents Label134 As System.Windows.Forms.Label
    Friend WithEvents Label173 As System.Windows.Forms.Label
    Friend WithEvents NewILimit As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label260 As System.Windows.Forms.Label
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents BoostDropOut As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label179 As System.Windows.Forms.Label
    Friend WithEvents Label172 As System.Windows.Forms.Label
    Friend WithEvents Label168 As System.Windows.Forms.Label
    Friend WithEvents AutoBoostPeriod As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label167 As System.Windows.Forms.Label
    Friend WithEvents Label153 As System.Windows.Forms.Label
    Friend WithEvents NewBatteryCheck As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    ''' <summary>
    ''' PowerPacks shapes such as modbusledread can only be drawn inside a ShapeContainer, which
    ''' hosts them on the form surface.
    ''' </summary>
    Friend WithEvents ShapeContainer3 As Microsoft.VisualBasic.PowerPacks.ShapeContainer
    Friend WithEvents modbusledread As Microsoft.VisualBasic.PowerPacks.RectangleShape
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label58 As System.Windows.Forms.Label
    Friend WithEvents Label45 As System.Windows.Forms.Label
    ''' <summary>
    ''' Each alarm check box holds one independent boolean, so any combination of alarms can be
    ''' ticked at once.
    ''' </summary>
    Friend WithEvents Alarms_incorrect As System.Windows.Forms.CheckBox
    Friend WithEvents Alarms_low As System.Windows.Forms.CheckBox
    Friend WithEvents Alarms_ChargeFail As System.Windows.Forms.CheckBox
    Friend WithEvents Alarms_High As System.Windows.Forms.CheckBox
    Friend WithEvents Alarm_NTCShort As System.Windows.Forms.CheckBox
    Friend WithEvents Alarms_BattMissing As System.Windows.Forms.CheckBox
    Friend WithEvents Alarms_Short As System.Windows.Forms.CheckBox
    Friend WithEvents Alarm_Mainsfail As System.Windows.Forms.CheckBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label310 As System.Windows.Forms.Label
    ''' <summary>
    ''' A RichTextBox keeps formatted text, so reading its Text property returns only the plain
    ''' characters without formatting.
    ''' </summary>
    Friend WithEvents newsplashscreen As System.Windows.Forms.RichTextBox
    Friend WithEvents Label309 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents setuplist As System.Windows.Forms.ComboBox
    Friend WithEvents Panel_CustomProfile As System.Windows.Forms.GroupBox
    Friend WithEvents CustomProfileCellCount As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label100 As System.Windows.Forms.Label
    Friend WithEvents Label99 As System.Windows.Forms.Label
    Friend WithEvents CustomProfileBoostTimer As System.Windows.Forms.NumericUpDown
    Friend WithEvents CustomProfileHigh As System.Windows.Forms.NumericUpDown
    Friend WithEvents CustomProfileLow As System.Windows.Forms.NumericUpDown
    Friend WithEvents CustomProfileBoostInitiate As System.Windows.Forms.NumericUpDown
    Friend WithEvents CustomProfileBoost As System.Windows.Forms.NumericUpDown
    Friend WithEvents CustomProfileFloat As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label98 As System.Windows.Forms.Label
    Friend WithEvents Label125 As System.Windows.Forms.Label
    Friend WithEvents Label126 As System.Windows.Forms.Label
    Friend WithEvents Label127 As System.Windows.Forms.Label
    ''' <summary>
    ''' ProfileList is separate from setuplist; the first picks a charge profile and the second
    ''' picks a saved setup.
    ''' </summary>
    Friend WithEvents ProfileList As System.Windows.Forms.ComboBox
    Friend WithEvents Label97 As System.Windows.Forms.Label
    Friend WithEvents Label119 As System.Windows.Forms.Label
    Friend WithEvents Label121 As System.Windows.Forms.Label
    Friend WithEvents Label122 As System.Windows.Forms.Label
    Friend WithEvents Label123 As System.Windows.Forms.Label
    Friend WithEvents Label120 As System.Windows.Forms.Label
    Friend WithEvents Label128 As System.Windows.Forms.Label
    Friend WithEvents exit_editor As Usercontrols.gradiant_button
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label_warning_Float_lower_Boost As System.Windows.Forms.Label
    Friend WithEvents Label_warning_Float_higher_boost_initiate As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents label_warning_nominal_band As System.Windows.Forms.Label
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Gradiant_button22 As Usercontrols.gradiant_button
    Friend WithEvents Core_12V As Usercontrols.gradiant_button
    Friend WithEvents Core_24V As Usercontrols.gradiant_button
    Friend WithEvents setuplist_refresh As Usercontrols.gradiant_button
    Friend WithEvents export_setup As Usercontrols.gradiant_button
    ''' <summary>
    ''' The save and open dialogs return a chosen path only when the user confirms; a cancelled
    ''' dialog leaves the path unchosen.
    ''' </summary>
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents Gradiant_button1 As Usercontrols.gradiant_button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CommissioningChargePeriod As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Newholdoff As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents NewPLimit As System.Windows.Forms.NumericUpDown

    ''' <summary>
    ''' In VB an upper bound of 255 gives 256 slots, indices 0 through 255. All eight profile arrays
    ''' share that bound, so one index names one profile across every array, and an index of 256 or
    ''' more throws IndexOutOfRangeException.
    ''' </summary>
    Dim standardprofile_name(255) As String            'Used to store read profile details from pfm
    Dim standardprofile_float(255) As Decimal            'Used to store read profile details from pfm
    Dim standardprofile_boost(255) As Decimal            'Used to store read profile details from pfm
    ''' <summary>
    ''' Unlike the name array, these Decimal arrays start with every element at 0, so an unfilled
    ''' slot reads as zero rather than Nothing.
    ''' </summary>
    Dim standardprofile_boostinititate(255) As Decimal
    Dim standardprofile_boostextension(255) As Decimal
    Dim standardprofile_cellcount(255) As Decimal
    Dim standardprofile_low(255) As Decimal
    Dim standardprofile_high(255) As Decimal
    ''' <summary>
    ''' Starts at zero on each new form instance. Because the arrays hold 256 entries, any index
    ''' derived from this count has to stay between 0 and 255.
    ''' </summary>
    Dim factoryprofilecount As Integer = 0
    Dim number As Integer
    ''' <summary>
    ''' An upper bound of 16 gives 17 integer slots, indices 0 through 16, each starting at 0.
    ''' </summary>
    Dim status(16) As Integer
    ''' <summary>
    ''' Starts False, so the form begins with no setup error flagged.
    ''' </summary>
    Dim setup_error As Boolean = False
    ''' <summary>
    ''' Starts as Nothing rather than an empty string until something assigns it.
    ''' </summary>
    Dim exported_profile As String
    ''' <summary>
    ''' The leading backslash makes this a path tail: it forms a full file path only when appended
    ''' to a directory string that has no trailing separator. Being Public, it can be changed by
    ''' code outside the form.
    ''' </summary>
    Public setups_file As String = "\setups.pro"

    ''' <summary>
    ''' InitializeComponent must run first, because before it every control field above is Nothing
    ''' and any access would throw NullReferenceException.
    ''' </summary>
    Public Sub New()
        InitializeComponent()
    End Sub

End Class
