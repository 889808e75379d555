Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        '
        'node_address_min
        '
        Me.node_address_min.Name = "node_address_min"
        Me.node_address_min.Size = New System.Drawing.Size(68, 20)
        Me.node_address_min.TabIndex = 316
        Me.node_address_min.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'MessageBreakTime
        '
        Me.MessageBreakTime.BackColor = System.Drawing.Color.Black
        Me.MessageBreakTime.ForeColor = System.Drawing.Color.Lime
        Me.MessageBreakTime.Location = New System.Drawing.Point(296, 102)
        Me.MessageBreakTime.Maximum = New Decimal(New Integer() {500, 0, 0, 0})
        Me.MessageBreakTime.Name = "MessageBreakTime"
        Me.MessageBreakTime.Size = New System.Drawing.Size(71, 20)
        Me.MessageBreakTime.TabIndex = 315
        Me.MessageBreakTime.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'SystemBaudRateSelected
        '
        Me.SystemBaudRateSelected.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemBaudRateSelected.ForeColor = System.Drawing.Color.Lime
        Me.SystemBaudRateSelected.Location = New System.Drawing.Point(257, 58)
        Me.SystemBaudRateSelected.Name = "SystemBaudRateSelected"
        Me.SystemBaudRateSelected.Size = New System.Drawing.Size(115, 15)
        Me.SystemBaudRateSelected.TabIndex = 82
        Me.SystemBaudRateSelected.Text = "Not Selected"
        Me.SystemBaudRateSelected.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ScanRateTime
        '
        Me.ScanRateTime.BackColor = System.Drawing.Color.Black
        Me.ScanRateTime.ForeColor = System.Drawing.Color.Lime
        Me.ScanRateTime.Location = New System.Drawing.Point(296, 77)
        Me.ScanRateTime.Maximum = New Decimal(New Integer() {99999, 0, 0, 0})
        Me.ScanRateTime.Name = "ScanRateTime"
        Me.ScanRateTime.Size = New System.Drawing.Size(71, 20)
        Me.ScanRateTime.TabIndex = 177
        Me.ScanRateTime.Value = New Decimal(New Integer() {200, 0, 0, 0})
        '
        'SystemBaudRate
        '
        Me.SystemBaudRate.FormattingEnabled = True
        Me.SystemBaudRate.Location = New System.Drawing.Point(248, 34)
        Me.SystemBaudRate.Name = "SystemBaudRate"
        Me.SystemBaudRate.Size = New System.Drawing.Size(120, 21)
        Me.SystemBaudRate.TabIndex = 80
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label57.ForeColor = System.Drawing.Color.White
        Me.Label57.Location = New System.Drawing.Point(184, 32)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(57, 14)
        Me.Label57.TabIndex = 78
        Me.Label57.Text = "Baud Rate"
        '
        'DisableTimeOut
        '
        Me.DisableTimeOut.AutoSize = True
        Me.DisableTimeOut.CheckAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.DisableTimeOut.Location = New System.Drawing.Point(265, 152)
        Me.DisableTimeOut.Name = "DisableTimeOut"
        Me.DisableTimeOut.Size = New System.Drawing.Size(102, 17)
        Me.DisableTimeOut.TabIndex = 98
        Me.DisableTimeOut.Text = "Disable Timeout"
        Me.DisableTimeOut.UseVisualStyleBackColor = True
        '
        'SystemCOMChannelSelected
        '
        Me.SystemCOMChannelSelected.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SystemCOMChannelSelected.ForeColor = System.Drawing.Color.Lime
        Me.SystemCOMChannelSelected.Location = New System.Drawing.Point(70, 58)
        Me.SystemCOMChannelSelected.Name = "SystemCOMChannelSelected"
        Me.SystemCOMChannelSelected.Size = New System.Drawing.Size(115, 14)
        Me.SystemCOMChannelSelected.TabIndex = 81
        Me.SystemCOMChannelSelected.Text = "No Port Selected"
        Me.SystemCOMChannelSelected.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label150
        '
        Me.Label150.AutoSize = True
        Me.Label150.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label150.ForeColor = System.Drawing.Color.White
        Me.Label150.Location = New System.Drawing.Point(6, 136)
        Me.Label150.Name = "Label150"
        Me.Label150.Size = New System.Drawing.Size(121, 14)
        Me.Label150.TabIndex = 85
        Me.Label150.Text = "Communication Protocol"
        '
        'Comms_232
        '
        Me.Comms_232.AutoSize = True
        Me.Comms_232.Checked = True
        Me.Comms_232.ForeColor = System.Drawing.Color.White
        Me.Comms_232.Location = New System.Drawing.Point(72, 154)
        Me.Comms_232.Name = "Comms_232"
        Me.Comms_232.Size = New System.Drawing.Size(83, 17)
        Me.Comms_232.TabIndex = 84
        Me.Comms_232.TabStop = True
        Me.Comms_232.Text = "RS232/TTL"
        Me.Comms_232.UseVisualStyleBackColor = True
        '
        'SystemCOMChannel
        '
        Me.SystemCOMChannel.BackColor = System.Drawing.Color.White
        Me.SystemCOMChannel.FormattingEnabled = True
        Me.SystemCOMChannel.Location = New System.Drawing.Point(110, 34)
        Me.SystemCOMChannel.Name = "SystemCOMChannel"
        Me.SystemCOMChannel.Size = New System.Drawing.Size(68, 21)
        Me.SystemCOMChannel.TabIndex = 79
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label70.ForeColor = System.Drawing.Color.White
        Me.Label70.Location = New System.Drawing.Point(6, 10)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(207, 18)
        Me.Label70.TabIndex = 83
        Me.Label70.Text = "Communication Settings"
        '
        'Label158
        '
        Me.Label158.AutoSize = True
        Me.Label158.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label158.Location = New System.Drawing.Point(184, 131)
        Me.Label158.Name = "Label158"
        Me.Label158.Size = New System.Drawing.Size(91, 13)
        Me.Label158.TabIndex = 97
        Me.Label158.Text = "Message Timeout"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label54.ForeColor = System.Drawing.Color.White
        Me.Label54.Location = New System.Drawing.Point(6, 32)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(52, 14)
        Me.Label54.TabIndex = 77
        Me.Label54.Text = "COM Port"
        '
        'Comms_485
        '
        Me.Comms_485.AutoSize = True
        Me.Comms_485.ForeColor = System.Drawing.Color.White
        Me.Comms_485.Location = New System.Drawing.Point(9, 154)
        Me.Comms_485.Name = "Comms_485"
        Me.Comms_485.Size = New System.Drawing.Size(58, 17)
        Me.Comms_485.TabIndex = 83
        Me.Comms_485.Text = "RS485"
        Me.Comms_485.UseVisualStyleBackColor = True
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(8, 80)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(98, 13)
        Me.Label88.TabIndex = 84
        Me.Label88.Text = "Address (Minimum):"
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(184, 107)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(106, 13)
        Me.Label44.TabIndex = 77
        Me.Label44.Text = "Message Break (ms):"
        '
        'NoReplyTimeOut
        '
        Me.NoReplyTimeOut.BackColor = System.Drawing.Color.Black
        Me.NoReplyTimeOut.ForeColor = System.Drawing.Color.Lime
        Me.NoReplyTimeOut.Location = New System.Drawing.Point(295, 127)
        Me.NoReplyTimeOut.Maximum = New Decimal(New Integer() {9999, 0, 0, 0})
        Me.NoReplyTimeOut.Name = "NoReplyTimeOut"
        Me.NoReplyTimeOut.Size = New System.Drawing.Size(72, 20)
        Me.NoReplyTimeOut.TabIndex = 96
        Me.NoReplyTimeOut.Value = New Decimal(New Integer() {50, 0, 0, 0})
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(184, 82)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(95, 13)
        Me.Label14.TabIndex = 67
        Me.Label14.Text = "Scan Interval (ms):"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(7, 106)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(101, 13)
        Me.Label84.TabIndex = 89
        Me.Label84.Text = "Address (Maximum):"
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label32.ForeColor = System.Drawing.Color.White
        Me.Label32.Location = New System.Drawing.Point(7, 106)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(90, 14)
        Me.Label32.TabIndex = 75
        Me.Label32.Text = "Node Connected:"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(6, 66)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(88, 13)
        Me.Label50.TabIndex = 113
        Me.Label50.Text = "Log Output Path:"
        '
        'SLG_Name
        '
        Me.SLG_Name.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SLG_Name.Location = New System.Drawing.Point(106, 141)
        Me.SLG_Name.Name = "SLG_Name"
        Me.SLG_Name.Size = New System.Drawing.Size(137, 20)
        Me.SLG_Name.TabIndex = 67
        '
        'SLG_Label
        '
        Me.SLG_Label.AutoSize = True
        Me.SLG_Label.Location = New System.Drawing.Point(6, 147)
        Me.SLG_Label.Name = "SLG_Label"
        Me.SLG_Label.Size = New System.Drawing.Size(85, 13)
        Me.SLG_Label.TabIndex = 71
        Me.SLG_Label.Text = "Serial Log Name"
        '
        'SLG_Enabled
        '
        Me.SLG_Enabled.AutoSize = True
        Me.SLG_Enabled.Location = New System.Drawing.Point(7, 121)
        Me.SLG_Enabled.Name = "SLG_Enabled"
        Me.SLG_Enabled.Size = New System.Drawing.Size(109, 17)
        Me.SLG_Enabled.TabIndex = 44
        Me.SLG_Enabled.Text = "Enable Serial Log"
        Me.SLG_Enabled.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.White
        Me.Label4.Location = New System.Drawing.Point(6, 51)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(98, 14)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Charger Firmware:"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.currentbatterydetectaction)
        Me.GroupBox4.Controls.Add(Me.Label129)
        Me.GroupBox4.Controls.Add(Me.Label106)
        Me.GroupBox4.Controls.Add(Me.Label108)
        Me.GroupBox4.Controls.Add(Me.Newalarmholdoff)
        Me.GroupBox4.Controls.Add(Me.CurrentAlarmHoldoff)
        Me.GroupBox4.Controls.Add(Me.Label323)
        Me.GroupBox4.Controls.Add(Me.Label58)
        Me.GroupBox4.Controls.Add(Me.CurrentCommissioningcharge)
        Me.GroupBox4.Controls.Add(Me.NewCommissioningcharge)
        Me.GroupBox4.Controls.Add(Me.Label221)
        Me.GroupBox4.Controls.Add(Me.Label320)
        Me.GroupBox4.Controls.Add(Me.newbatterycheckaction)
        Me.GroupBox4.Controls.Add(Me.newbattcheck_outputoff)
        Me.GroupBox4.Controls.Add(Me.Label316)
        Me.GroupBox4.Controls.Add(Me.NewBattDetectVoltage)
        Me.GroupBox4.Controls.Add(Me.CurrentBattDetectVoltage)
        Me.GroupBox4.Controls.Add(Me.Label318)
        Me.GroupBox4.Controls.Add(Me.newbatterymissing_outputoff)
        Me.GroupBox4.Controls.Add(Me.newbatterymissing_remainatfloat)
        Me.GroupBox4.Controls.Add(Me.Label313)
        Me.GroupBox4.Controls.Add(Me.NewBatteryMissingVoltage)
        Me.GroupBox4.Controls.Add(Me.CurrentBatteryMissing)
        Me.GroupBox4.Controls.Add(Me.Label315)
        Me.GroupBox4.Controls.Add(Me.Label295)
        Me.GroupBox4.Controls.Add(Me.newboostdropout_disable)
        Me.GroupBox4.Controls.Add(Me.Label272)
        Me.GroupBox4.Controls.Add(Me.CurrentAutoBoost)
        Me.GroupBox4.Controls.Add(Me.Label149)
        Me.GroupBox4.Controls.Add(Me.CurrentBoostDropOut)
        Me.GroupBox4.Controls.Add(Me.CurrentSlaveAddress)
        Me.GroupBox4.Controls.Add(Me.Label154)
        Me.GroupBox4.Controls.Add(Me.Label251)
        Me.GroupBox4.Controls.Add(Me.NewILimit)
        Me.GroupBox4.Controls.Add(Me.CurrentILimit)
        Me.GroupBox4.Controls.Add(Me.Label260)
        Me.GroupBox4.Controls.Add(Me.NewBoostDropOut)
        Me.GroupBox4.Controls.Add(Me.Label179)
        Me.GroupBox4.Controls.Add(Me.Label162)
        Me.GroupBox4.Controls.Add(Me.Label168)
        Me.GroupBox4.Controls.Add(Me.NewAutoBoost)
        Me.GroupBox4.Controls.Add(Me.Label153)
        Me.GroupBox4.Controls.Add(Me.NewBatteryCheck)
        Me.GroupBox4.Controls.Add(Me.CurrentBatteryCheck)
        Me.GroupBox4.Controls.Add(Me.Label80)
        Me.GroupBox4.Controls.Add(Me.Label19)
        Me.GroupBox4.Controls.Add(Me.ShapeContainer3)
        Me.GroupBox4.ForeColor = System.Drawing.Color.White
        Me.GroupBox4.Location = New System.Drawing.Point(6, 30)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(379, 320)
        Me.GroupBox4.TabIndex = 1
        Me.GroupBox4.TabStop = False
        '
        'currentbatterydetectaction
        '
        Me.currentbatterydetectaction.AutoSize = True
        Me.currentbatterydetectaction.ForeColor = System.Drawing.Color.Lime
        Me.currentbatterydetectaction.Location = New System.Drawing.Point(153, 162)
        Me.currentbatterydetectaction.Name = "currentbatterydetectaction"
        Me.currentbatterydetectaction.Size = New System.Drawing.Size(58, 13)
        Me.currentbatterydetectaction.TabIndex = 238
        Me.currentbatterydetectaction.Text = "No Device"
        '
        'Label129
        '
        Me.Label129.AutoSize = True
        Me.Label129.Location = New System.Drawing.Point(224, 205)
        Me.Label129.Name = "Label129"
        Me.Label129.Size = New System.Drawing.Size(16, 13)
        Me.Label129.TabIndex = 237
        Me.Label129.Text = "or"
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(292, 252)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(16, 13)
        Me.Label106.TabIndex = 236
        Me.Label106.Text = "or"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(250, 74)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(59, 13)
        Me.Label108.TabIndex = 234
        Me.Label108.Text = "New Value"
        '
        'Newalarmholdoff
        '
        Me.Newalarmholdoff.BackColor = System.Drawing.Color.Black
        Me.Newalarmholdoff.ForeColor = System.Drawing.Color.Lime
        Me.Newalarmholdoff.Location = New System.Drawing.Point(315, 69)
        Me.Newalarmholdoff.Maximum = New Decimal(New Integer() {240, 0, 0, 0})
        Me.Newalarmholdoff.Name = "Newalarmholdoff"
        Me.Newalarmholdoff.Size = New System.Drawing.Size(56, 20)
        Me.Newalarmholdoff.TabIndex = 233
        Me.Newalarmholdoff.Value = New Decimal(New Integer() {120, 0, 0, 0})
        '
        'CurrentAlarmHoldoff
        '
        Me.CurrentAlarmHoldoff.AutoSize = True
        Me.CurrentAlarmHoldoff.ForeColor = System.Drawing.Color.Lime
        Me.CurrentAlarmHoldoff.Location = New System.Drawing.Point(153, 74)
        Me.CurrentAlarmHoldoff.Name = "CurrentAlarmHoldoff"
        Me.CurrentAlarmHoldoff.Size = New System.Drawing.Size(58, 13)
        Me.CurrentAlarmHoldoff.TabIndex = 232
        Me.CurrentAlarmHoldoff.Text = "No Device"
        '
        'Label323
        '
        Me.Label323.AutoSize = True
        Me.Label323.Location = New System.Drawing.Point(7, 74)
        Me.Label323.Name = "Label323"
        Me.Label323.Size = New System.Drawing.Size(104, 13)
        Me.Label323.TabIndex = 231
        Me.Label323.Text = "Alarm Hold Off (sec):"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(250, 301)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(59, 13)
        Me.Label58.TabIndex = 230
        Me.Label58.Text = "New Value"
        '
        'CurrentCommissioningcharge
        '
        Me.CurrentCommissioningcharge.AutoSize = True
        Me.CurrentCommissioningcharge.ForeColor = System.Drawing.Color.Lime
        Me.CurrentCommissioningcharge.Location = New System.Drawing.Point(153, 301)
        Me.CurrentCommissioningcharge.Name = "CurrentCommissioningcharge"
        Me.CurrentCommissioningcharge.Size = New System.Drawing.Size(58, 13)
        Me.CurrentCommissioningcharge.TabIndex = 229
        Me.CurrentCommissioningcharge.Text = "No Device"
        '
        'NewCommissioningcharge
        '
        Me.NewCommissioningcharge.BackColor = System.Drawing.Color.Black
        Me.NewCommissioningcharge.ForeColor = System.Drawing.Color.Lime
        Me.NewCommissioningcharge.Location = New System.Drawing.Point(313, 296)
        Me.NewCommissioningcharge.Maximum = New Decimal(New Integer() {65535, 0, 0, 0})
        Me.NewCommissioningcharge.Name = "NewCommissioningcharge"
        Me.NewCommissioningcharge.Size = New System.Drawing.Size(58, 20)
        Me.NewCommissioningcharge.TabIndex = 227
        Me.NewCommissioningcharge.Value = New Decimal(New Integer() {360, 0, 0, 0})
        '
        'Label221
        '
        Me.Label221.AutoSize = True
        Me.Label221.Location = New System.Drawing.Point(7, 301)
        Me.Label221.Name = "Label221"
        Me.Label221.Size = New System.Drawing.Size(143, 13)
        Me.Label221.TabIndex = 226
        Me.Label221.Text = "Commissioning Charge (mins)"
        '
        'Label320
        '
        Me.Label320.AutoSize = True
        Me.Label320.Location = New System.Drawing.Point(7, 162)
        Me.Label320.Name = "Label320"
        Me.Label320.Size = New System.Drawing.Size(134, 13)
        Me.Label320.TabIndex = 225
        Me.Label320.Text = "Battery Detect Action (sec)"
        Me.ToolTip1.SetToolTip(Me.Label320, "Action by SNTL150P when battery is missing")
        '
        'newbatterycheckaction
        '
        Me.newbatterycheckaction.BackColor = System.Drawing.Color.Black
        Me.newbatterycheckaction.ForeColor = System.Drawing.Color.Lime
        Me.newbatterycheckaction.Location = New System.Drawing.Point(315, 156)
        Me.newbatterycheckaction.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.newbatterycheckaction.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.newbatterycheckaction.Name = "newbatterycheckaction"
        Me.newbatterycheckaction.Size = New System.Drawing.Size(56, 20)
        Me.newbatterycheckaction.TabIndex = 222
        Me.newbatterycheckaction.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'newbattcheck_outputoff
        '
        Me.newbattcheck_outputoff.AutoSize = True
        Me.newbattcheck_outputoff.Location = New System.Drawing.Point(245, 160)
        Me.newbattcheck_outputoff.Name = "newbattcheck_outputoff"
        Me.newbattcheck_outputoff.Size = New System.Drawing.Size(64, 17)
        Me.newbattcheck_outputoff.TabIndex = 221
        Me.newbattcheck_outputoff.Text = "Off for..."
        Me.newbattcheck_outputoff.UseVisualStyleBackColor = True
        '
        'Label316
        '
        Me.Label316.AutoSize = True
        Me.Label316.Location = New System.Drawing.Point(250, 137)
        Me.Label316.Name = "Label316"
        Me.Label316.Size = New System.Drawing.Size(59, 13)
        Me.Label316.TabIndex = 219
        Me.Label316.Text = "New Value"
        '
        'NewBattDetectVoltage
        '
        Me.NewBattDetectVoltage.BackColor = System.Drawing.Color.Black
        Me.NewBattDetectVoltage.DecimalPlaces = 1
        Me.NewBattDetectVoltage.ForeColor = System.Drawing.Color.Lime
        Me.NewBattDetectVoltage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NewBattDetectVoltage.Location = New System.Drawing.Point(315, 132)
        Me.NewBattDetectVoltage.Maximum = New Decimal(New Integer() {24, 0, 0, 0})
        Me.NewBattDetectVoltage.Minimum = New Decimal(New Integer() {3, 0, 0, 0})
        Me.NewBattDetectVoltage.Name = "NewBattDetectVoltage"
        Me.NewBattDetectVoltage.Size = New System.Drawing.Size(56, 20)
        Me.NewBattDetectVoltage.TabIndex = 218
        Me.ToolTip1.SetToolTip(Me.NewBattDetectVoltage, resources.GetString("NewBattDetectVoltage.ToolTip"))
        Me.NewBattDetectVoltage.Value = New Decimal(New Integer() {3, 0, 0, 0})
        '
        'CurrentBattDetectVoltage
        '
        Me.CurrentBattDetectVoltage.AutoSize = True
        Me.CurrentBattDetectVoltage.ForeColor = System.Drawing.Color.Lime
        Me.CurrentBattDetectVoltage.Location = New System.Drawing.Point(153, 137)
        Me.CurrentBattDetectVoltage.Name = "CurrentBattDetectVoltage"
        Me.CurrentBattDetectVoltage.Size = New System.Drawing.Size(58, 13)
        Me.CurrentBattDetectVoltage.TabIndex = 217
        Me.CurrentBattDetectVoltage.Text = "No Device"
        '
        'Label318
        '
        Me.Label318.AutoSize = True
        Me.Label318.Location = New System.Drawing.Point(7, 137)
        Me.Label318.Name = "Label318"
        Me.Label318.Size = New System.Drawing.Size(142, 13)
        Me.Label318.TabIndex = 216
        Me.Label318.Text = "Battery Detect Voltage (Vdc)"
        Me.ToolTip1.SetToolTip(Me.Label318, "Action by SNTL150P when battery is missing")
        '
        'newbatterymissing_outputoff
        '
        Me.newbatterymissing_outputoff.AutoSize = True
        Me.newbatterymissing_outputoff.Location = New System.Drawing.Point(245, 203)
        Me.newbatterymissing_outputoff.Name = "newbatterymissing_outputoff"
        Me.newbatterymissing_outputoff.Size = New System.Drawing.Size(75, 17)
        Me.newbatterymissing_outputoff.TabIndex = 215
        Me.newbatterymissing_outputoff.Text = "Output Off"
        Me.newbatterymissing_outputoff.UseVisualStyleBackColor = True
        '
        'newbatterymissing_remainatfloat
        '
        Me.newbatterymissing_remainatfloat.AutoSize = True
        Me.newbatterymissing_remainatfloat.Location = New System.Drawing.Point(325, 203)
        Me.newbatterymissing_remainatfloat.Name = "newbatterymissing_remainatfloat"
        Me.newbatterymissing_remainatfloat.Size = New System.Drawing.Size(49, 17)
        Me.newbatterymissing_remainatfloat.TabIndex = 214
        Me.newbatterymissing_remainatfloat.Text = "Float"
        Me.newbatterymissing_remainatfloat.UseVisualStyleBackColor = True
        '
        'Label313
        '
        Me.Label313.AutoSize = True
        Me.Label313.Location = New System.Drawing.Point(250, 186)
        Me.Label313.Name = "Label313"
        Me.Label313.Size = New System.Drawing.Size(59, 13)
        Me.Label313.TabIndex = 212
        Me.Label313.Text = "New Value"
        '
        'NewBatteryMissingVoltage
        '
        Me.NewBatteryMissingVoltage.BackColor = System.Drawing.Color.Black
        Me.NewBatteryMissingVoltage.DecimalPlaces = 1
        Me.NewBatteryMissingVoltage.ForeColor = System.Drawing.Color.Lime
        Me.NewBatteryMissingVoltage.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NewBatteryMissingVoltage.Location = New System.Drawing.Point(315, 181)
        Me.NewBatteryMissingVoltage.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.NewBatteryMissingVoltage.Minimum = New Decimal(New Integer() {75, 0, 0, 65536})
        Me.NewBatteryMissingVoltage.Name = "NewBatteryMissingVoltage"
        Me.NewBatteryMissingVoltage.Size = New System.Drawing.Size(56, 20)
        Me.NewBatteryMissingVoltage.TabIndex = 211
        Me.NewBatteryMissingVoltage.Value = New Decimal(New Integer() {8, 0, 0, 0})
        '
        'CurrentBatteryMissing
        '
        Me.CurrentBatteryMissing.AutoSize = True
        Me.CurrentBatteryMissing.ForeColor = System.Drawing.Color.Lime
        Me.CurrentBatteryMissing.Location = New System.Drawing.Point(153, 186)
        Me.CurrentBatteryMissing.Name = "CurrentBatteryMissing"
        Me.CurrentBatteryMissing.Size = New System.Drawing.Size(58, 13)
        Me.CurrentBatteryMissing.TabIndex = 210
        Me.CurrentBatteryMissing.Text = "No Device"
        '
        'Label315
        '
        Me.Label315.AutoSize = True
        Me.Label315.Location = New System.Drawing.Point(7, 186)
        Me.Label315.Name = "Label315"
        Me.Label315.Size = New System.Drawing.Size(139, 13)
        Me.Label315.TabIndex = 209
        Me.Label315.Text = "Battery Missing Action (Vdc)"
        Me.ToolTip1.SetToolTip(Me.Label315, "Action by SNTL150P when battery is missing")
        '
        'Label295
        '
        Me.Label295.AutoSize = True
        Me.Label295.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label295.ForeColor = System.Drawing.Color.White
        Me.Label295.Location = New System.Drawing.Point(6, 92)
        Me.Label295.Name = "Label295"
        Me.Label295.Size = New System.Drawing.Size(197, 18)
        Me.Label295.TabIndex = 208
        Me.Label295.Text = "Battery Check Settings"
        '
        'newboostdropout_disable
        '
        Me.newboostdropout_disable.AutoSize = True
        Me.newboostdropout_disable.Location = New System.Drawing.Point(314, 251)
        Me.newboostdropout_disable.Name = "newboostdropout_disable"
        Me.newboostdropout_disable.Size = New System.Drawing.Size(61, 17)
        Me.newboostdropout_disable.TabIndex = 175
        Me.newboostdropout_disable.Text = "Disable"
        Me.newboostdropout_disable.UseVisualStyleBackColor = True
        '
        'Label272
        '
        Me.Label272.AutoSize = True
        Me.Label272.Location = New System.Drawing.Point(250, 274)
        Me.Label272.Name = "Label272"
        Me.Label272.Size = New System.Drawing.Size(59, 13)
        Me.Label272.TabIndex = 207
        Me.Label272.Text = "New Value"
        '
        'CurrentAutoBoost
        '
        Me.CurrentAutoBoost.AutoSize = True
        Me.CurrentAutoBoost.ForeColor = System.Drawing.Color.Lime
        Me.CurrentAutoBoost.Location = New System.Drawing.Point(154, 274)
        Me.CurrentAutoBoost.Name = "CurrentAutoBoost"
        Me.CurrentAutoBoost.Size = New System.Drawing.Size(58, 13)
        Me.CurrentAutoBoost.TabIndex = 206
        Me.CurrentAutoBoost.Text = "No Device"
        '
        'Label149
        '
        Me.Label149.AutoSize = True
        Me.Label149.Location = New System.Drawing.Point(250, 234)
        Me.Label149.Name = "Label149"
        Me.Label149.Size = New System.Drawing.Size(59, 13)
        Me.Label149.TabIndex = 205
        Me.Label149.Text = "New Value"
        '
        'CurrentBoostDropOut
        '
        Me.CurrentBoostDropOut.AutoSize = True
        Me.CurrentBoostDropOut.ForeColor = System.Drawing.Color.Lime
        Me.CurrentBoostDropOut.Location = New System.Drawing.Point(153, 234)
        Me.CurrentBoostDropOut.Name = "CurrentBoostDropOut"
        Me.CurrentBoostDropOut.Size = New System.Drawing.Size(58, 13)
        Me.CurrentBoostDropOut.TabIndex = 204
        Me.CurrentBoostDropOut.Text = "No Device"
        '
        'CurrentSlaveAddress
        '
        Me.CurrentSlaveAddress.AutoSize = True
        Me.CurrentSlaveAddress.ForeColor = System.Drawing.Color.Lime
        Me.CurrentSlaveAddress.Location = New System.Drawing.Point(153, 31)
        Me.CurrentSlaveAddress.Name = "CurrentSlaveAddress"
        Me.CurrentSlaveAddress.Size = New System.Drawing.Size(58, 13)
        Me.CurrentSlaveAddress.TabIndex = 91
        Me.CurrentSlaveAddress.Text = "No Device"
        Me.CurrentSlaveAddress.Visible = False
        '
        'Label154
        '
        Me.Label154.AutoSize = True
        Me.Label154.Location = New System.Drawing.Point(7, 31)
        Me.Label154.Name = "Label154"
        Me.Label154.Size = New System.Drawing.Size(77, 13)
        Me.Label154.TabIndex = 90
        Me.Label154.Text = "Node Address:"
        Me.Label154.Visible = False
        '
        'Label251
        '
        Me.Label251.AutoSize = True
        Me.Label251.Location = New System.Drawing.Point(250, 51)
        Me.Label251.Name = "Label251"
        Me.Label251.Size = New System.Drawing.Size(59, 13)
        Me.Label251.TabIndex = 162
        Me.Label251.Text = "New Value"
        '
        'NewILimit
        '
        Me.NewILimit.BackColor = System.Drawing.Color.Black
        Me.NewILimit.DecimalPlaces = 1
        Me.NewILimit.ForeColor = System.Drawing.Color.Lime
        Me.NewILimit.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NewILimit.Location = New System.Drawing.Point(315, 46)
        Me.NewILimit.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NewILimit.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.NewILimit.Name = "NewILimit"
        Me.NewILimit.Size = New System.Drawing.Size(56, 20)
        Me.NewILimit.TabIndex = 161
        Me.NewILimit.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'CurrentILimit
        '
        Me.CurrentILimit.AutoSize = True
        Me.CurrentILimit.ForeColor = System.Drawing.Color.Lime
        Me.CurrentILimit.Location = New System.Drawing.Point(153, 51)
        Me.CurrentILimit.Name = "CurrentILimit"
        Me.CurrentILimit.Size = New System.Drawing.Size(58, 13)
        Me.CurrentILimit.TabIndex = 160
        Me.CurrentILimit.Text = "No Device"
        '
        'Label260
        '
        Me.Label260.AutoSize = True
        Me.Label260.Location = New System.Drawing.Point(7, 51)
        Me.Label260.Name = "Label260"
        Me.Label260.Size = New System.Drawing.Size(102, 13)
        Me.Label260.TabIndex = 159
        Me.Label260.Text = "Current Limit (amps):"
        '
        'NewBoostDropOut
        '
        Me.NewBoostDropOut.BackColor = System.Drawing.Color.Black
        Me.NewBoostDropOut.DecimalPlaces = 1
        Me.NewBoostDropOut.ForeColor = System.Drawing.Color.Lime
        Me.NewBoostDropOut.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.NewBoostDropOut.Location = New System.Drawing.Point(313, 229)
        Me.NewBoostDropOut.Maximum = New Decimal(New Integer() {6, 0, 0, 0})
        Me.NewBoostDropOut.Name = "NewBoostDropOut"
        Me.NewBoostDropOut.Size = New System.Drawing.Size(58, 20)
        Me.NewBoostDropOut.TabIndex = 157
        '
        'Label179
        '
        Me.Label179.AutoSize = True
        Me.Label179.Location = New System.Drawing.Point(7, 234)
        Me.Label179.Name = "Label179"
        Me.Label179.Size = New System.Drawing.Size(114, 13)
        Me.Label179.TabIndex = 156
        Me.Label179.Text = "Boost Drop-Out (amps)"
        '
        'Label162
        '
        Me.Label162.AutoSize = True
        Me.Label162.Location = New System.Drawing.Point(250, 113)
        Me.Label162.Name = "Label162"
        Me.Label162.Size = New System.Drawing.Size(59, 13)
        Me.Label162.TabIndex = 104
        Me.Label162.Text = "New Value"
        '
        'Label168
        '
        Me.Label168.AutoSize = True
        Me.Label168.Location = New System.Drawing.Point(7, 274)
        Me.Label168.Name = "Label168"
        Me.Label168.Size = New System.Drawing.Size(120, 13)
        Me.Label168.TabIndex = 97
        Me.Label168.Text = "Auto-Boost Every (days)"
        '
        'NewAutoBoost
        '
        Me.NewAutoBoost.BackColor = System.Drawing.Color.Black
        Me.NewAutoBoost.ForeColor = System.Drawing.Color.Lime
        Me.NewAutoBoost.Location = New System.Drawing.Point(313, 269)
        Me.NewAutoBoost.Maximum = New Decimal(New Integer() {31, 0, 0, 0})
        Me.NewAutoBoost.Name = "NewAutoBoost"
        Me.NewAutoBoost.Size = New System.Drawing.Size(58, 20)
        Me.NewAutoBoost.TabIndex = 99
        '
        'Label153
        '
        Me.Label153.AutoSize = True
        Me.Label153.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label153.ForeColor = System.Drawing.Color.White
        Me.Label153.Location = New System.Drawing.Point(6, 213)
        Me.Label153.Name = "Label153"
        Me.Label153.Size = New System.Drawing.Size(128, 18)
        Me.Label153.TabIndex = 91
        Me.Label153.Text = "Boost Settings"
        '
        'NewBatteryCheck
        '
        Me.NewBatteryCheck.BackColor = System.Drawing.Color.Black
        Me.NewBatteryCheck.ForeColor = System.Drawing.Color.Lime
        Me.NewBatteryCheck.Location = New System.Drawing.Point(315, 108)
        Me.NewBatteryCheck.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.NewBatteryCheck.Name = "NewBatteryCheck"
        Me.NewBatteryCheck.Size = New System.Drawing.Size(56, 20)
        Me.NewBatteryCheck.TabIndex = 95
        Me.NewBatteryCheck.Value = New Decimal(New Integer() {60, 0, 0, 0})
        '
        'CurrentBatteryCheck
        '
        Me.CurrentBatteryCheck.AutoSize = True
        Me.CurrentBatteryCheck.ForeColor = System.Drawing.Color.Lime
        Me.CurrentBatteryCheck.Location = New System.Drawing.Point(153, 113)
        Me.CurrentBatteryCheck.Name = "CurrentBatteryCheck"
        Me.CurrentBatteryCheck.Size = New System.Drawing.Size(58, 13)
        Me.CurrentBatteryCheck.TabIndex = 93
        Me.CurrentBatteryCheck.Text = "No Device"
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
        Me.Label19.Location = New System.Drawing.Point(7, 113)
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
        Me.ShapeContainer3.Size = New System.Drawing.Size(373, 301)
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
        'CurrentInput1Action
        '
        Me.CurrentInput1Action.ForeColor = System.Drawing.Color.Lime
        Me.CurrentInput1Action.Location = New System.Drawing.Point(6, 41)
        Me.CurrentInput1Action.Name = "CurrentInput1Action"
        Me.CurrentInput1Action.Size = New System.Drawing.Size(175, 18)
        Me.CurrentInput1Action.TabIndex = 167
        Me.CurrentInput1Action.Text = "No Device"
        '
        'NewInput1Action
        '
        Me.NewInput1Action.BackColor = System.Drawing.Color.White
        Me.NewInput1Action.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NewInput1Action.FormattingEnabled = True
        Me.NewInput1Action.Location = New System.Drawing.Point(185, 34)
        Me.NewInput1Action.Name = "NewInput1Action"
        Me.NewInput1Action.Size = New System.Drawing.Size(189, 21)
        Me.NewInput1Action.TabIndex = 164
        '
        'Panel_CustomProfile
        '
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileBoostDisabled)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfile_Upload)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfile_Save)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfile_Delete)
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
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileName)
        Me.Panel_CustomProfile.Controls.Add(Me.Label127)
        Me.Panel_CustomProfile.Controls.Add(Me.CustomProfileList)
        Me.Panel_CustomProfile.Controls.Add(Me.Label97)
        Me.Panel_CustomProfile.Controls.Add(Me.Label119)
        Me.Panel_CustomProfile.Controls.Add(Me.Label121)
        Me.Panel_CustomProfile.Controls.Add(Me.Label122)
        Me.Panel_CustomProfile.Controls.Add(Me.Label123)
        Me.Panel_CustomProfile.Controls.Add(Me.Label120)
        Me.Panel_CustomProfile.Controls.Add(Me.Label128)
        Me.Panel_CustomProfile.ForeColor = System.Drawing.Color.White
        Me.Panel_CustomProfile.Location = New System.Drawing.Point(420, 30)
        Me.Panel_CustomProfile.Name = "Panel_CustomProfile"
        Me.Panel_CustomProfile.Size = New System.Drawing.Size(379, 223)
        Me.Panel_CustomProfile.TabIndex = 135
        Me.Panel_CustomProfile.TabStop = False
        '
        'CustomProfileBoostDisabled
        '
        Me.CustomProfileBoostDisabled.AutoSize = True
        Me.CustomProfileBoostDisabled.Location = New System.Drawing.Point(50, 99)
        Me.CustomProfileBoostDisabled.Name = "CustomProfileBoostDisabled"
        Me.CustomProfileBoostDisabled.Size = New System.Drawing.Size(65, 17)
        Me.CustomProfileBoostDisabled.TabIndex = 204
        Me.CustomProfileBoostDisabled.Text = "(disable)"
        Me.CustomProfileBoostDisabled.UseVisualStyleBackColor = True
        '
        'CustomProfileCellCount
        '
        Me.CustomProfileCellCount.BackColor = System.Drawing.Color.Black
        Me.CustomProfileCellCount.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.CustomProfileCellCount.ForeColor = System.Drawing.Color.Lime
        Me.CustomProfileCellCount.Location = New System.Drawing.Point(312, 146)
        Me.CustomProfileCellCount.Maximum = New Decimal(New Integer() {25, 0, 0, 0})
        Me.CustomProfileCellCount.Name = "CustomProfileCellCount"
        Me.CustomProfileCellCount.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileCellCount.TabIndex = 158
        '
        'Label100
        '
        Me.Label100.AutoSize = True
        Me.Label100.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label100.Location = New System.Drawing.Point(200, 123)
        Me.Label100.Name = "Label100"
        Me.Label100.Size = New System.Drawing.Size(121, 14)
        Me.Label100.TabIndex = 157
        Me.Label100.Text = "Battery Construction"
        '
        'Label99
        '
        Me.Label99.AutoSize = True
        Me.Label99.Location = New System.Drawing.Point(6, 146)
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
        Me.CustomProfileBoostTimer.Location = New System.Drawing.Point(123, 144)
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
        Me.CustomProfileHigh.Location = New System.Drawing.Point(312, 100)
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
        Me.CustomProfileLow.Location = New System.Drawing.Point(312, 78)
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
        Me.CustomProfileBoostInitiate.Location = New System.Drawing.Point(123, 122)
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
        Me.CustomProfileBoost.Location = New System.Drawing.Point(123, 100)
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
        Me.CustomProfileFloat.Location = New System.Drawing.Point(123, 78)
    End Sub

End Class
