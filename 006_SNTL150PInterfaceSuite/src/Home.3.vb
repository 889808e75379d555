Imports System.Diagnostics.FileVersionInfo
Imports System.ComponentModel
Imports System.IO.Ports
Imports ZedGraph

Partial Public Class Home
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        Me.CustomProfileFloat.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.CustomProfileFloat.Name = "CustomProfileFloat"
        Me.CustomProfileFloat.Size = New System.Drawing.Size(53, 16)
        Me.CustomProfileFloat.TabIndex = 150
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label98.Location = New System.Drawing.Point(6, 60)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(145, 14)
        Me.Label98.TabIndex = 135
        Me.Label98.Text = "Profile Charge Set Points" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label125
        '
        Me.Label125.AutoSize = True
        Me.Label125.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label125.Location = New System.Drawing.Point(200, 60)
        Me.Label125.Name = "Label125"
        Me.Label125.Size = New System.Drawing.Size(99, 14)
        Me.Label125.TabIndex = 137
        Me.Label125.Text = "Alarm Set Points"
        '
        'Label126
        '
        Me.Label126.AutoSize = True
        Me.Label126.Location = New System.Drawing.Point(203, 102)
        Me.Label126.Name = "Label126"
        Me.Label126.Size = New System.Drawing.Size(32, 13)
        Me.Label126.TabIndex = 136
        Me.Label126.Text = "High:"
        '
        'CustomProfileName
        '
        Me.CustomProfileName.AsciiOnly = True
        Me.CustomProfileName.InsertKeyMode = System.Windows.Forms.InsertKeyMode.Overwrite
        Me.CustomProfileName.Location = New System.Drawing.Point(78, 172)
        Me.CustomProfileName.Name = "CustomProfileName"
        Me.CustomProfileName.PromptChar = Global.Microsoft.VisualBasic.ChrW(32)
        Me.CustomProfileName.Size = New System.Drawing.Size(296, 20)
        Me.CustomProfileName.SkipLiterals = False
        Me.CustomProfileName.TabIndex = 132
        Me.CustomProfileName.ValidatingType = GetType(Integer)
        '
        'Label127
        '
        Me.Label127.AutoSize = True
        Me.Label127.Location = New System.Drawing.Point(203, 80)
        Me.Label127.Name = "Label127"
        Me.Label127.Size = New System.Drawing.Size(30, 13)
        Me.Label127.TabIndex = 135
        Me.Label127.Text = "Low:"
        '
        'CustomProfileList
        '
        Me.CustomProfileList.FormattingEnabled = True
        Me.CustomProfileList.Location = New System.Drawing.Point(78, 33)
        Me.CustomProfileList.Name = "CustomProfileList"
        Me.CustomProfileList.Size = New System.Drawing.Size(296, 21)
        Me.CustomProfileList.TabIndex = 130
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(6, 35)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(69, 13)
        Me.Label97.TabIndex = 129
        Me.Label97.Text = "Select Profile"
        '
        'Label119
        '
        Me.Label119.AutoSize = True
        Me.Label119.Location = New System.Drawing.Point(203, 148)
        Me.Label119.Name = "Label119"
        Me.Label119.Size = New System.Drawing.Size(60, 13)
        Me.Label119.TabIndex = 138
        Me.Label119.Text = "No Of Cells"
        '
        'Label121
        '
        Me.Label121.AutoSize = True
        Me.Label121.Location = New System.Drawing.Point(6, 123)
        Me.Label121.Name = "Label121"
        Me.Label121.Size = New System.Drawing.Size(71, 13)
        Me.Label121.TabIndex = 137
        Me.Label121.Text = "Boost Initiate:"
        '
        'Label122
        '
        Me.Label122.AutoSize = True
        Me.Label122.Location = New System.Drawing.Point(6, 101)
        Me.Label122.Name = "Label122"
        Me.Label122.Size = New System.Drawing.Size(37, 13)
        Me.Label122.TabIndex = 136
        Me.Label122.Text = "Boost:"
        '
        'Label123
        '
        Me.Label123.AutoSize = True
        Me.Label123.Location = New System.Drawing.Point(6, 79)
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
        Me.Label120.Size = New System.Drawing.Size(139, 18)
        Me.Label120.TabIndex = 124
        Me.Label120.Text = "Charger Profiles"
        '
        'Label128
        '
        Me.Label128.AutoSize = True
        Me.Label128.Location = New System.Drawing.Point(6, 174)
        Me.Label128.Name = "Label128"
        Me.Label128.Size = New System.Drawing.Size(67, 13)
        Me.Label128.TabIndex = 46
        Me.Label128.Text = "Profile Name"
        '
        'Panel_ActiveProfile
        '
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveCellCount)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label52)
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveHigh)
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveLow)
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveBoostTimer)
        Me.Panel_ActiveProfile.Controls.Add(Me.CustomProfile_Addactive)
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveBoostInitiate)
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveBoost)
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveFloat)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label96)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label95)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label93)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label48)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label28)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label27)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label26)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label25)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label24)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label23)
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveProfileName)
        Me.Panel_ActiveProfile.Controls.Add(Me.Label22)
        Me.Panel_ActiveProfile.Controls.Add(Me.ActiveTemperatureCompensationStatus)
        Me.Panel_ActiveProfile.ForeColor = System.Drawing.Color.White
        Me.Panel_ActiveProfile.Location = New System.Drawing.Point(6, 30)
        Me.Panel_ActiveProfile.Name = "Panel_ActiveProfile"
        Me.Panel_ActiveProfile.Size = New System.Drawing.Size(379, 165)
        Me.Panel_ActiveProfile.TabIndex = 47
        Me.Panel_ActiveProfile.TabStop = False
        '
        'ActiveCellCount
        '
        Me.ActiveCellCount.ForeColor = System.Drawing.Color.Lime
        Me.ActiveCellCount.Location = New System.Drawing.Point(292, 113)
        Me.ActiveCellCount.Name = "ActiveCellCount"
        Me.ActiveCellCount.Size = New System.Drawing.Size(78, 20)
        Me.ActiveCellCount.TabIndex = 134
        Me.ActiveCellCount.Text = "No Device"
        Me.ActiveCellCount.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label52.ForeColor = System.Drawing.Color.White
        Me.Label52.Location = New System.Drawing.Point(6, 138)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(205, 14)
        Me.Label52.TabIndex = 135
        Me.Label52.Text = "Temperature Compensation Status:"
        '
        'ActiveHigh
        '
        Me.ActiveHigh.ForeColor = System.Drawing.Color.Lime
        Me.ActiveHigh.Location = New System.Drawing.Point(151, 113)
        Me.ActiveHigh.Name = "ActiveHigh"
        Me.ActiveHigh.Size = New System.Drawing.Size(58, 20)
        Me.ActiveHigh.TabIndex = 133
        Me.ActiveHigh.Text = "No Device"
        Me.ActiveHigh.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ActiveLow
        '
        Me.ActiveLow.ForeColor = System.Drawing.Color.Lime
        Me.ActiveLow.Location = New System.Drawing.Point(44, 113)
        Me.ActiveLow.Name = "ActiveLow"
        Me.ActiveLow.Size = New System.Drawing.Size(64, 14)
        Me.ActiveLow.TabIndex = 132
        Me.ActiveLow.Text = "No Device"
        Me.ActiveLow.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ActiveBoostTimer
        '
        Me.ActiveBoostTimer.ForeColor = System.Drawing.Color.Lime
        Me.ActiveBoostTimer.Location = New System.Drawing.Point(292, 98)
        Me.ActiveBoostTimer.Name = "ActiveBoostTimer"
        Me.ActiveBoostTimer.Size = New System.Drawing.Size(78, 20)
        Me.ActiveBoostTimer.TabIndex = 131
        Me.ActiveBoostTimer.Text = "No Device"
        Me.ActiveBoostTimer.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ActiveBoostInitiate
        '
        Me.ActiveBoostInitiate.ForeColor = System.Drawing.Color.Lime
        Me.ActiveBoostInitiate.Location = New System.Drawing.Point(295, 83)
        Me.ActiveBoostInitiate.Name = "ActiveBoostInitiate"
        Me.ActiveBoostInitiate.Size = New System.Drawing.Size(75, 15)
        Me.ActiveBoostInitiate.TabIndex = 130
        Me.ActiveBoostInitiate.Text = "No Device"
        Me.ActiveBoostInitiate.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ActiveBoost
        '
        Me.ActiveBoost.ForeColor = System.Drawing.Color.Lime
        Me.ActiveBoost.Location = New System.Drawing.Point(292, 68)
        Me.ActiveBoost.Name = "ActiveBoost"
        Me.ActiveBoost.Size = New System.Drawing.Size(78, 15)
        Me.ActiveBoost.TabIndex = 129
        Me.ActiveBoost.Text = "No Device"
        Me.ActiveBoost.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ActiveFloat
        '
        Me.ActiveFloat.ForeColor = System.Drawing.Color.Lime
        Me.ActiveFloat.Location = New System.Drawing.Point(289, 53)
        Me.ActiveFloat.Name = "ActiveFloat"
        Me.ActiveFloat.Size = New System.Drawing.Size(81, 15)
        Me.ActiveFloat.TabIndex = 128
        Me.ActiveFloat.Text = "No Device"
        Me.ActiveFloat.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label96.Location = New System.Drawing.Point(6, 95)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(99, 14)
        Me.Label96.TabIndex = 127
        Me.Label96.Text = "Alarm Set Points"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label95.Location = New System.Drawing.Point(217, 35)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(145, 14)
        Me.Label95.TabIndex = 126
        Me.Label95.Text = "Profile Charge Set Points" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label93.ForeColor = System.Drawing.Color.White
        Me.Label93.Location = New System.Drawing.Point(6, 10)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(186, 18)
        Me.Label93.TabIndex = 124
        Me.Label93.Text = "Active Charger Profile"
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(217, 98)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(63, 13)
        Me.Label48.TabIndex = 60
        Me.Label48.Text = "Boost Timer"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(217, 113)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(60, 13)
        Me.Label28.TabIndex = 58
        Me.Label28.Text = "No Of Cells"
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(113, 113)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(32, 13)
        Me.Label27.TabIndex = 56
        Me.Label27.Text = "High:"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(6, 113)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(30, 13)
        Me.Label26.TabIndex = 54
        Me.Label26.Text = "Low:"
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(217, 83)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(71, 13)
        Me.Label25.TabIndex = 52
        Me.Label25.Text = "Boost Initiate:"
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(217, 68)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(37, 13)
        Me.Label24.TabIndex = 50
        Me.Label24.Text = "Boost:"
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(217, 53)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(33, 13)
        Me.Label23.TabIndex = 48
        Me.Label23.Text = "Float:"
        '
        'ActiveProfileName
        '
        Me.ActiveProfileName.Enabled = False
        Me.ActiveProfileName.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveProfileName.Location = New System.Drawing.Point(6, 55)
        Me.ActiveProfileName.Name = "ActiveProfileName"
        Me.ActiveProfileName.Size = New System.Drawing.Size(205, 20)
        Me.ActiveProfileName.TabIndex = 47
        Me.ActiveProfileName.Text = "Not available"
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label22.Location = New System.Drawing.Point(6, 35)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(77, 14)
        Me.Label22.TabIndex = 46
        Me.Label22.Text = "Profile Name"
        '
        'ActiveTemperatureCompensationStatus
        '
        Me.ActiveTemperatureCompensationStatus.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ActiveTemperatureCompensationStatus.ForeColor = System.Drawing.Color.Lime
        Me.ActiveTemperatureCompensationStatus.Location = New System.Drawing.Point(215, 138)
        Me.ActiveTemperatureCompensationStatus.Name = "ActiveTemperatureCompensationStatus"
        Me.ActiveTemperatureCompensationStatus.Size = New System.Drawing.Size(60, 18)
        Me.ActiveTemperatureCompensationStatus.TabIndex = 136
        Me.ActiveTemperatureCompensationStatus.Text = "No Device"
        Me.ActiveTemperatureCompensationStatus.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'charger_hardware_chargermode
        '
        Me.charger_hardware_chargermode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charger_hardware_chargermode.ForeColor = System.Drawing.Color.Lime
        Me.charger_hardware_chargermode.Location = New System.Drawing.Point(125, 69)
        Me.charger_hardware_chargermode.Name = "charger_hardware_chargermode"
        Me.charger_hardware_chargermode.Size = New System.Drawing.Size(245, 15)
        Me.charger_hardware_chargermode.TabIndex = 125
        Me.charger_hardware_chargermode.Text = "No Device"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(6, 69)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(74, 13)
        Me.Label21.TabIndex = 44
        Me.Label21.Text = "Charger Mode"
        '
        'TXOut
        '
        Me.TXOut.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TXOut.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TXOut.Location = New System.Drawing.Point(6, 73)
        Me.TXOut.Multiline = True
        Me.TXOut.Name = "TXOut"
        Me.TXOut.Size = New System.Drawing.Size(367, 41)
        Me.TXOut.TabIndex = 5
        '
        'RXIn
        '
        Me.RXIn.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RXIn.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RXIn.Location = New System.Drawing.Point(6, 73)
        Me.RXIn.Multiline = True
        Me.RXIn.Name = "RXIn"
        Me.RXIn.Size = New System.Drawing.Size(367, 41)
        Me.RXIn.TabIndex = 9
        '
        'VoltageControlTab
        '
        Me.VoltageControlTab.Controls.Add(Me.VCM_Label4)
        Me.VoltageControlTab.Controls.Add(Me.VCM_Label1)
        Me.VoltageControlTab.Controls.Add(Me.VCM_Label2)
        Me.VoltageControlTab.Controls.Add(Me.VCM_OutputOn)
        Me.VoltageControlTab.Controls.Add(Me.VCM_Stop)
        Me.VoltageControlTab.Controls.Add(Me.VCM_Gauge)
        Me.VoltageControlTab.Controls.Add(Me.VCM_Start)
        Me.VoltageControlTab.Controls.Add(Me.VCM_Value)
        Me.VoltageControlTab.Controls.Add(Me.VCM_Label3)
        Me.VoltageControlTab.Controls.Add(Me.Label6)
        Me.VoltageControlTab.ForeColor = System.Drawing.Color.White
        Me.VoltageControlTab.Location = New System.Drawing.Point(3, 170)
        Me.VoltageControlTab.Name = "VoltageControlTab"
        Me.VoltageControlTab.Size = New System.Drawing.Size(379, 176)
        Me.VoltageControlTab.TabIndex = 110
        Me.VoltageControlTab.TabStop = False
        '
        'VCM_Label4
        '
        Me.VCM_Label4.AutoSize = True
        Me.VCM_Label4.Location = New System.Drawing.Point(3, 156)
        Me.VCM_Label4.Name = "VCM_Label4"
        Me.VCM_Label4.Size = New System.Drawing.Size(229, 13)
        Me.VCM_Label4.TabIndex = 172
        Me.VCM_Label4.Text = "(Or click on voltmeter to change target voltage)"
        '
        'VCM_Label1
        '
        Me.VCM_Label1.AutoSize = True
        Me.VCM_Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCM_Label1.ForeColor = System.Drawing.Color.White
        Me.VCM_Label1.Location = New System.Drawing.Point(5, 63)
        Me.VCM_Label1.Name = "VCM_Label1"
        Me.VCM_Label1.Size = New System.Drawing.Size(144, 16)
        Me.VCM_Label1.TabIndex = 170
        Me.VCM_Label1.Text = "Hardware Controls"
        '
        'VCM_Label2
        '
        Me.VCM_Label2.AutoSize = True
        Me.VCM_Label2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCM_Label2.Location = New System.Drawing.Point(5, 81)
        Me.VCM_Label2.Name = "VCM_Label2"
        Me.VCM_Label2.Size = New System.Drawing.Size(105, 13)
        Me.VCM_Label2.TabIndex = 171
        Me.VCM_Label2.Text = "Check To Turn On"
        '
        'VCM_OutputOn
        '
        Me.VCM_OutputOn.AutoSize = True
        Me.VCM_OutputOn.Location = New System.Drawing.Point(7, 102)
        Me.VCM_OutputOn.Name = "VCM_OutputOn"
        Me.VCM_OutputOn.Size = New System.Drawing.Size(91, 17)
        Me.VCM_OutputOn.TabIndex = 155
        Me.VCM_OutputOn.Text = "Output Active"
        Me.VCM_OutputOn.UseVisualStyleBackColor = True
        '
        'VCM_Gauge
        '
        Me.VCM_Gauge.Location = New System.Drawing.Point(225, 12)
        Me.VCM_Gauge.Name = "VCM_Gauge"
        Me.VCM_Gauge.OcxState = CType(resources.GetObject("VCM_Gauge.OcxState"), System.Windows.Forms.AxHost.State)
        Me.VCM_Gauge.Size = New System.Drawing.Size(145, 130)
        Me.VCM_Gauge.TabIndex = 143
        '
        'VCM_Value
        '
        Me.VCM_Value.DecimalPlaces = 1
        Me.VCM_Value.Font = New System.Drawing.Font("Arial", 11.25!, System.Drawing.FontStyle.Bold)
        Me.VCM_Value.Increment = New Decimal(New Integer() {1, 0, 0, 65536})
        Me.VCM_Value.Location = New System.Drawing.Point(114, 123)
        Me.VCM_Value.Maximum = New Decimal(New Integer() {32, 0, 0, 0})
        Me.VCM_Value.Name = "VCM_Value"
        Me.VCM_Value.Size = New System.Drawing.Size(76, 25)
        Me.VCM_Value.TabIndex = 128
        '
        'VCM_Label3
        '
        Me.VCM_Label3.AutoSize = True
        Me.VCM_Label3.Location = New System.Drawing.Point(4, 129)
        Me.VCM_Label3.Name = "VCM_Label3"
        Me.VCM_Label3.Size = New System.Drawing.Size(102, 13)
        Me.VCM_Label3.TabIndex = 127
        Me.VCM_Label3.Text = "New Target Voltage"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.ForeColor = System.Drawing.Color.White
        Me.Label6.Location = New System.Drawing.Point(6, 11)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(183, 18)
        Me.Label6.TabIndex = 126
        Me.Label6.Text = "Voltage Control Mode"
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label46.ForeColor = System.Drawing.Color.White
        Me.Label46.Location = New System.Drawing.Point(146, 10)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(144, 16)
        Me.Label46.TabIndex = 85
        Me.Label46.Text = "Hardware Controls"
        '
        'CSM_HardwareBit3
        '
        Me.CSM_HardwareBit3.AutoSize = True
        Me.CSM_HardwareBit3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_HardwareBit3.Location = New System.Drawing.Point(254, 68)
        Me.CSM_HardwareBit3.Name = "CSM_HardwareBit3"
        Me.CSM_HardwareBit3.Size = New System.Drawing.Size(81, 18)
        Me.CSM_HardwareBit3.TabIndex = 119
        Me.CSM_HardwareBit3.Text = "LED2 (Red)"
        Me.CSM_HardwareBit3.UseVisualStyleBackColor = True
        '
        'CSM_HardwareBit2
        '
        Me.CSM_HardwareBit2.AutoSize = True
        Me.CSM_HardwareBit2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_HardwareBit2.Location = New System.Drawing.Point(254, 49)
        Me.CSM_HardwareBit2.Name = "CSM_HardwareBit2"
        Me.CSM_HardwareBit2.Size = New System.Drawing.Size(92, 18)
        Me.CSM_HardwareBit2.TabIndex = 117
        Me.CSM_HardwareBit2.Text = "LED1 (Green)"
        Me.CSM_HardwareBit2.UseVisualStyleBackColor = True
        '
        'CSM_HardwareBit1
        '
        Me.CSM_HardwareBit1.AutoSize = True
        Me.CSM_HardwareBit1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_HardwareBit1.Location = New System.Drawing.Point(149, 68)
        Me.CSM_HardwareBit1.Name = "CSM_HardwareBit1"
        Me.CSM_HardwareBit1.Size = New System.Drawing.Size(62, 18)
        Me.CSM_HardwareBit1.TabIndex = 115
        Me.CSM_HardwareBit1.Text = "Relay 1"
        Me.CSM_HardwareBit1.UseVisualStyleBackColor = True
        '
        'CSM_HardwareBit0
        '
        Me.CSM_HardwareBit0.AutoSize = True
        Me.CSM_HardwareBit0.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_HardwareBit0.Location = New System.Drawing.Point(149, 48)
        Me.CSM_HardwareBit0.Name = "CSM_HardwareBit0"
        Me.CSM_HardwareBit0.Size = New System.Drawing.Size(92, 18)
        Me.CSM_HardwareBit0.TabIndex = 112
        Me.CSM_HardwareBit0.Text = "Output Active"
        Me.CSM_HardwareBit0.UseVisualStyleBackColor = True
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(146, 31)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(106, 14)
        Me.Label49.TabIndex = 111
        Me.Label49.Text = "Check To Turn On"
        '
        'CSM_Panel
        '
        Me.CSM_Panel.BackColor = System.Drawing.Color.Black
        Me.CSM_Panel.Controls.Add(Me.Label304)
        Me.CSM_Panel.Controls.Add(Me.CalCurrentFactor)
        Me.CSM_Panel.Controls.Add(Me.Label174)
        Me.CSM_Panel.Controls.Add(Me.CalVoltageFactor)
        Me.CSM_Panel.Controls.Add(Me.PWM_minus1)
        Me.CSM_Panel.Controls.Add(Me.PWM_minus10)
        Me.CSM_Panel.Controls.Add(Me.PWM_plus10)
        Me.CSM_Panel.Controls.Add(Me.PWM_plus1)
        Me.CSM_Panel.Controls.Add(Me.Label297)
        Me.CSM_Panel.Controls.Add(Me.Label296)
        Me.CSM_Panel.Controls.Add(Me.Label178)
        Me.CSM_Panel.Controls.Add(Me.CSM_Updatecalibration)
        Me.CSM_Panel.Controls.Add(Me.CSM_UploadCalCurrent)
        Me.CSM_Panel.Controls.Add(Me.CSM_UploadCalVoltage)
        Me.CSM_Panel.Controls.Add(Me.Label177)
        Me.CSM_Panel.Controls.Add(Me.CalCurrent)
        Me.CSM_Panel.Controls.Add(Me.Label176)
        Me.CSM_Panel.Controls.Add(Me.Label46)
        Me.CSM_Panel.Controls.Add(Me.CSM_HardwareBit3)
        Me.CSM_Panel.Controls.Add(Me.CSM_HardwareBit2)
        Me.CSM_Panel.Controls.Add(Me.CSM_HardwareBit1)
        Me.CSM_Panel.Controls.Add(Me.CSM_HardwareBit0)
        Me.CSM_Panel.Controls.Add(Me.Label92)
        Me.CSM_Panel.Controls.Add(Me.Label49)
        Me.CSM_Panel.Controls.Add(Me.CSM_PWMValue)
        Me.CSM_Panel.Controls.Add(Me.CalVoltage)
        Me.CSM_Panel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_Panel.ForeColor = System.Drawing.Color.White
        Me.CSM_Panel.Location = New System.Drawing.Point(420, 30)
        Me.CSM_Panel.Name = "CSM_Panel"
        Me.CSM_Panel.Size = New System.Drawing.Size(379, 316)
        Me.CSM_Panel.TabIndex = 95
        Me.CSM_Panel.TabStop = False
        '
        'Label304
        '
        Me.Label304.AutoSize = True
        Me.Label304.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label304.Location = New System.Drawing.Point(181, 261)
        Me.Label304.Name = "Label304"
        Me.Label304.Size = New System.Drawing.Size(116, 14)
        Me.Label304.TabIndex = 209
        Me.Label304.Text = "(Or) Assign Cal Factor"
        '
        'CalCurrentFactor
        '
        Me.CalCurrentFactor.Location = New System.Drawing.Point(305, 257)
        Me.CalCurrentFactor.Name = "CalCurrentFactor"
        Me.CalCurrentFactor.Size = New System.Drawing.Size(63, 20)
        Me.CalCurrentFactor.TabIndex = 208
        '
        'Label174
        '
        Me.Label174.AutoSize = True
        Me.Label174.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label174.Location = New System.Drawing.Point(180, 189)
        Me.Label174.Name = "Label174"
        Me.Label174.Size = New System.Drawing.Size(116, 14)
        Me.Label174.TabIndex = 207
        Me.Label174.Text = "(Or) Assign Cal Factor"
        '
        'CalVoltageFactor
        '
        Me.CalVoltageFactor.Location = New System.Drawing.Point(304, 185)
        Me.CalVoltageFactor.Name = "CalVoltageFactor"
        Me.CalVoltageFactor.Size = New System.Drawing.Size(63, 20)
        Me.CalVoltageFactor.TabIndex = 205
        '
        'Label297
        '
        Me.Label297.AutoSize = True
        Me.Label297.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label297.Location = New System.Drawing.Point(225, 236)
        Me.Label297.Name = "Label297"
        Me.Label297.Size = New System.Drawing.Size(74, 14)
        Me.Label297.TabIndex = 199
        Me.Label297.Text = "Enter Current:"
        '
        'Label296
        '
        Me.Label296.AutoSize = True
        Me.Label296.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label296.Location = New System.Drawing.Point(226, 165)
        Me.Label296.Name = "Label296"
        Me.Label296.Size = New System.Drawing.Size(75, 14)
        Me.Label296.TabIndex = 198
        Me.Label296.Text = "Enter Voltage:"
        '
        'Label178
        '
        Me.Label178.AutoSize = True
        Me.Label178.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label178.ForeColor = System.Drawing.Color.White
        Me.Label178.Location = New System.Drawing.Point(145, 123)
        Me.Label178.Name = "Label178"
        Me.Label178.Size = New System.Drawing.Size(205, 16)
        Me.Label178.TabIndex = 167
        Me.Label178.Text = "Manual Charger Calibration"
        '
        'CSM_UploadCalCurrent
        '
        Me.CSM_UploadCalCurrent.AutoSize = True
        Me.CSM_UploadCalCurrent.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_UploadCalCurrent.Location = New System.Drawing.Point(149, 214)
        Me.CSM_UploadCalCurrent.Name = "CSM_UploadCalCurrent"
        Me.CSM_UploadCalCurrent.Size = New System.Drawing.Size(107, 18)
        Me.CSM_UploadCalCurrent.TabIndex = 165
        Me.CSM_UploadCalCurrent.Text = "Calibrate Current"
        Me.CSM_UploadCalCurrent.UseVisualStyleBackColor = True
        '
        'CSM_UploadCalVoltage
        '
        Me.CSM_UploadCalVoltage.AutoSize = True
        Me.CSM_UploadCalVoltage.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_UploadCalVoltage.Location = New System.Drawing.Point(150, 144)
        Me.CSM_UploadCalVoltage.Name = "CSM_UploadCalVoltage"
        Me.CSM_UploadCalVoltage.Size = New System.Drawing.Size(108, 18)
        Me.CSM_UploadCalVoltage.TabIndex = 164
        Me.CSM_UploadCalVoltage.Text = "Calibrate Voltage"
        Me.CSM_UploadCalVoltage.UseVisualStyleBackColor = True
        '
        'Label177
        '
        Me.Label177.AutoSize = True
        Me.Label177.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label177.Location = New System.Drawing.Point(344, 236)
        Me.Label177.Name = "Label177"
        Me.Label177.Size = New System.Drawing.Size(27, 14)
        Me.Label177.TabIndex = 163
        Me.Label177.Text = "Adc"
        '
        'CalCurrent
        '
        Me.CalCurrent.Location = New System.Drawing.Point(304, 233)
        Me.CalCurrent.Name = "CalCurrent"
        Me.CalCurrent.Size = New System.Drawing.Size(37, 20)
        Me.CalCurrent.TabIndex = 161
        '
        'Label176
        '
        Me.Label176.AutoSize = True
        Me.Label176.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label176.Location = New System.Drawing.Point(344, 165)
        Me.Label176.Name = "Label176"
        Me.Label176.Size = New System.Drawing.Size(27, 14)
        Me.Label176.TabIndex = 160
        Me.Label176.Text = "Vdc"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label92.ForeColor = System.Drawing.Color.White
        Me.Label92.Location = New System.Drawing.Point(6, 10)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(137, 16)
        Me.Label92.TabIndex = 124
        Me.Label92.Text = "Active Calibration"
        '
        'CSM_PWMValue
        '
        Me.CSM_PWMValue.Location = New System.Drawing.Point(6, 31)
        Me.CSM_PWMValue.Name = "CSM_PWMValue"
        Me.CSM_PWMValue.OcxState = CType(resources.GetObject("CSM_PWMValue.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CSM_PWMValue.Size = New System.Drawing.Size(133, 241)
        Me.CSM_PWMValue.TabIndex = 94
        '
        'CalVoltage
        '
        Me.CalVoltage.Location = New System.Drawing.Point(304, 161)
        Me.CalVoltage.Name = "CalVoltage"
        Me.CalVoltage.Size = New System.Drawing.Size(37, 20)
        Me.CalVoltage.TabIndex = 107
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.CSM_Label5)
        Me.GroupBox7.Controls.Add(Me.CSM_Label4)
        Me.GroupBox7.Controls.Add(Me.CSM_Label1)
        Me.GroupBox7.Controls.Add(Me.CSM_Label3)
        Me.GroupBox7.Controls.Add(Me.CurrentCalFactorResult)
        Me.GroupBox7.Controls.Add(Me.CSM_Stop)
        Me.GroupBox7.Controls.Add(Me.CSM_Label2)
        Me.GroupBox7.Controls.Add(Me.CSM_Start)
        Me.GroupBox7.Controls.Add(Me.VoltageCalFactorResult)
        Me.GroupBox7.Controls.Add(Me.CSM_Label6)
        Me.GroupBox7.Controls.Add(Me.Label71)
        Me.GroupBox7.Controls.Add(Me.CSM_label9)
        Me.GroupBox7.Controls.Add(Me.CSM_Label8)
        Me.GroupBox7.Controls.Add(Me.CSM_Label10)
        Me.GroupBox7.Controls.Add(Me.CSM_Label7)
        Me.GroupBox7.Controls.Add(Me.RawVADC)
        Me.GroupBox7.Controls.Add(Me.MeasuredCurrent)
        Me.GroupBox7.Controls.Add(Me.MeasuredVoltage)
        Me.GroupBox7.Controls.Add(Me.RawIADC)
        Me.GroupBox7.ForeColor = System.Drawing.Color.White
        Me.GroupBox7.Location = New System.Drawing.Point(3, 30)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(379, 137)
        Me.GroupBox7.TabIndex = 93
        Me.GroupBox7.TabStop = False
        '
        'CSM_Label5
        '
        Me.CSM_Label5.AutoSize = True
        Me.CSM_Label5.Location = New System.Drawing.Point(160, 116)
        Me.CSM_Label5.Name = "CSM_Label5"
        Me.CSM_Label5.Size = New System.Drawing.Size(36, 13)
        Me.CSM_Label5.TabIndex = 130
        Me.CSM_Label5.Text = "(x100)"
        '
        'CSM_Label4
        '
        Me.CSM_Label4.AutoSize = True
        Me.CSM_Label4.Location = New System.Drawing.Point(160, 90)
        Me.CSM_Label4.Name = "CSM_Label4"
        Me.CSM_Label4.Size = New System.Drawing.Size(36, 13)
        Me.CSM_Label4.TabIndex = 129
        Me.CSM_Label4.Text = "(x100)"
        '
        'CSM_Label1
        '
        Me.CSM_Label1.AutoSize = True
        Me.CSM_Label1.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_Label1.Location = New System.Drawing.Point(10, 68)
        Me.CSM_Label1.Name = "CSM_Label1"
        Me.CSM_Label1.Size = New System.Drawing.Size(151, 13)
        Me.CSM_Label1.TabIndex = 128
        Me.CSM_Label1.Text = "Stored Calibration Details"
        '
        'CSM_Label3
        '
        Me.CSM_Label3.AutoSize = True
        Me.CSM_Label3.Location = New System.Drawing.Point(10, 116)
        Me.CSM_Label3.Name = "CSM_Label3"
        Me.CSM_Label3.Size = New System.Drawing.Size(86, 13)
        Me.CSM_Label3.TabIndex = 127
        Me.CSM_Label3.Text = "Cal Factor (ADC)"
        '
        'CurrentCalFactorResult
        '
        Me.CurrentCalFactorResult.Location = New System.Drawing.Point(100, 112)
        Me.CurrentCalFactorResult.Name = "CurrentCalFactorResult"
        Me.CurrentCalFactorResult.Size = New System.Drawing.Size(56, 20)
        Me.CurrentCalFactorResult.TabIndex = 126
        '
        'CSM_Label2
        '
        Me.CSM_Label2.AutoSize = True
        Me.CSM_Label2.Location = New System.Drawing.Point(10, 90)
        Me.CSM_Label2.Name = "CSM_Label2"
        Me.CSM_Label2.Size = New System.Drawing.Size(86, 13)
        Me.CSM_Label2.TabIndex = 125
        Me.CSM_Label2.Text = "Cal Factor (VDC)"
        '
        'VoltageCalFactorResult
        '
        Me.VoltageCalFactorResult.Location = New System.Drawing.Point(100, 86)
        Me.VoltageCalFactorResult.Name = "VoltageCalFactorResult"
        Me.VoltageCalFactorResult.Size = New System.Drawing.Size(56, 20)
        Me.VoltageCalFactorResult.TabIndex = 124
        '
        'CSM_Label6
        '
        Me.CSM_Label6.AutoSize = True
        Me.CSM_Label6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_Label6.Location = New System.Drawing.Point(244, 15)
        Me.CSM_Label6.Name = "CSM_Label6"
        Me.CSM_Label6.Size = New System.Drawing.Size(131, 13)
        Me.CSM_Label6.TabIndex = 123
        Me.CSM_Label6.Text = "Latest Measurements"
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label71.ForeColor = System.Drawing.Color.White
        Me.Label71.Location = New System.Drawing.Point(6, 10)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(175, 18)
        Me.Label71.TabIndex = 122
        Me.Label71.Text = "Charger Setup Mode"
        '
        'CSM_label9
        '
        Me.CSM_label9.AutoSize = True
        Me.CSM_label9.Location = New System.Drawing.Point(220, 90)
        Me.CSM_label9.Name = "CSM_label9"
        Me.CSM_label9.Size = New System.Drawing.Size(96, 13)
        Me.CSM_label9.TabIndex = 100
        Me.CSM_label9.Text = "Measured Voltage:"
        '
        'CSM_Label8
        '
        Me.CSM_Label8.AutoSize = True
        Me.CSM_Label8.Location = New System.Drawing.Point(222, 64)
        Me.CSM_Label8.Name = "CSM_Label8"
        Me.CSM_Label8.Size = New System.Drawing.Size(96, 13)
        Me.CSM_Label8.TabIndex = 96
        Me.CSM_Label8.Text = "Voltage Raw ADC:"
        '
        'CSM_Label10
        '
        Me.CSM_Label10.AutoSize = True
        Me.CSM_Label10.Location = New System.Drawing.Point(220, 116)
        Me.CSM_Label10.Name = "CSM_Label10"
        Me.CSM_Label10.Size = New System.Drawing.Size(94, 13)
        Me.CSM_Label10.TabIndex = 99
        Me.CSM_Label10.Text = "Measured Current:"
        '
        'CSM_Label7
        '
        Me.CSM_Label7.AutoSize = True
        Me.CSM_Label7.Location = New System.Drawing.Point(224, 38)
        Me.CSM_Label7.Name = "CSM_Label7"
        Me.CSM_Label7.Size = New System.Drawing.Size(94, 13)
        Me.CSM_Label7.TabIndex = 95
        Me.CSM_Label7.Text = "Current Raw ADC:"
        '
        'RawVADC
        '
        Me.RawVADC.Location = New System.Drawing.Point(324, 60)
        Me.RawVADC.Name = "RawVADC"
        Me.RawVADC.Size = New System.Drawing.Size(48, 20)
        Me.RawVADC.TabIndex = 68
        '
        'MeasuredCurrent
        '
        Me.MeasuredCurrent.Location = New System.Drawing.Point(324, 112)
        Me.MeasuredCurrent.Name = "MeasuredCurrent"
        Me.MeasuredCurrent.Size = New System.Drawing.Size(48, 20)
        Me.MeasuredCurrent.TabIndex = 97
        '
        'MeasuredVoltage
        '
        Me.MeasuredVoltage.Location = New System.Drawing.Point(324, 86)
        Me.MeasuredVoltage.Name = "MeasuredVoltage"
        Me.MeasuredVoltage.Size = New System.Drawing.Size(48, 20)
        Me.MeasuredVoltage.TabIndex = 98
        '
        'RawIADC
        '
        Me.RawIADC.Location = New System.Drawing.Point(324, 34)
        Me.RawIADC.Name = "RawIADC"
        Me.RawIADC.Size = New System.Drawing.Size(48, 20)
        Me.RawIADC.TabIndex = 67
        '
        'connection_address
        '
        Me.connection_address.BackColor = System.Drawing.Color.Black
        Me.connection_address.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connection_address.ForeColor = System.Drawing.Color.Lime
        Me.connection_address.Location = New System.Drawing.Point(103, 106)
        Me.connection_address.Name = "connection_address"
        Me.connection_address.Size = New System.Drawing.Size(111, 16)
        Me.connection_address.TabIndex = 87
        Me.connection_address.Text = "No Device"
        Me.connection_address.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Location = New System.Drawing.Point(6, 66)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(74, 13)
        Me.Label78.TabIndex = 99
        Me.Label78.Text = "Comms Status"
        '
        'Messagebox_ConnectionStatus
        '
        Me.Messagebox_ConnectionStatus.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Messagebox_ConnectionStatus.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Messagebox_ConnectionStatus.Location = New System.Drawing.Point(9, 81)
        Me.Messagebox_ConnectionStatus.Name = "Messagebox_ConnectionStatus"
        Me.Messagebox_ConnectionStatus.Size = New System.Drawing.Size(206, 20)
        Me.Messagebox_ConnectionStatus.TabIndex = 98
        '
        'SelectDeviceList
        '
        Me.SelectDeviceList.BackColor = System.Drawing.Color.White
        Me.SelectDeviceList.FormattingEnabled = True
        Me.SelectDeviceList.Location = New System.Drawing.Point(132, 108)
        Me.SelectDeviceList.Name = "SelectDeviceList"
        Me.SelectDeviceList.Size = New System.Drawing.Size(83, 21)
        Me.SelectDeviceList.TabIndex = 85
        Me.SelectDeviceList.Visible = False
        '
        'GroupBox15
        '
        Me.GroupBox15.BackColor = System.Drawing.Color.Black
        Me.GroupBox15.Controls.Add(Me.TextBox1)
        Me.GroupBox15.Controls.Add(Me.Label74)
        Me.GroupBox15.Controls.Add(Me.Communication_CountersReset)
        Me.GroupBox15.Controls.Add(Me.Communication_Disconnect)
        Me.GroupBox15.Controls.Add(Me.Communication_Pause)
        Me.GroupBox15.Location = New System.Drawing.Point(6, 275)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(379, 68)
        Me.GroupBox15.TabIndex = 84
        Me.GroupBox15.TabStop = False
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.White
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox1.ForeColor = System.Drawing.Color.White
        Me.TextBox1.Location = New System.Drawing.Point(-111, 111)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(75, 36)
        Me.TextBox1.TabIndex = 99
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label74.ForeColor = System.Drawing.Color.White
        Me.Label74.Location = New System.Drawing.Point(6, 10)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(68, 18)
        Me.Label74.TabIndex = 76
        Me.Label74.Text = "Actions"
        '
        'GroupBox13
        '
        Me.GroupBox13.BackColor = System.Drawing.Color.Black
        Me.GroupBox13.Controls.Add(Me.PictureBox4)
        Me.GroupBox13.Controls.Add(Me.Label10)
        Me.GroupBox13.Controls.Add(Me.Label11)
        Me.GroupBox13.Controls.Add(Me.Label13)
        Me.GroupBox13.Controls.Add(Me.ReceiveLength)
        Me.GroupBox13.Controls.Add(Me.RXIn)
        Me.GroupBox13.Controls.Add(Me.RECEIVE)
        Me.GroupBox13.Controls.Add(Me.Label17)
        Me.GroupBox13.Location = New System.Drawing.Point(6, 152)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(379, 118)
        Me.GroupBox13.TabIndex = 84
        Me.GroupBox13.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(9, 13)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(32, 40)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox4.TabIndex = 100
        Me.PictureBox4.TabStop = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.ForeColor = System.Drawing.Color.White
        Me.Label10.Location = New System.Drawing.Point(40, 10)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(206, 18)
        Me.Label10.TabIndex = 76
        Me.Label10.Text = "Incoming Transmissions"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label11.Location = New System.Drawing.Point(275, 31)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 13)
        Me.Label11.TabIndex = 77
        Me.Label11.Text = "Counts"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.Location = New System.Drawing.Point(275, 54)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(40, 13)
        Me.Label13.TabIndex = 79
        Me.Label13.Text = "Length"
        '
        'ReceiveLength
        '
        Me.ReceiveLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.ReceiveLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ReceiveLength.Location = New System.Drawing.Point(321, 47)
        Me.ReceiveLength.Name = "ReceiveLength"
        Me.ReceiveLength.Size = New System.Drawing.Size(52, 20)
        Me.ReceiveLength.TabIndex = 51
        '
        'RECEIVE
        '
        Me.RECEIVE.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.RECEIVE.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RECEIVE.Location = New System.Drawing.Point(321, 24)
        Me.RECEIVE.Name = "RECEIVE"
        Me.RECEIVE.Size = New System.Drawing.Size(52, 20)
        Me.RECEIVE.TabIndex = 58
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.Location = New System.Drawing.Point(6, 57)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 13)
        Me.Label17.TabIndex = 78
        Me.Label17.Text = "Packet"
        '
        'Label157
        '
        Me.Label157.AutoSize = True
        Me.Label157.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label157.Location = New System.Drawing.Point(85, 51)
        Me.Label157.Name = "Label157"
        Me.Label157.Size = New System.Drawing.Size(117, 13)
        Me.Label157.TabIndex = 84
        Me.Label157.Text = "Attempts with No Reply"
        '
        'NoreplyCounter
        '
        Me.NoreplyCounter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.NoreplyCounter.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NoreplyCounter.Location = New System.Drawing.Point(208, 47)
        Me.NoreplyCounter.Name = "NoreplyCounter"
        Me.NoreplyCounter.Size = New System.Drawing.Size(56, 20)
        Me.NoreplyCounter.TabIndex = 83
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Black
        Me.GroupBox1.Controls.Add(Me.PictureBox1)
        Me.GroupBox1.Controls.Add(Me.NoreplyCounter)
        Me.GroupBox1.Controls.Add(Me.Label157)
        Me.GroupBox1.Controls.Add(Me.Label72)
        Me.GroupBox1.Controls.Add(Me.Label39)
        Me.GroupBox1.Controls.Add(Me.SEND)
        Me.GroupBox1.Controls.Add(Me.Label41)
        Me.GroupBox1.Controls.Add(Me.SendLength)
    End Sub

End Class
