Partial Public Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: This component is required for the Windows Form Designer.
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        Me.GroupBox1.Controls.Add(Me.TXOut)
        Me.GroupBox1.Controls.Add(Me.Label40)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 30)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(379, 118)
        Me.GroupBox1.TabIndex = 83
        Me.GroupBox1.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(9, 13)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(32, 40)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.PictureBox1.TabIndex = 99
        Me.PictureBox1.TabStop = False
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label72.ForeColor = System.Drawing.Color.White
        Me.Label72.Location = New System.Drawing.Point(40, 10)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(204, 18)
        Me.Label72.TabIndex = 76
        Me.Label72.Text = "Outgoing Transmissions"
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label39.Location = New System.Drawing.Point(275, 31)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(40, 13)
        Me.Label39.TabIndex = 77
        Me.Label39.Text = "Counts"
        '
        'SEND
        '
        Me.SEND.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SEND.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SEND.Location = New System.Drawing.Point(321, 24)
        Me.SEND.Name = "SEND"
        Me.SEND.Size = New System.Drawing.Size(52, 20)
        Me.SEND.TabIndex = 57
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label41.Location = New System.Drawing.Point(275, 54)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(40, 13)
        Me.Label41.TabIndex = 79
        Me.Label41.Text = "Length"
        '
        'SendLength
        '
        Me.SendLength.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.SendLength.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SendLength.Location = New System.Drawing.Point(321, 47)
        Me.SendLength.Name = "SendLength"
        Me.SendLength.Size = New System.Drawing.Size(52, 20)
        Me.SendLength.TabIndex = 80
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label40.Location = New System.Drawing.Point(6, 57)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(41, 13)
        Me.Label40.TabIndex = 78
        Me.Label40.Text = "Packet"
        '
        'Panel_LogAppSettings
        '
        Me.Panel_LogAppSettings.BackColor = System.Drawing.Color.Black
        Me.Panel_LogAppSettings.Controls.Add(Me.CustomLogFileName)
        Me.Panel_LogAppSettings.Controls.Add(Me.Label73)
        Me.Panel_LogAppSettings.Controls.Add(Me.Communications_ClearCustomLog)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_pwm)
        Me.Panel_LogAppSettings.Controls.Add(Me.customlog_state)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_temp)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_faultstate)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_chargerstate)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_adc)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_vdc)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_firmware)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_identification)
        Me.Panel_LogAppSettings.Controls.Add(Me.custom_datetime)
        Me.Panel_LogAppSettings.Controls.Add(Me.Label31)
        Me.Panel_LogAppSettings.Controls.Add(Me.CustomLog_enabled)
        Me.Panel_LogAppSettings.Controls.Add(Me.Communication_SetFileLog)
        Me.Panel_LogAppSettings.Controls.Add(Me.SLG_ClearLog)
        Me.Panel_LogAppSettings.Controls.Add(Me.LogFilePathSelected)
        Me.Panel_LogAppSettings.Controls.Add(Me.Label50)
        Me.Panel_LogAppSettings.Controls.Add(Me.Label81)
        Me.Panel_LogAppSettings.Controls.Add(Me.SLG_Enabled)
        Me.Panel_LogAppSettings.Controls.Add(Me.SLG_Label)
        Me.Panel_LogAppSettings.Controls.Add(Me.SLG_Name)
        Me.Panel_LogAppSettings.ForeColor = System.Drawing.Color.White
        Me.Panel_LogAppSettings.Location = New System.Drawing.Point(420, 30)
        Me.Panel_LogAppSettings.Name = "Panel_LogAppSettings"
        Me.Panel_LogAppSettings.Size = New System.Drawing.Size(379, 314)
        Me.Panel_LogAppSettings.TabIndex = 76
        Me.Panel_LogAppSettings.TabStop = False
        '
        'CustomLogFileName
        '
        Me.CustomLogFileName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.CustomLogFileName.Location = New System.Drawing.Point(106, 288)
        Me.CustomLogFileName.Name = "CustomLogFileName"
        Me.CustomLogFileName.Size = New System.Drawing.Size(137, 20)
        Me.CustomLogFileName.TabIndex = 216
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Location = New System.Drawing.Point(6, 294)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(94, 13)
        Me.Label73.TabIndex = 215
        Me.Label73.Text = "Custom Log Name"
        '
        'custom_pwm
        '
        Me.custom_pwm.AutoSize = True
        Me.custom_pwm.Location = New System.Drawing.Point(247, 266)
        Me.custom_pwm.Name = "custom_pwm"
        Me.custom_pwm.Size = New System.Drawing.Size(83, 17)
        Me.custom_pwm.TabIndex = 209
        Me.custom_pwm.Text = "PWM Value"
        Me.custom_pwm.UseVisualStyleBackColor = True
        '
        'customlog_state
        '
        Me.customlog_state.ForeColor = System.Drawing.Color.White
        Me.customlog_state.Location = New System.Drawing.Point(139, 190)
        Me.customlog_state.Name = "customlog_state"
        Me.customlog_state.Size = New System.Drawing.Size(232, 22)
        Me.customlog_state.TabIndex = 213
        Me.customlog_state.Text = "[log information here]"
        Me.customlog_state.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'custom_temp
        '
        Me.custom_temp.AutoSize = True
        Me.custom_temp.Location = New System.Drawing.Point(247, 246)
        Me.custom_temp.Name = "custom_temp"
        Me.custom_temp.Size = New System.Drawing.Size(122, 17)
        Me.custom_temp.TabIndex = 208
        Me.custom_temp.Text = "Battery Temperature"
        Me.custom_temp.UseVisualStyleBackColor = True
        '
        'custom_faultstate
        '
        Me.custom_faultstate.AutoSize = True
        Me.custom_faultstate.Location = New System.Drawing.Point(247, 227)
        Me.custom_faultstate.Name = "custom_faultstate"
        Me.custom_faultstate.Size = New System.Drawing.Size(77, 17)
        Me.custom_faultstate.TabIndex = 207
        Me.custom_faultstate.Text = "Fault State"
        Me.custom_faultstate.UseVisualStyleBackColor = True
        '
        'custom_chargerstate
        '
        Me.custom_chargerstate.AutoSize = True
        Me.custom_chargerstate.Location = New System.Drawing.Point(142, 266)
        Me.custom_chargerstate.Name = "custom_chargerstate"
        Me.custom_chargerstate.Size = New System.Drawing.Size(91, 17)
        Me.custom_chargerstate.TabIndex = 206
        Me.custom_chargerstate.Text = "Charger State"
        Me.custom_chargerstate.UseVisualStyleBackColor = True
        '
        'custom_adc
        '
        Me.custom_adc.AutoSize = True
        Me.custom_adc.Location = New System.Drawing.Point(142, 246)
        Me.custom_adc.Name = "custom_adc"
        Me.custom_adc.Size = New System.Drawing.Size(45, 17)
        Me.custom_adc.TabIndex = 205
        Me.custom_adc.Text = "Adc"
        Me.custom_adc.UseVisualStyleBackColor = True
        '
        'custom_vdc
        '
        Me.custom_vdc.AutoSize = True
        Me.custom_vdc.Location = New System.Drawing.Point(142, 227)
        Me.custom_vdc.Name = "custom_vdc"
        Me.custom_vdc.Size = New System.Drawing.Size(45, 17)
        Me.custom_vdc.TabIndex = 204
        Me.custom_vdc.Text = "Vdc"
        Me.custom_vdc.UseVisualStyleBackColor = True
        '
        'custom_firmware
        '
        Me.custom_firmware.AutoSize = True
        Me.custom_firmware.Location = New System.Drawing.Point(9, 266)
        Me.custom_firmware.Name = "custom_firmware"
        Me.custom_firmware.Size = New System.Drawing.Size(105, 17)
        Me.custom_firmware.TabIndex = 203
        Me.custom_firmware.Text = "Device Firmware"
        Me.custom_firmware.UseVisualStyleBackColor = True
        '
        'custom_identification
        '
        Me.custom_identification.AutoSize = True
        Me.custom_identification.Location = New System.Drawing.Point(9, 246)
        Me.custom_identification.Name = "custom_identification"
        Me.custom_identification.Size = New System.Drawing.Size(123, 17)
        Me.custom_identification.TabIndex = 202
        Me.custom_identification.Text = "Device Identification"
        Me.custom_identification.UseVisualStyleBackColor = True
        '
        'custom_datetime
        '
        Me.custom_datetime.AutoSize = True
        Me.custom_datetime.Location = New System.Drawing.Point(9, 227)
        Me.custom_datetime.Name = "custom_datetime"
        Me.custom_datetime.Size = New System.Drawing.Size(96, 17)
        Me.custom_datetime.TabIndex = 201
        Me.custom_datetime.Text = "Date and Time"
        Me.custom_datetime.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label31.Location = New System.Drawing.Point(6, 208)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(121, 13)
        Me.Label31.TabIndex = 197
        Me.Label31.Text = "Check Details to Log"
        '
        'CustomLog_enabled
        '
        Me.CustomLog_enabled.AutoSize = True
        Me.CustomLog_enabled.Location = New System.Drawing.Point(9, 188)
        Me.CustomLog_enabled.Name = "CustomLog_enabled"
        Me.CustomLog_enabled.Size = New System.Drawing.Size(118, 17)
        Me.CustomLog_enabled.TabIndex = 200
        Me.CustomLog_enabled.Text = "Enable Custom Log"
        Me.CustomLog_enabled.UseVisualStyleBackColor = True
        '
        'LogFilePathSelected
        '
        Me.LogFilePathSelected.ForeColor = System.Drawing.Color.Lime
        Me.LogFilePathSelected.Location = New System.Drawing.Point(94, 67)
        Me.LogFilePathSelected.Name = "LogFilePathSelected"
        Me.LogFilePathSelected.Size = New System.Drawing.Size(276, 33)
        Me.LogFilePathSelected.TabIndex = 114
        Me.LogFilePathSelected.Text = "No Path Selected"
        Me.LogFilePathSelected.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label81.ForeColor = System.Drawing.Color.White
        Me.Label81.Location = New System.Drawing.Point(6, 10)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(224, 18)
        Me.Label81.TabIndex = 77
        Me.Label81.Text = "Transmission Log Settings"
        '
        'applicationaccesslevel
        '
        Me.applicationaccesslevel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.applicationaccesslevel.ForeColor = System.Drawing.Color.Lime
        Me.applicationaccesslevel.Location = New System.Drawing.Point(169, 42)
        Me.applicationaccesslevel.Name = "applicationaccesslevel"
        Me.applicationaccesslevel.Size = New System.Drawing.Size(201, 18)
        Me.applicationaccesslevel.TabIndex = 84
        Me.applicationaccesslevel.Text = "Basic View Level"
        Me.applicationaccesslevel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'ShapeContainer1
        '
        Me.ShapeContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ShapeContainer1.Margin = New System.Windows.Forms.Padding(0)
        Me.ShapeContainer1.Name = "ShapeContainer1"
        Me.ShapeContainer1.Shapes.AddRange(New Microsoft.VisualBasic.PowerPacks.Shape() {Me.RectangleShape4})
        Me.ShapeContainer1.Size = New System.Drawing.Size(1018, 740)
        Me.ShapeContainer1.TabIndex = 84
        Me.ShapeContainer1.TabStop = False
        '
        'RectangleShape4
        '
        Me.RectangleShape4.BackColor = System.Drawing.Color.Black
        Me.RectangleShape4.FillColor = System.Drawing.Color.Black
        Me.RectangleShape4.FillGradientColor = System.Drawing.Color.LightSlateGray
        Me.RectangleShape4.FillGradientStyle = Microsoft.VisualBasic.PowerPacks.FillGradientStyle.Vertical
        Me.RectangleShape4.FillStyle = Microsoft.VisualBasic.PowerPacks.FillStyle.Solid
        Me.RectangleShape4.Location = New System.Drawing.Point(-2, 668)
        Me.RectangleShape4.Name = "RectangleShape4"
        Me.RectangleShape4.Size = New System.Drawing.Size(1020, 72)
        '
        'BatteryCheckLabel
        '
        Me.BatteryCheckLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BatteryCheckLabel.ForeColor = System.Drawing.Color.White
        Me.BatteryCheckLabel.Location = New System.Drawing.Point(6, 10)
        Me.BatteryCheckLabel.Name = "BatteryCheckLabel"
        Me.BatteryCheckLabel.Size = New System.Drawing.Size(176, 16)
        Me.BatteryCheckLabel.TabIndex = 75
        Me.BatteryCheckLabel.Text = "Time To Battery Check"
        '
        'Label63
        '
        Me.Label63.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label63.ForeColor = System.Drawing.Color.White
        Me.Label63.Location = New System.Drawing.Point(6, 10)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(176, 17)
        Me.Label63.TabIndex = 74
        Me.Label63.Text = "Time Left In Active State"
        '
        'charger_hardware_firmware
        '
        Me.charger_hardware_firmware.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charger_hardware_firmware.ForeColor = System.Drawing.Color.Lime
        Me.charger_hardware_firmware.Location = New System.Drawing.Point(125, 51)
        Me.charger_hardware_firmware.Name = "charger_hardware_firmware"
        Me.charger_hardware_firmware.Size = New System.Drawing.Size(245, 15)
        Me.charger_hardware_firmware.TabIndex = 68
        Me.charger_hardware_firmware.Text = "No Device"
        '
        'CompanyLogoPicture
        '
        Me.CompanyLogoPicture.Image = CType(resources.GetObject("CompanyLogoPicture.Image"), System.Drawing.Image)
        Me.CompanyLogoPicture.Location = New System.Drawing.Point(6, 5)
        Me.CompanyLogoPicture.Name = "CompanyLogoPicture"
        Me.CompanyLogoPicture.Size = New System.Drawing.Size(163, 39)
        Me.CompanyLogoPicture.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.CompanyLogoPicture.TabIndex = 126
        Me.CompanyLogoPicture.TabStop = False
        '
        'ChargerDashboard2
        '
        Me.ChargerDashboard2.Controls.Add(Me.Gradiant_button10)
        Me.ChargerDashboard2.Controls.Add(Me.GroupBox3)
        Me.ChargerDashboard2.Controls.Add(Me.ResetToFactoryDefault)
        Me.ChargerDashboard2.Controls.Add(Me.GroupBox17)
        Me.ChargerDashboard2.Controls.Add(Me.GroupBox11)
        Me.ChargerDashboard2.Controls.Add(Me.GroupBox14)
        Me.ChargerDashboard2.Controls.Add(Me.GroupBox18)
        Me.ChargerDashboard2.Controls.Add(Me.GroupBox19)
        Me.ChargerDashboard2.Location = New System.Drawing.Point(6, 110)
        Me.ChargerDashboard2.Name = "ChargerDashboard2"
        Me.ChargerDashboard2.Size = New System.Drawing.Size(202, 561)
        Me.ChargerDashboard2.TabIndex = 94
        Me.ChargerDashboard2.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.poweron_hours)
        Me.GroupBox3.Controls.Add(Me.Label145)
        Me.GroupBox3.Controls.Add(Me.Label163)
        Me.GroupBox3.Controls.Add(Me.poweron_days)
        Me.GroupBox3.Controls.Add(Me.Label164)
        Me.GroupBox3.Controls.Add(Me.poweron_mins)
        Me.GroupBox3.Controls.Add(Me.Label166)
        Me.GroupBox3.Controls.Add(Me.Label133)
        Me.GroupBox3.Location = New System.Drawing.Point(10, 1)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox3.TabIndex = 105
        Me.GroupBox3.TabStop = False
        '
        'poweron_hours
        '
        Me.poweron_hours.Location = New System.Drawing.Point(84, 25)
        Me.poweron_hours.Name = "poweron_hours"
        Me.poweron_hours.OcxState = CType(resources.GetObject("poweron_hours.OcxState"), System.Windows.Forms.AxHost.State)
        Me.poweron_hours.Size = New System.Drawing.Size(45, 39)
        Me.poweron_hours.TabIndex = 104
        '
        'Label145
        '
        Me.Label145.AutoSize = True
        Me.Label145.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label145.ForeColor = System.Drawing.Color.White
        Me.Label145.Location = New System.Drawing.Point(9, 63)
        Me.Label145.Name = "Label145"
        Me.Label145.Size = New System.Drawing.Size(41, 14)
        Me.Label145.TabIndex = 101
        Me.Label145.Text = "day(s)"
        '
        'Label163
        '
        Me.Label163.AutoSize = True
        Me.Label163.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label163.ForeColor = System.Drawing.Color.White
        Me.Label163.Location = New System.Drawing.Point(81, 63)
        Me.Label163.Name = "Label163"
        Me.Label163.Size = New System.Drawing.Size(48, 14)
        Me.Label163.TabIndex = 100
        Me.Label163.Text = "hour(s)"
        '
        'poweron_days
        '
        Me.poweron_days.Location = New System.Drawing.Point(5, 25)
        Me.poweron_days.Name = "poweron_days"
        Me.poweron_days.OcxState = CType(resources.GetObject("poweron_days.OcxState"), System.Windows.Forms.AxHost.State)
        Me.poweron_days.Size = New System.Drawing.Size(61, 39)
        Me.poweron_days.TabIndex = 98
        '
        'Label164
        '
        Me.Label164.AutoSize = True
        Me.Label164.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label164.ForeColor = System.Drawing.Color.White
        Me.Label164.Location = New System.Drawing.Point(140, 63)
        Me.Label164.Name = "Label164"
        Me.Label164.Size = New System.Drawing.Size(43, 14)
        Me.Label164.TabIndex = 96
        Me.Label164.Text = "min(s)"
        '
        'poweron_mins
        '
        Me.poweron_mins.Location = New System.Drawing.Point(137, 25)
        Me.poweron_mins.Name = "poweron_mins"
        Me.poweron_mins.OcxState = CType(resources.GetObject("poweron_mins.OcxState"), System.Windows.Forms.AxHost.State)
        Me.poweron_mins.Size = New System.Drawing.Size(45, 39)
        Me.poweron_mins.TabIndex = 76
        '
        'Label166
        '
        Me.Label166.AutoSize = True
        Me.Label166.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label166.ForeColor = System.Drawing.Color.White
        Me.Label166.Location = New System.Drawing.Point(6, 10)
        Me.Label166.Name = "Label166"
        Me.Label166.Size = New System.Drawing.Size(92, 14)
        Me.Label166.TabIndex = 74
        Me.Label166.Text = "Power On Time"
        '
        'Label133
        '
        Me.Label133.AutoSize = True
        Me.Label133.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label133.ForeColor = System.Drawing.Color.DimGray
        Me.Label133.Location = New System.Drawing.Point(126, 33)
        Me.Label133.Name = "Label133"
        Me.Label133.Size = New System.Drawing.Size(22, 29)
        Me.Label133.TabIndex = 103
        Me.Label133.Text = ":"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label288)
        Me.GroupBox17.Controls.Add(Me.Label289)
        Me.GroupBox17.Controls.Add(Me.history_charging_hours)
        Me.GroupBox17.Controls.Add(Me.history_charging_days)
        Me.GroupBox17.Controls.Add(Me.Label292)
        Me.GroupBox17.Controls.Add(Me.history_charging_mins)
        Me.GroupBox17.Controls.Add(Me.Label293)
        Me.GroupBox17.Controls.Add(Me.Label294)
        Me.GroupBox17.Location = New System.Drawing.Point(10, 78)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox17.TabIndex = 107
        Me.GroupBox17.TabStop = False
        '
        'Label288
        '
        Me.Label288.AutoSize = True
        Me.Label288.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label288.ForeColor = System.Drawing.Color.White
        Me.Label288.Location = New System.Drawing.Point(9, 63)
        Me.Label288.Name = "Label288"
        Me.Label288.Size = New System.Drawing.Size(41, 14)
        Me.Label288.TabIndex = 101
        Me.Label288.Text = "day(s)"
        '
        'Label289
        '
        Me.Label289.AutoSize = True
        Me.Label289.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label289.ForeColor = System.Drawing.Color.White
        Me.Label289.Location = New System.Drawing.Point(81, 63)
        Me.Label289.Name = "Label289"
        Me.Label289.Size = New System.Drawing.Size(48, 14)
        Me.Label289.TabIndex = 100
        Me.Label289.Text = "hour(s)"
        '
        'history_charging_hours
        '
        Me.history_charging_hours.Location = New System.Drawing.Point(84, 25)
        Me.history_charging_hours.Name = "history_charging_hours"
        Me.history_charging_hours.OcxState = CType(resources.GetObject("history_charging_hours.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_charging_hours.Size = New System.Drawing.Size(45, 39)
        Me.history_charging_hours.TabIndex = 99
        '
        'history_charging_days
        '
        Me.history_charging_days.Location = New System.Drawing.Point(5, 25)
        Me.history_charging_days.Name = "history_charging_days"
        Me.history_charging_days.OcxState = CType(resources.GetObject("history_charging_days.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_charging_days.Size = New System.Drawing.Size(61, 39)
        Me.history_charging_days.TabIndex = 98
        '
        'Label292
        '
        Me.Label292.AutoSize = True
        Me.Label292.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label292.ForeColor = System.Drawing.Color.White
        Me.Label292.Location = New System.Drawing.Point(140, 63)
        Me.Label292.Name = "Label292"
        Me.Label292.Size = New System.Drawing.Size(43, 14)
        Me.Label292.TabIndex = 96
        Me.Label292.Text = "min(s)"
        '
        'history_charging_mins
        '
        Me.history_charging_mins.Location = New System.Drawing.Point(137, 25)
        Me.history_charging_mins.Name = "history_charging_mins"
        Me.history_charging_mins.OcxState = CType(resources.GetObject("history_charging_mins.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_charging_mins.Size = New System.Drawing.Size(45, 39)
        Me.history_charging_mins.TabIndex = 76
        '
        'Label293
        '
        Me.Label293.AutoSize = True
        Me.Label293.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label293.ForeColor = System.Drawing.Color.White
        Me.Label293.Location = New System.Drawing.Point(6, 10)
        Me.Label293.Name = "Label293"
        Me.Label293.Size = New System.Drawing.Size(142, 14)
        Me.Label293.TabIndex = 74
        Me.Label293.Text = "Time Charging (>500mA)"
        '
        'Label294
        '
        Me.Label294.AutoSize = True
        Me.Label294.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label294.ForeColor = System.Drawing.Color.DimGray
        Me.Label294.Location = New System.Drawing.Point(126, 33)
        Me.Label294.Name = "Label294"
        Me.Label294.Size = New System.Drawing.Size(22, 29)
        Me.Label294.TabIndex = 103
        Me.Label294.Text = ":"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.ChargerStateForTime)
        Me.GroupBox11.Controls.Add(Me.Label143)
        Me.GroupBox11.Controls.Add(Me.Label142)
        Me.GroupBox11.Controls.Add(Me.Label140)
        Me.GroupBox11.Controls.Add(Me.Label138)
        Me.GroupBox11.Controls.Add(Me.Hours)
        Me.GroupBox11.Controls.Add(Me.days)
        Me.GroupBox11.Controls.Add(Me.Label137)
        Me.GroupBox11.Controls.Add(Me.Minutes)
        Me.GroupBox11.Controls.Add(Me.Label63)
        Me.GroupBox11.Location = New System.Drawing.Point(10, 179)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(188, 97)
        Me.GroupBox11.TabIndex = 104
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Visible = False
        '
        'ChargerStateForTime
        '
        Me.ChargerStateForTime.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargerStateForTime.ForeColor = System.Drawing.Color.Lime
        Me.ChargerStateForTime.Location = New System.Drawing.Point(6, 25)
        Me.ChargerStateForTime.Name = "ChargerStateForTime"
        Me.ChargerStateForTime.Size = New System.Drawing.Size(176, 17)
        Me.ChargerStateForTime.TabIndex = 95
        Me.ChargerStateForTime.Text = "No Device Connected"
        '
        'Label143
        '
        Me.Label143.AutoSize = True
        Me.Label143.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label143.ForeColor = System.Drawing.Color.DimGray
        Me.Label143.Location = New System.Drawing.Point(117, 48)
        Me.Label143.Name = "Label143"
        Me.Label143.Size = New System.Drawing.Size(22, 29)
        Me.Label143.TabIndex = 103
        Me.Label143.Text = ":"
        '
        'Label142
        '
        Me.Label142.AutoSize = True
        Me.Label142.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label142.ForeColor = System.Drawing.Color.DimGray
        Me.Label142.Location = New System.Drawing.Point(53, 48)
        Me.Label142.Name = "Label142"
        Me.Label142.Size = New System.Drawing.Size(22, 29)
        Me.Label142.TabIndex = 102
        Me.Label142.Text = ":"
        '
        'Label140
        '
        Me.Label140.AutoSize = True
        Me.Label140.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label140.ForeColor = System.Drawing.Color.White
        Me.Label140.Location = New System.Drawing.Point(9, 79)
        Me.Label140.Name = "Label140"
        Me.Label140.Size = New System.Drawing.Size(41, 14)
        Me.Label140.TabIndex = 101
        Me.Label140.Text = "day(s)"
        '
        'Label138
        '
        Me.Label138.AutoSize = True
        Me.Label138.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label138.ForeColor = System.Drawing.Color.White
        Me.Label138.Location = New System.Drawing.Point(71, 79)
        Me.Label138.Name = "Label138"
        Me.Label138.Size = New System.Drawing.Size(48, 14)
        Me.Label138.TabIndex = 100
        Me.Label138.Text = "hour(s)"
        '
        'Hours
        '
        Me.Hours.Location = New System.Drawing.Point(70, 40)
        Me.Hours.Name = "Hours"
        Me.Hours.OcxState = CType(resources.GetObject("Hours.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Hours.Size = New System.Drawing.Size(45, 39)
        Me.Hours.TabIndex = 99
        '
        'days
        '
        Me.days.Location = New System.Drawing.Point(5, 40)
        Me.days.Name = "days"
        Me.days.OcxState = CType(resources.GetObject("days.OcxState"), System.Windows.Forms.AxHost.State)
        Me.days.Size = New System.Drawing.Size(45, 39)
        Me.days.TabIndex = 98
        '
        'Label137
        '
        Me.Label137.AutoSize = True
        Me.Label137.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label137.ForeColor = System.Drawing.Color.White
        Me.Label137.Location = New System.Drawing.Point(140, 79)
        Me.Label137.Name = "Label137"
        Me.Label137.Size = New System.Drawing.Size(43, 14)
        Me.Label137.TabIndex = 96
        Me.Label137.Text = "min(s)"
        '
        'Minutes
        '
        Me.Minutes.Location = New System.Drawing.Point(137, 40)
        Me.Minutes.Name = "Minutes"
        Me.Minutes.OcxState = CType(resources.GetObject("Minutes.OcxState"), System.Windows.Forms.AxHost.State)
        Me.Minutes.Size = New System.Drawing.Size(45, 39)
        Me.Minutes.TabIndex = 76
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.Label144)
        Me.GroupBox14.Controls.Add(Me.BatteryCheckTimer)
        Me.GroupBox14.Controls.Add(Me.BatteryCheckLabel)
        Me.GroupBox14.Location = New System.Drawing.Point(10, 272)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(188, 71)
        Me.GroupBox14.TabIndex = 105
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Visible = False
        '
        'Label144
        '
        Me.Label144.AutoSize = True
        Me.Label144.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label144.ForeColor = System.Drawing.Color.White
        Me.Label144.Location = New System.Drawing.Point(133, 52)
        Me.Label144.Name = "Label144"
        Me.Label144.Size = New System.Drawing.Size(43, 14)
        Me.Label144.TabIndex = 104
        Me.Label144.Text = "min(s)"
        '
        'BatteryCheckTimer
        '
        Me.BatteryCheckTimer.Location = New System.Drawing.Point(66, 29)
        Me.BatteryCheckTimer.Name = "BatteryCheckTimer"
        Me.BatteryCheckTimer.OcxState = CType(resources.GetObject("BatteryCheckTimer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.BatteryCheckTimer.Size = New System.Drawing.Size(61, 39)
        Me.BatteryCheckTimer.TabIndex = 77
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label148)
        Me.GroupBox18.Controls.Add(Me.BoostInitiateTimer)
        Me.GroupBox18.Controls.Add(Me.LowVoltageTimerLabel)
        Me.GroupBox18.Location = New System.Drawing.Point(10, 339)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(188, 71)
        Me.GroupBox18.TabIndex = 106
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Visible = False
        '
        'Label148
        '
        Me.Label148.AutoSize = True
        Me.Label148.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label148.ForeColor = System.Drawing.Color.White
        Me.Label148.Location = New System.Drawing.Point(133, 52)
        Me.Label148.Name = "Label148"
        Me.Label148.Size = New System.Drawing.Size(42, 14)
        Me.Label148.TabIndex = 105
        Me.Label148.Text = "sec(s)"
        '
        'BoostInitiateTimer
        '
        Me.BoostInitiateTimer.Location = New System.Drawing.Point(66, 29)
        Me.BoostInitiateTimer.Name = "BoostInitiateTimer"
        Me.BoostInitiateTimer.OcxState = CType(resources.GetObject("BoostInitiateTimer.OcxState"), System.Windows.Forms.AxHost.State)
        Me.BoostInitiateTimer.Size = New System.Drawing.Size(61, 39)
        Me.BoostInitiateTimer.TabIndex = 96
        '
        'LowVoltageTimerLabel
        '
        Me.LowVoltageTimerLabel.AutoSize = True
        Me.LowVoltageTimerLabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LowVoltageTimerLabel.ForeColor = System.Drawing.Color.White
        Me.LowVoltageTimerLabel.Location = New System.Drawing.Point(6, 10)
        Me.LowVoltageTimerLabel.Name = "LowVoltageTimerLabel"
        Me.LowVoltageTimerLabel.Size = New System.Drawing.Size(115, 14)
        Me.LowVoltageTimerLabel.TabIndex = 95
        Me.LowVoltageTimerLabel.Text = "Boost Initiate Timer"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label160)
        Me.GroupBox19.Controls.Add(Me.Label109)
        Me.GroupBox19.Controls.Add(Me.Label152)
        Me.GroupBox19.Controls.Add(Me.Label110)
        Me.GroupBox19.Controls.Add(Me.Label111)
        Me.GroupBox19.Controls.Add(Me.Label151)
        Me.GroupBox19.Controls.Add(Me.HighHoldOff)
        Me.GroupBox19.Controls.Add(Me.LowHoldOff)
        Me.GroupBox19.Controls.Add(Me.ChargeFailHoldOff)
        Me.GroupBox19.Location = New System.Drawing.Point(9, 406)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(189, 129)
        Me.GroupBox19.TabIndex = 107
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Visible = False
        '
        'Label160
        '
        Me.Label160.AutoSize = True
        Me.Label160.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label160.ForeColor = System.Drawing.Color.White
        Me.Label160.Location = New System.Drawing.Point(133, 108)
        Me.Label160.Name = "Label160"
        Me.Label160.Size = New System.Drawing.Size(42, 14)
        Me.Label160.TabIndex = 108
        Me.Label160.Text = "sec(s)"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label109.ForeColor = System.Drawing.Color.White
        Me.Label109.Location = New System.Drawing.Point(6, 16)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(47, 28)
        Me.Label109.TabIndex = 99
        Me.Label109.Text = "Charge" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Fail"
        Me.Label109.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label152
        '
        Me.Label152.AutoSize = True
        Me.Label152.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label152.ForeColor = System.Drawing.Color.White
        Me.Label152.Location = New System.Drawing.Point(133, 69)
        Me.Label152.Name = "Label152"
        Me.Label152.Size = New System.Drawing.Size(42, 14)
        Me.Label152.TabIndex = 107
        Me.Label152.Text = "sec(s)"
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label110.ForeColor = System.Drawing.Color.White
        Me.Label110.Location = New System.Drawing.Point(6, 55)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(49, 28)
        Me.Label110.TabIndex = 102
        Me.Label110.Text = "Low" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage"
        Me.Label110.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label111.ForeColor = System.Drawing.Color.White
        Me.Label111.Location = New System.Drawing.Point(6, 92)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(49, 28)
        Me.Label111.TabIndex = 103
        Me.Label111.Text = "High" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Voltage"
        Me.Label111.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label151
        '
        Me.Label151.AutoSize = True
        Me.Label151.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label151.ForeColor = System.Drawing.Color.White
        Me.Label151.Location = New System.Drawing.Point(133, 31)
        Me.Label151.Name = "Label151"
        Me.Label151.Size = New System.Drawing.Size(42, 14)
        Me.Label151.TabIndex = 106
        Me.Label151.Text = "sec(s)"
        '
        'HighHoldOff
        '
        Me.HighHoldOff.Location = New System.Drawing.Point(66, 86)
        Me.HighHoldOff.Name = "HighHoldOff"
        Me.HighHoldOff.OcxState = CType(resources.GetObject("HighHoldOff.OcxState"), System.Windows.Forms.AxHost.State)
        Me.HighHoldOff.Size = New System.Drawing.Size(61, 39)
        Me.HighHoldOff.TabIndex = 101
        '
        'LowHoldOff
        '
        Me.LowHoldOff.Location = New System.Drawing.Point(66, 48)
        Me.LowHoldOff.Name = "LowHoldOff"
        Me.LowHoldOff.OcxState = CType(resources.GetObject("LowHoldOff.OcxState"), System.Windows.Forms.AxHost.State)
        Me.LowHoldOff.Size = New System.Drawing.Size(61, 39)
        Me.LowHoldOff.TabIndex = 100
        '
        'ChargeFailHoldOff
        '
        Me.ChargeFailHoldOff.Location = New System.Drawing.Point(66, 10)
        Me.ChargeFailHoldOff.Name = "ChargeFailHoldOff"
        Me.ChargeFailHoldOff.OcxState = CType(resources.GetObject("ChargeFailHoldOff.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChargeFailHoldOff.Size = New System.Drawing.Size(61, 39)
        Me.ChargeFailHoldOff.TabIndex = 98
        '
        'Label329
        '
        Me.Label329.AutoSize = True
        Me.Label329.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label329.ForeColor = System.Drawing.Color.White
        Me.Label329.Location = New System.Drawing.Point(6, 33)
        Me.Label329.Name = "Label329"
        Me.Label329.Size = New System.Drawing.Size(111, 14)
        Me.Label329.TabIndex = 176
        Me.Label329.Text = "Bootloader Firmware:"
        '
        'charger_hardware_bootloader
        '
        Me.charger_hardware_bootloader.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charger_hardware_bootloader.ForeColor = System.Drawing.Color.Lime
        Me.charger_hardware_bootloader.Location = New System.Drawing.Point(125, 33)
        Me.charger_hardware_bootloader.Name = "charger_hardware_bootloader"
        Me.charger_hardware_bootloader.Size = New System.Drawing.Size(245, 15)
        Me.charger_hardware_bootloader.TabIndex = 177
        Me.charger_hardware_bootloader.Text = "No Device"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.Gradiant_button1)
        Me.Panel2.Controls.Add(Me.Label1)
        Me.Panel2.Controls.Add(Me.Panel_ChargerConnected)
        Me.Panel2.Controls.Add(Me.Panel_FirmwareUpload)
        Me.Panel2.Controls.Add(Me.Panel_ChargerDisconnected)
        Me.Panel2.Location = New System.Drawing.Point(212, 110)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(220, 211)
        Me.Panel2.TabIndex = 129
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.SystemColors.WindowText
        Me.Label1.Font = New System.Drawing.Font("Arial Black", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(-199, -27)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(562, 24)
        Me.Label1.TabIndex = 183
        Me.Label1.Text = "SNTL150-P Interface Suite"
        '
        'Panel_ChargerConnected
        '
        Me.Panel_ChargerConnected.Controls.Add(Me.connection_serialnumber)
        Me.Panel_ChargerConnected.Controls.Add(Me.connection_datecode)
        Me.Panel_ChargerConnected.Controls.Add(Me.connection_part)
        Me.Panel_ChargerConnected.Controls.Add(Me.Label306)
        Me.Panel_ChargerConnected.Controls.Add(Me.connection_splashscreen)
        Me.Panel_ChargerConnected.Controls.Add(Me.connection_address)
        Me.Panel_ChargerConnected.Controls.Add(Me.Label2)
        Me.Panel_ChargerConnected.Controls.Add(Me.Label51)
        Me.Panel_ChargerConnected.Controls.Add(Me.Label32)
        Me.Panel_ChargerConnected.Controls.Add(Me.Label53)
        Me.Panel_ChargerConnected.Controls.Add(Me.ActiveState)
        Me.Panel_ChargerConnected.Controls.Add(Me.MsgInTime)
        Me.Panel_ChargerConnected.Controls.Add(Me.ChgrFaultStatus)
        Me.Panel_ChargerConnected.Location = New System.Drawing.Point(3, 28)
        Me.Panel_ChargerConnected.Name = "Panel_ChargerConnected"
        Me.Panel_ChargerConnected.Size = New System.Drawing.Size(218, 180)
        Me.Panel_ChargerConnected.TabIndex = 67
        Me.Panel_ChargerConnected.Visible = False
        '
        'connection_serialnumber
        '
        Me.connection_serialnumber.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connection_serialnumber.ForeColor = System.Drawing.Color.Lime
        Me.connection_serialnumber.Location = New System.Drawing.Point(73, 164)
        Me.connection_serialnumber.Name = "connection_serialnumber"
        Me.connection_serialnumber.Size = New System.Drawing.Size(141, 12)
        Me.connection_serialnumber.TabIndex = 209
        Me.connection_serialnumber.Text = "No Device"
        Me.connection_serialnumber.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'connection_datecode
        '
        Me.connection_datecode.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connection_datecode.ForeColor = System.Drawing.Color.Lime
        Me.connection_datecode.Location = New System.Drawing.Point(73, 150)
        Me.connection_datecode.Name = "connection_datecode"
        Me.connection_datecode.Size = New System.Drawing.Size(141, 12)
        Me.connection_datecode.TabIndex = 208
        Me.connection_datecode.Text = "No Device"
        Me.connection_datecode.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'connection_part
        '
        Me.connection_part.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connection_part.ForeColor = System.Drawing.Color.Lime
        Me.connection_part.Location = New System.Drawing.Point(73, 136)
        Me.connection_part.Name = "connection_part"
        Me.connection_part.Size = New System.Drawing.Size(141, 12)
        Me.connection_part.TabIndex = 207
        Me.connection_part.Text = "No Device"
        Me.connection_part.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label306
        '
        Me.Label306.AutoSize = True
        Me.Label306.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label306.ForeColor = System.Drawing.Color.White
        Me.Label306.Location = New System.Drawing.Point(7, 120)
        Me.Label306.Name = "Label306"
        Me.Label306.Size = New System.Drawing.Size(60, 56)
        Me.Label306.TabIndex = 206
        Me.Label306.Text = "Name" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Part No." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Date Code:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Serial No."
        '
        'connection_splashscreen
        '
        Me.connection_splashscreen.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.connection_splashscreen.ForeColor = System.Drawing.Color.Lime
        Me.connection_splashscreen.Location = New System.Drawing.Point(73, 122)
        Me.connection_splashscreen.Name = "connection_splashscreen"
        Me.connection_splashscreen.Size = New System.Drawing.Size(141, 12)
        Me.connection_splashscreen.TabIndex = 88
        Me.connection_splashscreen.Text = "No Device"
        Me.connection_splashscreen.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Panel_FirmwareUpload
        '
        Me.Panel_FirmwareUpload.Controls.Add(Me.firmwareinfo)
        Me.Panel_FirmwareUpload.Controls.Add(Me.FirmwareFileTitle)
        Me.Panel_FirmwareUpload.Controls.Add(Me.Label91)
        Me.Panel_FirmwareUpload.Controls.Add(Me.ChargerUnpowered)
        Me.Panel_FirmwareUpload.Controls.Add(Me.ChargerPowered)
        Me.Panel_FirmwareUpload.Controls.Add(Me.Firmware_ExitISP)
        Me.Panel_FirmwareUpload.Controls.Add(Me.Firmware_Program)
        Me.Panel_FirmwareUpload.Controls.Add(Me.Firmware_Fileload)
        Me.Panel_FirmwareUpload.Controls.Add(Me.Progresstext)
        Me.Panel_FirmwareUpload.Controls.Add(Me.ProgressBar1)
        Me.Panel_FirmwareUpload.Controls.Add(Me.Label161)
        Me.Panel_FirmwareUpload.Controls.Add(Me.FirmwareFileUploadInstruction)
        Me.Panel_FirmwareUpload.Location = New System.Drawing.Point(3, 28)
        Me.Panel_FirmwareUpload.Name = "Panel_FirmwareUpload"
        Me.Panel_FirmwareUpload.Size = New System.Drawing.Size(218, 180)
        Me.Panel_FirmwareUpload.TabIndex = 131
        Me.Panel_FirmwareUpload.Visible = False
        '
        'FirmwareFileTitle
        '
        Me.FirmwareFileTitle.ForeColor = System.Drawing.Color.Lime
        Me.FirmwareFileTitle.Location = New System.Drawing.Point(5, 24)
        Me.FirmwareFileTitle.Name = "FirmwareFileTitle"
        Me.FirmwareFileTitle.Size = New System.Drawing.Size(208, 15)
        Me.FirmwareFileTitle.TabIndex = 215
        Me.FirmwareFileTitle.Text = "[No File Selected]"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label91.ForeColor = System.Drawing.Color.White
        Me.Label91.Location = New System.Drawing.Point(5, 119)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(91, 13)
        Me.Label91.TabIndex = 214
        Me.Label91.Text = "Charger Status"
        '
        'ChargerUnpowered
        '
        Me.ChargerUnpowered.Anchor = CType((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.ChargerUnpowered.AutoSize = True
        Me.ChargerUnpowered.ForeColor = System.Drawing.Color.White
        Me.ChargerUnpowered.Location = New System.Drawing.Point(135, 135)
        Me.ChargerUnpowered.Name = "ChargerUnpowered"
        Me.ChargerUnpowered.Size = New System.Drawing.Size(80, 17)
        Me.ChargerUnpowered.TabIndex = 191
        Me.ChargerUnpowered.TabStop = True
        Me.ChargerUnpowered.Text = "Unpowered"
        Me.ToolTip1.SetToolTip(Me.ChargerUnpowered, "SNTL150P is not powered" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ensure it is correctly connected to" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "selected Port." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Turn on when instructed")
        Me.ChargerUnpowered.UseVisualStyleBackColor = True
        '
        'ChargerPowered
        '
        Me.ChargerPowered.AutoSize = True
        Me.ChargerPowered.ForeColor = System.Drawing.Color.White
    End Sub

End Class
