Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart8()

        '
        'Label233
        '
        Me.Label233.Name = "Label233"
        Me.Label233.Size = New System.Drawing.Size(0, 13)
        Me.Label233.TabIndex = 174
        '
        'Label232
        '
        Me.Label232.AutoSize = True
        Me.Label232.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label232.Location = New System.Drawing.Point(8, 199)
        Me.Label232.Name = "Label232"
        Me.Label232.Size = New System.Drawing.Size(0, 13)
        Me.Label232.TabIndex = 177
        '
        'Label231
        '
        Me.Label231.AutoSize = True
        Me.Label231.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label231.Location = New System.Drawing.Point(8, 225)
        Me.Label231.Name = "Label231"
        Me.Label231.Size = New System.Drawing.Size(0, 13)
        Me.Label231.TabIndex = 179
        '
        'Label230
        '
        Me.Label230.AutoSize = True
        Me.Label230.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label230.Location = New System.Drawing.Point(8, 251)
        Me.Label230.Name = "Label230"
        Me.Label230.Size = New System.Drawing.Size(0, 13)
        Me.Label230.TabIndex = 181
        '
        'Label229
        '
        Me.Label229.AutoSize = True
        Me.Label229.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label229.Location = New System.Drawing.Point(8, 277)
        Me.Label229.Name = "Label229"
        Me.Label229.Size = New System.Drawing.Size(0, 13)
        Me.Label229.TabIndex = 183
        '
        'Label248
        '
        Me.Label248.AutoSize = True
        Me.Label248.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label248.Location = New System.Drawing.Point(3, 3)
        Me.Label248.Name = "Label248"
        Me.Label248.Size = New System.Drawing.Size(0, 13)
        Me.Label248.TabIndex = 212
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label66.Location = New System.Drawing.Point(110, 20)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(0, 13)
        Me.Label66.TabIndex = 215
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label67.Location = New System.Drawing.Point(149, 20)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(0, 13)
        Me.Label67.TabIndex = 216
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label68.Location = New System.Drawing.Point(50, 20)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(0, 13)
        Me.Label68.TabIndex = 235
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label102.ForeColor = System.Drawing.Color.Lime
        Me.Label102.Location = New System.Drawing.Point(7, 300)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(0, 13)
        Me.Label102.TabIndex = 311
        '
        'Panel17
        '
        Me.Panel17.Controls.Add(Me.Label102)
        Me.Panel17.Controls.Add(Me.Label68)
        Me.Panel17.Controls.Add(Me.Label67)
        Me.Panel17.Controls.Add(Me.Label66)
        Me.Panel17.Controls.Add(Me.Label248)
        Me.Panel17.Controls.Add(Me.Label229)
        Me.Panel17.Controls.Add(Me.Label230)
        Me.Panel17.Controls.Add(Me.Label231)
        Me.Panel17.Controls.Add(Me.Label232)
        Me.Panel17.Controls.Add(Me.Label233)
        Me.Panel17.Controls.Add(Me.Label228)
        Me.Panel17.Controls.Add(Me.Label227)
        Me.Panel17.Controls.Add(Me.Label226)
        Me.Panel17.Controls.Add(Me.Label225)
        Me.Panel17.Controls.Add(Me.Label224)
        Me.Panel17.Location = New System.Drawing.Point(3, 28)
        Me.Panel17.Name = "Panel17"
        Me.Panel17.Size = New System.Drawing.Size(189, 320)
        Me.Panel17.TabIndex = 311
        '
        'envoronmentimer
        '
        Me.envoronmentimer.Enabled = True
        '
        'Gradiant_button10
        '
        Me.Gradiant_button10.CentreAlignment = True
        Me.Gradiant_button10.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button10.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button10.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button10.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button10.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button10.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button10.HasBorder = False
        Me.Gradiant_button10.Location = New System.Drawing.Point(9, 162)
        Me.Gradiant_button10.Name = "Gradiant_button10"
        Me.Gradiant_button10.Size = New System.Drawing.Size(189, 20)
        Me.Gradiant_button10.TabIndex = 202
        Me.Gradiant_button10.Text = "Toggle All Timers"
        Me.Gradiant_button10.TextColor = System.Drawing.Color.White
        Me.Gradiant_button10.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button10.UseVisualStyleBackColor = True
        '
        'ResetToFactoryDefault
        '
        Me.ResetToFactoryDefault.CentreAlignment = True
        Me.ResetToFactoryDefault.FillColor = System.Drawing.Color.LightSlateGray
        Me.ResetToFactoryDefault.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ResetToFactoryDefault.FillColorDisabled = System.Drawing.Color.Black
        Me.ResetToFactoryDefault.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ResetToFactoryDefault.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ResetToFactoryDefault.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ResetToFactoryDefault.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ResetToFactoryDefault.HasBorder = False
        Me.ResetToFactoryDefault.Location = New System.Drawing.Point(9, 537)
        Me.ResetToFactoryDefault.Name = "ResetToFactoryDefault"
        Me.ResetToFactoryDefault.Size = New System.Drawing.Size(189, 20)
        Me.ResetToFactoryDefault.TabIndex = 201
        Me.ResetToFactoryDefault.Text = "Reset To Factory Default"
        Me.ResetToFactoryDefault.TextColor = System.Drawing.Color.White
        Me.ResetToFactoryDefault.TextColor_Gradiant = System.Drawing.Color.White
        Me.ResetToFactoryDefault.UseVisualStyleBackColor = True
        '
        'Panel_chargehistory
        '
        Me.Panel_chargehistory.CentreAlignment = True
        Me.Panel_chargehistory.FillColor = System.Drawing.Color.Black
        Me.Panel_chargehistory.FillColor_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Panel_chargehistory.FillColorDisabled = System.Drawing.Color.Black
        Me.Panel_chargehistory.FillColorDisabled_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_chargehistory.FillColorHover = System.Drawing.Color.Black
        Me.Panel_chargehistory.FillColorHover_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_chargehistory.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_chargehistory.HasBorder = False
        Me.Panel_chargehistory.Location = New System.Drawing.Point(650, 670)
        Me.Panel_chargehistory.Name = "Panel_chargehistory"
        Me.Panel_chargehistory.Size = New System.Drawing.Size(130, 70)
        Me.Panel_chargehistory.TabIndex = 184
        Me.Panel_chargehistory.Text = "Charge History"
        Me.Panel_chargehistory.TextColor = System.Drawing.Color.White
        Me.Panel_chargehistory.TextColor_Gradiant = System.Drawing.Color.White
        Me.Panel_chargehistory.UseVisualStyleBackColor = True
        '
        'Panel_ChargerSettings
        '
        Me.Panel_ChargerSettings.CentreAlignment = True
        Me.Panel_ChargerSettings.FillColor = System.Drawing.Color.Black
        Me.Panel_ChargerSettings.FillColor_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Panel_ChargerSettings.FillColorDisabled = System.Drawing.Color.Black
        Me.Panel_ChargerSettings.FillColorDisabled_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_ChargerSettings.FillColorHover = System.Drawing.Color.Black
        Me.Panel_ChargerSettings.FillColorHover_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_ChargerSettings.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_ChargerSettings.HasBorder = False
        Me.Panel_ChargerSettings.Location = New System.Drawing.Point(390, 670)
        Me.Panel_ChargerSettings.Name = "Panel_ChargerSettings"
        Me.Panel_ChargerSettings.Size = New System.Drawing.Size(130, 70)
        Me.Panel_ChargerSettings.TabIndex = 178
        Me.Panel_ChargerSettings.Text = "Charger Settings"
        Me.Panel_ChargerSettings.TextColor = System.Drawing.Color.White
        Me.Panel_ChargerSettings.TextColor_Gradiant = System.Drawing.Color.White
        Me.Panel_ChargerSettings.UseVisualStyleBackColor = True
        '
        'Panel_ChargerSetup
        '
        Me.Panel_ChargerSetup.CentreAlignment = True
        Me.Panel_ChargerSetup.FillColor = System.Drawing.Color.Black
        Me.Panel_ChargerSetup.FillColor_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Panel_ChargerSetup.FillColorDisabled = System.Drawing.Color.Black
        Me.Panel_ChargerSetup.FillColorDisabled_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_ChargerSetup.FillColorHover = System.Drawing.Color.Black
        Me.Panel_ChargerSetup.FillColorHover_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_ChargerSetup.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_ChargerSetup.HasBorder = False
        Me.Panel_ChargerSetup.Location = New System.Drawing.Point(910, 670)
        Me.Panel_ChargerSetup.Name = "Panel_ChargerSetup"
        Me.Panel_ChargerSetup.Size = New System.Drawing.Size(105, 70)
        Me.Panel_ChargerSetup.TabIndex = 181
        Me.Panel_ChargerSetup.Text = "CCL Setup"
        Me.Panel_ChargerSetup.TextColor = System.Drawing.Color.White
        Me.Panel_ChargerSetup.TextColor_Gradiant = System.Drawing.Color.White
        Me.Panel_ChargerSetup.UseVisualStyleBackColor = True
        '
        'Panel_SerialData
        '
        Me.Panel_SerialData.CentreAlignment = True
        Me.Panel_SerialData.FillColor = System.Drawing.Color.Black
        Me.Panel_SerialData.FillColor_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Panel_SerialData.FillColorDisabled = System.Drawing.Color.Black
        Me.Panel_SerialData.FillColorDisabled_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_SerialData.FillColorHover = System.Drawing.Color.Black
        Me.Panel_SerialData.FillColorHover_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_SerialData.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_SerialData.HasBorder = False
        Me.Panel_SerialData.Location = New System.Drawing.Point(780, 670)
        Me.Panel_SerialData.Name = "Panel_SerialData"
        Me.Panel_SerialData.Size = New System.Drawing.Size(130, 70)
        Me.Panel_SerialData.TabIndex = 180
        Me.Panel_SerialData.Text = "Raw Data"
        Me.Panel_SerialData.TextColor = System.Drawing.Color.White
        Me.Panel_SerialData.TextColor_Gradiant = System.Drawing.Color.White
        Me.Panel_SerialData.UseVisualStyleBackColor = True
        '
        'Panel_ChargeData
        '
        Me.Panel_ChargeData.CentreAlignment = True
        Me.Panel_ChargeData.FillColor = System.Drawing.Color.Black
        Me.Panel_ChargeData.FillColor_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Panel_ChargeData.FillColorDisabled = System.Drawing.Color.Black
        Me.Panel_ChargeData.FillColorDisabled_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_ChargeData.FillColorHover = System.Drawing.Color.Black
        Me.Panel_ChargeData.FillColorHover_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_ChargeData.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_ChargeData.HasBorder = False
        Me.Panel_ChargeData.Location = New System.Drawing.Point(520, 670)
        Me.Panel_ChargeData.Name = "Panel_ChargeData"
        Me.Panel_ChargeData.Size = New System.Drawing.Size(130, 70)
        Me.Panel_ChargeData.TabIndex = 179
        Me.Panel_ChargeData.Text = "Charge Data"
        Me.Panel_ChargeData.TextColor = System.Drawing.Color.White
        Me.Panel_ChargeData.TextColor_Gradiant = System.Drawing.Color.White
        Me.Panel_ChargeData.UseVisualStyleBackColor = True
        '
        'Panel_ChargerProfile
        '
        Me.Panel_ChargerProfile.CentreAlignment = True
        Me.Panel_ChargerProfile.FillColor = System.Drawing.Color.Black
        Me.Panel_ChargerProfile.FillColor_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Panel_ChargerProfile.FillColorDisabled = System.Drawing.Color.Black
        Me.Panel_ChargerProfile.FillColorDisabled_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_ChargerProfile.FillColorHover = System.Drawing.Color.Black
        Me.Panel_ChargerProfile.FillColorHover_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_ChargerProfile.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_ChargerProfile.HasBorder = False
        Me.Panel_ChargerProfile.Location = New System.Drawing.Point(260, 670)
        Me.Panel_ChargerProfile.Name = "Panel_ChargerProfile"
        Me.Panel_ChargerProfile.Size = New System.Drawing.Size(130, 70)
        Me.Panel_ChargerProfile.TabIndex = 177
        Me.Panel_ChargerProfile.Text = "Charger Profile"
        Me.Panel_ChargerProfile.TextColor = System.Drawing.Color.White
        Me.Panel_ChargerProfile.TextColor_Gradiant = System.Drawing.Color.White
        Me.Panel_ChargerProfile.UseVisualStyleBackColor = True
        '
        'Panel_Communication
        '
        Me.Panel_Communication.CentreAlignment = True
        Me.Panel_Communication.FillColor = System.Drawing.Color.Black
        Me.Panel_Communication.FillColor_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Panel_Communication.FillColorDisabled = System.Drawing.Color.Black
        Me.Panel_Communication.FillColorDisabled_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_Communication.FillColorHover = System.Drawing.Color.Black
        Me.Panel_Communication.FillColorHover_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_Communication.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Communication.HasBorder = False
        Me.Panel_Communication.Location = New System.Drawing.Point(130, 670)
        Me.Panel_Communication.Name = "Panel_Communication"
        Me.Panel_Communication.Size = New System.Drawing.Size(130, 70)
        Me.Panel_Communication.TabIndex = 176
        Me.Panel_Communication.Text = "Communication"
        Me.Panel_Communication.TextColor = System.Drawing.Color.White
        Me.Panel_Communication.TextColor_Gradiant = System.Drawing.Color.White
        Me.Panel_Communication.UseVisualStyleBackColor = True
        '
        'Panel_Settings
        '
        Me.Panel_Settings.CentreAlignment = True
        Me.Panel_Settings.Enabled = False
        Me.Panel_Settings.FillColor = System.Drawing.Color.Black
        Me.Panel_Settings.FillColor_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Panel_Settings.FillColorDisabled = System.Drawing.Color.Black
        Me.Panel_Settings.FillColorDisabled_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_Settings.FillColorHover = System.Drawing.Color.Black
        Me.Panel_Settings.FillColorHover_Gradiant = System.Drawing.Color.LightSteelBlue
        Me.Panel_Settings.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Panel_Settings.HasBorder = False
        Me.Panel_Settings.Location = New System.Drawing.Point(0, 670)
        Me.Panel_Settings.Name = "Panel_Settings"
        Me.Panel_Settings.Size = New System.Drawing.Size(130, 70)
        Me.Panel_Settings.TabIndex = 175
        Me.Panel_Settings.Text = "Settings"
        Me.Panel_Settings.TextColor = System.Drawing.Color.White
        Me.Panel_Settings.TextColor_Gradiant = System.Drawing.Color.White
        Me.Panel_Settings.UseVisualStyleBackColor = True
        '
        'righthandbutton
        '
        Me.righthandbutton.CentreAlignment = True
        Me.righthandbutton.Enabled = False
        Me.righthandbutton.FillColor = System.Drawing.Color.LightSlateGray
        Me.righthandbutton.FillColor_Gradiant = System.Drawing.Color.Black
        Me.righthandbutton.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.righthandbutton.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.righthandbutton.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.righthandbutton.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.righthandbutton.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.righthandbutton.HasBorder = False
        Me.righthandbutton.Location = New System.Drawing.Point(918, 0)
        Me.righthandbutton.Name = "righthandbutton"
        Me.righthandbutton.Size = New System.Drawing.Size(100, 110)
        Me.righthandbutton.TabIndex = 189
        Me.righthandbutton.TextColor = System.Drawing.Color.White
        Me.righthandbutton.TextColor_Gradiant = System.Drawing.Color.White
        Me.righthandbutton.UseVisualStyleBackColor = True
        '
        'Gradiant_button1
        '
        Me.Gradiant_button1.CentreAlignment = False
        Me.Gradiant_button1.Enabled = False
        Me.Gradiant_button1.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button1.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button1.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button1.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button1.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button1.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button1.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button1.HasBorder = False
        Me.Gradiant_button1.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button1.Name = "Gradiant_button1"
        Me.Gradiant_button1.Size = New System.Drawing.Size(217, 20)
        Me.Gradiant_button1.TabIndex = 184
        Me.Gradiant_button1.Text = "Connection Status"
        Me.Gradiant_button1.TextColor = System.Drawing.Color.White
        Me.Gradiant_button1.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button1.UseVisualStyleBackColor = True
        '
        'firmwareinfo
        '
        Me.firmwareinfo.CentreAlignment = True
        Me.firmwareinfo.FillColor = System.Drawing.Color.LightSlateGray
        Me.firmwareinfo.FillColor_Gradiant = System.Drawing.Color.Black
        Me.firmwareinfo.FillColorDisabled = System.Drawing.Color.Black
        Me.firmwareinfo.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.firmwareinfo.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.firmwareinfo.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.firmwareinfo.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.firmwareinfo.HasBorder = False
        Me.firmwareinfo.Location = New System.Drawing.Point(153, 4)
        Me.firmwareinfo.Name = "firmwareinfo"
        Me.firmwareinfo.Size = New System.Drawing.Size(61, 20)
        Me.firmwareinfo.TabIndex = 192
        Me.firmwareinfo.Text = "info"
        Me.firmwareinfo.TextColor = System.Drawing.Color.White
        Me.firmwareinfo.TextColor_Gradiant = System.Drawing.Color.White
        Me.firmwareinfo.UseVisualStyleBackColor = True
        '
        'Firmware_ExitISP
        '
        Me.Firmware_ExitISP.CentreAlignment = True
        Me.Firmware_ExitISP.FillColor = System.Drawing.Color.LightSlateGray
        Me.Firmware_ExitISP.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Firmware_ExitISP.FillColorDisabled = System.Drawing.Color.Black
        Me.Firmware_ExitISP.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Firmware_ExitISP.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Firmware_ExitISP.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Firmware_ExitISP.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Firmware_ExitISP.HasBorder = False
        Me.Firmware_ExitISP.Location = New System.Drawing.Point(146, 158)
        Me.Firmware_ExitISP.Name = "Firmware_ExitISP"
        Me.Firmware_ExitISP.Size = New System.Drawing.Size(72, 20)
        Me.Firmware_ExitISP.TabIndex = 189
        Me.Firmware_ExitISP.Text = "Exit ISP"
        Me.Firmware_ExitISP.TextColor = System.Drawing.Color.White
        Me.Firmware_ExitISP.TextColor_Gradiant = System.Drawing.Color.White
        Me.Firmware_ExitISP.UseVisualStyleBackColor = True
        '
        'Firmware_Program
        '
        Me.Firmware_Program.CentreAlignment = True
        Me.Firmware_Program.FillColor = System.Drawing.Color.LightSlateGray
        Me.Firmware_Program.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Firmware_Program.FillColorDisabled = System.Drawing.Color.Black
        Me.Firmware_Program.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Firmware_Program.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Firmware_Program.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Firmware_Program.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Firmware_Program.HasBorder = False
        Me.Firmware_Program.Location = New System.Drawing.Point(73, 158)
        Me.Firmware_Program.Name = "Firmware_Program"
        Me.Firmware_Program.Size = New System.Drawing.Size(72, 20)
        Me.Firmware_Program.TabIndex = 188
        Me.Firmware_Program.Text = "Program"
        Me.Firmware_Program.TextColor = System.Drawing.Color.White
        Me.Firmware_Program.TextColor_Gradiant = System.Drawing.Color.White
        Me.Firmware_Program.UseVisualStyleBackColor = True
        '
        'Firmware_Fileload
        '
        Me.Firmware_Fileload.CentreAlignment = True
        Me.Firmware_Fileload.FillColor = System.Drawing.Color.LightSlateGray
        Me.Firmware_Fileload.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Firmware_Fileload.FillColorDisabled = System.Drawing.Color.Black
        Me.Firmware_Fileload.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Firmware_Fileload.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Firmware_Fileload.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Firmware_Fileload.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Firmware_Fileload.HasBorder = False
        Me.Firmware_Fileload.Location = New System.Drawing.Point(0, 158)
        Me.Firmware_Fileload.Name = "Firmware_Fileload"
        Me.Firmware_Fileload.Size = New System.Drawing.Size(72, 20)
        Me.Firmware_Fileload.TabIndex = 187
        Me.Firmware_Fileload.Text = "Load File"
        Me.Firmware_Fileload.TextColor = System.Drawing.Color.White
        Me.Firmware_Fileload.TextColor_Gradiant = System.Drawing.Color.White
        Me.Firmware_Fileload.UseVisualStyleBackColor = True
        '
        'ProgramState
        '
        Me.ProgramState.CentreAlignment = True
        Me.ProgramState.Enabled = False
        Me.ProgramState.FillColor = System.Drawing.Color.LightSlateGray
        Me.ProgramState.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ProgramState.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.ProgramState.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.ProgramState.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ProgramState.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ProgramState.Font = New System.Drawing.Font("Verdana", 24.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ProgramState.HasBorder = False
        Me.ProgramState.Location = New System.Drawing.Point(175, 0)
        Me.ProgramState.Name = "ProgramState"
        Me.ProgramState.Size = New System.Drawing.Size(743, 110)
        Me.ProgramState.TabIndex = 175
        Me.ProgramState.Text = "Sentinel Interface Suite"
        Me.ProgramState.TextColor = System.Drawing.Color.White
        Me.ProgramState.TextColor_Gradiant = System.Drawing.Color.White
        Me.ProgramState.UseVisualStyleBackColor = True
        '
        'CompanyNameButton
        '
        Me.CompanyNameButton.CentreAlignment = True
        Me.CompanyNameButton.Enabled = False
        Me.CompanyNameButton.FillColor = System.Drawing.Color.LightSlateGray
        Me.CompanyNameButton.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CompanyNameButton.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.CompanyNameButton.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.CompanyNameButton.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CompanyNameButton.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CompanyNameButton.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CompanyNameButton.HasBorder = False
        Me.CompanyNameButton.Location = New System.Drawing.Point(0, 0)
        Me.CompanyNameButton.Name = "CompanyNameButton"
        Me.CompanyNameButton.Size = New System.Drawing.Size(175, 110)
        Me.CompanyNameButton.TabIndex = 182
        Me.CompanyNameButton.Text = "Northwind Systems"
        Me.CompanyNameButton.TextColor = System.Drawing.Color.White
        Me.CompanyNameButton.TextColor_Gradiant = System.Drawing.Color.White
        Me.CompanyNameButton.UseVisualStyleBackColor = True
        '
        'Gradiant_button20
        '
        Me.Gradiant_button20.CentreAlignment = False
        Me.Gradiant_button20.Enabled = False
        Me.Gradiant_button20.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button20.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button20.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button20.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button20.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button20.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button20.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button20.HasBorder = False
        Me.Gradiant_button20.Location = New System.Drawing.Point(4, 8)
        Me.Gradiant_button20.Name = "Gradiant_button20"
        Me.Gradiant_button20.Size = New System.Drawing.Size(214, 20)
        Me.Gradiant_button20.TabIndex = 187
        Me.Gradiant_button20.Text = "Log Details"
        Me.Gradiant_button20.TextColor = System.Drawing.Color.White
        Me.Gradiant_button20.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button20.UseVisualStyleBackColor = True
        '
        'Gradiant_button14
        '
        Me.Gradiant_button14.CentreAlignment = True
        Me.Gradiant_button14.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button14.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button14.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button14.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button14.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button14.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button14.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button14.HasBorder = False
        Me.Gradiant_button14.Location = New System.Drawing.Point(219, 8)
        Me.Gradiant_button14.Name = "Gradiant_button14"
        Me.Gradiant_button14.Size = New System.Drawing.Size(22, 20)
        Me.Gradiant_button14.TabIndex = 187
        Me.Gradiant_button14.Text = "X"
        Me.Gradiant_button14.TextColor = System.Drawing.Color.White
        Me.Gradiant_button14.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button14.UseVisualStyleBackColor = True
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
        Me.Gradiant_button3.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button3.Name = "Gradiant_button3"
        Me.Gradiant_button3.Size = New System.Drawing.Size(388, 20)
        Me.Gradiant_button3.TabIndex = 175
        Me.Gradiant_button3.Text = "Charge Data"
        Me.Gradiant_button3.TextColor = System.Drawing.Color.White
        Me.Gradiant_button3.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button3.UseVisualStyleBackColor = True
        '
        'ChargeData_Load
        '
        Me.ChargeData_Load.CentreAlignment = True
        Me.ChargeData_Load.FillColor = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Load.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Load.FillColorDisabled = System.Drawing.Color.Black
        Me.ChargeData_Load.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Load.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Load.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Load.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeData_Load.HasBorder = False
        Me.ChargeData_Load.Location = New System.Drawing.Point(389, 6)
        Me.ChargeData_Load.Name = "ChargeData_Load"
        Me.ChargeData_Load.Size = New System.Drawing.Size(82, 20)
        Me.ChargeData_Load.TabIndex = 176
        Me.ChargeData_Load.Text = "Load File"
        Me.ChargeData_Load.TextColor = System.Drawing.Color.White
        Me.ChargeData_Load.TextColor_Gradiant = System.Drawing.Color.White
        Me.ChargeData_Load.UseVisualStyleBackColor = True
        '
        'ChargeData_Expand
        '
        Me.ChargeData_Expand.CentreAlignment = True
        Me.ChargeData_Expand.FillColor = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Expand.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Expand.FillColorDisabled = System.Drawing.Color.Black
        Me.ChargeData_Expand.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Expand.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Expand.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Expand.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeData_Expand.HasBorder = False
        Me.ChargeData_Expand.Location = New System.Drawing.Point(721, 6)
        Me.ChargeData_Expand.Name = "ChargeData_Expand"
        Me.ChargeData_Expand.Size = New System.Drawing.Size(82, 20)
        Me.ChargeData_Expand.TabIndex = 185
        Me.ChargeData_Expand.Text = "Expand"
        Me.ChargeData_Expand.TextColor = System.Drawing.Color.White
        Me.ChargeData_Expand.TextColor_Gradiant = System.Drawing.Color.White
        Me.ChargeData_Expand.UseVisualStyleBackColor = True
        '
        'ChargeData_Restore
        '
        Me.ChargeData_Restore.CentreAlignment = True
        Me.ChargeData_Restore.Enabled = False
        Me.ChargeData_Restore.FillColor = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Restore.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Restore.FillColorDisabled = System.Drawing.Color.Black
        Me.ChargeData_Restore.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Restore.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Restore.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Restore.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeData_Restore.HasBorder = False
        Me.ChargeData_Restore.Location = New System.Drawing.Point(638, 6)
        Me.ChargeData_Restore.Name = "ChargeData_Restore"
        Me.ChargeData_Restore.Size = New System.Drawing.Size(82, 20)
        Me.ChargeData_Restore.TabIndex = 186
        Me.ChargeData_Restore.Text = "Restore"
        Me.ChargeData_Restore.TextColor = System.Drawing.Color.White
        Me.ChargeData_Restore.TextColor_Gradiant = System.Drawing.Color.White
        Me.ChargeData_Restore.UseVisualStyleBackColor = True
        '
        'ChargeData_Close
        '
        Me.ChargeData_Close.CentreAlignment = True
        Me.ChargeData_Close.Enabled = False
        Me.ChargeData_Close.FillColor = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Close.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Close.FillColorDisabled = System.Drawing.Color.Black
        Me.ChargeData_Close.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Close.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Close.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Close.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeData_Close.HasBorder = False
        Me.ChargeData_Close.Location = New System.Drawing.Point(472, 6)
        Me.ChargeData_Close.Name = "ChargeData_Close"
        Me.ChargeData_Close.Size = New System.Drawing.Size(82, 20)
        Me.ChargeData_Close.TabIndex = 183
        Me.ChargeData_Close.Text = "Close File"
        Me.ChargeData_Close.TextColor = System.Drawing.Color.White
        Me.ChargeData_Close.TextColor_Gradiant = System.Drawing.Color.White
        Me.ChargeData_Close.UseVisualStyleBackColor = True
        '
        'ChargeData_Clear
        '
        Me.ChargeData_Clear.CentreAlignment = True
        Me.ChargeData_Clear.FillColor = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Clear.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Clear.FillColorDisabled = System.Drawing.Color.Black
        Me.ChargeData_Clear.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Clear.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ChargeData_Clear.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ChargeData_Clear.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeData_Clear.HasBorder = False
        Me.ChargeData_Clear.Location = New System.Drawing.Point(555, 6)
        Me.ChargeData_Clear.Name = "ChargeData_Clear"
        Me.ChargeData_Clear.Size = New System.Drawing.Size(82, 20)
        Me.ChargeData_Clear.TabIndex = 184
        Me.ChargeData_Clear.Text = "Clear Data"
        Me.ChargeData_Clear.TextColor = System.Drawing.Color.White
        Me.ChargeData_Clear.TextColor_Gradiant = System.Drawing.Color.White
        Me.ChargeData_Clear.UseVisualStyleBackColor = True
        '
        'Gradiant_button8
        '
        Me.Gradiant_button8.CentreAlignment = False
        Me.Gradiant_button8.Enabled = False
        Me.Gradiant_button8.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button8.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button8.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button8.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button8.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button8.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button8.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button8.HasBorder = False
        Me.Gradiant_button8.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button8.Name = "Gradiant_button8"
        Me.Gradiant_button8.Size = New System.Drawing.Size(805, 20)
        Me.Gradiant_button8.TabIndex = 183
        Me.Gradiant_button8.Text = "CCL Charger Set Up"
        Me.Gradiant_button8.TextColor = System.Drawing.Color.White
        Me.Gradiant_button8.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button8.UseVisualStyleBackColor = True
        '
        'VCM_Stop
        '
        Me.VCM_Stop.CentreAlignment = True
        Me.VCM_Stop.Enabled = False
        Me.VCM_Stop.FillColor = System.Drawing.Color.LightSlateGray
        Me.VCM_Stop.FillColor_Gradiant = System.Drawing.Color.Black
        Me.VCM_Stop.FillColorDisabled = System.Drawing.Color.Black
        Me.VCM_Stop.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.VCM_Stop.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.VCM_Stop.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.VCM_Stop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCM_Stop.HasBorder = False
        Me.VCM_Stop.Location = New System.Drawing.Point(112, 37)
        Me.VCM_Stop.Name = "VCM_Stop"
        Me.VCM_Stop.Size = New System.Drawing.Size(104, 20)
        Me.VCM_Stop.TabIndex = 193
        Me.VCM_Stop.Text = "Exit Control"
        Me.VCM_Stop.TextColor = System.Drawing.Color.White
        Me.VCM_Stop.TextColor_Gradiant = System.Drawing.Color.White
        Me.VCM_Stop.UseVisualStyleBackColor = True
        '
        'VCM_Start
        '
        Me.VCM_Start.CentreAlignment = True
        Me.VCM_Start.FillColor = System.Drawing.Color.LightSlateGray
        Me.VCM_Start.FillColor_Gradiant = System.Drawing.Color.Black
        Me.VCM_Start.FillColorDisabled = System.Drawing.Color.Black
        Me.VCM_Start.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.VCM_Start.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.VCM_Start.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.VCM_Start.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.VCM_Start.HasBorder = False
        Me.VCM_Start.Location = New System.Drawing.Point(7, 37)
        Me.VCM_Start.Name = "VCM_Start"
        Me.VCM_Start.Size = New System.Drawing.Size(104, 20)
        Me.VCM_Start.TabIndex = 192
        Me.VCM_Start.Text = "Enter Control"
        Me.VCM_Start.TextColor = System.Drawing.Color.White
        Me.VCM_Start.TextColor_Gradiant = System.Drawing.Color.White
        Me.VCM_Start.UseVisualStyleBackColor = True
        '
        'CSM_Stop
        '
        Me.CSM_Stop.CentreAlignment = True
        Me.CSM_Stop.FillColor = System.Drawing.Color.LightSlateGray
        Me.CSM_Stop.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CSM_Stop.FillColorDisabled = System.Drawing.Color.Black
        Me.CSM_Stop.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CSM_Stop.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CSM_Stop.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CSM_Stop.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_Stop.HasBorder = False
        Me.CSM_Stop.Location = New System.Drawing.Point(112, 37)
        Me.CSM_Stop.Name = "CSM_Stop"
        Me.CSM_Stop.Size = New System.Drawing.Size(104, 20)
        Me.CSM_Stop.TabIndex = 191
        Me.CSM_Stop.Text = "Exit Setup"
        Me.CSM_Stop.TextColor = System.Drawing.Color.White
        Me.CSM_Stop.TextColor_Gradiant = System.Drawing.Color.White
        Me.CSM_Stop.UseVisualStyleBackColor = True
        '
        'CSM_Start
        '
        Me.CSM_Start.CentreAlignment = True
        Me.CSM_Start.FillColor = System.Drawing.Color.LightSlateGray
        Me.CSM_Start.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CSM_Start.FillColorDisabled = System.Drawing.Color.Black
        Me.CSM_Start.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CSM_Start.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CSM_Start.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CSM_Start.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_Start.HasBorder = False
        Me.CSM_Start.Location = New System.Drawing.Point(7, 37)
        Me.CSM_Start.Name = "CSM_Start"
        Me.CSM_Start.Size = New System.Drawing.Size(104, 20)
        Me.CSM_Start.TabIndex = 190
        Me.CSM_Start.Text = "Enter Setup"
        Me.CSM_Start.TextColor = System.Drawing.Color.White
        Me.CSM_Start.TextColor_Gradiant = System.Drawing.Color.White
        Me.CSM_Start.UseVisualStyleBackColor = True
        '
        'superuser_code_change
        '
        Me.superuser_code_change.CentreAlignment = True
        Me.superuser_code_change.FillColor = System.Drawing.Color.LightSlateGray
        Me.superuser_code_change.FillColor_Gradiant = System.Drawing.Color.Black
        Me.superuser_code_change.FillColorDisabled = System.Drawing.Color.Black
        Me.superuser_code_change.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.superuser_code_change.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.superuser_code_change.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.superuser_code_change.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.superuser_code_change.HasBorder = False
        Me.superuser_code_change.Location = New System.Drawing.Point(223, 267)
        Me.superuser_code_change.Name = "superuser_code_change"
        Me.superuser_code_change.Size = New System.Drawing.Size(150, 20)
        Me.superuser_code_change.TabIndex = 328
        Me.superuser_code_change.Text = "Superuser Password"
        Me.superuser_code_change.TextColor = System.Drawing.Color.White
        Me.superuser_code_change.TextColor_Gradiant = System.Drawing.Color.White
        Me.superuser_code_change.UseVisualStyleBackColor = True
        '
        'update_power_limit
        '
        Me.update_power_limit.CentreAlignment = True
        Me.update_power_limit.FillColor = System.Drawing.Color.LightSlateGray
        Me.update_power_limit.FillColor_Gradiant = System.Drawing.Color.Black
        Me.update_power_limit.FillColorDisabled = System.Drawing.Color.Black
        Me.update_power_limit.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.update_power_limit.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.update_power_limit.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.update_power_limit.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_power_limit.HasBorder = False
        Me.update_power_limit.Location = New System.Drawing.Point(300, 239)
        Me.update_power_limit.Name = "update_power_limit"
        Me.update_power_limit.Size = New System.Drawing.Size(74, 26)
        Me.update_power_limit.TabIndex = 325
        Me.update_power_limit.Text = "Update"
        Me.update_power_limit.TextColor = System.Drawing.Color.White
        Me.update_power_limit.TextColor_Gradiant = System.Drawing.Color.White
        Me.update_power_limit.UseVisualStyleBackColor = True
        '
        'CPU_reset
        '
        Me.CPU_reset.CentreAlignment = True
        Me.CPU_reset.FillColor = System.Drawing.Color.LightSlateGray
        Me.CPU_reset.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CPU_reset.FillColorDisabled = System.Drawing.Color.Black
        Me.CPU_reset.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CPU_reset.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CPU_reset.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CPU_reset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CPU_reset.HasBorder = False
        Me.CPU_reset.Location = New System.Drawing.Point(129, 164)
        Me.CPU_reset.Name = "CPU_reset"
        Me.CPU_reset.Size = New System.Drawing.Size(122, 20)
        Me.CPU_reset.TabIndex = 198
        Me.CPU_reset.Text = "Restart"
        Me.CPU_reset.TextColor = System.Drawing.Color.White
        Me.CPU_reset.TextColor_Gradiant = System.Drawing.Color.White
        Me.CPU_reset.UseVisualStyleBackColor = True
        '
        'Soak_Reset
        '
        Me.Soak_Reset.CentreAlignment = True
        Me.Soak_Reset.FillColor = System.Drawing.Color.LightSlateGray
        Me.Soak_Reset.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Soak_Reset.FillColorDisabled = System.Drawing.Color.Black
        Me.Soak_Reset.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Soak_Reset.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Soak_Reset.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Soak_Reset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soak_Reset.HasBorder = False
        Me.Soak_Reset.Location = New System.Drawing.Point(299, 190)
        Me.Soak_Reset.Name = "Soak_Reset"
        Me.Soak_Reset.Size = New System.Drawing.Size(74, 20)
        Me.Soak_Reset.TabIndex = 209
        Me.Soak_Reset.Text = "Clear"
        Me.Soak_Reset.TextColor = System.Drawing.Color.White
        Me.Soak_Reset.TextColor_Gradiant = System.Drawing.Color.White
        Me.Soak_Reset.UseVisualStyleBackColor = True
        '
        'resetChargerTimers
        '
        Me.resetChargerTimers.CentreAlignment = True
        Me.resetChargerTimers.FillColor = System.Drawing.Color.LightSlateGray
        Me.resetChargerTimers.FillColor_Gradiant = System.Drawing.Color.Black
        Me.resetChargerTimers.FillColorDisabled = System.Drawing.Color.Black
        Me.resetChargerTimers.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.resetChargerTimers.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.resetChargerTimers.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.resetChargerTimers.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.resetChargerTimers.HasBorder = False
        Me.resetChargerTimers.Location = New System.Drawing.Point(252, 164)
        Me.resetChargerTimers.Name = "resetChargerTimers"
        Me.resetChargerTimers.Size = New System.Drawing.Size(122, 20)
        Me.resetChargerTimers.TabIndex = 199
        Me.resetChargerTimers.Text = "Reset Timers"
        Me.resetChargerTimers.TextColor = System.Drawing.Color.White
        Me.resetChargerTimers.TextColor_Gradiant = System.Drawing.Color.White
        Me.resetChargerTimers.UseVisualStyleBackColor = True
        '
        'Soak_Complete
        '
        Me.Soak_Complete.CentreAlignment = True
        Me.Soak_Complete.FillColor = System.Drawing.Color.LightSlateGray
        Me.Soak_Complete.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Soak_Complete.FillColorDisabled = System.Drawing.Color.Black
        Me.Soak_Complete.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Soak_Complete.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Soak_Complete.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Soak_Complete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Soak_Complete.HasBorder = False
        Me.Soak_Complete.Location = New System.Drawing.Point(224, 190)
        Me.Soak_Complete.Name = "Soak_Complete"
        Me.Soak_Complete.Size = New System.Drawing.Size(74, 20)
        Me.Soak_Complete.TabIndex = 211
        Me.Soak_Complete.Text = "Complete"
        Me.Soak_Complete.TextColor = System.Drawing.Color.White
        Me.Soak_Complete.TextColor_Gradiant = System.Drawing.Color.White
        Me.Soak_Complete.UseVisualStyleBackColor = True
        '
        'update_charger_id
        '
        Me.update_charger_id.CentreAlignment = True
        Me.update_charger_id.FillColor = System.Drawing.Color.LightSlateGray
        Me.update_charger_id.FillColor_Gradiant = System.Drawing.Color.Black
        Me.update_charger_id.FillColorDisabled = System.Drawing.Color.Black
        Me.update_charger_id.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.update_charger_id.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.update_charger_id.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.update_charger_id.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_charger_id.HasBorder = False
        Me.update_charger_id.Location = New System.Drawing.Point(225, 136)
        Me.update_charger_id.Name = "update_charger_id"
        Me.update_charger_id.Size = New System.Drawing.Size(150, 20)
        Me.update_charger_id.TabIndex = 320
        Me.update_charger_id.Text = "Update Charger ID"
        Me.update_charger_id.TextColor = System.Drawing.Color.White
        Me.update_charger_id.TextColor_Gradiant = System.Drawing.Color.White
        Me.update_charger_id.UseVisualStyleBackColor = True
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
        Me.Core_24V.Location = New System.Drawing.Point(299, 214)
        Me.Core_24V.Name = "Core_24V"
        Me.Core_24V.Size = New System.Drawing.Size(74, 20)
        Me.Core_24V.TabIndex = 214
        Me.Core_24V.Text = "24V"
        Me.Core_24V.TextColor = System.Drawing.Color.White
        Me.Core_24V.TextColor_Gradiant = System.Drawing.Color.White
        Me.Core_24V.UseVisualStyleBackColor = True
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
        Me.Core_12V.Location = New System.Drawing.Point(223, 214)
        Me.Core_12V.Name = "Core_12V"
        Me.Core_12V.Size = New System.Drawing.Size(75, 20)
        Me.Core_12V.TabIndex = 215
        Me.Core_12V.Text = "12V"
        Me.Core_12V.TextColor = System.Drawing.Color.White
        Me.Core_12V.TextColor_Gradiant = System.Drawing.Color.White
        Me.Core_12V.UseVisualStyleBackColor = True
        '
        'Manufacturing_Editor
        '
        Me.Manufacturing_Editor.CentreAlignment = True
        Me.Manufacturing_Editor.FillColor = System.Drawing.Color.LightSlateGray
        Me.Manufacturing_Editor.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Manufacturing_Editor.FillColorDisabled = System.Drawing.Color.Black
        Me.Manufacturing_Editor.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Manufacturing_Editor.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Manufacturing_Editor.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Manufacturing_Editor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Manufacturing_Editor.HasBorder = False
        Me.Manufacturing_Editor.Location = New System.Drawing.Point(224, 290)
        Me.Manufacturing_Editor.Name = "Manufacturing_Editor"
    End Sub

End Class
