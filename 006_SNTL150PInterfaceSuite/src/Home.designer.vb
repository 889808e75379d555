Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.ScanTimer = New System.Windows.Forms.Timer(Me.components)
        Me.Label53 = New System.Windows.Forms.Label
        Me.MsgInTime = New System.Windows.Forms.Label
        Me.ChgrFaultStatus = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.ActiveState = New System.Windows.Forms.TextBox
        Me.Label51 = New System.Windows.Forms.Label
        Me.settings_comms_settings_panel = New System.Windows.Forms.GroupBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.node_address_max = New System.Windows.Forms.NumericUpDown
        Me.node_address_min = New System.Windows.Forms.NumericUpDown
        Me.MessageBreakTime = New System.Windows.Forms.NumericUpDown
        Me.SystemBaudRateSelected = New System.Windows.Forms.Label
        Me.ScanRateTime = New System.Windows.Forms.NumericUpDown
        Me.SystemBaudRate = New System.Windows.Forms.ComboBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.DisableTimeOut = New System.Windows.Forms.CheckBox
        Me.SystemCOMChannelSelected = New System.Windows.Forms.Label
        Me.Label150 = New System.Windows.Forms.Label
        Me.Comms_232 = New System.Windows.Forms.RadioButton
        Me.SystemCOMChannel = New System.Windows.Forms.ComboBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label158 = New System.Windows.Forms.Label
        Me.Label54 = New System.Windows.Forms.Label
        Me.Comms_485 = New System.Windows.Forms.RadioButton
        Me.Label88 = New System.Windows.Forms.Label
        Me.Label44 = New System.Windows.Forms.Label
        Me.NoReplyTimeOut = New System.Windows.Forms.NumericUpDown
        Me.Label14 = New System.Windows.Forms.Label
        Me.Label84 = New System.Windows.Forms.Label
        Me.Label32 = New System.Windows.Forms.Label
        Me.Label50 = New System.Windows.Forms.Label
        Me.SLG_Name = New System.Windows.Forms.TextBox
        Me.SLG_Label = New System.Windows.Forms.Label
        Me.SLG_Enabled = New System.Windows.Forms.CheckBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.currentbatterydetectaction = New System.Windows.Forms.Label
        Me.Label129 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.Label108 = New System.Windows.Forms.Label
        Me.Newalarmholdoff = New System.Windows.Forms.NumericUpDown
        Me.CurrentAlarmHoldoff = New System.Windows.Forms.Label
        Me.Label323 = New System.Windows.Forms.Label
        Me.Label58 = New System.Windows.Forms.Label
        Me.CurrentCommissioningcharge = New System.Windows.Forms.Label
        Me.NewCommissioningcharge = New System.Windows.Forms.NumericUpDown
        Me.Label221 = New System.Windows.Forms.Label
        Me.Label320 = New System.Windows.Forms.Label
        Me.newbatterycheckaction = New System.Windows.Forms.NumericUpDown
        Me.newbattcheck_outputoff = New System.Windows.Forms.CheckBox
        Me.Label316 = New System.Windows.Forms.Label
        Me.NewBattDetectVoltage = New System.Windows.Forms.NumericUpDown
        Me.CurrentBattDetectVoltage = New System.Windows.Forms.Label
        Me.Label318 = New System.Windows.Forms.Label
        Me.newbatterymissing_outputoff = New System.Windows.Forms.CheckBox
        Me.newbatterymissing_remainatfloat = New System.Windows.Forms.CheckBox
        Me.Label313 = New System.Windows.Forms.Label
        Me.NewBatteryMissingVoltage = New System.Windows.Forms.NumericUpDown
        Me.CurrentBatteryMissing = New System.Windows.Forms.Label
        Me.Label315 = New System.Windows.Forms.Label
        Me.Label295 = New System.Windows.Forms.Label
        Me.newboostdropout_disable = New System.Windows.Forms.CheckBox
        Me.Label272 = New System.Windows.Forms.Label
        Me.CurrentAutoBoost = New System.Windows.Forms.Label
        Me.Label149 = New System.Windows.Forms.Label
        Me.CurrentBoostDropOut = New System.Windows.Forms.Label
        Me.CurrentSlaveAddress = New System.Windows.Forms.Label
        Me.Label154 = New System.Windows.Forms.Label
        Me.Label251 = New System.Windows.Forms.Label
        Me.NewILimit = New System.Windows.Forms.NumericUpDown
        Me.CurrentILimit = New System.Windows.Forms.Label
        Me.Label260 = New System.Windows.Forms.Label
        Me.NewBoostDropOut = New System.Windows.Forms.NumericUpDown
        Me.Label179 = New System.Windows.Forms.Label
        Me.Label162 = New System.Windows.Forms.Label
        Me.Label168 = New System.Windows.Forms.Label
        Me.NewAutoBoost = New System.Windows.Forms.NumericUpDown
        Me.Label153 = New System.Windows.Forms.Label
        Me.NewBatteryCheck = New System.Windows.Forms.NumericUpDown
        Me.CurrentBatteryCheck = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.ShapeContainer3 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.modbusledread = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.CurrentInput1Action = New System.Windows.Forms.Label
        Me.NewInput1Action = New System.Windows.Forms.ComboBox
        Me.Panel_CustomProfile = New System.Windows.Forms.GroupBox
        Me.CustomProfileBoostDisabled = New System.Windows.Forms.CheckBox
        Me.CustomProfileCellCount = New System.Windows.Forms.NumericUpDown
        Me.Label100 = New System.Windows.Forms.Label
        Me.Label99 = New System.Windows.Forms.Label
        Me.CustomProfileBoostTimer = New System.Windows.Forms.NumericUpDown
        Me.CustomProfileHigh = New System.Windows.Forms.NumericUpDown
        Me.CustomProfileLow = New System.Windows.Forms.NumericUpDown
        Me.CustomProfileBoostInitiate = New System.Windows.Forms.NumericUpDown
        Me.CustomProfileBoost = New System.Windows.Forms.NumericUpDown
        Me.CustomProfileFloat = New System.Windows.Forms.NumericUpDown
        Me.Label98 = New System.Windows.Forms.Label
        Me.Label125 = New System.Windows.Forms.Label
        Me.Label126 = New System.Windows.Forms.Label
        Me.CustomProfileName = New System.Windows.Forms.MaskedTextBox
        Me.Label127 = New System.Windows.Forms.Label
        Me.CustomProfileList = New System.Windows.Forms.ComboBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.Label119 = New System.Windows.Forms.Label
        Me.Label121 = New System.Windows.Forms.Label
        Me.Label122 = New System.Windows.Forms.Label
        Me.Label123 = New System.Windows.Forms.Label
        Me.Label120 = New System.Windows.Forms.Label
        Me.Label128 = New System.Windows.Forms.Label
        Me.Panel_ActiveProfile = New System.Windows.Forms.GroupBox
        Me.ActiveCellCount = New System.Windows.Forms.Label
        Me.Label52 = New System.Windows.Forms.Label
        Me.ActiveHigh = New System.Windows.Forms.Label
        Me.ActiveLow = New System.Windows.Forms.Label
        Me.ActiveBoostTimer = New System.Windows.Forms.Label
        Me.ActiveBoostInitiate = New System.Windows.Forms.Label
        Me.ActiveBoost = New System.Windows.Forms.Label
        Me.ActiveFloat = New System.Windows.Forms.Label
        Me.Label96 = New System.Windows.Forms.Label
        Me.Label95 = New System.Windows.Forms.Label
        Me.Label93 = New System.Windows.Forms.Label
        Me.Label48 = New System.Windows.Forms.Label
        Me.Label28 = New System.Windows.Forms.Label
        Me.Label27 = New System.Windows.Forms.Label
        Me.Label26 = New System.Windows.Forms.Label
        Me.Label25 = New System.Windows.Forms.Label
        Me.Label24 = New System.Windows.Forms.Label
        Me.Label23 = New System.Windows.Forms.Label
        Me.ActiveProfileName = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.ActiveTemperatureCompensationStatus = New System.Windows.Forms.Label
        Me.charger_hardware_chargermode = New System.Windows.Forms.Label
        Me.Label21 = New System.Windows.Forms.Label
        Me.TXOut = New System.Windows.Forms.TextBox
        Me.RXIn = New System.Windows.Forms.TextBox
        Me.VoltageControlTab = New System.Windows.Forms.GroupBox
        Me.VCM_Label4 = New System.Windows.Forms.Label
        Me.VCM_Label1 = New System.Windows.Forms.Label
        Me.VCM_Label2 = New System.Windows.Forms.Label
        Me.VCM_OutputOn = New System.Windows.Forms.CheckBox
        Me.VCM_Gauge = New AxAGAUGELib.AxAGauge
        Me.VCM_Value = New System.Windows.Forms.NumericUpDown
        Me.VCM_Label3 = New System.Windows.Forms.Label
        Me.Label6 = New System.Windows.Forms.Label
        Me.Label46 = New System.Windows.Forms.Label
        Me.CSM_HardwareBit3 = New System.Windows.Forms.CheckBox
        Me.CSM_HardwareBit2 = New System.Windows.Forms.CheckBox
        Me.CSM_HardwareBit1 = New System.Windows.Forms.CheckBox
        Me.CSM_HardwareBit0 = New System.Windows.Forms.CheckBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.CSM_Panel = New System.Windows.Forms.GroupBox
        Me.Label304 = New System.Windows.Forms.Label
        Me.CalCurrentFactor = New System.Windows.Forms.TextBox
        Me.Label174 = New System.Windows.Forms.Label
        Me.CalVoltageFactor = New System.Windows.Forms.TextBox
        Me.Label297 = New System.Windows.Forms.Label
        Me.Label296 = New System.Windows.Forms.Label
        Me.Label178 = New System.Windows.Forms.Label
        Me.CSM_UploadCalCurrent = New System.Windows.Forms.CheckBox
        Me.CSM_UploadCalVoltage = New System.Windows.Forms.CheckBox
        Me.Label177 = New System.Windows.Forms.Label
        Me.CalCurrent = New System.Windows.Forms.TextBox
        Me.Label176 = New System.Windows.Forms.Label
        Me.Label92 = New System.Windows.Forms.Label
        Me.CSM_PWMValue = New AxSLIDERLib.AxGSlider
        Me.CalVoltage = New System.Windows.Forms.TextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.CSM_Label5 = New System.Windows.Forms.Label
        Me.CSM_Label4 = New System.Windows.Forms.Label
        Me.CSM_Label1 = New System.Windows.Forms.Label
        Me.CSM_Label3 = New System.Windows.Forms.Label
        Me.CurrentCalFactorResult = New System.Windows.Forms.TextBox
        Me.CSM_Label2 = New System.Windows.Forms.Label
        Me.VoltageCalFactorResult = New System.Windows.Forms.TextBox
        Me.CSM_Label6 = New System.Windows.Forms.Label
        Me.Label71 = New System.Windows.Forms.Label
        Me.CSM_label9 = New System.Windows.Forms.Label
        Me.CSM_Label8 = New System.Windows.Forms.Label
        Me.CSM_Label10 = New System.Windows.Forms.Label
        Me.CSM_Label7 = New System.Windows.Forms.Label
        Me.RawVADC = New System.Windows.Forms.TextBox
        Me.MeasuredCurrent = New System.Windows.Forms.TextBox
        Me.MeasuredVoltage = New System.Windows.Forms.TextBox
        Me.RawIADC = New System.Windows.Forms.TextBox
        Me.connection_address = New System.Windows.Forms.Label
        Me.Label78 = New System.Windows.Forms.Label
        Me.Messagebox_ConnectionStatus = New System.Windows.Forms.TextBox
        Me.SelectDeviceList = New System.Windows.Forms.ComboBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.Label74 = New System.Windows.Forms.Label
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.Label11 = New System.Windows.Forms.Label
        Me.Label13 = New System.Windows.Forms.Label
        Me.ReceiveLength = New System.Windows.Forms.TextBox
        Me.RECEIVE = New System.Windows.Forms.TextBox
        Me.Label17 = New System.Windows.Forms.Label
        Me.Label157 = New System.Windows.Forms.Label
        Me.NoreplyCounter = New System.Windows.Forms.TextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.Label39 = New System.Windows.Forms.Label
        Me.SEND = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.SendLength = New System.Windows.Forms.TextBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.Panel_LogAppSettings = New System.Windows.Forms.GroupBox
        Me.CustomLogFileName = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.custom_pwm = New System.Windows.Forms.CheckBox
        Me.customlog_state = New System.Windows.Forms.Label
        Me.custom_temp = New System.Windows.Forms.CheckBox
        Me.custom_faultstate = New System.Windows.Forms.CheckBox
        Me.custom_chargerstate = New System.Windows.Forms.CheckBox
        Me.custom_adc = New System.Windows.Forms.CheckBox
        Me.custom_vdc = New System.Windows.Forms.CheckBox
        Me.custom_firmware = New System.Windows.Forms.CheckBox
        Me.custom_identification = New System.Windows.Forms.CheckBox
        Me.custom_datetime = New System.Windows.Forms.CheckBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.CustomLog_enabled = New System.Windows.Forms.CheckBox
        Me.LogFilePathSelected = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.applicationaccesslevel = New System.Windows.Forms.Label
        Me.ShapeContainer1 = New Microsoft.VisualBasic.PowerPacks.ShapeContainer
        Me.RectangleShape4 = New Microsoft.VisualBasic.PowerPacks.RectangleShape
        Me.BatteryCheckLabel = New System.Windows.Forms.Label
        Me.Label63 = New System.Windows.Forms.Label
        Me.charger_hardware_firmware = New System.Windows.Forms.Label
        Me.CompanyLogoPicture = New System.Windows.Forms.PictureBox
        Me.ChargerDashboard2 = New System.Windows.Forms.Panel
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.poweron_hours = New AxNUMLEDLib.AxNumLED
        Me.Label145 = New System.Windows.Forms.Label
        Me.Label163 = New System.Windows.Forms.Label
        Me.poweron_days = New AxNUMLEDLib.AxNumLED
        Me.Label164 = New System.Windows.Forms.Label
        Me.poweron_mins = New AxNUMLEDLib.AxNumLED
        Me.Label166 = New System.Windows.Forms.Label
        Me.Label133 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label288 = New System.Windows.Forms.Label
        Me.Label289 = New System.Windows.Forms.Label
        Me.history_charging_hours = New AxNUMLEDLib.AxNumLED
        Me.history_charging_days = New AxNUMLEDLib.AxNumLED
        Me.Label292 = New System.Windows.Forms.Label
        Me.history_charging_mins = New AxNUMLEDLib.AxNumLED
        Me.Label293 = New System.Windows.Forms.Label
        Me.Label294 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.ChargerStateForTime = New System.Windows.Forms.Label
        Me.Label143 = New System.Windows.Forms.Label
        Me.Label142 = New System.Windows.Forms.Label
        Me.Label140 = New System.Windows.Forms.Label
        Me.Label138 = New System.Windows.Forms.Label
        Me.Hours = New AxNUMLEDLib.AxNumLED
        Me.days = New AxNUMLEDLib.AxNumLED
        Me.Label137 = New System.Windows.Forms.Label
        Me.Minutes = New AxNUMLEDLib.AxNumLED
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.Label144 = New System.Windows.Forms.Label
        Me.BatteryCheckTimer = New AxNUMLEDLib.AxNumLED
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label148 = New System.Windows.Forms.Label
        Me.BoostInitiateTimer = New AxNUMLEDLib.AxNumLED
        Me.LowVoltageTimerLabel = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label160 = New System.Windows.Forms.Label
        Me.Label109 = New System.Windows.Forms.Label
        Me.Label152 = New System.Windows.Forms.Label
        Me.Label110 = New System.Windows.Forms.Label
        Me.Label111 = New System.Windows.Forms.Label
        Me.Label151 = New System.Windows.Forms.Label
        Me.HighHoldOff = New AxNUMLEDLib.AxNumLED
        Me.LowHoldOff = New AxNUMLEDLib.AxNumLED
        Me.ChargeFailHoldOff = New AxNUMLEDLib.AxNumLED
        Me.Label329 = New System.Windows.Forms.Label
        Me.charger_hardware_bootloader = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel_ChargerConnected = New System.Windows.Forms.Panel
        Me.connection_serialnumber = New System.Windows.Forms.Label
        Me.connection_datecode = New System.Windows.Forms.Label
        Me.connection_part = New System.Windows.Forms.Label
        Me.Label306 = New System.Windows.Forms.Label
        Me.connection_splashscreen = New System.Windows.Forms.Label
        Me.Panel_FirmwareUpload = New System.Windows.Forms.Panel
        Me.FirmwareFileTitle = New System.Windows.Forms.Label
        Me.Label91 = New System.Windows.Forms.Label
        Me.ChargerUnpowered = New System.Windows.Forms.RadioButton
        Me.ChargerPowered = New System.Windows.Forms.RadioButton
        Me.Progresstext = New System.Windows.Forms.Label
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar
        Me.Label161 = New System.Windows.Forms.Label
        Me.FirmwareFileUploadInstruction = New System.Windows.Forms.Label
        Me.Panel_ChargerDisconnected = New System.Windows.Forms.Panel
        Me.Label155 = New System.Windows.Forms.Label
        Me.Label77 = New System.Windows.Forms.Label
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.ChargerDashboard1 = New System.Windows.Forms.Panel
        Me.Label330 = New System.Windows.Forms.Label
        Me.mainsfailindicator = New AxTOGGLELib.AxToggle
        Me.Label29 = New System.Windows.Forms.Label
        Me.ChargerPower = New AxNUMLEDLib.AxNumLED
        Me.ActiveMasterState = New AxTOGGLELib.AxToggle
        Me.Label94 = New System.Windows.Forms.Label
        Me.ActiveCommissioningChargeState = New AxTOGGLELib.AxToggle
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label216 = New System.Windows.Forms.Label
        Me.ActivePowerOnBoostState = New AxTOGGLELib.AxToggle
        Me.Label124 = New System.Windows.Forms.Label
        Me.Label215 = New System.Windows.Forms.Label
        Me.ActiveOutputOnState = New AxTOGGLELib.AxToggle
        Me.Label112 = New System.Windows.Forms.Label
        Me.Label214 = New System.Windows.Forms.Label
        Me.ActiveRelayState = New AxTOGGLELib.AxToggle
        Me.ActiveInput1State = New AxTOGGLELib.AxToggle
        Me.HighIndicator = New AxTOGGLELib.AxToggle
        Me.Label159 = New System.Windows.Forms.Label
        Me.Label156 = New System.Windows.Forms.Label
        Me.LowIndicator = New AxTOGGLELib.AxToggle
        Me.ChargerVolts = New AxAGAUGELib.AxAGauge
        Me.BattTemp = New AxLGAUGELib.AxLGauge
        Me.ChargeFailIndicator = New AxTOGGLELib.AxToggle
        Me.ChargerPWM = New AxLGAUGELib.AxLGauge
        Me.Label213 = New System.Windows.Forms.Label
        Me.ChargerAmps = New AxAGAUGELib.AxAGauge
        Me.LogFilePath = New System.Windows.Forms.FolderBrowserDialog
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog
        Me.Button10 = New System.Windows.Forms.Button
        Me.ChargerProfilePanel = New System.Windows.Forms.Panel
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.Panel_chargerstate = New System.Windows.Forms.GroupBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.Profile_SetNewChargerState = New System.Windows.Forms.ComboBox
        Me.Profile_SetChargerStateLabel = New System.Windows.Forms.Label
        Me.Panel_oneclick = New System.Windows.Forms.GroupBox
        Me.oneclick_list = New System.Windows.Forms.ComboBox
        Me.Label181 = New System.Windows.Forms.Label
        Me.Label265 = New System.Windows.Forms.Label
        Me.ApplicationSettingsPanel = New System.Windows.Forms.Panel
        Me.settings_comms_status_panel = New System.Windows.Forms.GroupBox
        Me.ComboBox1 = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.SelectChargerLabel = New System.Windows.Forms.Label
        Me.Label56 = New System.Windows.Forms.Label
        Me.settings_environment_panel = New System.Windows.Forms.GroupBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.remember_logon = New System.Windows.Forms.CheckBox
        Me.loginattemptcode = New System.Windows.Forms.MaskedTextBox
        Me.Panel_ccl = New System.Windows.Forms.Panel
        Me.Label61 = New System.Windows.Forms.Label
        Me.CCL_Passkey = New System.Windows.Forms.MaskedTextBox
        Me.Label65 = New System.Windows.Forms.Label
        Me.Panel_manager = New System.Windows.Forms.Panel
        Me.Label38 = New System.Windows.Forms.Label
        Me.Manager_Passkey = New System.Windows.Forms.MaskedTextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.Panel_engineer = New System.Windows.Forms.Panel
        Me.Label36 = New System.Windows.Forms.Label
        Me.Engineer_Passkey = New System.Windows.Forms.MaskedTextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.Label34 = New System.Windows.Forms.Label
        Me.Label37 = New System.Windows.Forms.Label
        Me.manufacturing_user_enabled = New System.Windows.Forms.CheckBox
        Me.ChargerSettingsPanel = New System.Windows.Forms.Panel
        Me.MasterSettingsLabel = New System.Windows.Forms.GroupBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.enablemaster = New System.Windows.Forms.CheckBox
        Me.CurrentMasterSlave = New System.Windows.Forms.Label
        Me.Label85 = New System.Windows.Forms.Label
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.currentchargersplashscreen = New System.Windows.Forms.Label
        Me.Label310 = New System.Windows.Forms.Label
        Me.newchargersplashscreen = New System.Windows.Forms.RichTextBox
        Me.Label309 = New System.Windows.Forms.Label
        Me.GlobalSettingsLabel = New System.Windows.Forms.GroupBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.ab8 = New System.Windows.Forms.CheckBox
        Me.ab7 = New System.Windows.Forms.CheckBox
        Me.ab6 = New System.Windows.Forms.CheckBox
        Me.ab5 = New System.Windows.Forms.CheckBox
        Me.ab4 = New System.Windows.Forms.CheckBox
        Me.ab3 = New System.Windows.Forms.CheckBox
        Me.ab2 = New System.Windows.Forms.CheckBox
        Me.Label107 = New System.Windows.Forms.Label
        Me.ab1 = New System.Windows.Forms.CheckBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.Alarms_incorrect = New System.Windows.Forms.CheckBox
        Me.Alarms_low = New System.Windows.Forms.CheckBox
        Me.Alarms_ChargeFail = New System.Windows.Forms.CheckBox
        Me.Alarms_High = New System.Windows.Forms.CheckBox
        Me.Alarm_NTCShort = New System.Windows.Forms.CheckBox
        Me.Alarms_BattMissing = New System.Windows.Forms.CheckBox
        Me.Alarms_Short = New System.Windows.Forms.CheckBox
        Me.Alarm_Mainsfail = New System.Windows.Forms.CheckBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label220 = New System.Windows.Forms.Label
        Me.CommunicationStatusPanel = New System.Windows.Forms.Panel
        Me.ChargerCalibrationPanel = New System.Windows.Forms.Panel
        Me.CCLadvancedpanel = New System.Windows.Forms.GroupBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.Label42 = New System.Windows.Forms.Label
        Me.soakteststatus2 = New AxTOGGLELib.AxToggle
        Me.power_value = New System.Windows.Forms.NumericUpDown
        Me.Label328 = New System.Windows.Forms.Label
        Me.new_stock_code = New System.Windows.Forms.RichTextBox
        Me.Label332 = New System.Windows.Forms.Label
        Me.Label134 = New System.Windows.Forms.Label
        Me.Label218 = New System.Windows.Forms.Label
        Me.new_date_code = New System.Windows.Forms.RichTextBox
        Me.Label135 = New System.Windows.Forms.Label
        Me.Label139 = New System.Windows.Forms.Label
        Me.new_batch_number = New System.Windows.Forms.RichTextBox
        Me.Label146 = New System.Windows.Forms.Label
        Me.Label217 = New System.Windows.Forms.Label
        Me.new_serial_number = New System.Windows.Forms.RichTextBox
        Me.Label222 = New System.Windows.Forms.Label
        Me.Label223 = New System.Windows.Forms.Label
        Me.CCL_setupPanel = New System.Windows.Forms.GroupBox
        Me.superuser_label = New System.Windows.Forms.Label
        Me.Label30 = New System.Windows.Forms.Label
        Me.Label20 = New System.Windows.Forms.Label
        Me.Label18 = New System.Windows.Forms.Label
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label15 = New System.Windows.Forms.Label
        Me.CCL_Autocalibrate = New System.Windows.Forms.CheckBox
        Me.CCL_PreserveTimers = New System.Windows.Forms.CheckBox
        Me.Label305 = New System.Windows.Forms.Label
        Me.cclsetup_batchnumber = New System.Windows.Forms.RichTextBox
        Me.Label307 = New System.Windows.Forms.Label
        Me.SoakTestState = New AxTOGGLELib.AxToggle
        Me.Label303 = New System.Windows.Forms.Label
        Me.Label180 = New System.Windows.Forms.Label
        Me.Label175 = New System.Windows.Forms.Label
        Me.cclsetup_stockcode = New System.Windows.Forms.ComboBox
        Me.cclsetup_serialnumber = New System.Windows.Forms.RichTextBox
        Me.cclsetup_splashscreen = New System.Windows.Forms.RichTextBox
        Me.Label302 = New System.Windows.Forms.Label
        Me.Label300 = New System.Windows.Forms.Label
        Me.Label171 = New System.Windows.Forms.Label
        Me.Label308 = New System.Windows.Forms.Label
        Me.ChargeDataPanel = New System.Windows.Forms.Panel
        Me.ChargeDataDetails = New System.Windows.Forms.GroupBox
        Me.Label321 = New System.Windows.Forms.Label
        Me.Label319 = New System.Windows.Forms.Label
        Me.loadingdatalabel = New System.Windows.Forms.Label
        Me.loadingdatabar = New System.Windows.Forms.ProgressBar
        Me.AxStrip1 = New AxSTRIPLib.AxStrip
        Me.MainCommunications = New System.ComponentModel.BackgroundWorker
        Me.SerialPanel = New System.Windows.Forms.Panel
        Me.eepromdata = New System.Windows.Forms.DataGridView
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.registerdata = New System.Windows.Forms.DataGridView
        Me.register = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.Value = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.HB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LB = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.RegisterFunction = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.InitialConnections = New System.ComponentModel.BackgroundWorker
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.zg2 = New ZedGraph.ZedGraphControl
        Me.zg1 = New ZedGraph.ZedGraphControl
        Me.NetResize1 = New Softgroup.NetResize.NetResize(Me.components)
        Me.ADCAverageTimer = New System.Windows.Forms.Timer(Me.components)
        Me.OpenFileDialog2 = New System.Windows.Forms.OpenFileDialog
        Me.LoadChartWorker = New System.ComponentModel.BackgroundWorker
        Me.HintTimer = New System.Windows.Forms.Timer(Me.components)
        Me.MenuSystem = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripMenuItem5 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.UpdateFirmwareAndProfileToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.UpdateFirmwareToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.PasswordTimer = New System.Windows.Forms.Timer(Me.components)
        Me.ISP = New System.ComponentModel.BackgroundWorker
        Me.ChargeHistoryPanel = New System.Windows.Forms.Panel
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.history_acfailurescounter = New AxNUMLEDLib.AxNumLED
        Me.Label298 = New System.Windows.Forms.Label
        Me.Label299 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.Label278 = New System.Windows.Forms.Label
        Me.Label279 = New System.Windows.Forms.Label
        Me.history_ac_hours = New AxNUMLEDLib.AxNumLED
        Me.history_ac_days = New AxNUMLEDLib.AxNumLED
        Me.Label280 = New System.Windows.Forms.Label
        Me.history_ac_mins = New AxNUMLEDLib.AxNumLED
        Me.Label281 = New System.Windows.Forms.Label
        Me.Label282 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.history_boostcounter = New AxNUMLEDLib.AxNumLED
        Me.Label290 = New System.Windows.Forms.Label
        Me.Label291 = New System.Windows.Forms.Label
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.Label273 = New System.Windows.Forms.Label
        Me.Label274 = New System.Windows.Forms.Label
        Me.history_battmissing_hours = New AxNUMLEDLib.AxNumLED
        Me.history_battmissing_days = New AxNUMLEDLib.AxNumLED
        Me.Label275 = New System.Windows.Forms.Label
        Me.history_battmissing_mins = New AxNUMLEDLib.AxNumLED
        Me.Label276 = New System.Windows.Forms.Label
        Me.Label277 = New System.Windows.Forms.Label
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.Label141 = New System.Windows.Forms.Label
        Me.Label165 = New System.Windows.Forms.Label
        Me.history_float_hours = New AxNUMLEDLib.AxNumLED
        Me.history_float_days = New AxNUMLEDLib.AxNumLED
        Me.Label170 = New System.Windows.Forms.Label
        Me.history_float_mins = New AxNUMLEDLib.AxNumLED
        Me.Label266 = New System.Windows.Forms.Label
        Me.Label271 = New System.Windows.Forms.Label
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.Label283 = New System.Windows.Forms.Label
        Me.Label284 = New System.Windows.Forms.Label
        Me.history_boost_hours = New AxNUMLEDLib.AxNumLED
        Me.history_boost_days = New AxNUMLEDLib.AxNumLED
        Me.Label285 = New System.Windows.Forms.Label
        Me.history_boost_mins = New AxNUMLEDLib.AxNumLED
        Me.Label286 = New System.Windows.Forms.Label
        Me.Label287 = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.history_maxtemp = New AxNUMLEDLib.AxNumLED
        Me.history_maxtemplabel = New System.Windows.Forms.Label
        Me.Label311 = New System.Windows.Forms.Label
        Me.circle_blank = New System.Windows.Forms.PictureBox
        Me.circle_stop = New System.Windows.Forms.PictureBox
        Me.circle_play = New System.Windows.Forms.PictureBox
        Me.circle_pause = New System.Windows.Forms.PictureBox
        Me.ReportFilePath = New System.Windows.Forms.FolderBrowserDialog
        Me.Label238 = New System.Windows.Forms.Label
        Me.Label242 = New System.Windows.Forms.Label
        Me.Label239 = New System.Windows.Forms.Label
        Me.Label237 = New System.Windows.Forms.Label
        Me.Label240 = New System.Windows.Forms.Label
        Me.Label241 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label243 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.Label259 = New System.Windows.Forms.Label
        Me.Label103 = New System.Windows.Forms.Label
        Me.Label258 = New System.Windows.Forms.Label
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.Panel3 = New System.Windows.Forms.Panel
        Me.Label224 = New System.Windows.Forms.Label
        Me.Label225 = New System.Windows.Forms.Label
        Me.Label226 = New System.Windows.Forms.Label
        Me.Label227 = New System.Windows.Forms.Label
        Me.Label228 = New System.Windows.Forms.Label
        Me.Label233 = New System.Windows.Forms.Label
        Me.Label232 = New System.Windows.Forms.Label
        Me.Label231 = New System.Windows.Forms.Label
        Me.Label230 = New System.Windows.Forms.Label
        Me.Label229 = New System.Windows.Forms.Label
        Me.Label248 = New System.Windows.Forms.Label
        Me.Label66 = New System.Windows.Forms.Label
        Me.Label67 = New System.Windows.Forms.Label
        Me.Label68 = New System.Windows.Forms.Label
        Me.Label102 = New System.Windows.Forms.Label
        Me.Panel17 = New System.Windows.Forms.Panel
        Me.envoronmentimer = New System.Windows.Forms.Timer(Me.components)
        Me.Gradiant_button10 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ResetToFactoryDefault = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Panel_chargehistory = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Panel_ChargerSettings = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Panel_ChargerSetup = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Panel_SerialData = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Panel_ChargeData = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Panel_ChargerProfile = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Panel_Communication = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Panel_Settings = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.righthandbutton = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button1 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.firmwareinfo = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Firmware_ExitISP = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Firmware_Program = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Firmware_Fileload = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ProgramState = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CompanyNameButton = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button20 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button14 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button3 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ChargeData_Load = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ChargeData_Expand = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ChargeData_Restore = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ChargeData_Close = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ChargeData_Clear = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button8 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.VCM_Stop = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.VCM_Start = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CSM_Stop = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CSM_Start = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.superuser_code_change = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.update_power_limit = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CPU_reset = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Soak_Reset = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.resetChargerTimers = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Soak_Complete = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.update_charger_id = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Core_24V = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Core_12V = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Manufacturing_Editor = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CCL_returntostandard = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.erase_eeprom = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ccl_calibrate = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CCL_returntoadvanced = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Get_Serial_Number = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ccl_setup = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ccl_testreport = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.PWM_minus1 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.PWM_minus10 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.PWM_plus10 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.PWM_plus1 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CSM_Updatecalibration = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button2 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.port_refresh = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.firmwareproupload = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.FirmwareUpload_Charger = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.AbortScan = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ScanNetwork = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button17 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button15 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.view_passkeys = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button13 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Application_login = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Application_restorepasskeys = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button4 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Communication_CountersReset = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Communication_Disconnect = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Communication_Pause = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Communications_ClearCustomLog = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Communication_SetFileLog = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.SLG_ClearLog = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button5 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.GlobalSettingsUpload = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button28 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button29 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button25 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button26 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button24 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button23 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Profile_NewChargerState = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.oneclick_editor = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.oneclick_download = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button6 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CustomProfile_Upload = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CustomProfile_Save = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CustomProfile_Delete = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.CustomProfile_Addactive = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.EEPROM_Scroll_Down = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.EEPROM_Scroll_Up = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.EEPROM_To_Top = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.EEPROM_To_Bottom = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.register_view_scroll_down = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.register_view_scroll_up = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.register_view_to_top = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.register_view_to_bottom = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button7 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.charge_times_chart = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.charge_states_charge = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ChargeHistory_Reset = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button9 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.ChargeHistory_Refresh = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.settings_comms_settings_panel.SuspendLayout()
        CType(Me.node_address_max, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.node_address_min, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.MessageBreakTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ScanRateTime, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NoReplyTimeOut, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox4.SuspendLayout()
        CType(Me.Newalarmholdoff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewCommissioningcharge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.newbatterycheckaction, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewBattDetectVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewBatteryMissingVoltage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewILimit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewBoostDropOut, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewAutoBoost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NewBatteryCheck, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_CustomProfile.SuspendLayout()
        CType(Me.CustomProfileCellCount, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileBoostTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileHigh, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileLow, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileBoostInitiate, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileBoost, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.CustomProfileFloat, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_ActiveProfile.SuspendLayout()
        Me.VoltageControlTab.SuspendLayout()
        CType(Me.VCM_Gauge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.VCM_Value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CSM_Panel.SuspendLayout()
        CType(Me.CSM_PWMValue, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel_LogAppSettings.SuspendLayout()
        CType(Me.CompanyLogoPicture, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChargerDashboard2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.poweron_hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poweron_days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.poweron_mins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox17.SuspendLayout()
        CType(Me.history_charging_hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_charging_days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_charging_mins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox11.SuspendLayout()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.Minutes, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox14.SuspendLayout()
        CType(Me.BatteryCheckTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox18.SuspendLayout()
        CType(Me.BoostInitiateTimer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox19.SuspendLayout()
        CType(Me.HighHoldOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LowHoldOff, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargeFailHoldOff, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel2.SuspendLayout()
        Me.Panel_ChargerConnected.SuspendLayout()
        Me.Panel_FirmwareUpload.SuspendLayout()
        Me.Panel_ChargerDisconnected.SuspendLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChargerDashboard1.SuspendLayout()
        CType(Me.mainsfailindicator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargerPower, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveMasterState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveCommissioningChargeState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActivePowerOnBoostState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveOutputOnState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveRelayState, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ActiveInput1State, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.HighIndicator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.LowIndicator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargerVolts, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BattTemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargeFailIndicator, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargerPWM, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargerAmps, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChargerProfilePanel.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.Panel_chargerstate.SuspendLayout()
        Me.Panel_oneclick.SuspendLayout()
        Me.ApplicationSettingsPanel.SuspendLayout()
        Me.settings_comms_status_panel.SuspendLayout()
        Me.settings_environment_panel.SuspendLayout()
        Me.Panel_ccl.SuspendLayout()
        Me.Panel_manager.SuspendLayout()
        Me.Panel_engineer.SuspendLayout()
        Me.ChargerSettingsPanel.SuspendLayout()
        Me.MasterSettingsLabel.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GlobalSettingsLabel.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.CommunicationStatusPanel.SuspendLayout()
        Me.ChargerCalibrationPanel.SuspendLayout()
        Me.CCLadvancedpanel.SuspendLayout()
        CType(Me.soakteststatus2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.power_value, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.CCL_setupPanel.SuspendLayout()
        CType(Me.SoakTestState, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ChargeDataPanel.SuspendLayout()
        Me.ChargeDataDetails.SuspendLayout()
        CType(Me.AxStrip1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SerialPanel.SuspendLayout()
        CType(Me.eepromdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.registerdata, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuSystem.SuspendLayout()
        Me.ChargeHistoryPanel.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        CType(Me.history_acfailurescounter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        CType(Me.history_ac_hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_ac_days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_ac_mins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox16.SuspendLayout()
        CType(Me.history_boostcounter, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox8.SuspendLayout()
        CType(Me.history_battmissing_hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_battmissing_days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_battmissing_mins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox5.SuspendLayout()
        CType(Me.history_float_hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_float_days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_float_mins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox10.SuspendLayout()
        CType(Me.history_boost_hours, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_boost_days, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.history_boost_mins, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox24.SuspendLayout()
        CType(Me.history_maxtemp, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.circle_blank, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.circle_stop, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.circle_play, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.circle_pause, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.Panel17.SuspendLayout()
        Me.SuspendLayout()
        '
        'ScanTimer
        '
        Me.ScanTimer.Enabled = True
        Me.ScanTimer.Interval = 250
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label53.ForeColor = System.Drawing.Color.White
        Me.Label53.Location = New System.Drawing.Point(7, 42)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(58, 14)
        Me.Label53.TabIndex = 51
        Me.Label53.Text = "Fault State"
        '
        'MsgInTime
        '
        Me.MsgInTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MsgInTime.ForeColor = System.Drawing.Color.Lime
        Me.MsgInTime.Location = New System.Drawing.Point(14, 91)
        Me.MsgInTime.Name = "MsgInTime"
        Me.MsgInTime.Size = New System.Drawing.Size(200, 19)
        Me.MsgInTime.TabIndex = 65
        Me.MsgInTime.Text = "Not Connected"
        Me.MsgInTime.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ChgrFaultStatus
        '
        Me.ChgrFaultStatus.BackColor = System.Drawing.Color.White
        Me.ChgrFaultStatus.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChgrFaultStatus.Location = New System.Drawing.Point(10, 56)
        Me.ChgrFaultStatus.Name = "ChgrFaultStatus"
        Me.ChgrFaultStatus.ReadOnly = True
        Me.ChgrFaultStatus.Size = New System.Drawing.Size(201, 21)
        Me.ChgrFaultStatus.TabIndex = 51
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(7, 79)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(74, 14)
        Me.Label2.TabIndex = 52
        Me.Label2.Text = "Last Updated:"
        '
        'ActiveState
        '
        Me.ActiveState.BackColor = System.Drawing.Color.White
        Me.ActiveState.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveState.Location = New System.Drawing.Point(10, 18)
        Me.ActiveState.Name = "ActiveState"
        Me.ActiveState.ReadOnly = True
        Me.ActiveState.Size = New System.Drawing.Size(201, 21)
        Me.ActiveState.TabIndex = 49
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label51.ForeColor = System.Drawing.Color.White
        Me.Label51.Location = New System.Drawing.Point(7, 4)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(66, 14)
        Me.Label51.TabIndex = 49
        Me.Label51.Text = "Active State"
        '
        'settings_comms_settings_panel
        '
        Me.settings_comms_settings_panel.BackColor = System.Drawing.Color.Black
        Me.settings_comms_settings_panel.Controls.Add(Me.Label76)
        Me.settings_comms_settings_panel.Controls.Add(Me.port_refresh)
        Me.settings_comms_settings_panel.Controls.Add(Me.node_address_max)
        Me.settings_comms_settings_panel.Controls.Add(Me.node_address_min)
        Me.settings_comms_settings_panel.Controls.Add(Me.MessageBreakTime)
        Me.settings_comms_settings_panel.Controls.Add(Me.SystemBaudRateSelected)
        Me.settings_comms_settings_panel.Controls.Add(Me.ScanRateTime)
        Me.settings_comms_settings_panel.Controls.Add(Me.SystemBaudRate)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label57)
        Me.settings_comms_settings_panel.Controls.Add(Me.DisableTimeOut)
        Me.settings_comms_settings_panel.Controls.Add(Me.SystemCOMChannelSelected)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label150)
        Me.settings_comms_settings_panel.Controls.Add(Me.Comms_232)
        Me.settings_comms_settings_panel.Controls.Add(Me.SystemCOMChannel)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label70)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label158)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label54)
        Me.settings_comms_settings_panel.Controls.Add(Me.Comms_485)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label88)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label44)
        Me.settings_comms_settings_panel.Controls.Add(Me.NoReplyTimeOut)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label14)
        Me.settings_comms_settings_panel.Controls.Add(Me.Label84)
        Me.settings_comms_settings_panel.ForeColor = System.Drawing.Color.White
        Me.settings_comms_settings_panel.Location = New System.Drawing.Point(6, 168)
        Me.settings_comms_settings_panel.Name = "settings_comms_settings_panel"
        Me.settings_comms_settings_panel.Size = New System.Drawing.Size(379, 175)
        Me.settings_comms_settings_panel.TabIndex = 72
        Me.settings_comms_settings_panel.TabStop = False
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label76.Font = New System.Drawing.Font("Verdana", 9.75!, CType((System.Drawing.FontStyle.Bold Or System.Drawing.FontStyle.Underline), System.Drawing.FontStyle), System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label76.ForeColor = System.Drawing.Color.Lime
        Me.Label76.Location = New System.Drawing.Point(230, 12)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(142, 16)
        Me.Label76.TabIndex = 315
        Me.Label76.Text = "System Properties"
        '
        'node_address_max
        '
        Me.node_address_max.BackColor = System.Drawing.Color.Black
        Me.node_address_max.ForeColor = System.Drawing.Color.Lime
        Me.node_address_max.Location = New System.Drawing.Point(110, 102)
        Me.node_address_max.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Me.node_address_max.Name = "node_address_max"
        Me.node_address_max.Size = New System.Drawing.Size(68, 20)
        Me.node_address_max.TabIndex = 317
        Me.node_address_max.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'node_address_min
        '
        Me.node_address_min.BackColor = System.Drawing.Color.Black
        Me.node_address_min.ForeColor = System.Drawing.Color.Lime
        Me.node_address_min.Location = New System.Drawing.Point(110, 77)
        Me.node_address_min.Maximum = New Decimal(New Integer() {250, 0, 0, 0})
        Call InitializeComponentPart2()
        Call InitializeComponentPart3()
        Call InitializeComponentPart4()
        Call InitializeComponentPart5()
        Call InitializeComponentPart6()
        Call InitializeComponentPart7()
        Call InitializeComponentPart8()
        Call InitializeComponentPart9()
        Call InitializeComponentPart10()
    End Sub
End Class
