Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        '
        'ChargerPowered
        '
        Me.ChargerPowered.Location = New System.Drawing.Point(135, 117)
        Me.ChargerPowered.Name = "ChargerPowered"
        Me.ChargerPowered.Size = New System.Drawing.Size(77, 17)
        Me.ChargerPowered.TabIndex = 190
        Me.ChargerPowered.TabStop = True
        Me.ChargerPowered.Text = "Connected"
        Me.ToolTip1.SetToolTip(Me.ChargerPowered, "Charger has been detected as powered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and communic" & _
                "ating on selected Port")
        Me.ChargerPowered.UseVisualStyleBackColor = True
        '
        'Progresstext
        '
        Me.Progresstext.ForeColor = System.Drawing.Color.Lime
        Me.Progresstext.Location = New System.Drawing.Point(5, 96)
        Me.Progresstext.Name = "Progresstext"
        Me.Progresstext.Size = New System.Drawing.Size(208, 20)
        Me.Progresstext.TabIndex = 96
        Me.Progresstext.Text = "No update in progress"
        Me.Progresstext.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.Lime
        Me.ProgressBar1.Location = New System.Drawing.Point(5, 73)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(208, 21)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 97
        '
        'Label161
        '
        Me.Label161.AutoSize = True
        Me.Label161.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label161.ForeColor = System.Drawing.Color.White
        Me.Label161.Location = New System.Drawing.Point(3, 3)
        Me.Label161.Name = "Label161"
        Me.Label161.Size = New System.Drawing.Size(147, 18)
        Me.Label161.TabIndex = 88
        Me.Label161.Text = "Firmware Upload"
        '
        'FirmwareFileUploadInstruction
        '
        Me.FirmwareFileUploadInstruction.ForeColor = System.Drawing.Color.Lime
        Me.FirmwareFileUploadInstruction.Location = New System.Drawing.Point(5, 41)
        Me.FirmwareFileUploadInstruction.Name = "FirmwareFileUploadInstruction"
        Me.FirmwareFileUploadInstruction.Size = New System.Drawing.Size(208, 30)
        Me.FirmwareFileUploadInstruction.TabIndex = 96
        Me.FirmwareFileUploadInstruction.Text = "Select firmware file to load"
        '
        'Panel_ChargerDisconnected
        '
        Me.Panel_ChargerDisconnected.Controls.Add(Me.Label155)
        Me.Panel_ChargerDisconnected.Controls.Add(Me.Label77)
        Me.Panel_ChargerDisconnected.Controls.Add(Me.PictureBox3)
        Me.Panel_ChargerDisconnected.Location = New System.Drawing.Point(3, 28)
        Me.Panel_ChargerDisconnected.Name = "Panel_ChargerDisconnected"
        Me.Panel_ChargerDisconnected.Size = New System.Drawing.Size(218, 180)
        Me.Panel_ChargerDisconnected.TabIndex = 88
        '
        'Label155
        '
        Me.Label155.AutoSize = True
        Me.Label155.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label155.ForeColor = System.Drawing.Color.White
        Me.Label155.Location = New System.Drawing.Point(97, 19)
        Me.Label155.Name = "Label155"
        Me.Label155.Size = New System.Drawing.Size(94, 36)
        Me.Label155.TabIndex = 69
        Me.Label155.Text = "No Device " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Connected"
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label77.ForeColor = System.Drawing.Color.White
        Me.Label77.Location = New System.Drawing.Point(4, 71)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(192, 65)
        Me.Label77.TabIndex = 68
        Me.Label77.Text = "Use the Application Settings" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to connect and set Log In Rights" & _
            "." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Use t" & _
            "he Communication Options" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "to enable/disable logging."
        '
        'PictureBox3
        '
        Me.PictureBox3.BackColor = System.Drawing.Color.Black
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(70, 60)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox3.TabIndex = 0
        Me.PictureBox3.TabStop = False
        '
        'ChargerDashboard1
        '
        Me.ChargerDashboard1.Controls.Add(Me.Label330)
        Me.ChargerDashboard1.Controls.Add(Me.mainsfailindicator)
        Me.ChargerDashboard1.Controls.Add(Me.Label29)
        Me.ChargerDashboard1.Controls.Add(Me.ChargerPower)
        Me.ChargerDashboard1.Controls.Add(Me.ActiveMasterState)
        Me.ChargerDashboard1.Controls.Add(Me.Label94)
        Me.ChargerDashboard1.Controls.Add(Me.ActiveCommissioningChargeState)
        Me.ChargerDashboard1.Controls.Add(Me.Label9)
        Me.ChargerDashboard1.Controls.Add(Me.Label216)
        Me.ChargerDashboard1.Controls.Add(Me.ActivePowerOnBoostState)
        Me.ChargerDashboard1.Controls.Add(Me.Label124)
        Me.ChargerDashboard1.Controls.Add(Me.Label215)
        Me.ChargerDashboard1.Controls.Add(Me.ActiveOutputOnState)
        Me.ChargerDashboard1.Controls.Add(Me.Label112)
        Me.ChargerDashboard1.Controls.Add(Me.Label214)
        Me.ChargerDashboard1.Controls.Add(Me.ActiveRelayState)
        Me.ChargerDashboard1.Controls.Add(Me.ActiveInput1State)
        Me.ChargerDashboard1.Controls.Add(Me.HighIndicator)
        Me.ChargerDashboard1.Controls.Add(Me.Label159)
        Me.ChargerDashboard1.Controls.Add(Me.Label156)
        Me.ChargerDashboard1.Controls.Add(Me.LowIndicator)
        Me.ChargerDashboard1.Controls.Add(Me.ChargerVolts)
        Me.ChargerDashboard1.Controls.Add(Me.BattTemp)
        Me.ChargerDashboard1.Controls.Add(Me.ChargeFailIndicator)
        Me.ChargerDashboard1.Controls.Add(Me.ChargerPWM)
        Me.ChargerDashboard1.Controls.Add(Me.Label213)
        Me.ChargerDashboard1.Controls.Add(Me.ChargerAmps)
        Me.ChargerDashboard1.Location = New System.Drawing.Point(435, 110)
        Me.ChargerDashboard1.Name = "ChargerDashboard1"
        Me.ChargerDashboard1.Size = New System.Drawing.Size(580, 211)
        Me.ChargerDashboard1.TabIndex = 130
        Me.ChargerDashboard1.Visible = False
        '
        'Label330
        '
        Me.Label330.AutoSize = True
        Me.Label330.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label330.ForeColor = System.Drawing.Color.White
        Me.Label330.Location = New System.Drawing.Point(493, 26)
        Me.Label330.Name = "Label330"
        Me.Label330.Size = New System.Drawing.Size(35, 28)
        Me.Label330.TabIndex = 157
        Me.Label330.Text = "Mains" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fail"
        '
        'mainsfailindicator
        '
        Me.mainsfailindicator.Enabled = True
        Me.mainsfailindicator.Location = New System.Drawing.Point(548, 26)
        Me.mainsfailindicator.Name = "mainsfailindicator"
        Me.mainsfailindicator.OcxState = CType(resources.GetObject("mainsfailindicator.OcxState"), System.Windows.Forms.AxHost.State)
        Me.mainsfailindicator.Size = New System.Drawing.Size(25, 25)
        Me.mainsfailindicator.TabIndex = 156
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label29.ForeColor = System.Drawing.Color.Lime
        Me.Label29.Location = New System.Drawing.Point(123, 4)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(67, 15)
        Me.Label29.TabIndex = 155
        Me.Label29.Text = "Power (W)"
        '
        'ChargerPower
        '
        Me.ChargerPower.Location = New System.Drawing.Point(128, 17)
        Me.ChargerPower.Name = "ChargerPower"
        Me.ChargerPower.OcxState = CType(resources.GetObject("ChargerPower.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChargerPower.Size = New System.Drawing.Size(50, 29)
        Me.ChargerPower.TabIndex = 104
        '
        'ActiveMasterState
        '
        Me.ActiveMasterState.Enabled = True
        Me.ActiveMasterState.Location = New System.Drawing.Point(223, 180)
        Me.ActiveMasterState.Name = "ActiveMasterState"
        Me.ActiveMasterState.OcxState = CType(resources.GetObject("ActiveMasterState.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ActiveMasterState.Size = New System.Drawing.Size(93, 25)
        Me.ActiveMasterState.TabIndex = 154
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label94.ForeColor = System.Drawing.Color.White
        Me.Label94.Location = New System.Drawing.Point(224, 162)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(76, 14)
        Me.Label94.TabIndex = 153
        Me.Label94.Text = "Comms Status"
        '
        'ActiveCommissioningChargeState
        '
        Me.ActiveCommissioningChargeState.Enabled = True
        Me.ActiveCommissioningChargeState.Location = New System.Drawing.Point(126, 180)
        Me.ActiveCommissioningChargeState.Name = "ActiveCommissioningChargeState"
        Me.ActiveCommissioningChargeState.OcxState = CType(resources.GetObject("ActiveCommissioningChargeState.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ActiveCommissioningChargeState.Size = New System.Drawing.Size(92, 25)
        Me.ActiveCommissioningChargeState.TabIndex = 152
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(126, 162)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(78, 14)
        Me.Label9.TabIndex = 151
        Me.Label9.Text = "Commissioning"
        '
        'Label216
        '
        Me.Label216.AutoSize = True
        Me.Label216.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label216.ForeColor = System.Drawing.Color.White
        Me.Label216.Location = New System.Drawing.Point(493, 122)
        Me.Label216.Name = "Label216"
        Me.Label216.Size = New System.Drawing.Size(35, 28)
        Me.Label216.TabIndex = 150
        Me.Label216.Text = "High" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alarm"
        '
        'ActivePowerOnBoostState
        '
        Me.ActivePowerOnBoostState.Enabled = True
        Me.ActivePowerOnBoostState.Location = New System.Drawing.Point(8, 180)
        Me.ActivePowerOnBoostState.Name = "ActivePowerOnBoostState"
        Me.ActivePowerOnBoostState.OcxState = CType(resources.GetObject("ActivePowerOnBoostState.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ActivePowerOnBoostState.Size = New System.Drawing.Size(113, 25)
        Me.ActivePowerOnBoostState.TabIndex = 142
        '
        'Label124
        '
        Me.Label124.AutoSize = True
        Me.Label124.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label124.ForeColor = System.Drawing.Color.White
        Me.Label124.Location = New System.Drawing.Point(8, 162)
        Me.Label124.Name = "Label124"
        Me.Label124.Size = New System.Drawing.Size(69, 14)
        Me.Label124.TabIndex = 141
        Me.Label124.Text = "Boost Status"
        '
        'Label215
        '
        Me.Label215.AutoSize = True
        Me.Label215.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label215.ForeColor = System.Drawing.Color.White
        Me.Label215.Location = New System.Drawing.Point(493, 90)
        Me.Label215.Name = "Label215"
        Me.Label215.Size = New System.Drawing.Size(35, 28)
        Me.Label215.TabIndex = 149
        Me.Label215.Text = "Low" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Alarm"
        '
        'ActiveOutputOnState
        '
        Me.ActiveOutputOnState.Enabled = True
        Me.ActiveOutputOnState.Location = New System.Drawing.Point(408, 180)
        Me.ActiveOutputOnState.Name = "ActiveOutputOnState"
        Me.ActiveOutputOnState.OcxState = CType(resources.GetObject("ActiveOutputOnState.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ActiveOutputOnState.Size = New System.Drawing.Size(78, 25)
        Me.ActiveOutputOnState.TabIndex = 140
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label112.ForeColor = System.Drawing.Color.White
        Me.Label112.Location = New System.Drawing.Point(411, 162)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(73, 14)
        Me.Label112.TabIndex = 139
        Me.Label112.Text = "Output Status"
        '
        'Label214
        '
        Me.Label214.AutoSize = True
        Me.Label214.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label214.ForeColor = System.Drawing.Color.White
        Me.Label214.Location = New System.Drawing.Point(493, 58)
        Me.Label214.Name = "Label214"
        Me.Label214.Size = New System.Drawing.Size(42, 28)
        Me.Label214.TabIndex = 148
        Me.Label214.Text = "Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fail"
        '
        'ActiveRelayState
        '
        Me.ActiveRelayState.Enabled = True
        Me.ActiveRelayState.Location = New System.Drawing.Point(494, 180)
        Me.ActiveRelayState.Name = "ActiveRelayState"
        Me.ActiveRelayState.OcxState = CType(resources.GetObject("ActiveRelayState.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ActiveRelayState.Size = New System.Drawing.Size(78, 25)
        Me.ActiveRelayState.TabIndex = 137
        '
        'ActiveInput1State
        '
        Me.ActiveInput1State.Enabled = True
        Me.ActiveInput1State.Location = New System.Drawing.Point(322, 180)
        Me.ActiveInput1State.Name = "ActiveInput1State"
        Me.ActiveInput1State.OcxState = CType(resources.GetObject("ActiveInput1State.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ActiveInput1State.Size = New System.Drawing.Size(78, 25)
        Me.ActiveInput1State.TabIndex = 132
        '
        'HighIndicator
        '
        Me.HighIndicator.Enabled = True
        Me.HighIndicator.Location = New System.Drawing.Point(548, 122)
        Me.HighIndicator.Name = "HighIndicator"
        Me.HighIndicator.OcxState = CType(resources.GetObject("HighIndicator.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HighIndicator.Size = New System.Drawing.Size(25, 25)
        Me.HighIndicator.TabIndex = 147
        '
        'Label159
        '
        Me.Label159.AutoSize = True
        Me.Label159.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label159.ForeColor = System.Drawing.Color.White
        Me.Label159.Location = New System.Drawing.Point(499, 162)
        Me.Label159.Name = "Label159"
        Me.Label159.Size = New System.Drawing.Size(68, 14)
        Me.Label159.TabIndex = 127
        Me.Label159.Text = "Relay Status"
        '
        'Label156
        '
        Me.Label156.AutoSize = True
        Me.Label156.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label156.ForeColor = System.Drawing.Color.White
        Me.Label156.Location = New System.Drawing.Point(329, 162)
        Me.Label156.Name = "Label156"
        Me.Label156.Size = New System.Drawing.Size(64, 14)
        Me.Label156.TabIndex = 125
        Me.Label156.Text = "Input Status"
        '
        'LowIndicator
        '
        Me.LowIndicator.Enabled = True
        Me.LowIndicator.Location = New System.Drawing.Point(548, 90)
        Me.LowIndicator.Name = "LowIndicator"
        Me.LowIndicator.OcxState = CType(resources.GetObject("LowIndicator.OcxState"), System.Windows.Forms.AxHost.State)
        Me.LowIndicator.Size = New System.Drawing.Size(25, 25)
        Me.LowIndicator.TabIndex = 146
        '
        'ChargerVolts
        '
        Me.ChargerVolts.Location = New System.Drawing.Point(4, 16)
        Me.ChargerVolts.Name = "ChargerVolts"
        Me.ChargerVolts.OcxState = CType(resources.GetObject("ChargerVolts.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChargerVolts.Size = New System.Drawing.Size(140, 140)
        Me.ChargerVolts.TabIndex = 45
        '
        'BattTemp
        '
        Me.BattTemp.Location = New System.Drawing.Point(412, 4)
        Me.BattTemp.Name = "BattTemp"
        Me.BattTemp.OcxState = CType(resources.GetObject("BattTemp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.BattTemp.Size = New System.Drawing.Size(75, 150)
        Me.BattTemp.TabIndex = 63
        '
        'ChargeFailIndicator
        '
        Me.ChargeFailIndicator.Enabled = True
        Me.ChargeFailIndicator.Location = New System.Drawing.Point(548, 58)
        Me.ChargeFailIndicator.Name = "ChargeFailIndicator"
        Me.ChargeFailIndicator.OcxState = CType(resources.GetObject("ChargeFailIndicator.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChargeFailIndicator.Size = New System.Drawing.Size(25, 25)
        Me.ChargeFailIndicator.TabIndex = 145
        '
        'ChargerPWM
        '
        Me.ChargerPWM.Location = New System.Drawing.Point(315, 4)
        Me.ChargerPWM.Name = "ChargerPWM"
        Me.ChargerPWM.OcxState = CType(resources.GetObject("ChargerPWM.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChargerPWM.Size = New System.Drawing.Size(93, 150)
        Me.ChargerPWM.TabIndex = 64
        '
        'Label213
        '
        Me.Label213.AutoSize = True
        Me.Label213.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label213.ForeColor = System.Drawing.Color.Lime
        Me.Label213.Location = New System.Drawing.Point(507, 4)
        Me.Label213.Name = "Label213"
        Me.Label213.Size = New System.Drawing.Size(48, 15)
        Me.Label213.TabIndex = 143
        Me.Label213.Text = "Alarms"
        Me.Label213.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'ChargerAmps
        '
        Me.ChargerAmps.Location = New System.Drawing.Point(164, 16)
        Me.ChargerAmps.Name = "ChargerAmps"
        Me.ChargerAmps.OcxState = CType(resources.GetObject("ChargerAmps.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChargerAmps.Size = New System.Drawing.Size(140, 140)
        Me.ChargerAmps.TabIndex = 46
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "hex files (*.hex)|*.hex|All files (*.*)|*.*"
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.DimGray
        Me.Button10.Image = CType(resources.GetObject("Button10.Image"), System.Drawing.Image)
        Me.Button10.ImageAlign = System.Drawing.ContentAlignment.BottomLeft
        Me.Button10.Location = New System.Drawing.Point(6, 21)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(82, 26)
        Me.Button10.TabIndex = 127
        Me.Button10.Text = "Upload"
        Me.Button10.TextAlign = System.Drawing.ContentAlignment.BottomRight
        Me.Button10.UseVisualStyleBackColor = False
        '
        'ChargerProfilePanel
        '
        Me.ChargerProfilePanel.Controls.Add(Me.GroupBox27)
        Me.ChargerProfilePanel.Controls.Add(Me.Panel_chargerstate)
        Me.ChargerProfilePanel.Controls.Add(Me.Panel_oneclick)
        Me.ChargerProfilePanel.Controls.Add(Me.Gradiant_button6)
        Me.ChargerProfilePanel.Controls.Add(Me.Panel_CustomProfile)
        Me.ChargerProfilePanel.Controls.Add(Me.Panel_ActiveProfile)
        Me.ChargerProfilePanel.Location = New System.Drawing.Point(212, 320)
        Me.ChargerProfilePanel.Name = "ChargerProfilePanel"
        Me.ChargerProfilePanel.Size = New System.Drawing.Size(803, 351)
        Me.ChargerProfilePanel.TabIndex = 131
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label8)
        Me.GroupBox27.Controls.Add(Me.Label4)
        Me.GroupBox27.Controls.Add(Me.charger_hardware_firmware)
        Me.GroupBox27.Controls.Add(Me.charger_hardware_bootloader)
        Me.GroupBox27.Controls.Add(Me.Label329)
        Me.GroupBox27.Controls.Add(Me.charger_hardware_chargermode)
        Me.GroupBox27.Controls.Add(Me.Label21)
        Me.GroupBox27.ForeColor = System.Drawing.Color.White
        Me.GroupBox27.Location = New System.Drawing.Point(6, 195)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(379, 87)
        Me.GroupBox27.TabIndex = 206
        Me.GroupBox27.TabStop = False
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(6, 10)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(158, 18)
        Me.Label8.TabIndex = 124
        Me.Label8.Text = "Charger Hardware"
        '
        'Panel_chargerstate
        '
        Me.Panel_chargerstate.Controls.Add(Me.Label5)
        Me.Panel_chargerstate.Controls.Add(Me.Profile_SetNewChargerState)
        Me.Panel_chargerstate.Controls.Add(Me.Profile_NewChargerState)
        Me.Panel_chargerstate.Controls.Add(Me.Profile_SetChargerStateLabel)
        Me.Panel_chargerstate.ForeColor = System.Drawing.Color.White
        Me.Panel_chargerstate.Location = New System.Drawing.Point(6, 282)
        Me.Panel_chargerstate.Name = "Panel_chargerstate"
        Me.Panel_chargerstate.Size = New System.Drawing.Size(379, 62)
        Me.Panel_chargerstate.TabIndex = 205
        Me.Panel_chargerstate.TabStop = False
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.White
        Me.Label5.Location = New System.Drawing.Point(6, 10)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(156, 18)
        Me.Label5.TabIndex = 124
        Me.Label5.Text = "Set Charger State"
        '
        'Profile_SetNewChargerState
        '
        Me.Profile_SetNewChargerState.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profile_SetNewChargerState.FormattingEnabled = True
        Me.Profile_SetNewChargerState.Items.AddRange(New Object() {"Return To Float Mode", "Ramp To Boost", "Boost Extension", "Perform Battery Check"})
        Me.Profile_SetNewChargerState.Location = New System.Drawing.Point(120, 33)
        Me.Profile_SetNewChargerState.Name = "Profile_SetNewChargerState"
        Me.Profile_SetNewChargerState.Size = New System.Drawing.Size(168, 21)
        Me.Profile_SetNewChargerState.TabIndex = 160
        '
        'Profile_SetChargerStateLabel
        '
        Me.Profile_SetChargerStateLabel.AutoSize = True
        Me.Profile_SetChargerStateLabel.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profile_SetChargerStateLabel.ForeColor = System.Drawing.Color.White
        Me.Profile_SetChargerStateLabel.Location = New System.Drawing.Point(6, 39)
        Me.Profile_SetChargerStateLabel.Name = "Profile_SetChargerStateLabel"
        Me.Profile_SetChargerStateLabel.Size = New System.Drawing.Size(76, 13)
        Me.Profile_SetChargerStateLabel.TabIndex = 159
        Me.Profile_SetChargerStateLabel.Text = "Select State"
        '
        'Panel_oneclick
        '
        Me.Panel_oneclick.Controls.Add(Me.oneclick_editor)
        Me.Panel_oneclick.Controls.Add(Me.oneclick_download)
        Me.Panel_oneclick.Controls.Add(Me.oneclick_list)
        Me.Panel_oneclick.Controls.Add(Me.Label181)
        Me.Panel_oneclick.Controls.Add(Me.Label265)
        Me.Panel_oneclick.ForeColor = System.Drawing.Color.White
        Me.Panel_oneclick.Location = New System.Drawing.Point(420, 254)
        Me.Panel_oneclick.Name = "Panel_oneclick"
        Me.Panel_oneclick.Size = New System.Drawing.Size(379, 90)
        Me.Panel_oneclick.TabIndex = 137
        Me.Panel_oneclick.TabStop = False
        '
        'oneclick_list
        '
        Me.oneclick_list.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oneclick_list.FormattingEnabled = True
        Me.oneclick_list.Location = New System.Drawing.Point(78, 35)
        Me.oneclick_list.Name = "oneclick_list"
        Me.oneclick_list.Size = New System.Drawing.Size(296, 21)
        Me.oneclick_list.TabIndex = 196
        '
        'Label181
        '
        Me.Label181.AutoSize = True
        Me.Label181.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label181.ForeColor = System.Drawing.Color.White
        Me.Label181.Location = New System.Drawing.Point(6, 10)
        Me.Label181.Name = "Label181"
        Me.Label181.Size = New System.Drawing.Size(186, 18)
        Me.Label181.TabIndex = 124
        Me.Label181.Text = "1-Click Charger Setup"
        '
        'Label265
        '
        Me.Label265.AutoSize = True
        Me.Label265.Location = New System.Drawing.Point(6, 41)
        Me.Label265.Name = "Label265"
        Me.Label265.Size = New System.Drawing.Size(66, 13)
        Me.Label265.TabIndex = 46
        Me.Label265.Text = "Setup Name"
        '
        'ApplicationSettingsPanel
        '
        Me.ApplicationSettingsPanel.Controls.Add(Me.Gradiant_button2)
        Me.ApplicationSettingsPanel.Controls.Add(Me.settings_comms_settings_panel)
        Me.ApplicationSettingsPanel.Controls.Add(Me.settings_comms_status_panel)
        Me.ApplicationSettingsPanel.Controls.Add(Me.settings_environment_panel)
        Me.ApplicationSettingsPanel.ForeColor = System.Drawing.Color.White
        Me.ApplicationSettingsPanel.Location = New System.Drawing.Point(212, 320)
        Me.ApplicationSettingsPanel.Name = "ApplicationSettingsPanel"
        Me.ApplicationSettingsPanel.Size = New System.Drawing.Size(805, 351)
        Me.ApplicationSettingsPanel.TabIndex = 159
        '
        'settings_comms_status_panel
        '
        Me.settings_comms_status_panel.Controls.Add(Me.firmwareproupload)
        Me.settings_comms_status_panel.Controls.Add(Me.FirmwareUpload_Charger)
        Me.settings_comms_status_panel.Controls.Add(Me.ComboBox1)
        Me.settings_comms_status_panel.Controls.Add(Me.Label3)
        Me.settings_comms_status_panel.Controls.Add(Me.AbortScan)
        Me.settings_comms_status_panel.Controls.Add(Me.ScanNetwork)
        Me.settings_comms_status_panel.Controls.Add(Me.SelectChargerLabel)
        Me.settings_comms_status_panel.Controls.Add(Me.Label78)
        Me.settings_comms_status_panel.Controls.Add(Me.Label56)
        Me.settings_comms_status_panel.Controls.Add(Me.Messagebox_ConnectionStatus)
        Me.settings_comms_status_panel.Controls.Add(Me.SelectDeviceList)
        Me.settings_comms_status_panel.Location = New System.Drawing.Point(6, 30)
        Me.settings_comms_status_panel.Name = "settings_comms_status_panel"
        Me.settings_comms_status_panel.Size = New System.Drawing.Size(379, 137)
        Me.settings_comms_status_panel.TabIndex = 164
        Me.settings_comms_status_panel.TabStop = False
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.Color.White
        Me.ComboBox1.Enabled = False
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"SNTL150P"})
        Me.ComboBox1.Location = New System.Drawing.Point(132, 35)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(83, 21)
        Me.ComboBox1.TabIndex = 178
        Me.ComboBox1.Text = "SNTL150P"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(6, 39)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(119, 13)
        Me.Label3.TabIndex = 177
        Me.Label3.Text = "Select Device From List"
        '
        'SelectChargerLabel
        '
        Me.SelectChargerLabel.AutoSize = True
        Me.SelectChargerLabel.Location = New System.Drawing.Point(6, 114)
        Me.SelectChargerLabel.Name = "SelectChargerLabel"
        Me.SelectChargerLabel.Size = New System.Drawing.Size(122, 13)
        Me.SelectChargerLabel.TabIndex = 102
        Me.SelectChargerLabel.Text = "Select Charger From List"
        Me.SelectChargerLabel.Visible = False
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label56.ForeColor = System.Drawing.Color.White
        Me.Label56.Location = New System.Drawing.Point(6, 10)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(193, 18)
        Me.Label56.TabIndex = 100
        Me.Label56.Text = "Communication Status"
        '
        'settings_environment_panel
        '
        Me.settings_environment_panel.BackColor = System.Drawing.Color.Black
        Me.settings_environment_panel.Controls.Add(Me.Label12)
        Me.settings_environment_panel.Controls.Add(Me.remember_logon)
        Me.settings_environment_panel.Controls.Add(Me.loginattemptcode)
        Me.settings_environment_panel.Controls.Add(Me.applicationaccesslevel)
        Me.settings_environment_panel.Controls.Add(Me.Panel_ccl)
        Me.settings_environment_panel.Controls.Add(Me.Panel_manager)
        Me.settings_environment_panel.Controls.Add(Me.view_passkeys)
        Me.settings_environment_panel.Controls.Add(Me.Panel_engineer)
        Me.settings_environment_panel.Controls.Add(Me.Application_login)
        Me.settings_environment_panel.Controls.Add(Me.Application_restorepasskeys)
        Me.settings_environment_panel.Controls.Add(Me.Label34)
        Me.settings_environment_panel.Controls.Add(Me.Label37)
        Me.settings_environment_panel.ForeColor = System.Drawing.Color.White
        Me.settings_environment_panel.Location = New System.Drawing.Point(420, 30)
        Me.settings_environment_panel.Name = "settings_environment_panel"
        Me.settings_environment_panel.Size = New System.Drawing.Size(379, 313)
        Me.settings_environment_panel.TabIndex = 121
        Me.settings_environment_panel.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.Location = New System.Drawing.Point(274, 88)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(98, 13)
        Me.Label12.TabIndex = 195
        Me.Label12.Text = "Passkey Control"
        '
        'remember_logon
        '
        Me.remember_logon.AutoSize = True
        Me.remember_logon.Location = New System.Drawing.Point(13, 89)
        Me.remember_logon.Name = "remember_logon"
        Me.remember_logon.Size = New System.Drawing.Size(147, 17)
        Me.remember_logon.TabIndex = 195
        Me.remember_logon.Text = "Log in on application start"
        Me.remember_logon.UseVisualStyleBackColor = True
        '
        'loginattemptcode
        '
        Me.loginattemptcode.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.loginattemptcode.ForeColor = System.Drawing.Color.Black
        Me.loginattemptcode.Location = New System.Drawing.Point(14, 61)
        Me.loginattemptcode.Name = "loginattemptcode"
        Me.loginattemptcode.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.loginattemptcode.Size = New System.Drawing.Size(128, 23)
        Me.loginattemptcode.TabIndex = 195
        Me.loginattemptcode.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Panel_ccl
        '
        Me.Panel_ccl.Controls.Add(Me.Label61)
        Me.Panel_ccl.Controls.Add(Me.CCL_Passkey)
        Me.Panel_ccl.Controls.Add(Me.Label65)
        Me.Panel_ccl.Controls.Add(Me.Gradiant_button17)
        Me.Panel_ccl.Location = New System.Drawing.Point(7, 248)
        Me.Panel_ccl.Name = "Panel_ccl"
        Me.Panel_ccl.Size = New System.Drawing.Size(364, 58)
        Me.Panel_ccl.TabIndex = 196
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(205, 38)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(61, 13)
        Me.Label61.TabIndex = 192
        Me.Label61.Text = "Full Access"
        '
        'CCL_Passkey
        '
        Me.CCL_Passkey.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCL_Passkey.Location = New System.Drawing.Point(6, 30)
        Me.CCL_Passkey.Name = "CCL_Passkey"
        Me.CCL_Passkey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.CCL_Passkey.Size = New System.Drawing.Size(128, 23)
        Me.CCL_Passkey.TabIndex = 194
        Me.CCL_Passkey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label65.Location = New System.Drawing.Point(3, 6)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(102, 13)
        Me.Label65.TabIndex = 192
        Me.Label65.Text = "BRIVIVIA Level Access"
        '
        'Panel_manager
        '
        Me.Panel_manager.Controls.Add(Me.Label38)
        Me.Panel_manager.Controls.Add(Me.Manager_Passkey)
        Me.Panel_manager.Controls.Add(Me.Label60)
        Me.Panel_manager.Controls.Add(Me.Gradiant_button15)
        Me.Panel_manager.Location = New System.Drawing.Point(7, 186)
        Me.Panel_manager.Name = "Panel_manager"
        Me.Panel_manager.Size = New System.Drawing.Size(364, 58)
        Me.Panel_manager.TabIndex = 195
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(205, 29)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(128, 26)
        Me.Label38.TabIndex = 192
        Me.Label38.Text = "Access to Profile Creation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and full Charger Settings"
        '
        'Manager_Passkey
        '
        Me.Manager_Passkey.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manager_Passkey.Location = New System.Drawing.Point(6, 30)
        Me.Manager_Passkey.Name = "Manager_Passkey"
        Me.Manager_Passkey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Manager_Passkey.Size = New System.Drawing.Size(128, 23)
        Me.Manager_Passkey.TabIndex = 194
        Me.Manager_Passkey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label60.Location = New System.Drawing.Point(3, 6)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(132, 13)
        Me.Label60.TabIndex = 192
        Me.Label60.Text = "Manager Level Access"
        '
        'Panel_engineer
        '
        Me.Panel_engineer.Controls.Add(Me.Label36)
        Me.Panel_engineer.Controls.Add(Me.Engineer_Passkey)
        Me.Panel_engineer.Controls.Add(Me.Label35)
        Me.Panel_engineer.Controls.Add(Me.Gradiant_button13)
        Me.Panel_engineer.Location = New System.Drawing.Point(9, 121)
        Me.Panel_engineer.Name = "Panel_engineer"
        Me.Panel_engineer.Size = New System.Drawing.Size(364, 58)
        Me.Panel_engineer.TabIndex = 189
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(205, 29)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(156, 26)
        Me.Label36.TabIndex = 192
        Me.Label36.Text = "Access to Profile Updating Only" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "and Limited Charger Settings"
        '
        'Engineer_Passkey
        '
        Me.Engineer_Passkey.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Engineer_Passkey.ForeColor = System.Drawing.Color.Black
        Me.Engineer_Passkey.Location = New System.Drawing.Point(6, 30)
        Me.Engineer_Passkey.Name = "Engineer_Passkey"
        Me.Engineer_Passkey.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.Engineer_Passkey.Size = New System.Drawing.Size(128, 23)
        Me.Engineer_Passkey.TabIndex = 194
        Me.Engineer_Passkey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label35.Location = New System.Drawing.Point(3, 6)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(131, 13)
        Me.Label35.TabIndex = 192
        Me.Label35.Text = "Engineer Level Access"
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(6, 41)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(163, 13)
        Me.Label34.TabIndex = 119
        Me.Label34.Text = "Current Application Access Level"
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label37.ForeColor = System.Drawing.Color.White
        Me.Label37.Location = New System.Drawing.Point(6, 10)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(231, 18)
        Me.Label37.TabIndex = 77
        Me.Label37.Text = "Application Access Settings"
        '
        'manufacturing_user_enabled
        '
        Me.manufacturing_user_enabled.AutoSize = True
        Me.manufacturing_user_enabled.Location = New System.Drawing.Point(122, 282)
        Me.manufacturing_user_enabled.Name = "manufacturing_user_enabled"
        Me.manufacturing_user_enabled.Size = New System.Drawing.Size(101, 32)
        Me.manufacturing_user_enabled.TabIndex = 196
        Me.manufacturing_user_enabled.Text = "Enable Serial" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Number Logs"
        Me.manufacturing_user_enabled.UseVisualStyleBackColor = True
        '
        'ChargerSettingsPanel
        '
        Me.ChargerSettingsPanel.Controls.Add(Me.MasterSettingsLabel)
        Me.ChargerSettingsPanel.Controls.Add(Me.GroupBox23)
        Me.ChargerSettingsPanel.Controls.Add(Me.Gradiant_button5)
        Me.ChargerSettingsPanel.Controls.Add(Me.GlobalSettingsLabel)
        Me.ChargerSettingsPanel.Controls.Add(Me.GroupBox2)
        Me.ChargerSettingsPanel.Controls.Add(Me.GroupBox4)
        Me.ChargerSettingsPanel.Controls.Add(Me.GroupBox25)
        Me.ChargerSettingsPanel.ForeColor = System.Drawing.Color.White
        Me.ChargerSettingsPanel.Location = New System.Drawing.Point(212, 320)
        Me.ChargerSettingsPanel.Name = "ChargerSettingsPanel"
        Me.ChargerSettingsPanel.Size = New System.Drawing.Size(805, 351)
        Me.ChargerSettingsPanel.TabIndex = 160
        '
        'MasterSettingsLabel
        '
        Me.MasterSettingsLabel.Controls.Add(Me.Label86)
        Me.MasterSettingsLabel.Controls.Add(Me.enablemaster)
        Me.MasterSettingsLabel.Controls.Add(Me.CurrentMasterSlave)
        Me.MasterSettingsLabel.Controls.Add(Me.Label85)
        Me.MasterSettingsLabel.Location = New System.Drawing.Point(421, 281)
        Me.MasterSettingsLabel.Name = "MasterSettingsLabel"
        Me.MasterSettingsLabel.Size = New System.Drawing.Size(198, 69)
        Me.MasterSettingsLabel.TabIndex = 202
        Me.MasterSettingsLabel.TabStop = False
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label86.ForeColor = System.Drawing.Color.White
        Me.Label86.Location = New System.Drawing.Point(6, 10)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(162, 18)
        Me.Label86.TabIndex = 174
        Me.Label86.Text = "Parallel Configuration"
        '
        'enablemaster
        '
        Me.enablemaster.AutoSize = True
        Me.enablemaster.Location = New System.Drawing.Point(94, 47)
        Me.enablemaster.Name = "enablemaster"
        Me.enablemaster.Size = New System.Drawing.Size(94, 17)
        Me.enablemaster.TabIndex = 175
        Me.enablemaster.Text = "Enable Master"
        Me.enablemaster.UseVisualStyleBackColor = True
        '
        'CurrentMasterSlave
        '
        Me.CurrentMasterSlave.AutoSize = True
        Me.CurrentMasterSlave.ForeColor = System.Drawing.Color.Lime
        Me.CurrentMasterSlave.Location = New System.Drawing.Point(7, 49)
        Me.CurrentMasterSlave.Name = "CurrentMasterSlave"
        Me.CurrentMasterSlave.Size = New System.Drawing.Size(58, 13)
        Me.CurrentMasterSlave.TabIndex = 236
        Me.CurrentMasterSlave.Text = "No Device"
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.ForeColor = System.Drawing.Color.White
        Me.Label85.Location = New System.Drawing.Point(6, 30)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(181, 13)
        Me.Label85.TabIndex = 175
        Me.Label85.Text = "Enable 1 master for parallel operation" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.currentchargersplashscreen)
        Me.GroupBox23.Controls.Add(Me.Label310)
        Me.GroupBox23.Controls.Add(Me.newchargersplashscreen)
        Me.GroupBox23.Controls.Add(Me.Label309)
        Me.GroupBox23.Location = New System.Drawing.Point(420, 223)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(379, 58)
        Me.GroupBox23.TabIndex = 202
        Me.GroupBox23.TabStop = False
        '
        'currentchargersplashscreen
        '
        Me.currentchargersplashscreen.ForeColor = System.Drawing.Color.Lime
        Me.currentchargersplashscreen.Location = New System.Drawing.Point(6, 37)
        Me.currentchargersplashscreen.Name = "currentchargersplashscreen"
        Me.currentchargersplashscreen.Size = New System.Drawing.Size(173, 14)
        Me.currentchargersplashscreen.TabIndex = 239
        Me.currentchargersplashscreen.Text = "No Device"
        '
        'Label310
        '
        Me.Label310.AutoSize = True
        Me.Label310.Location = New System.Drawing.Point(274, 18)
        Me.Label310.Name = "Label310"
        Me.Label310.Size = New System.Drawing.Size(101, 13)
        Me.Label310.TabIndex = 208
        Me.Label310.Text = "(Max 20 characters)"
        '
        'newchargersplashscreen
        '
        Me.newchargersplashscreen.BackColor = System.Drawing.Color.White
        Me.newchargersplashscreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.newchargersplashscreen.ForeColor = System.Drawing.Color.Black
        Me.newchargersplashscreen.Location = New System.Drawing.Point(184, 34)
        Me.newchargersplashscreen.MaxLength = 20
        Me.newchargersplashscreen.Multiline = False
        Me.newchargersplashscreen.Name = "newchargersplashscreen"
        Me.newchargersplashscreen.Size = New System.Drawing.Size(189, 19)
        Me.newchargersplashscreen.TabIndex = 209
        Me.newchargersplashscreen.Text = "EXAMPLE POWER"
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
        'GlobalSettingsLabel
        '
        Me.GlobalSettingsLabel.Controls.Add(Me.GlobalSettingsUpload)
        Me.GlobalSettingsLabel.Controls.Add(Me.Label59)
        Me.GlobalSettingsLabel.Location = New System.Drawing.Point(623, 281)
        Me.GlobalSettingsLabel.Name = "GlobalSettingsLabel"
        Me.GlobalSettingsLabel.Size = New System.Drawing.Size(178, 69)
        Me.GlobalSettingsLabel.TabIndex = 151
        Me.GlobalSettingsLabel.TabStop = False
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label59.ForeColor = System.Drawing.Color.White
        Me.Label59.Location = New System.Drawing.Point(6, 10)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(163, 18)
        Me.Label59.TabIndex = 174
        Me.Label59.Text = "Download To Charger"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.ab8)
        Me.GroupBox2.Controls.Add(Me.ab7)
        Me.GroupBox2.Controls.Add(Me.ab6)
        Me.GroupBox2.Controls.Add(Me.ab5)
        Me.GroupBox2.Controls.Add(Me.ab4)
        Me.GroupBox2.Controls.Add(Me.Gradiant_button28)
        Me.GroupBox2.Controls.Add(Me.ab3)
        Me.GroupBox2.Controls.Add(Me.Gradiant_button29)
        Me.GroupBox2.Controls.Add(Me.ab2)
        Me.GroupBox2.Controls.Add(Me.Gradiant_button25)
        Me.GroupBox2.Controls.Add(Me.Label107)
        Me.GroupBox2.Controls.Add(Me.ab1)
        Me.GroupBox2.Controls.Add(Me.Gradiant_button26)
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
        Me.GroupBox2.Location = New System.Drawing.Point(420, 93)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(379, 130)
        Me.GroupBox2.TabIndex = 138
        Me.GroupBox2.TabStop = False
        '
        'ab8
        '
        Me.ab8.AutoSize = True
        Me.ab8.BackColor = System.Drawing.Color.Lime
        Me.ab8.Enabled = False
        Me.ab8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ab8.ForeColor = System.Drawing.Color.White
        Me.ab8.Location = New System.Drawing.Point(225, 110)
        Me.ab8.Name = "ab8"
        Me.ab8.Size = New System.Drawing.Size(12, 11)
        Me.ab8.TabIndex = 221
        Me.ab8.UseVisualStyleBackColor = False
        Me.ab8.Visible = False
        '
        'ab7
        '
        Me.ab7.AutoSize = True
        Me.ab7.BackColor = System.Drawing.Color.Lime
        Me.ab7.Enabled = False
    End Sub

End Class
