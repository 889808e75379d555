Imports System.Runtime.InteropServices
Imports System.Threading
Partial Class Form4
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form4))
        Me.Voltage_Info_Label = New System.Windows.Forms.Label()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.NewPLimit = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.Newholdoff = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.CommissioningChargePeriod = New System.Windows.Forms.NumericUpDown()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label320 = New System.Windows.Forms.Label()
        Me.Label317 = New System.Windows.Forms.Label()
        Me.Newbattchecktime = New System.Windows.Forms.NumericUpDown()
        Me.newbattcheck_outputoff = New System.Windows.Forms.CheckBox()
        Me.Label314 = New System.Windows.Forms.Label()
        Me.NewBattDetectVoltage = New System.Windows.Forms.NumericUpDown()
        Me.Label318 = New System.Windows.Forms.Label()
        Me.newbatterymissing_outputoff = New System.Windows.Forms.CheckBox()
        Me.newbatterymissing_remainatfloat = New System.Windows.Forms.CheckBox()
        Me.Label312 = New System.Windows.Forms.Label()
        Me.Label313 = New System.Windows.Forms.Label()
        Me.NewBatteryMissingvdc = New System.Windows.Forms.NumericUpDown()
        Me.Label315 = New System.Windows.Forms.Label()
        Me.Label295 = New System.Windows.Forms.Label()
        Me.Profile_BoostDropOutDisabled = New System.Windows.Forms.CheckBox()
        Me.NewSlaveAddress = New System.Windows.Forms.NumericUpDown()
        Me.Label154 = New System.Windows.Forms.Label()
        Me.Label173 = New System.Windows.Forms.Label()
        Me.NewILimit = New System.Windows.Forms.NumericUpDown()
        Me.Label260 = New System.Windows.Forms.Label()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.BoostDropOut = New System.Windows.Forms.NumericUpDown()
        Me.Label179 = New System.Windows.Forms.Label()
        Me.Label172 = New System.Windows.Forms.Label()
        Me.Label168 = New System.Windows.Forms.Label()
        Me.AutoBoostPeriod = New System.Windows.Forms.NumericUpDown()
        Me.Label167 = New System.Windows.Forms.Label()
        Me.Label153 = New System.Windows.Forms.Label()
        Me.NewBatteryCheck = New System.Windows.Forms.NumericUpDown()
        Me.Label80 = New System.Windows.Forms.Label()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer()
        Me.modbusledread = New Microsoft.VisualBasic.PowerPacks.RectangleShape()
        Me.Label136 = New System.Windows.Forms.Label()
        Me.NewInput1Action = New System.Windows.Forms.ComboBox()
        Me.Label134 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label58 = New System.Windows.Forms.Label()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Alarms_incorrect = New System.Windows.Forms.CheckBox()
        Me.Alarms_low = New System.Windows.Forms.CheckBox()
        Me.Alarms_ChargeFail = New System.Windows.Forms.CheckBox()
        Me.Alarms_High = New System.Windows.Forms.CheckBox()
        Me.Alarm_NTCShort = New System.Windows.Forms.CheckBox()
        Me.Alarms_BattMissing = New System.Windows.Forms.CheckBox()
        Me.Alarms_Short = New System.Windows.Forms.CheckBox()
        Me.Alarm_Mainsfail = New System.Windows.Forms.CheckBox()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.GroupBox23 = New System.Windows.Forms.GroupBox()
        Me.Label310 = New System.Windows.Forms.Label()
        Me.newsplashscreen = New System.Windows.Forms.RichTextBox()
        Me.Label309 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.setuplist_refresh = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.setuplist = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Panel_CustomProfile = New System.Windows.Forms.GroupBox()
        Me.CustomProfileCellCount = New System.Windows.Forms.NumericUpDown()
        Me.Label100 = New System.Windows.Forms.Label()
        Me.Label99 = New System.Windows.Forms.Label()
        Me.CustomProfileBoostTimer = New System.Windows.Forms.NumericUpDown()
        Me.CustomProfileHigh = New System.Windows.Forms.NumericUpDown()
        Me.CustomProfileLow = New System.Windows.Forms.NumericUpDown()
        Me.CustomProfileBoostInitiate = New System.Windows.Forms.NumericUpDown()
        Me.CustomProfileBoost = New System.Windows.Forms.NumericUpDown()
        Me.CustomProfileFloat = New System.Windows.Forms.NumericUpDown()
        Me.Label98 = New System.Windows.Forms.Label()
        Me.Label125 = New System.Windows.Forms.Label()
        Me.Label126 = New System.Windows.Forms.Label()
        Me.Label127 = New System.Windows.Forms.Label()
        Me.ProfileList = New System.Windows.Forms.ComboBox()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.Label119 = New System.Windows.Forms.Label()
        Me.Label121 = New System.Windows.Forms.Label()
        Me.Label122 = New System.Windows.Forms.Label()
        Me.Label123 = New System.Windows.Forms.Label()
        Me.Label120 = New System.Windows.Forms.Label()
        Me.Label128 = New System.Windows.Forms.Label()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.label_warning_nominal_band = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label_warning_Float_lower_Boost = New System.Windows.Forms.Label()
        Me.Label_warning_Float_higher_boost_initiate = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Gradiant_button22 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.Core_12V = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.Core_24V = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Gradiant_button1 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.export_setup = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.exit_editor = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.delete_Setup = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.Save_setup = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.Gradiant_button3 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.GroupBox4.SuspendLayout()
        CType(Me.NewPLimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Newholdoff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CommissioningChargePeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Newbattchecktime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewBattDetectVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewBatteryMissingvdc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewSlaveAddress, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewILimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BoostDropOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AutoBoostPeriod, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewBatteryCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.Panel_CustomProfile.SuspendLayout()
        CType(Me.CustomProfileCellCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileBoostTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileBoostInitiate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileBoost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileFloat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.SuspendLayout()
        '
        'Voltage_Info_Label
        '
        Me.Voltage_Info_Label.AutoSize = True
        Me.Voltage_Info_Label.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voltage_Info_Label.ForeColor = System.Drawing.Color.White
        Me.Voltage_Info_Label.Location = New System.Drawing.Point(12, 25)
        Me.Voltage_Info_Label.Name = "Voltage_Info_Label"
        Me.Voltage_Info_Label.Size = New System.Drawing.Size(503, 16)
        Me.Voltage_Info_Label.TabIndex = 267
        Me.Voltage_Info_Label.Text = "Create a full charger set up including default profile and all global settings."
        Me.Voltage_Info_Label.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.Label21)
        Me.GroupBox4.Controls.Add(Me.NewPLimit)
        Me.GroupBox4.Controls.Add(Me.Label16)
        Me.GroupBox4.Controls.Add(Me.Newholdoff)
        Me.GroupBox4.Controls.Add(Me.Label17)
        Me.GroupBox4.Controls.Add(Me.Label4)
        Me.GroupBox4.Controls.Add(Me.CommissioningChargePeriod)
        Me.GroupBox4.Controls.Add(Me.Label8)
        Me.GroupBox4.Controls.Add(Me.Label320)
        Me.GroupBox4.Controls.Add(Me.Label317)
        Me.GroupBox4.Controls.Add(Me.Newbattchecktime)
        Me.GroupBox4.Controls.Add(Me.newbattcheck_outputoff)
        Me.GroupBox4.Controls.Add(Me.Label314)
        Me.GroupBox4.Controls.Add(Me.NewBattDetectVoltage)
        Me.GroupBox4.Controls.Add(Me.Label318)
        Me.GroupBox4.Controls.Add(Me.newbatterymissing_outputoff)
        Me.GroupBox4.Controls.Add(Me.newbatterymissing_remainatfloat)
        Me.GroupBox4.Controls.Add(Me.Label312)
        Me.GroupBox4.Controls.Add(Me.Label313)
        Me.GroupBox4.Controls.Add(Me.NewBatteryMissingvdc)
        Me.GroupBox4.Controls.Add(Me.Label315)
        Me.GroupBox4.Controls.Add(Me.Label295)
        Me.GroupBox4.Controls.Add(Me.Profile_BoostDropOutDisabled)
        Me.GroupBox4.Controls.Add(Me.NewSlaveAddress)
        Me.GroupBox4.Controls.Add(Me.Label154)
        Me.GroupBox4.Controls.Add(Me.Label173)
        Me.GroupBox4.Controls.Add(Me.NewILimit)
        Me.GroupBox4.Controls.Add(Me.Label260)
        Me.GroupBox4.Controls.Add(Me.Label20)
        Me.GroupBox4.Controls.Add(Me.BoostDropOut)
        Me.GroupBox4.Controls.Add(Me.Label179)
        Me.GroupBox4.Controls.Add(Me.Label172)
        Me.GroupBox4.Controls.Add(Me.Label168)
        Me.GroupBox4.Controls.Add(Me.AutoBoostPeriod)
        Me.GroupBox4.Controls.Add(Me.Label167)
        Me.GroupBox4.Controls.Add(Me.Label153)
        Me.GroupBox4.Controls.Add(Me.NewBatteryCheck)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.ShapeContainer3)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(12, 298)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(383, 328)
        Me.GroupBox4.TabIndex = 284
        Me.GroupBox4.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(229, 56)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(35, 13)
        Me.Label21.TabIndex = 233
        Me.Label21.Text = "Watts"
        '
        'NewPLimit
        '
        Me.NewPLimit.BackColor = System.Drawing.Color.Black
        Me.NewPLimit.ForeColor = System.Drawing.Color.Lime
        Me.NewPLimit.Location = New System.Drawing.Point(168, 51)
        Me.NewPLimit.Maximum = New Decimal(New Integer() {192, 0, 0, 0})
        Me.NewPLimit.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NewPLimit.Name = "NewPLimit"
        Me.NewPLimit.Size = New System.Drawing.Size(56, 20)
        Me.NewPLimit.TabIndex = 232
        Me.NewPLimit.Value = New Decimal(New Integer() {80, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(343, 80)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(24, 13)
        Me.Label16.TabIndex = 231
        Me.Label16.Text = "sec"
        '
        'Newholdoff
        '
        Me.Newholdoff.BackColor = System.Drawing.Color.Black
        Me.Newholdoff.ForeColor = System.Drawing.Color.Lime
        Me.Newholdoff.Location = New System.Drawing.Point(282, 75)
        Me.Newholdoff.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.Newholdoff.Name = "Newholdoff"
        Me.Newholdoff.Size = New System.Drawing.Size(56, 20)
        Me.Newholdoff.TabIndex = 230
        Me.Newholdoff.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(7, 80)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(78, 13)
        Me.Label17.TabIndex = 229
        Me.Label17.Text = "Alarm Hold Off:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(341, 309)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 13)
        Me.Label4.TabIndex = 228
        Me.Label4.Text = "Mins"
        '
        'CommissioningChargePeriod
        '
        Me.CommissioningChargePeriod.BackColor = System.Drawing.Color.Black
        Me.CommissioningChargePeriod.ForeColor = System.Drawing.Color.Lime
        Me.CommissioningChargePeriod.Location = New System.Drawing.Point(280, 304)
        Me.CommissioningChargePeriod.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.CommissioningChargePeriod.Name = "CommissioningChargePeriod"
        Me.CommissioningChargePeriod.Size = New System.Drawing.Size(56, 20)
        Me.CommissioningChargePeriod.TabIndex = 227
        Me.CommissioningChargePeriod.Value = New Decimal(New Integer() {360, 0, 0, 0})
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 309)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(113, 13)
        Me.Label8.TabIndex = 226
        Me.Label8.Text = "Commissioning Charge"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(7, 168)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(108, 13)
        Me.Label320.TabIndex = 225
        Me.Label320.Text = "Battery Detect Action"
        '
        'Label317
        '
        Me.Label317.AutoSize = True
        Me.Label317.Location = New System.Drawing.Point(343, 168)
        Me.Label317.Name = "Label317"
        Me.Label317.Size = New System.Drawing.Size(24, 13)
        Me.Label317.TabIndex = 224
        Me.Label317.Text = "sec"
        '
        'Newbattchecktime
        '
        Me.Newbattchecktime.BackColor = System.Drawing.Color.Black
        Me.Newbattchecktime.ForeColor = System.Drawing.Color.Lime
        Me.Newbattchecktime.Location = New System.Drawing.Point(282, 162)
        Me.Newbattchecktime.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.Newbattchecktime.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.Newbattchecktime.Name = "Newbattchecktime"
        Me.Newbattchecktime.Size = New System.Drawing.Size(56, 20)
        Me.Newbattchecktime.TabIndex = 222
        Me.Newbattchecktime.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'newbattcheck_outputoff
        '
        Me.newbattcheck_outputoff.AutoSize = True
        Me.newbattcheck_outputoff.Location = New System.Drawing.Point(149, 166)
        Me.newbattcheck_outputoff.Name = "newbattcheck_outputoff"
        Me.newbattcheck_outputoff.Size = New System.Drawing.Size(99, 17)
        Me.newbattcheck_outputoff.TabIndex = 221
        Me.newbattcheck_outputoff.Text = "Output Off for..."
        Me.newbattcheck_outputoff.UseVisualStyleBackColor = True
        '
        'Label314
        '
        Me.Label314.AutoSize = True
        Me.Label314.Location = New System.Drawing.Point(343, 143)
        Me.Label314.Name = "Label314"
        Me.Label314.Size = New System.Drawing.Size(26, 13)
        Me.Label314.TabIndex = 220
        Me.Label314.Text = "Vdc"
        '
        'NewBattDetectVoltage
        '
        Me.NewBattDetectVoltage.BackColor = System.Drawing.Color.Black
        Me.NewBattDetectVoltage.DecimalPlaces = 1
        Me.NewBattDetectVoltage.ForeColor = System.Drawing.Color.Lime
        Me.NewBattDetectVoltage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NewBattDetectVoltage.Location = New System.Drawing.Point(282, 138)
        Me.NewBattDetectVoltage.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.NewBattDetectVoltage.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NewBattDetectVoltage.Name = "NewBattDetectVoltage"
        Me.NewBattDetectVoltage.Size = New System.Drawing.Size(56, 20)
        Me.NewBattDetectVoltage.TabIndex = 218
        Me.NewBattDetectVoltage.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(7, 143)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(114, 13)
        Me.Label318.TabIndex = 216
        Me.Label318.Text = "Battery Detect Voltage"
        '
        'newbatterymissing_outputoff
        '
        Me.newbatterymissing_outputoff.AutoSize = True
        Me.newbatterymissing_outputoff.Location = New System.Drawing.Point(149, 210)
        Me.newbatterymissing_outputoff.Name = "newbatterymissing_outputoff"
        Me.newbatterymissing_outputoff.Size = New System.Drawing.Size(75, 17)
        Me.newbatterymissing_outputoff.TabIndex = 215
        Me.newbatterymissing_outputoff.Text = "Output Off"
        Me.newbatterymissing_outputoff.UseVisualStyleBackColor = True
        '
        'newbatterymissing_remainatfloat
        '
        Me.newbatterymissing_remainatfloat.AutoSize = True
        Me.newbatterymissing_remainatfloat.Location = New System.Drawing.Point(243, 210)
        Me.newbatterymissing_remainatfloat.Name = "newbatterymissing_remainatfloat"
        Me.newbatterymissing_remainatfloat.Size = New System.Drawing.Size(129, 17)
        Me.newbatterymissing_remainatfloat.TabIndex = 214
        Me.newbatterymissing_remainatfloat.Text = "Remain at Float Level"
        Me.newbatterymissing_remainatfloat.UseVisualStyleBackColor = True
        '
        'Label312
        '
        Me.Label312.AutoSize = True
        Me.Label312.Location = New System.Drawing.Point(343, 192)
        Me.Label312.Name = "Label312"
        Me.Label312.Size = New System.Drawing.Size(26, 13)
        Me.Label312.TabIndex = 213
        Me.Label312.Text = "Vdc"
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(205, 192)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(59, 13)
        Me.Label313.TabIndex = 212
        Me.Label313.Text = "New Value"
        '
        'NewBatteryMissingvdc
        '
        Me.NewBatteryMissingvdc.BackColor = System.Drawing.Color.Black
        Me.NewBatteryMissingvdc.DecimalPlaces = 1
        Me.NewBatteryMissingvdc.ForeColor = System.Drawing.Color.Lime
        Me.NewBatteryMissingvdc.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NewBatteryMissingvdc.Location = New System.Drawing.Point(282, 187)
        Me.NewBatteryMissingvdc.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NewBatteryMissingvdc.Minimum = New Decimal(New Integer() {8, 0, 0, 0})
        Me.NewBatteryMissingvdc.Name = "NewBatteryMissingvdc"
        Me.NewBatteryMissingvdc.Size = New System.Drawing.Size(56, 20)
        Me.NewBatteryMissingvdc.TabIndex = 211
        Me.NewBatteryMissingvdc.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(7, 192)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(111, 13)
        Me.Label315.TabIndex = 209
        Me.Label315.Text = "Battery Missing Action"
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.White
        Me.Label295.Location = New System.Drawing.Point(6, 96)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(197, 18)
        Me.Label295.TabIndex = 208
        Me.Label295.Text = "Battery Check Settings"
        '
        'Profile_BoostDropOutDisabled
        '
        Me.Profile_BoostDropOutDisabled.AutoSize = True
        Me.Profile_BoostDropOutDisabled.Checked = True
        Me.Profile_BoostDropOutDisabled.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Profile_BoostDropOutDisabled.Location = New System.Drawing.Point(147, 260)
        Me.Profile_BoostDropOutDisabled.Name = "Profile_BoostDropOutDisabled"
        Me.Profile_BoostDropOutDisabled.Size = New System.Drawing.Size(191, 17)
        Me.Profile_BoostDropOutDisabled.TabIndex = 175
        Me.Profile_BoostDropOutDisabled.Text = "Disable Boost Drop-Out On Current"
        Me.Profile_BoostDropOutDisabled.UseVisualStyleBackColor = True
        '
        'NewSlaveAddress
        '
        Me.NewSlaveAddress.BackColor = System.Drawing.Color.Black
        Me.NewSlaveAddress.Enabled = False
        Me.NewSlaveAddress.ForeColor = System.Drawing.Color.Lime
        Me.NewSlaveAddress.Location = New System.Drawing.Point(282, 27)
        Me.NewSlaveAddress.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.NewSlaveAddress.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.NewSlaveAddress.Name = "NewSlaveAddress"
        Me.NewSlaveAddress.Size = New System.Drawing.Size(56, 20)
        Me.NewSlaveAddress.TabIndex = 92
        Me.NewSlaveAddress.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(6, 32)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(78, 13)
        Me.Label154.TabIndex = 90
        Me.Label154.Text = "Slave Address:"
        '
        'Label173
        '
        Me.Label173.AutoSize = True
        Me.Label173.Location = New System.Drawing.Point(343, 56)
        Me.Label173.Name = "Label173"
        Me.Label173.Size = New System.Drawing.Size(33, 13)
        Me.Label173.TabIndex = 163
        Me.Label173.Text = "Amps"
        '
        'NewILimit
        '
        Me.NewILimit.BackColor = System.Drawing.Color.Black
        Me.NewILimit.DecimalPlaces = 1
        Me.NewILimit.ForeColor = System.Drawing.Color.Lime
        Me.NewILimit.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NewILimit.Location = New System.Drawing.Point(282, 51)
        Me.NewILimit.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NewILimit.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NewILimit.Name = "NewILimit"
        Me.NewILimit.Size = New System.Drawing.Size(56, 20)
        Me.NewILimit.TabIndex = 161
        Me.NewILimit.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(7, 56)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(109, 13)
        Me.Label260.TabIndex = 159
        Me.Label260.Text = "Power / Current Limit:"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(343, 243)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(33, 13)
        Me.Label20.TabIndex = 158
        Me.Label20.Text = "Amps"
        '
        'BoostDropOut
        '
        Me.BoostDropOut.BackColor = System.Drawing.Color.Black
        Me.BoostDropOut.DecimalPlaces = 1
        Me.BoostDropOut.Enabled = False
        Me.BoostDropOut.ForeColor = System.Drawing.Color.Lime
        Me.BoostDropOut.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.BoostDropOut.Location = New System.Drawing.Point(280, 238)
        Me.BoostDropOut.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.BoostDropOut.Name = "BoostDropOut"
        Me.BoostDropOut.Size = New System.Drawing.Size(58, 20)
        Me.BoostDropOut.TabIndex = 157
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(7, 243)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(120, 13)
        Me.Label179.TabIndex = 156
        Me.Label179.Text = "Boost Drop-Out Current:"
        '
        'Label172
        '
        Me.Label172.AutoSize = True
        Me.Label172.Location = New System.Drawing.Point(343, 119)
        Me.Label172.Name = "Label172"
        Me.Label172.Size = New System.Drawing.Size(29, 13)
        Me.Label172.TabIndex = 151
        Me.Label172.Text = "Mins"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(7, 283)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(92, 13)
        Me.Label168.TabIndex = 97
        Me.Label168.Text = "Auto-Boost Every:"
        '
        'AutoBoostPeriod
        '
        Me.AutoBoostPeriod.BackColor = System.Drawing.Color.Black
        Me.AutoBoostPeriod.ForeColor = System.Drawing.Color.Lime
        Me.AutoBoostPeriod.Location = New System.Drawing.Point(280, 278)
        Me.AutoBoostPeriod.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.AutoBoostPeriod.Name = "AutoBoostPeriod"
        Me.AutoBoostPeriod.Size = New System.Drawing.Size(58, 20)
        Me.AutoBoostPeriod.TabIndex = 99
        Me.AutoBoostPeriod.Value = New Decimal(New Integer() {28, 0, 0, 0})
        '
        'Label167
        '
        Me.Label167.AutoSize = True
        Me.Label167.Location = New System.Drawing.Point(344, 283)
        Me.Label167.Name = "Label167"
        Me.Label167.Size = New System.Drawing.Size(31, 13)
        Me.Label167.TabIndex = 100
        Me.Label167.Text = "Days"
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(6, 221)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(128, 18)
        Me.Label153.TabIndex = 91
        Me.Label153.Text = "Boost Settings"
        '
        'NewBatteryCheck
        '
        Me.NewBatteryCheck.BackColor = System.Drawing.Color.Black
        Me.NewBatteryCheck.ForeColor = System.Drawing.Color.Lime
        Me.NewBatteryCheck.Location = New System.Drawing.Point(282, 114)
        Me.NewBatteryCheck.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NewBatteryCheck.Name = "NewBatteryCheck"
        Me.NewBatteryCheck.Size = New System.Drawing.Size(56, 20)
        Me.NewBatteryCheck.TabIndex = 95
        Me.NewBatteryCheck.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label80.ForeColor = System.Drawing.Color.White
        Me.Label80.Location = New System.Drawing.Point(6, 10)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(201, 18)
        Me.Label80.TabIndex = 88
        Me.Label80.Text = "Global Charger Settings"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(7, 119)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(140, 13)
        Me.Label19.TabIndex = 73
        Me.Label19.Text = "Battery Check Period (mins):"
        '
        'ShapeContainer3
        '
        Me.ShapeContainer3.Location = New System.Drawing.Point(3, 16)
        Me.ShapeContainer3.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer3.Name = "ShapeContainer3"
        Me.ShapeContainer3.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.modbusledread})
        Me.ShapeContainer3.Size = New System.Drawing.Size(377, 309)
        Me.ShapeContainer3.TabIndex = 82
        Me.ShapeContainer3.TabStop = False
        '
        'modbusledread
        '
        Me.modbusledread.FillColor = System.Drawing.Color.Yellow
        Me.modbusledread.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.modbusledread.Location = New System.Drawing.Point(92, -19)
        Me.modbusledread.Name = "modbusledread"
        Me.modbusledread.Size = New System.Drawing.Size(15, 15)
        '
        'Label136
        '
        Me.Label136.AutoSize = True
        Me.Label136.Location = New System.Drawing.Point(5, 34)
        Me.Label136.Name = "Label136"
        Me.Label136.Size = New System.Drawing.Size(64, 13)
        Me.Label136.TabIndex = 166
        Me.Label136.Text = "Input Action"
        '
        'NewInput1Action
        '
        Me.NewInput1Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewInput1Action.FormattingEnabled = True
        Me.NewInput1Action.Items.AddRange(New Object() {"Float Mode", "Ramp To Boost", "Boost Extension", "Battery Check", "Reduce To Nominal", "Output Off", "Enable Test Mode", "Input Disabled"})
        Me.NewInput1Action.Location = New System.Drawing.Point(170, 27)
        Me.NewInput1Action.Name = "NewInput1Action"
        Me.NewInput1Action.Size = New System.Drawing.Size(201, 21)
        Me.NewInput1Action.TabIndex = 164
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label134.ForeColor = System.Drawing.Color.White
        Me.Label134.Location = New System.Drawing.Point(6, 10)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(126, 18)
        Me.Label134.TabIndex = 164
        Me.Label134.Text = "Input Settings"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label58)
        Me.GroupBox2.Controls.Add(Me.Label45)
        Me.GroupBox2.Controls.Add(Me.Alarms_incorrect)
        Me.GroupBox2.Controls.Add(Me.Alarms_low)
        Me.GroupBox2.Controls.Add(Me.Alarms_ChargeFail)
        Me.GroupBox2.Controls.Add(Me.Alarms_High)
        Me.GroupBox2.Controls.Add(Me.Alarm_NTCShort)
        Me.GroupBox2.Controls.Add(Me.Alarms_BattMissing)
        Me.GroupBox2.Controls.Add(Me.Alarms_Short)
        Me.GroupBox2.Controls.Add(Me.Alarm_Mainsfail)
        Me.GroupBox2.Controls.Add(Me.Label33)
        Me.GroupBox2.Location = New System.Drawing.Point(401, 363)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(383, 133)
        Me.GroupBox2.TabIndex = 285
        Me.GroupBox2.TabStop = False
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(7, 53)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(0, 13)
        Me.Label58.TabIndex = 173
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(6, 33)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(362, 13)
        Me.Label45.TabIndex = 164
        Me.Label45.Text = "Enable Alarms that De-energise Relay On Fault (**See notes on High Alarm)"
        '
        'Alarms_incorrect
        '
        Me.Alarms_incorrect.AutoSize = True
        Me.Alarms_incorrect.Location = New System.Drawing.Point(243, 111)
        Me.Alarms_incorrect.Name = "Alarms_incorrect"
        Me.Alarms_incorrect.Size = New System.Drawing.Size(110, 17)
        Me.Alarms_incorrect.TabIndex = 172
        Me.Alarms_incorrect.Text = "DC Out Of Range"
        Me.Alarms_incorrect.UseVisualStyleBackColor = True
        '
        'Alarms_low
        '
        Me.Alarms_low.AutoSize = True
        Me.Alarms_low.Location = New System.Drawing.Point(243, 92)
        Me.Alarms_low.Name = "Alarms_low"
        Me.Alarms_low.Size = New System.Drawing.Size(114, 17)
        Me.Alarms_low.TabIndex = 171
        Me.Alarms_low.Text = "Low Voltage Alarm"
        Me.Alarms_low.UseVisualStyleBackColor = True
        '
        'Alarms_ChargeFail
        '
        Me.Alarms_ChargeFail.AutoSize = True
        Me.Alarms_ChargeFail.Location = New System.Drawing.Point(243, 73)
        Me.Alarms_ChargeFail.Name = "Alarms_ChargeFail"
        Me.Alarms_ChargeFail.Size = New System.Drawing.Size(108, 17)
        Me.Alarms_ChargeFail.TabIndex = 170
        Me.Alarms_ChargeFail.Text = "Charge Fail Alarm"
        Me.Alarms_ChargeFail.UseVisualStyleBackColor = True
        '
        'Alarms_High
        '
        Me.Alarms_High.AutoSize = True
        Me.Alarms_High.Location = New System.Drawing.Point(243, 53)
        Me.Alarms_High.Name = "Alarms_High"
        Me.Alarms_High.Size = New System.Drawing.Size(124, 17)
        Me.Alarms_High.TabIndex = 169
        Me.Alarms_High.Text = "High Voltage Alarm**"
        Me.Alarms_High.UseVisualStyleBackColor = True
        '
        'Alarm_NTCShort
        '
        Me.Alarm_NTCShort.AutoSize = True
        Me.Alarm_NTCShort.Location = New System.Drawing.Point(10, 111)
        Me.Alarm_NTCShort.Name = "Alarm_NTCShort"
        Me.Alarm_NTCShort.Size = New System.Drawing.Size(157, 17)
        Me.Alarm_NTCShort.TabIndex = 168
        Me.Alarm_NTCShort.Text = "Remote Temp Sensor Short"
        Me.Alarm_NTCShort.UseVisualStyleBackColor = True
        '
        'Alarms_BattMissing
        '
        Me.Alarms_BattMissing.AutoSize = True
        Me.Alarms_BattMissing.Location = New System.Drawing.Point(10, 92)
        Me.Alarms_BattMissing.Name = "Alarms_BattMissing"
        Me.Alarms_BattMissing.Size = New System.Drawing.Size(97, 17)
        Me.Alarms_BattMissing.TabIndex = 167
        Me.Alarms_BattMissing.Text = "Battery Missing"
        Me.Alarms_BattMissing.UseVisualStyleBackColor = True
        '
        'Alarms_Short
        '
        Me.Alarms_Short.AutoSize = True
        Me.Alarms_Short.Location = New System.Drawing.Point(10, 73)
        Me.Alarms_Short.Name = "Alarms_Short"
        Me.Alarms_Short.Size = New System.Drawing.Size(123, 17)
        Me.Alarms_Short.TabIndex = 166
        Me.Alarms_Short.Text = "DC Connection Error"
        Me.Alarms_Short.UseVisualStyleBackColor = True
        '
        'Alarm_Mainsfail
        '
        Me.Alarm_Mainsfail.AutoSize = True
        Me.Alarm_Mainsfail.Checked = True
        Me.Alarm_Mainsfail.CheckState = System.Windows.Forms.CheckState.Checked
        Me.Alarm_Mainsfail.Location = New System.Drawing.Point(10, 53)
        Me.Alarm_Mainsfail.Name = "Alarm_Mainsfail"
        Me.Alarm_Mainsfail.Size = New System.Drawing.Size(73, 17)
        Me.Alarm_Mainsfail.TabIndex = 165
        Me.Alarm_Mainsfail.Text = "Mains Fail"
        Me.Alarm_Mainsfail.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label33.ForeColor = System.Drawing.Color.White
        Me.Label33.Location = New System.Drawing.Point(6, 10)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(181, 18)
        Me.Label33.TabIndex = 164
        Me.Label33.Text = "Alarm Relay Settings"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label310)
        Me.GroupBox23.Controls.Add(Me.newsplashscreen)
        Me.GroupBox23.Controls.Add(Me.Label309)
        Me.GroupBox23.Location = New System.Drawing.Point(401, 44)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(383, 58)
        Me.GroupBox23.TabIndex = 286
        Me.GroupBox23.TabStop = False
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(9, 36)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(157, 13)
        Me.Label310.TabIndex = 208
        Me.Label310.Text = "New Name (Max 20 characters)"
        '
        'newsplashscreen
        '
        Me.newsplashscreen.BackColor = System.Drawing.Color.Black
        Me.newsplashscreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.newsplashscreen.ForeColor = System.Drawing.Color.Lime
        Me.newsplashscreen.Location = New System.Drawing.Point(174, 34)
        Me.newsplashscreen.MaxLength = 20
        Me.newsplashscreen.Multiline = False
        Me.newsplashscreen.Name = "newsplashscreen"
        Me.newsplashscreen.Size = New System.Drawing.Size(199, 19)
        Me.newsplashscreen.TabIndex = 209
        Me.newsplashscreen.Text = ""
        '
        'Label309
        '
        Me.Label309.AutoSize = True
        Me.Label309.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label309.ForeColor = System.Drawing.Color.White
        Me.Label309.Location = New System.Drawing.Point(6, 10)
        Me.Label309.Name = "Label309"
        Me.Label309.Size = New System.Drawing.Size(186, 18)
        Me.Label309.TabIndex = 208
        Me.Label309.Text = "Charger Identification"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.setuplist_refresh)
        Me.GroupBox1.Controls.Add(Me.setuplist)
        Me.GroupBox1.Controls.Add(Me.Label1)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Location = New System.Drawing.Point(12, 44)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(383, 58)
        Me.GroupBox1.TabIndex = 287
        Me.GroupBox1.TabStop = False
        '
        'setuplist_refresh
        '
        Me.setuplist_refresh.CentreAlignment = True
        Me.setuplist_refresh.FillColor = System.Drawing.Color.LightSlateGray
        Me.setuplist_refresh.FillColor_Gradiant = System.Drawing.Color.Black
        Me.setuplist_refresh.FillColorDisabled = System.Drawing.Color.Black
        Me.setuplist_refresh.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.setuplist_refresh.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.setuplist_refresh.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.setuplist_refresh.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.setuplist_refresh.HasBorder = False
        Me.setuplist_refresh.Location = New System.Drawing.Point(286, 10)
        Me.setuplist_refresh.Name = "setuplist_refresh"
        Me.setuplist_refresh.Size = New System.Drawing.Size(90, 20)
        Me.setuplist_refresh.TabIndex = 290
        Me.setuplist_refresh.Text = "Refresh"
        Me.setuplist_refresh.TextColor = System.Drawing.Color.White
        Me.setuplist_refresh.TextColor_Gradiant = System.Drawing.Color.White
        Me.setuplist_refresh.UseVisualStyleBackColor = True
        '
        'setuplist
        '
        Me.setuplist.BackColor = System.Drawing.Color.White
        Me.setuplist.ForeColor = System.Drawing.Color.Black
        Me.setuplist.FormattingEnabled = True
        Me.setuplist.Location = New System.Drawing.Point(172, 31)
        Me.setuplist.Name = "setuplist"
        Me.setuplist.Size = New System.Drawing.Size(203, 21)
        Me.setuplist.TabIndex = 159
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(9, 36)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 13)
        Me.Label1.TabIndex = 208
        Me.Label1.Text = "Setup Name"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(6, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(201, 18)
        Me.Label2.TabIndex = 208
        Me.Label2.Text = "Part Number Reference"
        '
        'Panel_CustomProfile
        '
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileCellCount)
        Me.Panel_CustomProfile.Controls.Add(Me.Label100)
        Me.Panel_CustomProfile.Controls.Add(Me.Label99)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileBoostTimer)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileHigh)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileLow)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileBoostInitiate)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileBoost)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileFloat)
        Me.Panel_CustomProfile.Controls.Add(Me.Label98)
        Me.Panel_CustomProfile.Controls.Add(Me.Label125)
        Me.Panel_CustomProfile.Controls.Add(Me.Label126)
        Me.Panel_CustomProfile.Controls.Add(Me.Label127)
        Me.Panel_CustomProfile.Controls.Add(Me.ProfileList)
        Me.Panel_CustomProfile.Controls.Add(Me.Label97)
        Me.Panel_CustomProfile.Controls.Add(Me.Label119)
        Me.Panel_CustomProfile.Controls.Add(Me.Label121)
        Me.Panel_CustomProfile.Controls.Add(Me.Label122)
        Me.Panel_CustomProfile.Controls.Add(Me.Label123)
        Me.Panel_CustomProfile.Controls.Add(Me.Label120)
        Me.Panel_CustomProfile.Controls.Add(Me.Label128)
        Me.Panel_CustomProfile.ForeColor = System.Drawing.Color.White
        Me.Panel_CustomProfile.Location = New System.Drawing.Point(12, 104)
        Me.Panel_CustomProfile.Name = "Panel_CustomProfile"
        Me.Panel_CustomProfile.Size = New System.Drawing.Size(383, 192)
        Me.Panel_CustomProfile.TabIndex = 288
        Me.Panel_CustomProfile.TabStop = False
        '
        'CustomProfileCellCount
        '
        Me.CustomProfileCellCount.BackColor = System.Drawing.Color.Black
        Me.CustomProfileCellCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomProfileCellCount.ForeColor = System.Drawing.Color.Lime
        Me.CustomProfileCellCount.Location = New System.Drawing.Point(320, 165)
        Me.CustomProfileCellCount.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.CustomProfileCellCount.Name = "CustomProfileCellCount"
        Me.CustomProfileCellCount.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileCellCount.TabIndex = 158
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(202, 142)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(121, 14)
        Me.Label100.TabIndex = 157
        Me.Label100.Text = "Battery Construction"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(8, 165)
        Me.Label99.Name = "Label99"
        Me.Label99.Size = New System.Drawing.Size(66, 13)
        Me.Label99.TabIndex = 156
        Me.Label99.Text = "Boost Timer:"
        '
        'CustomProfileBoostTimer
        '
        Me.CustomProfileBoostTimer.BackColor = System.Drawing.Color.Black
        Me.CustomProfileBoostTimer.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomProfileBoostTimer.ForeColor = System.Drawing.Color.Lime
        Me.CustomProfileBoostTimer.Location = New System.Drawing.Point(125, 163)
        Me.CustomProfileBoostTimer.Maximum = New Decimal(New Integer() {1440, 0, 0, 0})
        Me.CustomProfileBoostTimer.Name = "CustomProfileBoostTimer"
        Me.CustomProfileBoostTimer.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileBoostTimer.TabIndex = 155
        '
        'CustomProfileHigh
        '
        Me.CustomProfileHigh.BackColor = System.Drawing.Color.Black
        Me.CustomProfileHigh.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomProfileHigh.DecimalPlaces = 1
        Me.CustomProfileHigh.ForeColor = System.Drawing.Color.Lime
        Me.CustomProfileHigh.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CustomProfileHigh.Location = New System.Drawing.Point(320, 119)
        Me.CustomProfileHigh.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.CustomProfileHigh.Name = "CustomProfileHigh"
        Me.CustomProfileHigh.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileHigh.TabIndex = 154
        '
        'CustomProfileLow
        '
        Me.CustomProfileLow.BackColor = System.Drawing.Color.Black
        Me.CustomProfileLow.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomProfileLow.DecimalPlaces = 1
        Me.CustomProfileLow.ForeColor = System.Drawing.Color.Lime
        Me.CustomProfileLow.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CustomProfileLow.Location = New System.Drawing.Point(320, 97)
        Me.CustomProfileLow.Maximum = New Decimal(New Integer() {40, 0, 0, 0})
        Me.CustomProfileLow.Name = "CustomProfileLow"
        Me.CustomProfileLow.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileLow.TabIndex = 153
        '
        'CustomProfileBoostInitiate
        '
        Me.CustomProfileBoostInitiate.BackColor = System.Drawing.Color.Black
        Me.CustomProfileBoostInitiate.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomProfileBoostInitiate.DecimalPlaces = 1
        Me.CustomProfileBoostInitiate.ForeColor = System.Drawing.Color.Lime
        Me.CustomProfileBoostInitiate.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CustomProfileBoostInitiate.Location = New System.Drawing.Point(125, 141)
        Me.CustomProfileBoostInitiate.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.CustomProfileBoostInitiate.Name = "CustomProfileBoostInitiate"
        Me.CustomProfileBoostInitiate.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileBoostInitiate.TabIndex = 152
        '
        'CustomProfileBoost
        '
        Me.CustomProfileBoost.BackColor = System.Drawing.Color.Black
        Me.CustomProfileBoost.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomProfileBoost.DecimalPlaces = 1
        Me.CustomProfileBoost.ForeColor = System.Drawing.Color.Lime
        Me.CustomProfileBoost.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CustomProfileBoost.Location = New System.Drawing.Point(125, 119)
        Me.CustomProfileBoost.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.CustomProfileBoost.Name = "CustomProfileBoost"
        Me.CustomProfileBoost.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileBoost.TabIndex = 151
        '
        'CustomProfileFloat
        '
        Me.CustomProfileFloat.BackColor = System.Drawing.Color.Black
        Me.CustomProfileFloat.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomProfileFloat.DecimalPlaces = 1
        Me.CustomProfileFloat.ForeColor = System.Drawing.Color.Lime
        Me.CustomProfileFloat.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.CustomProfileFloat.Location = New System.Drawing.Point(125, 97)
        Me.CustomProfileFloat.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.CustomProfileFloat.Name = "CustomProfileFloat"
        Me.CustomProfileFloat.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileFloat.TabIndex = 150
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(6, 79)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(145, 14)
        Me.Label98.TabIndex = 135
        Me.Label98.Text = "Profile Charge Set Points" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(202, 79)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(99, 14)
        Me.Label125.TabIndex = 137
        Me.Label125.Text = "Alarm Set Points"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(205, 121)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(32, 13)
        Me.Label126.TabIndex = 136
        Me.Label126.Text = "High:"
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(205, 99)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(30, 13)
        Me.Label127.TabIndex = 135
        Me.Label127.Text = "Low:"
        '
        'ProfileList
        '
        Me.ProfileList.FormattingEnabled = True
        Me.ProfileList.Location = New System.Drawing.Point(172, 33)
        Me.ProfileList.Name = "ProfileList"
        Me.ProfileList.Size = New System.Drawing.Size(201, 21)
        Me.ProfileList.TabIndex = 130
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 40)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(69, 13)
        Me.Label97.TabIndex = 129
        Me.Label97.Text = "Select Profile"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(205, 167)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(60, 13)
        Me.Label119.TabIndex = 138
        Me.Label119.Text = "No Of Cells"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(8, 142)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(71, 13)
        Me.Label121.TabIndex = 137
        Me.Label121.Text = "Boost Initiate:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(8, 120)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(37, 13)
        Me.Label122.TabIndex = 136
        Me.Label122.Text = "Boost:"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(8, 98)
        Me.Label123.Name = "Label123"
        Me.Label123.Size = New System.Drawing.Size(33, 13)
        Me.Label123.TabIndex = 135
        Me.Label123.Text = "Float:"
        '
        'Label120
        '
        Me.Label120.AutoSize = True
        Me.Label120.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label120.ForeColor = System.Drawing.Color.White
        Me.Label120.Location = New System.Drawing.Point(6, 10)
        Me.Label120.Name = "Label120"
        Me.Label120.Size = New System.Drawing.Size(123, 18)
        Me.Label120.TabIndex = 124
        Me.Label120.Text = "Charge Profile"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 59)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(297, 13)
        Me.Label128.TabIndex = 46
        Me.Label128.Text = "Select Profile from above list or create new parameters below."
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Label18)
        Me.GroupBox3.Controls.Add(Me.Label10)
        Me.GroupBox3.Controls.Add(Me.Label9)
        Me.GroupBox3.Controls.Add(Me.label_warning_nominal_band)
        Me.GroupBox3.Controls.Add(Me.Label6)
        Me.GroupBox3.Controls.Add(Me.Label5)
        Me.GroupBox3.Controls.Add(Me.Label7)
        Me.GroupBox3.Controls.Add(Me.Label_warning_Float_lower_Boost)
        Me.GroupBox3.Controls.Add(Me.Label_warning_Float_higher_boost_initiate)
        Me.GroupBox3.Controls.Add(Me.Label14)
        Me.GroupBox3.Controls.Add(Me.Label15)
        Me.GroupBox3.ForeColor = System.Drawing.Color.White
        Me.GroupBox3.Location = New System.Drawing.Point(401, 104)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(383, 192)
        Me.GroupBox3.TabIndex = 289
        Me.GroupBox3.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(272, 49)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(105, 13)
        Me.Label18.TabIndex = 165
        Me.Label18.Text = "PSU Mode overrides"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(10, 158)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(97, 13)
        Me.Label10.TabIndex = 164
        Me.Label10.Text = "For 24V Profiles"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(10, 125)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(97, 13)
        Me.Label9.TabIndex = 163
        Me.Label9.Text = "For 12V Profiles"
        '
        'label_warning_nominal_band
        '
        Me.label_warning_nominal_band.AutoSize = True
        Me.label_warning_nominal_band.Location = New System.Drawing.Point(9, 106)
        Me.label_warning_nominal_band.Name = "label_warning_nominal_band"
        Me.label_warning_nominal_band.Size = New System.Drawing.Size(312, 13)
        Me.label_warning_nominal_band.TabIndex = 162
        Me.label_warning_nominal_band.Text = "Float, Boost and Boost Initiate must be within same nominal band"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(10, 173)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(281, 13)
        Me.Label6.TabIndex = 161
        Me.Label6.Text = "Float, Boost and Boost Initiate Must be >18V and <32VDC"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 140)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(275, 13)
        Me.Label5.TabIndex = 160
        Me.Label5.Text = "Float, Boost and Boost Initiate Must be >9V and <17VDC"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(7, 49)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(145, 14)
        Me.Label7.TabIndex = 136
        Me.Label7.Text = "Profile Charge Set Points" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label_warning_Float_lower_Boost
        '
        Me.Label_warning_Float_lower_Boost.AutoSize = True
        Me.Label_warning_Float_lower_Boost.Location = New System.Drawing.Point(10, 68)
        Me.Label_warning_Float_lower_Boost.Name = "Label_warning_Float_lower_Boost"
        Me.Label_warning_Float_lower_Boost.Size = New System.Drawing.Size(157, 13)
        Me.Label_warning_Float_lower_Boost.TabIndex = 126
        Me.Label_warning_Float_lower_Boost.Text = "Float Must be Lower than Boost"
        '
        'Label_warning_Float_higher_boost_initiate
        '
        Me.Label_warning_Float_higher_boost_initiate.AutoSize = True
        Me.Label_warning_Float_higher_boost_initiate.Location = New System.Drawing.Point(9, 87)
        Me.Label_warning_Float_higher_boost_initiate.Name = "Label_warning_Float_higher_boost_initiate"
        Me.Label_warning_Float_higher_boost_initiate.Size = New System.Drawing.Size(193, 13)
        Me.Label_warning_Float_higher_boost_initiate.TabIndex = 125
        Me.Label_warning_Float_higher_boost_initiate.Text = "Float Must be Higher than Boost Initiate"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.Color.White
        Me.Label14.Location = New System.Drawing.Point(6, 10)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(218, 18)
        Me.Label14.TabIndex = 124
        Me.Label14.Text = "Charge Profile Rule Check"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 32)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(225, 13)
        Me.Label15.TabIndex = 46
        Me.Label15.Text = "The following rules must be met to save setup."
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Gradiant_button22)
        Me.GroupBox5.Controls.Add(Me.Core_12V)
        Me.GroupBox5.Controls.Add(Me.Core_24V)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Location = New System.Drawing.Point(401, 498)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(383, 128)
        Me.GroupBox5.TabIndex = 286
        Me.GroupBox5.TabStop = False
        '
        'Gradiant_button22
        '
        Me.Gradiant_button22.CentreAlignment = False
        Me.Gradiant_button22.Enabled = False
        Me.Gradiant_button22.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button22.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button22.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button22.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button22.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button22.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button22.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold)
        Me.Gradiant_button22.HasBorder = False
        Me.Gradiant_button22.Location = New System.Drawing.Point(6, 50)
        Me.Gradiant_button22.Name = "Gradiant_button22"
        Me.Gradiant_button22.Size = New System.Drawing.Size(221, 20)
        Me.Gradiant_button22.TabIndex = 225
        Me.Gradiant_button22.Text = "Nominal Charger Voltage"
        Me.Gradiant_button22.TextColor = System.Drawing.Color.White
        Me.Gradiant_button22.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button22.UseVisualStyleBackColor = True
        '
        'Core_12V
        '
        Me.Core_12V.CentreAlignment = True
        Me.Core_12V.FillColor = System.Drawing.Color.LightSlateGray
        Me.Core_12V.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Core_12V.FillColorDisabled = System.Drawing.Color.Black
        Me.Core_12V.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Core_12V.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Core_12V.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Core_12V.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Core_12V.HasBorder = False
        Me.Core_12V.Location = New System.Drawing.Point(228, 50)
        Me.Core_12V.Name = "Core_12V"
        Me.Core_12V.Size = New System.Drawing.Size(74, 20)
        Me.Core_12V.TabIndex = 227
        Me.Core_12V.Text = "12V"
        Me.Core_12V.TextColor = System.Drawing.Color.White
        Me.Core_12V.TextColor_Gradiant = System.Drawing.Color.White
        Me.Core_12V.UseVisualStyleBackColor = True
        '
        'Core_24V
        '
        Me.Core_24V.CentreAlignment = True
        Me.Core_24V.FillColor = System.Drawing.Color.LightSlateGray
        Me.Core_24V.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Core_24V.FillColorDisabled = System.Drawing.Color.Black
        Me.Core_24V.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Core_24V.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Core_24V.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Core_24V.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Core_24V.HasBorder = False
        Me.Core_24V.Location = New System.Drawing.Point(303, 50)
        Me.Core_24V.Name = "Core_24V"
        Me.Core_24V.Size = New System.Drawing.Size(74, 20)
        Me.Core_24V.TabIndex = 226
        Me.Core_24V.Text = "24V"
        Me.Core_24V.TextColor = System.Drawing.Color.White
        Me.Core_24V.TextColor_Gradiant = System.Drawing.Color.White
        Me.Core_24V.UseVisualStyleBackColor = True
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(7, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(0, 13)
        Me.Label11.TabIndex = 173
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(6, 32)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(328, 13)
        Me.Label12.TabIndex = 164
        Me.Label12.Text = "These details are automatically created based on information above."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.White
        Me.Label13.Location = New System.Drawing.Point(6, 10)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(174, 18)
        Me.Label13.TabIndex = 164
        Me.Label13.Text = "Factory Core Details"
        '
        'SaveFileDialog1
        '
        Me.SaveFileDialog1.DefaultExt = "pro"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        Me.OpenFileDialog1.Filter = "(*.pro)|*.pro|All files (*.*)|*.*"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label3)
        Me.GroupBox6.Controls.Add(Me.Label134)
        Me.GroupBox6.Controls.Add(Me.NewInput1Action)
        Me.GroupBox6.Controls.Add(Me.Label136)
        Me.GroupBox6.Location = New System.Drawing.Point(401, 298)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(383, 63)
        Me.GroupBox6.TabIndex = 286
        Me.GroupBox6.TabStop = False
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(7, 53)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(0, 13)
        Me.Label3.TabIndex = 173
        '
        'Gradiant_button1
        '
        Me.Gradiant_button1.CentreAlignment = True
        Me.Gradiant_button1.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button1.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button1.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button1.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button1.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button1.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button1.HasBorder = False
        Me.Gradiant_button1.Location = New System.Drawing.Point(283, 2)
        Me.Gradiant_button1.Name = "Gradiant_button1"
        Me.Gradiant_button1.Size = New System.Drawing.Size(100, 20)
        Me.Gradiant_button1.TabIndex = 291
        Me.Gradiant_button1.Text = "Import"
        Me.Gradiant_button1.TextColor = System.Drawing.Color.White
        Me.Gradiant_button1.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button1.UseVisualStyleBackColor = True
        '
        'export_setup
        '
        Me.export_setup.CentreAlignment = True
        Me.export_setup.FillColor = System.Drawing.Color.LightSlateGray
        Me.export_setup.FillColor_Gradiant = System.Drawing.Color.Black
        Me.export_setup.FillColorDisabled = System.Drawing.Color.Black
        Me.export_setup.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.export_setup.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.export_setup.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.export_setup.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.export_setup.HasBorder = False
        Me.export_setup.Location = New System.Drawing.Point(384, 2)
        Me.export_setup.Name = "export_setup"
        Me.export_setup.Size = New System.Drawing.Size(100, 20)
        Me.export_setup.TabIndex = 290
        Me.export_setup.Text = "Export"
        Me.export_setup.TextColor = System.Drawing.Color.White
        Me.export_setup.TextColor_Gradiant = System.Drawing.Color.White
        Me.export_setup.UseVisualStyleBackColor = True
        '
        'exit_editor
        '
        Me.exit_editor.CentreAlignment = True
        Me.exit_editor.FillColor = System.Drawing.Color.LightSlateGray
        Me.exit_editor.FillColor_Gradiant = System.Drawing.Color.Black
        Me.exit_editor.FillColorDisabled = System.Drawing.Color.Black
        Me.exit_editor.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.exit_editor.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.exit_editor.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.exit_editor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.exit_editor.HasBorder = False
        Me.exit_editor.Location = New System.Drawing.Point(687, 2)
        Me.exit_editor.Name = "exit_editor"
        Me.exit_editor.Size = New System.Drawing.Size(111, 20)
        Me.exit_editor.TabIndex = 289
        Me.exit_editor.Text = "Exit Editor"
        Me.exit_editor.TextColor = System.Drawing.Color.White
        Me.exit_editor.TextColor_Gradiant = System.Drawing.Color.White
        Me.exit_editor.UseVisualStyleBackColor = True
        '
        'delete_Setup
        '
        Me.delete_Setup.CentreAlignment = True
        Me.delete_Setup.FillColor = System.Drawing.Color.LightSlateGray
        Me.delete_Setup.FillColor_Gradiant = System.Drawing.Color.Black
        Me.delete_Setup.FillColorDisabled = System.Drawing.Color.Black
        Me.delete_Setup.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.delete_Setup.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.delete_Setup.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.delete_Setup.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.delete_Setup.HasBorder = False
        Me.delete_Setup.Location = New System.Drawing.Point(586, 2)
        Me.delete_Setup.Name = "delete_Setup"
        Me.delete_Setup.Size = New System.Drawing.Size(100, 20)
        Me.delete_Setup.TabIndex = 283
        Me.delete_Setup.Text = "Delete Setup"
        Me.delete_Setup.TextColor = System.Drawing.Color.White
        Me.delete_Setup.TextColor_Gradiant = System.Drawing.Color.White
        Me.delete_Setup.UseVisualStyleBackColor = True
        '
        'Save_setup
        '
        Me.Save_setup.CentreAlignment = True
        Me.Save_setup.FillColor = System.Drawing.Color.LightSlateGray
        Me.Save_setup.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Save_setup.FillColorDisabled = System.Drawing.Color.Black
        Me.Save_setup.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Save_setup.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Save_setup.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Save_setup.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Save_setup.HasBorder = False
        Me.Save_setup.Location = New System.Drawing.Point(485, 2)
        Me.Save_setup.Name = "Save_setup"
        Me.Save_setup.Size = New System.Drawing.Size(100, 20)
        Me.Save_setup.TabIndex = 282
        Me.Save_setup.Text = "Save Setup"
        Me.Save_setup.TextColor = System.Drawing.Color.White
        Me.Save_setup.TextColor_Gradiant = System.Drawing.Color.White
        Me.Save_setup.UseVisualStyleBackColor = True
        '
        'Gradiant_button3
        '
        Me.Gradiant_button3.CentreAlignment = False
        Me.Gradiant_button3.Enabled = False
        Me.Gradiant_button3.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button3.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button3.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button3.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button3.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button3.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button3.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button3.HasBorder = False
        Me.Gradiant_button3.Location = New System.Drawing.Point(-1, 2)
        Me.Gradiant_button3.Name = "Gradiant_button3"
        Me.Gradiant_button3.Size = New System.Drawing.Size(283, 20)
        Me.Gradiant_button3.TabIndex = 259
        Me.Gradiant_button3.Text = "1-Click Set Up Editor"
        Me.Gradiant_button3.TextColor = System.Drawing.Color.White
        Me.Gradiant_button3.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button3.UseVisualStyleBackColor = True
        '
        'Form4
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(792, 632)
        Me.Controls.Add(Me.Gradiant_button1)
        Me.Controls.Add(Me.export_setup)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.exit_editor)
        Me.Controls.Add(Me.Panel_CustomProfile)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.delete_Setup)
        Me.Controls.Add(Me.Save_setup)
        Me.Controls.Add(Me.Voltage_Info_Label)
        Me.Controls.Add(Me.Gradiant_button3)
        Me.Controls.Add(Me.GroupBox6)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form4"
        Me.Text = "Sentinel Interface Suite- Set Up Editor"
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.NewPLimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Newholdoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CommissioningChargePeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Newbattchecktime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewBattDetectVoltage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewBatteryMissingvdc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewSlaveAddress, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BoostDropOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AutoBoostPeriod, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewBatteryCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.Panel_CustomProfile.ResumeLayout(False)
        Me.Panel_CustomProfile.PerformLayout()
        CType(Me.CustomProfileCellCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileBoostTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileBoostInitiate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileBoost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileFloat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
