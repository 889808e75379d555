Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        Me.ab7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ab7.ForeColor = System.Drawing.Color.White
        Me.ab7.Location = New System.Drawing.Point(225, 91)
        Me.ab7.Name = "ab7"
        Me.ab7.Size = New System.Drawing.Size(12, 11)
        Me.ab7.TabIndex = 220
        Me.ab7.UseVisualStyleBackColor = False
        Me.ab7.Visible = False
        '
        'ab6
        '
        Me.ab6.AutoSize = True
        Me.ab6.BackColor = System.Drawing.Color.Lime
        Me.ab6.Enabled = False
        Me.ab6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ab6.ForeColor = System.Drawing.Color.White
        Me.ab6.Location = New System.Drawing.Point(225, 72)
        Me.ab6.Name = "ab6"
        Me.ab6.Size = New System.Drawing.Size(12, 11)
        Me.ab6.TabIndex = 219
        Me.ab6.UseVisualStyleBackColor = False
        Me.ab6.Visible = False
        '
        'ab5
        '
        Me.ab5.AutoSize = True
        Me.ab5.BackColor = System.Drawing.Color.Lime
        Me.ab5.Enabled = False
        Me.ab5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ab5.ForeColor = System.Drawing.Color.White
        Me.ab5.Location = New System.Drawing.Point(225, 52)
        Me.ab5.Name = "ab5"
        Me.ab5.Size = New System.Drawing.Size(12, 11)
        Me.ab5.TabIndex = 218
        Me.ab5.UseVisualStyleBackColor = False
        Me.ab5.Visible = False
        '
        'ab4
        '
        Me.ab4.AutoSize = True
        Me.ab4.BackColor = System.Drawing.Color.Lime
        Me.ab4.Enabled = False
        Me.ab4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ab4.ForeColor = System.Drawing.Color.White
        Me.ab4.Location = New System.Drawing.Point(6, 110)
        Me.ab4.Name = "ab4"
        Me.ab4.Size = New System.Drawing.Size(12, 11)
        Me.ab4.TabIndex = 217
        Me.ab4.UseVisualStyleBackColor = False
        Me.ab4.Visible = False
        '
        'ab3
        '
        Me.ab3.AutoSize = True
        Me.ab3.BackColor = System.Drawing.Color.Lime
        Me.ab3.Enabled = False
        Me.ab3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ab3.ForeColor = System.Drawing.Color.White
        Me.ab3.Location = New System.Drawing.Point(6, 91)
        Me.ab3.Name = "ab3"
        Me.ab3.Size = New System.Drawing.Size(12, 11)
        Me.ab3.TabIndex = 216
        Me.ab3.UseVisualStyleBackColor = False
        Me.ab3.Visible = False
        '
        'ab2
        '
        Me.ab2.AutoSize = True
        Me.ab2.BackColor = System.Drawing.Color.Lime
        Me.ab2.Enabled = False
        Me.ab2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ab2.ForeColor = System.Drawing.Color.White
        Me.ab2.Location = New System.Drawing.Point(6, 72)
        Me.ab2.Name = "ab2"
        Me.ab2.Size = New System.Drawing.Size(12, 11)
        Me.ab2.TabIndex = 215
        Me.ab2.UseVisualStyleBackColor = False
        Me.ab2.Visible = False
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(236, 14)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(34, 13)
        Me.Label107.TabIndex = 214
        Me.Label107.Text = "Relay"
        Me.Label107.Visible = False
        '
        'ab1
        '
        Me.ab1.AutoSize = True
        Me.ab1.BackColor = System.Drawing.Color.Lime
        Me.ab1.Enabled = False
        Me.ab1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ab1.ForeColor = System.Drawing.Color.White
        Me.ab1.Location = New System.Drawing.Point(6, 52)
        Me.ab1.Name = "ab1"
        Me.ab1.Size = New System.Drawing.Size(12, 11)
        Me.ab1.TabIndex = 213
        Me.ab1.UseVisualStyleBackColor = False
        Me.ab1.Visible = False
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
        Me.Alarm_NTCShort.Location = New System.Drawing.Point(22, 111)
        Me.Alarm_NTCShort.Name = "Alarm_NTCShort"
        Me.Alarm_NTCShort.Size = New System.Drawing.Size(157, 17)
        Me.Alarm_NTCShort.TabIndex = 168
        Me.Alarm_NTCShort.Text = "Remote Temp Sensor Short"
        Me.Alarm_NTCShort.UseVisualStyleBackColor = True
        '
        'Alarms_BattMissing
        '
        Me.Alarms_BattMissing.AutoSize = True
        Me.Alarms_BattMissing.Location = New System.Drawing.Point(22, 92)
        Me.Alarms_BattMissing.Name = "Alarms_BattMissing"
        Me.Alarms_BattMissing.Size = New System.Drawing.Size(97, 17)
        Me.Alarms_BattMissing.TabIndex = 167
        Me.Alarms_BattMissing.Text = "Battery Missing"
        Me.Alarms_BattMissing.UseVisualStyleBackColor = True
        '
        'Alarms_Short
        '
        Me.Alarms_Short.AutoSize = True
        Me.Alarms_Short.Location = New System.Drawing.Point(22, 73)
        Me.Alarms_Short.Name = "Alarms_Short"
        Me.Alarms_Short.Size = New System.Drawing.Size(123, 17)
        Me.Alarms_Short.TabIndex = 166
        Me.Alarms_Short.Text = "DC Connection Error"
        Me.Alarms_Short.UseVisualStyleBackColor = True
        '
        'Alarm_Mainsfail
        '
        Me.Alarm_Mainsfail.AutoSize = True
        Me.Alarm_Mainsfail.Location = New System.Drawing.Point(22, 53)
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
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Gradiant_button24)
        Me.GroupBox25.Controls.Add(Me.Gradiant_button23)
        Me.GroupBox25.Controls.Add(Me.Label220)
        Me.GroupBox25.Controls.Add(Me.CurrentInput1Action)
        Me.GroupBox25.Controls.Add(Me.NewInput1Action)
        Me.GroupBox25.Location = New System.Drawing.Point(420, 30)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(379, 63)
        Me.GroupBox25.TabIndex = 203
        Me.GroupBox25.TabStop = False
        '
        'Label220
        '
        Me.Label220.AutoSize = True
        Me.Label220.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label220.ForeColor = System.Drawing.Color.White
        Me.Label220.Location = New System.Drawing.Point(6, 10)
        Me.Label220.Name = "Label220"
        Me.Label220.Size = New System.Drawing.Size(126, 18)
        Me.Label220.TabIndex = 164
        Me.Label220.Text = "Input Settings"
        '
        'CommunicationStatusPanel
        '
        Me.CommunicationStatusPanel.Controls.Add(Me.Gradiant_button4)
        Me.CommunicationStatusPanel.Controls.Add(Me.GroupBox15)
        Me.CommunicationStatusPanel.Controls.Add(Me.GroupBox13)
        Me.CommunicationStatusPanel.Controls.Add(Me.GroupBox1)
        Me.CommunicationStatusPanel.Controls.Add(Me.Panel_LogAppSettings)
        Me.CommunicationStatusPanel.ForeColor = System.Drawing.Color.White
        Me.CommunicationStatusPanel.Location = New System.Drawing.Point(212, 320)
        Me.CommunicationStatusPanel.Name = "CommunicationStatusPanel"
        Me.CommunicationStatusPanel.Size = New System.Drawing.Size(805, 351)
        Me.CommunicationStatusPanel.TabIndex = 161
        '
        'ChargerCalibrationPanel
        '
        Me.ChargerCalibrationPanel.Controls.Add(Me.Gradiant_button8)
        Me.ChargerCalibrationPanel.Controls.Add(Me.CCL_setupPanel)
        Me.ChargerCalibrationPanel.Controls.Add(Me.CCLadvancedpanel)
        Me.ChargerCalibrationPanel.Controls.Add(Me.CSM_Panel)
        Me.ChargerCalibrationPanel.Controls.Add(Me.GroupBox7)
        Me.ChargerCalibrationPanel.Controls.Add(Me.VoltageControlTab)
        Me.ChargerCalibrationPanel.ForeColor = System.Drawing.Color.White
        Me.ChargerCalibrationPanel.Location = New System.Drawing.Point(212, 320)
        Me.ChargerCalibrationPanel.Name = "ChargerCalibrationPanel"
        Me.ChargerCalibrationPanel.Size = New System.Drawing.Size(805, 351)
        Me.ChargerCalibrationPanel.TabIndex = 162
        '
        'CCLadvancedpanel
        '
        Me.CCLadvancedpanel.BackColor = System.Drawing.Color.Black
        Me.CCLadvancedpanel.Controls.Add(Me.Label43)
        Me.CCLadvancedpanel.Controls.Add(Me.CCL_returntostandard)
        Me.CCLadvancedpanel.Controls.Add(Me.Label332)
        Me.CCLadvancedpanel.Controls.Add(Me.new_stock_code)
        Me.CCLadvancedpanel.Controls.Add(Me.Label134)
        Me.CCLadvancedpanel.Controls.Add(Me.Label135)
        Me.CCLadvancedpanel.Controls.Add(Me.new_date_code)
        Me.CCLadvancedpanel.Controls.Add(Me.Label139)
        Me.CCLadvancedpanel.Controls.Add(Me.Label222)
        Me.CCLadvancedpanel.Controls.Add(Me.new_serial_number)
        Me.CCLadvancedpanel.Controls.Add(Me.Label223)
        Me.CCLadvancedpanel.Controls.Add(Me.Label146)
        Me.CCLadvancedpanel.Controls.Add(Me.new_batch_number)
        Me.CCLadvancedpanel.Controls.Add(Me.Label217)
        Me.CCLadvancedpanel.Controls.Add(Me.update_charger_id)
        Me.CCLadvancedpanel.Controls.Add(Me.erase_eeprom)
        Me.CCLadvancedpanel.Controls.Add(Me.CPU_reset)
        Me.CCLadvancedpanel.Controls.Add(Me.resetChargerTimers)
        Me.CCLadvancedpanel.Controls.Add(Me.Label42)
        Me.CCLadvancedpanel.Controls.Add(Me.soakteststatus2)
        Me.CCLadvancedpanel.Controls.Add(Me.Soak_Complete)
        Me.CCLadvancedpanel.Controls.Add(Me.Soak_Reset)
        Me.CCLadvancedpanel.Controls.Add(Me.Label218)
        Me.CCLadvancedpanel.Controls.Add(Me.Core_12V)
        Me.CCLadvancedpanel.Controls.Add(Me.Core_24V)
        Me.CCLadvancedpanel.Controls.Add(Me.Label328)
        Me.CCLadvancedpanel.Controls.Add(Me.power_value)
        Me.CCLadvancedpanel.Controls.Add(Me.update_power_limit)
        Me.CCLadvancedpanel.Controls.Add(Me.superuser_code_change)
        Me.CCLadvancedpanel.Controls.Add(Me.Manufacturing_Editor)
        Me.CCLadvancedpanel.ForeColor = System.Drawing.Color.White
        Me.CCLadvancedpanel.Location = New System.Drawing.Point(420, 30)
        Me.CCLadvancedpanel.Name = "CCLadvancedpanel"
        Me.CCLadvancedpanel.Size = New System.Drawing.Size(379, 316)
        Me.CCLadvancedpanel.TabIndex = 97
        Me.CCLadvancedpanel.TabStop = False
        Me.CCLadvancedpanel.Visible = False
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label43.ForeColor = System.Drawing.Color.White
        Me.Label43.Location = New System.Drawing.Point(6, 10)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(135, 18)
        Me.Label43.TabIndex = 200
        Me.Label43.Text = "Advanced Setup"
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(6, 194)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(90, 13)
        Me.Label42.TabIndex = 210
        Me.Label42.Text = "Soak Test Status"
        '
        'soakteststatus2
        '
        Me.soakteststatus2.Location = New System.Drawing.Point(193, 187)
        Me.soakteststatus2.Name = "soakteststatus2"
        Me.soakteststatus2.OcxState = CType(resources.GetObject("soakteststatus2.OcxState"), System.Windows.Forms.AxHost.State)
        Me.soakteststatus2.Size = New System.Drawing.Size(25, 25)
        Me.soakteststatus2.TabIndex = 212
        '
        'power_value
        '
        Me.power_value.BackColor = System.Drawing.Color.Black
        Me.power_value.ForeColor = System.Drawing.Color.Lime
        Me.power_value.Location = New System.Drawing.Point(224, 242)
        Me.power_value.Maximum = New Decimal(New Integer() {65535, 0, 0, 131072})
        Me.power_value.Name = "power_value"
        Me.power_value.Size = New System.Drawing.Size(70, 20)
        Me.power_value.TabIndex = 324
        '
        'Label328
        '
        Me.Label328.AutoSize = True
        Me.Label328.Location = New System.Drawing.Point(6, 245)
        Me.Label328.Name = "Label328"
        Me.Label328.Size = New System.Drawing.Size(63, 13)
        Me.Label328.TabIndex = 323
        Me.Label328.Text = "Power Limit"
        '
        'new_stock_code
        '
        Me.new_stock_code.BackColor = System.Drawing.Color.White
        Me.new_stock_code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.new_stock_code.ForeColor = System.Drawing.Color.Black
        Me.new_stock_code.Location = New System.Drawing.Point(110, 41)
        Me.new_stock_code.MaxLength = 10
        Me.new_stock_code.Multiline = False
        Me.new_stock_code.Name = "new_stock_code"
        Me.new_stock_code.Size = New System.Drawing.Size(110, 19)
        Me.new_stock_code.TabIndex = 202
        '
        'Label332
        '
        Me.Label332.AutoSize = True
        Me.Label332.Location = New System.Drawing.Point(6, 44)
        Me.Label332.Name = "Label332"
        Me.Label332.Size = New System.Drawing.Size(61, 13)
        Me.Label332.TabIndex = 201
        Me.Label332.Text = "Stock Code"
        '
        'Label134
        '
        Me.Label134.AutoSize = True
        Me.Label134.Location = New System.Drawing.Point(224, 44)
        Me.Label134.Name = "Label134"
        Me.Label134.Size = New System.Drawing.Size(103, 13)
        Me.Label134.TabIndex = 203
        Me.Label134.Text = "(Max 10 characters)"
        '
        'Label218
        '
        Me.Label218.AutoSize = True
        Me.Label218.Location = New System.Drawing.Point(6, 218)
        Me.Label218.Name = "Label218"
        Me.Label218.Size = New System.Drawing.Size(86, 13)
        Me.Label218.TabIndex = 213
        Me.Label218.Text = "Nominal Voltage"
        '
        'new_date_code
        '
        Me.new_date_code.BackColor = System.Drawing.Color.White
        Me.new_date_code.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.new_date_code.ForeColor = System.Drawing.Color.Black
        Me.new_date_code.Location = New System.Drawing.Point(110, 64)
        Me.new_date_code.MaxLength = 4
        Me.new_date_code.Multiline = False
        Me.new_date_code.Name = "new_date_code"
        Me.new_date_code.Size = New System.Drawing.Size(110, 19)
        Me.new_date_code.TabIndex = 205
        '
        'Label135
        '
        Me.Label135.AutoSize = True
        Me.Label135.Location = New System.Drawing.Point(6, 67)
        Me.Label135.Name = "Label135"
        Me.Label135.Size = New System.Drawing.Size(55, 13)
        Me.Label135.TabIndex = 204
        Me.Label135.Text = "Date Code"
        '
        'Label139
        '
        Me.Label139.AutoSize = True
        Me.Label139.Location = New System.Drawing.Point(224, 67)
        Me.Label139.Name = "Label139"
        Me.Label139.Size = New System.Drawing.Size(75, 13)
        Me.Label139.TabIndex = 206
        Me.Label139.Text = "(4 characters)"
        '
        'new_batch_number
        '
        Me.new_batch_number.BackColor = System.Drawing.Color.White
        Me.new_batch_number.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.new_batch_number.ForeColor = System.Drawing.Color.Black
        Me.new_batch_number.Location = New System.Drawing.Point(110, 110)
        Me.new_batch_number.MaxLength = 10
        Me.new_batch_number.Multiline = False
        Me.new_batch_number.Name = "new_batch_number"
        Me.new_batch_number.Size = New System.Drawing.Size(110, 19)
        Me.new_batch_number.TabIndex = 211
        '
        'Label146
        '
        Me.Label146.AutoSize = True
        Me.Label146.Location = New System.Drawing.Point(6, 113)
        Me.Label146.Name = "Label146"
        Me.Label146.Size = New System.Drawing.Size(75, 13)
        Me.Label146.TabIndex = 210
        Me.Label146.Text = "Batch Number"
        '
        'Label217
        '
        Me.Label217.AutoSize = True
        Me.Label217.Location = New System.Drawing.Point(224, 113)
        Me.Label217.Name = "Label217"
        Me.Label217.Size = New System.Drawing.Size(122, 13)
        Me.Label217.TabIndex = 212
        Me.Label217.Text = "(Whole number above 0)"
        '
        'new_serial_number
        '
        Me.new_serial_number.BackColor = System.Drawing.Color.White
        Me.new_serial_number.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.new_serial_number.ForeColor = System.Drawing.Color.Black
        Me.new_serial_number.Location = New System.Drawing.Point(110, 87)
        Me.new_serial_number.MaxLength = 6
        Me.new_serial_number.Multiline = False
        Me.new_serial_number.Name = "new_serial_number"
        Me.new_serial_number.Size = New System.Drawing.Size(110, 19)
        Me.new_serial_number.TabIndex = 208
        '
        'Label222
        '
        Me.Label222.AutoSize = True
        Me.Label222.Location = New System.Drawing.Point(6, 90)
        Me.Label222.Name = "Label222"
        Me.Label222.Size = New System.Drawing.Size(73, 13)
        Me.Label222.TabIndex = 207
        Me.Label222.Text = "Serial Number"
        '
        'Label223
        '
        Me.Label223.AutoSize = True
        Me.Label223.Location = New System.Drawing.Point(224, 90)
        Me.Label223.Name = "Label223"
        Me.Label223.Size = New System.Drawing.Size(75, 13)
        Me.Label223.TabIndex = 209
        Me.Label223.Text = "(6 characters)"
        '
        'CCL_setupPanel
        '
        Me.CCL_setupPanel.BackColor = System.Drawing.Color.Black
        Me.CCL_setupPanel.Controls.Add(Me.Label308)
        Me.CCL_setupPanel.Controls.Add(Me.superuser_label)
        Me.CCL_setupPanel.Controls.Add(Me.Label175)
        Me.CCL_setupPanel.Controls.Add(Me.cclsetup_stockcode)
        Me.CCL_setupPanel.Controls.Add(Me.Label300)
        Me.CCL_setupPanel.Controls.Add(Me.cclsetup_splashscreen)
        Me.CCL_setupPanel.Controls.Add(Me.Label302)
        Me.CCL_setupPanel.Controls.Add(Me.cclsetup_serialnumber)
        Me.CCL_setupPanel.Controls.Add(Me.Get_Serial_Number)
        Me.CCL_setupPanel.Controls.Add(Me.Label305)
        Me.CCL_setupPanel.Controls.Add(Me.cclsetup_batchnumber)
        Me.CCL_setupPanel.Controls.Add(Me.Label307)
        Me.CCL_setupPanel.Controls.Add(Me.Label180)
        Me.CCL_setupPanel.Controls.Add(Me.CCL_Autocalibrate)
        Me.CCL_setupPanel.Controls.Add(Me.CCL_PreserveTimers)
        Me.CCL_setupPanel.Controls.Add(Me.Label171)
        Me.CCL_setupPanel.Controls.Add(Me.Label15)
        Me.CCL_setupPanel.Controls.Add(Me.Label16)
        Me.CCL_setupPanel.Controls.Add(Me.Label18)
        Me.CCL_setupPanel.Controls.Add(Me.Label20)
        Me.CCL_setupPanel.Controls.Add(Me.Label30)
        Me.CCL_setupPanel.Controls.Add(Me.ccl_setup)
        Me.CCL_setupPanel.Controls.Add(Me.ccl_calibrate)
        Me.CCL_setupPanel.Controls.Add(Me.ccl_testreport)
        Me.CCL_setupPanel.Controls.Add(Me.Label303)
        Me.CCL_setupPanel.Controls.Add(Me.SoakTestState)
        Me.CCL_setupPanel.Controls.Add(Me.CCL_returntoadvanced)
        Me.CCL_setupPanel.ForeColor = System.Drawing.Color.White
        Me.CCL_setupPanel.Location = New System.Drawing.Point(420, 30)
        Me.CCL_setupPanel.Name = "CCL_setupPanel"
        Me.CCL_setupPanel.Size = New System.Drawing.Size(379, 316)
        Me.CCL_setupPanel.TabIndex = 96
        Me.CCL_setupPanel.TabStop = False
        '
        'superuser_label
        '
        Me.superuser_label.AutoSize = True
        Me.superuser_label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.superuser_label.ForeColor = System.Drawing.Color.Red
        Me.superuser_label.Location = New System.Drawing.Point(259, 13)
        Me.superuser_label.Name = "superuser_label"
        Me.superuser_label.Size = New System.Drawing.Size(114, 13)
        Me.superuser_label.TabIndex = 193
        Me.superuser_label.Text = "Super User Access"
        Me.superuser_label.Visible = False
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(6, 286)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(150, 13)
        Me.Label30.TabIndex = 192
        Me.Label30.Text = "5. Calibrate and save the report"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(6, 272)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(113, 13)
        Me.Label20.TabIndex = 191
        Me.Label20.Text = "4. Update the charger"
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 258)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(134, 13)
        Me.Label18.TabIndex = 190
        Me.Label18.Text = "3. Enter the batch number"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(6, 244)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(131, 13)
        Me.Label16.TabIndex = 189
        Me.Label16.Text = "2. Get a serial number"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(6, 230)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(125, 13)
        Me.Label15.TabIndex = 188
        Me.Label15.Text = "1. Select the stock code"
        '
        'CCL_Autocalibrate
        '
        Me.CCL_Autocalibrate.AutoSize = True
        Me.CCL_Autocalibrate.Location = New System.Drawing.Point(9, 168)
        Me.CCL_Autocalibrate.Name = "CCL_Autocalibrate"
        Me.CCL_Autocalibrate.Size = New System.Drawing.Size(124, 17)
        Me.CCL_Autocalibrate.TabIndex = 185
        Me.CCL_Autocalibrate.Text = "Calibrate after setup"
        Me.CCL_Autocalibrate.UseVisualStyleBackColor = True
        '
        'CCL_PreserveTimers
        '
        Me.CCL_PreserveTimers.AutoSize = True
        Me.CCL_PreserveTimers.Checked = True
        Me.CCL_PreserveTimers.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CCL_PreserveTimers.Location = New System.Drawing.Point(9, 187)
        Me.CCL_PreserveTimers.Name = "CCL_PreserveTimers"
        Me.CCL_PreserveTimers.Size = New System.Drawing.Size(155, 17)
        Me.CCL_PreserveTimers.TabIndex = 186
        Me.CCL_PreserveTimers.Text = "Preserve timers and history"
        Me.CCL_PreserveTimers.UseVisualStyleBackColor = True
        '
        'Label305
        '
        Me.Label305.AutoSize = True
        Me.Label305.Location = New System.Drawing.Point(6, 118)
        Me.Label305.Name = "Label305"
        Me.Label305.Size = New System.Drawing.Size(75, 13)
        Me.Label305.TabIndex = 183
        Me.Label305.Text = "Batch Number"
        '
        'cclsetup_batchnumber
        '
        Me.cclsetup_batchnumber.BackColor = System.Drawing.Color.White
        Me.cclsetup_batchnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cclsetup_batchnumber.ForeColor = System.Drawing.Color.Black
        Me.cclsetup_batchnumber.Location = New System.Drawing.Point(184, 115)
        Me.cclsetup_batchnumber.MaxLength = 10
        Me.cclsetup_batchnumber.Multiline = False
        Me.cclsetup_batchnumber.Name = "cclsetup_batchnumber"
        Me.cclsetup_batchnumber.Size = New System.Drawing.Size(189, 19)
        Me.cclsetup_batchnumber.TabIndex = 182
        '
        'Label307
        '
        Me.Label307.AutoSize = True
        Me.Label307.Location = New System.Drawing.Point(184, 136)
        Me.Label307.Name = "Label307"
        Me.Label307.Size = New System.Drawing.Size(122, 13)
        Me.Label307.TabIndex = 184
        Me.Label307.Text = "(Whole number above 0)"
        '
        'SoakTestState
        '
        Me.SoakTestState.Location = New System.Drawing.Point(348, 251)
        Me.SoakTestState.Name = "SoakTestState"
        Me.SoakTestState.OcxState = CType(resources.GetObject("SoakTestState.OcxState"), System.Windows.Forms.AxHost.State)
        Me.SoakTestState.Size = New System.Drawing.Size(25, 25)
        Me.SoakTestState.TabIndex = 195
        '
        'Label303
        '
        Me.Label303.AutoSize = True
        Me.Label303.Location = New System.Drawing.Point(223, 257)
        Me.Label303.Name = "Label303"
        Me.Label303.Size = New System.Drawing.Size(102, 13)
        Me.Label303.TabIndex = 194
        Me.Label303.Text = "Soak Test Complete"
        '
        'Label180
        '
        Me.Label180.AutoSize = True
        Me.Label180.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label180.ForeColor = System.Drawing.Color.White
        Me.Label180.Location = New System.Drawing.Point(6, 148)
        Me.Label180.Name = "Label180"
        Me.Label180.Size = New System.Drawing.Size(106, 16)
        Me.Label180.TabIndex = 196
        Me.Label180.Text = "Setup Options"
        '
        'Label175
        '
        Me.Label175.AutoSize = True
        Me.Label175.Location = New System.Drawing.Point(6, 40)
        Me.Label175.Name = "Label175"
        Me.Label175.Size = New System.Drawing.Size(61, 13)
        Me.Label175.TabIndex = 176
        Me.Label175.Text = "Stock Code"
        '
        'cclsetup_stockcode
        '
        Me.cclsetup_stockcode.BackColor = System.Drawing.Color.White
        Me.cclsetup_stockcode.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cclsetup_stockcode.FormattingEnabled = True
        Me.cclsetup_stockcode.Location = New System.Drawing.Point(184, 36)
        Me.cclsetup_stockcode.Name = "cclsetup_stockcode"
        Me.cclsetup_stockcode.Size = New System.Drawing.Size(189, 21)
        Me.cclsetup_stockcode.TabIndex = 177
        '
        'cclsetup_serialnumber
        '
        Me.cclsetup_serialnumber.BackColor = System.Drawing.Color.White
        Me.cclsetup_serialnumber.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cclsetup_serialnumber.ForeColor = System.Drawing.Color.Black
        Me.cclsetup_serialnumber.Location = New System.Drawing.Point(184, 90)
        Me.cclsetup_serialnumber.MaxLength = 10
        Me.cclsetup_serialnumber.Multiline = False
        Me.cclsetup_serialnumber.Name = "cclsetup_serialnumber"
        Me.cclsetup_serialnumber.ReadOnly = True
        Me.cclsetup_serialnumber.Size = New System.Drawing.Size(140, 19)
        Me.cclsetup_serialnumber.TabIndex = 181
        '
        'cclsetup_splashscreen
        '
        Me.cclsetup_splashscreen.BackColor = System.Drawing.Color.White
        Me.cclsetup_splashscreen.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.cclsetup_splashscreen.ForeColor = System.Drawing.Color.Black
        Me.cclsetup_splashscreen.Location = New System.Drawing.Point(184, 63)
        Me.cclsetup_splashscreen.MaxLength = 20
        Me.cclsetup_splashscreen.Multiline = False
        Me.cclsetup_splashscreen.Name = "cclsetup_splashscreen"
        Me.cclsetup_splashscreen.ReadOnly = True
        Me.cclsetup_splashscreen.Size = New System.Drawing.Size(189, 19)
        Me.cclsetup_splashscreen.TabIndex = 179
        '
        'Label302
        '
        Me.Label302.AutoSize = True
        Me.Label302.Location = New System.Drawing.Point(6, 93)
        Me.Label302.Name = "Label302"
        Me.Label302.Size = New System.Drawing.Size(73, 13)
        Me.Label302.TabIndex = 180
        Me.Label302.Text = "Serial Number"
        '
        'Label300
        '
        Me.Label300.AutoSize = True
        Me.Label300.Location = New System.Drawing.Point(6, 66)
        Me.Label300.Name = "Label300"
        Me.Label300.Size = New System.Drawing.Size(73, 13)
        Me.Label300.TabIndex = 178
        Me.Label300.Text = "Splash Screen"
        '
        'Label171
        '
        Me.Label171.AutoSize = True
        Me.Label171.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label171.ForeColor = System.Drawing.Color.White
        Me.Label171.Location = New System.Drawing.Point(6, 212)
        Me.Label171.Name = "Label171"
        Me.Label171.Size = New System.Drawing.Size(127, 16)
        Me.Label171.TabIndex = 187
        Me.Label171.Text = "Setup Procedure"
        '
        'Label308
        '
        Me.Label308.AutoSize = True
        Me.Label308.Font = New System.Drawing.Font("Verdana", 11.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label308.ForeColor = System.Drawing.Color.White
        Me.Label308.Location = New System.Drawing.Point(6, 10)
        Me.Label308.Name = "Label308"
        Me.Label308.Size = New System.Drawing.Size(133, 18)
        Me.Label308.TabIndex = 175
        Me.Label308.Text = "Standard Setup"
        '
        'ChargeDataPanel
        '
        Me.ChargeDataPanel.Controls.Add(Me.ChargeDataDetails)
        Me.ChargeDataPanel.Controls.Add(Me.loadingdatalabel)
        Me.ChargeDataPanel.Controls.Add(Me.loadingdatabar)
        Me.ChargeDataPanel.Controls.Add(Me.AxStrip1)
        Me.ChargeDataPanel.Controls.Add(Me.Gradiant_button3)
        Me.ChargeDataPanel.Controls.Add(Me.ChargeData_Load)
        Me.ChargeDataPanel.Controls.Add(Me.ChargeData_Close)
        Me.ChargeDataPanel.Controls.Add(Me.ChargeData_Clear)
        Me.ChargeDataPanel.Controls.Add(Me.ChargeData_Restore)
        Me.ChargeDataPanel.Controls.Add(Me.ChargeData_Expand)
        Me.ChargeDataPanel.ForeColor = System.Drawing.Color.White
        Me.ChargeDataPanel.Location = New System.Drawing.Point(212, 320)
        Me.ChargeDataPanel.Name = "ChargeDataPanel"
        Me.ChargeDataPanel.Size = New System.Drawing.Size(805, 351)
        Me.ChargeDataPanel.TabIndex = 163
        '
        'ChargeDataDetails
        '
        Me.ChargeDataDetails.BackColor = System.Drawing.Color.Black
        Me.ChargeDataDetails.Controls.Add(Me.Gradiant_button14)
        Me.ChargeDataDetails.Controls.Add(Me.Gradiant_button20)
        Me.ChargeDataDetails.Controls.Add(Me.Label321)
        Me.ChargeDataDetails.Controls.Add(Me.Label319)
        Me.ChargeDataDetails.ForeColor = System.Drawing.Color.White
        Me.ChargeDataDetails.Location = New System.Drawing.Point(280, 100)
        Me.ChargeDataDetails.Name = "ChargeDataDetails"
        Me.ChargeDataDetails.Size = New System.Drawing.Size(245, 105)
        Me.ChargeDataDetails.TabIndex = 188
        Me.ChargeDataDetails.TabStop = False
        Me.ChargeDataDetails.Visible = False
        '
        'Label321
        '
        Me.Label321.AutoSize = True
        Me.Label321.ForeColor = System.Drawing.Color.Lime
        Me.Label321.Location = New System.Drawing.Point(80, 33)
        Me.Label321.Name = "Label321"
        Me.Label321.Size = New System.Drawing.Size(10, 65)
        Me.Label321.TabIndex = 190
        Me.Label321.Text = "-"
        '
        'Label319
        '
        Me.Label319.AutoSize = True
        Me.Label319.Location = New System.Drawing.Point(6, 33)
        Me.Label319.Name = "Label319"
        Me.Label319.Size = New System.Drawing.Size(43, 65)
        Me.Label319.TabIndex = 189
        Me.Label319.Text = "Time:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "State:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Volts:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Amps:" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "PWM:"
        '
        'loadingdatalabel
        '
        Me.loadingdatalabel.ForeColor = System.Drawing.Color.Lime
        Me.loadingdatalabel.Location = New System.Drawing.Point(300, 150)
        Me.loadingdatalabel.Name = "loadingdatalabel"
        Me.loadingdatalabel.Size = New System.Drawing.Size(205, 20)
        Me.loadingdatalabel.TabIndex = 178
        Me.loadingdatalabel.Text = "Loading.."
        Me.loadingdatalabel.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.loadingdatalabel.Visible = False
        '
        'loadingdatabar
        '
        Me.loadingdatabar.ForeColor = System.Drawing.Color.Lime
        Me.loadingdatabar.Location = New System.Drawing.Point(300, 173)
        Me.loadingdatabar.Name = "loadingdatabar"
        Me.loadingdatabar.Size = New System.Drawing.Size(205, 21)
        Me.loadingdatabar.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.loadingdatabar.TabIndex = 179
        Me.loadingdatabar.Visible = False
        '
        'AxStrip1
        '
        Me.AxStrip1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.AxStrip1.Location = New System.Drawing.Point(0, 30)
        Me.AxStrip1.Name = "AxStrip1"
        Me.AxStrip1.OcxState = CType(resources.GetObject("AxStrip1.OcxState"), System.Windows.Forms.AxHost.State)
        Me.AxStrip1.Size = New System.Drawing.Size(805, 318)
        Me.AxStrip1.TabIndex = 177
        '
        'MainCommunications
        '
        Me.MainCommunications.WorkerSupportsCancellation = True
        '
        'SerialPanel
        '
        Me.SerialPanel.Controls.Add(Me.Gradiant_button7)
        Me.SerialPanel.Controls.Add(Me.registerdata)
        Me.SerialPanel.Controls.Add(Me.eepromdata)
        Me.SerialPanel.Controls.Add(Me.register_view_to_top)
        Me.SerialPanel.Controls.Add(Me.register_view_scroll_up)
        Me.SerialPanel.Controls.Add(Me.register_view_scroll_down)
        Me.SerialPanel.Controls.Add(Me.register_view_to_bottom)
        Me.SerialPanel.Controls.Add(Me.EEPROM_To_Top)
        Me.SerialPanel.Controls.Add(Me.EEPROM_Scroll_Up)
        Me.SerialPanel.Controls.Add(Me.EEPROM_Scroll_Down)
        Me.SerialPanel.Controls.Add(Me.EEPROM_To_Bottom)
        Me.SerialPanel.Location = New System.Drawing.Point(212, 320)
        Me.SerialPanel.Name = "SerialPanel"
        Me.SerialPanel.Size = New System.Drawing.Size(805, 351)
        Me.SerialPanel.TabIndex = 164
        '
        'eepromdata
        '
        Me.eepromdata.AllowUserToAddRows = False
        Me.eepromdata.AllowUserToDeleteRows = False
        Me.eepromdata.AllowUserToResizeColumns = False
        Me.eepromdata.AllowUserToResizeRows = False
        Me.eepromdata.BackgroundColor = System.Drawing.Color.Black
        Me.eepromdata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.eepromdata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5})
        Me.eepromdata.Location = New System.Drawing.Point(438, 30)
        Me.eepromdata.Name = "eepromdata"
        Me.eepromdata.ReadOnly = True
        Me.eepromdata.RowHeadersVisible = False
        Me.eepromdata.Size = New System.Drawing.Size(363, 288)
        Me.eepromdata.TabIndex = 325
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.HeaderText = "Address"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        Me.DataGridViewTextBoxColumn1.ReadOnly = True
        Me.DataGridViewTextBoxColumn1.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn1.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn1.Width = 60
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.HeaderText = "Value"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        Me.DataGridViewTextBoxColumn2.ReadOnly = True
        Me.DataGridViewTextBoxColumn2.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn2.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn2.Width = 60
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.HeaderText = "EEPROM Function"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        Me.DataGridViewTextBoxColumn5.ReadOnly = True
        Me.DataGridViewTextBoxColumn5.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.DataGridViewTextBoxColumn5.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.DataGridViewTextBoxColumn5.Width = 240
        '
        'registerdata
        '
        Me.registerdata.AllowUserToAddRows = False
        Me.registerdata.AllowUserToDeleteRows = False
        Me.registerdata.AllowUserToResizeColumns = False
        Me.registerdata.AllowUserToResizeRows = False
        Me.registerdata.BackgroundColor = System.Drawing.Color.Black
        Me.registerdata.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.registerdata.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.register, Me.Value, Me.HB, Me.LB, Me.RegisterFunction})
        Me.registerdata.Location = New System.Drawing.Point(5, 30)
        Me.registerdata.Name = "registerdata"
        Me.registerdata.ReadOnly = True
        Me.registerdata.RowHeadersVisible = False
        Me.registerdata.Size = New System.Drawing.Size(363, 288)
        Me.registerdata.TabIndex = 324
        '
        'register
        '
        Me.register.HeaderText = "Register"
        Me.register.Name = "register"
        Me.register.ReadOnly = True
        Me.register.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.register.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
    End Sub
End Class
