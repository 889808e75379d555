Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart9()
        Me.Manufacturing_Editor.Size = New System.Drawing.Size(150, 20)
        Me.Manufacturing_Editor.TabIndex = 196
        Me.Manufacturing_Editor.Text = "Manufacturing"
        Me.Manufacturing_Editor.TextColor = System.Drawing.Color.White
        Me.Manufacturing_Editor.TextColor_Gradiant = System.Drawing.Color.White
        Me.Manufacturing_Editor.UseVisualStyleBackColor = True
        '
        'CCL_returntostandard
        '
        Me.CCL_returntostandard.CentreAlignment = True
        Me.CCL_returntostandard.FillColor = System.Drawing.Color.LightSlateGray
        Me.CCL_returntostandard.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CCL_returntostandard.FillColorDisabled = System.Drawing.Color.Black
        Me.CCL_returntostandard.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CCL_returntostandard.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CCL_returntostandard.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CCL_returntostandard.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCL_returntostandard.HasBorder = False
        Me.CCL_returntostandard.Location = New System.Drawing.Point(224, 11)
        Me.CCL_returntostandard.Name = "CCL_returntostandard"
        Me.CCL_returntostandard.Size = New System.Drawing.Size(150, 20)
        Me.CCL_returntostandard.TabIndex = 235
        Me.CCL_returntostandard.Text = "Return to Standard"
        Me.CCL_returntostandard.TextColor = System.Drawing.Color.White
        Me.CCL_returntostandard.TextColor_Gradiant = System.Drawing.Color.White
        Me.CCL_returntostandard.UseVisualStyleBackColor = True
        '
        'erase_eeprom
        '
        Me.erase_eeprom.CentreAlignment = True
        Me.erase_eeprom.FillColor = System.Drawing.Color.LightSlateGray
        Me.erase_eeprom.FillColor_Gradiant = System.Drawing.Color.Black
        Me.erase_eeprom.FillColorDisabled = System.Drawing.Color.Black
        Me.erase_eeprom.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.erase_eeprom.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.erase_eeprom.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.erase_eeprom.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.erase_eeprom.HasBorder = False
        Me.erase_eeprom.Location = New System.Drawing.Point(6, 164)
        Me.erase_eeprom.Name = "erase_eeprom"
        Me.erase_eeprom.Size = New System.Drawing.Size(122, 20)
        Me.erase_eeprom.TabIndex = 232
        Me.erase_eeprom.Text = "Erase EEPROM"
        Me.erase_eeprom.TextColor = System.Drawing.Color.White
        Me.erase_eeprom.TextColor_Gradiant = System.Drawing.Color.White
        Me.erase_eeprom.UseVisualStyleBackColor = True
        '
        'ccl_calibrate
        '
        Me.ccl_calibrate.CentreAlignment = True
        Me.ccl_calibrate.FillColor = System.Drawing.Color.LightSlateGray
        Me.ccl_calibrate.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ccl_calibrate.FillColorDisabled = System.Drawing.Color.Black
        Me.ccl_calibrate.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ccl_calibrate.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ccl_calibrate.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ccl_calibrate.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccl_calibrate.HasBorder = False
        Me.ccl_calibrate.Location = New System.Drawing.Point(223, 197)
        Me.ccl_calibrate.Name = "ccl_calibrate"
        Me.ccl_calibrate.Size = New System.Drawing.Size(148, 20)
        Me.ccl_calibrate.TabIndex = 235
        Me.ccl_calibrate.Text = "Calibrate"
        Me.ccl_calibrate.TextColor = System.Drawing.Color.White
        Me.ccl_calibrate.TextColor_Gradiant = System.Drawing.Color.White
        Me.ccl_calibrate.UseVisualStyleBackColor = True
        '
        'CCL_returntoadvanced
        '
        Me.CCL_returntoadvanced.CentreAlignment = True
        Me.CCL_returntoadvanced.FillColor = System.Drawing.Color.LightSlateGray
        Me.CCL_returntoadvanced.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CCL_returntoadvanced.FillColorDisabled = System.Drawing.Color.Black
        Me.CCL_returntoadvanced.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CCL_returntoadvanced.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CCL_returntoadvanced.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CCL_returntoadvanced.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CCL_returntoadvanced.HasBorder = False
        Me.CCL_returntoadvanced.Location = New System.Drawing.Point(223, 290)
        Me.CCL_returntoadvanced.Name = "CCL_returntoadvanced"
        Me.CCL_returntoadvanced.Size = New System.Drawing.Size(150, 20)
        Me.CCL_returntoadvanced.TabIndex = 234
        Me.CCL_returntoadvanced.Text = "Switch to Advanced"
        Me.CCL_returntoadvanced.TextColor = System.Drawing.Color.White
        Me.CCL_returntoadvanced.TextColor_Gradiant = System.Drawing.Color.White
        Me.CCL_returntoadvanced.UseVisualStyleBackColor = True
        '
        'Get_Serial_Number
        '
        Me.Get_Serial_Number.CentreAlignment = True
        Me.Get_Serial_Number.FillColor = System.Drawing.Color.LightSlateGray
        Me.Get_Serial_Number.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Get_Serial_Number.FillColorDisabled = System.Drawing.Color.Black
        Me.Get_Serial_Number.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Get_Serial_Number.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Get_Serial_Number.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Get_Serial_Number.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Get_Serial_Number.HasBorder = False
        Me.Get_Serial_Number.Location = New System.Drawing.Point(330, 90)
        Me.Get_Serial_Number.Name = "Get_Serial_Number"
        Me.Get_Serial_Number.Size = New System.Drawing.Size(42, 20)
        Me.Get_Serial_Number.TabIndex = 226
        Me.Get_Serial_Number.Text = "Get"
        Me.Get_Serial_Number.TextColor = System.Drawing.Color.White
        Me.Get_Serial_Number.TextColor_Gradiant = System.Drawing.Color.White
        Me.Get_Serial_Number.UseVisualStyleBackColor = True
        '
        'ccl_setup
        '
        Me.ccl_setup.CentreAlignment = True
        Me.ccl_setup.FillColor = System.Drawing.Color.LightSlateGray
        Me.ccl_setup.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ccl_setup.FillColorDisabled = System.Drawing.Color.Black
        Me.ccl_setup.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ccl_setup.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ccl_setup.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ccl_setup.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccl_setup.HasBorder = False
        Me.ccl_setup.Location = New System.Drawing.Point(223, 172)
        Me.ccl_setup.Name = "ccl_setup"
        Me.ccl_setup.Size = New System.Drawing.Size(148, 20)
        Me.ccl_setup.TabIndex = 205
        Me.ccl_setup.Text = "Update Charger"
        Me.ccl_setup.TextColor = System.Drawing.Color.White
        Me.ccl_setup.TextColor_Gradiant = System.Drawing.Color.White
        Me.ccl_setup.UseVisualStyleBackColor = True
        '
        'ccl_testreport
        '
        Me.ccl_testreport.CentreAlignment = True
        Me.ccl_testreport.FillColor = System.Drawing.Color.LightSlateGray
        Me.ccl_testreport.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ccl_testreport.FillColorDisabled = System.Drawing.Color.Black
        Me.ccl_testreport.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ccl_testreport.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ccl_testreport.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ccl_testreport.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ccl_testreport.HasBorder = False
        Me.ccl_testreport.Location = New System.Drawing.Point(223, 222)
        Me.ccl_testreport.Name = "ccl_testreport"
        Me.ccl_testreport.Size = New System.Drawing.Size(148, 20)
        Me.ccl_testreport.TabIndex = 196
        Me.ccl_testreport.Text = "Save Test Report"
        Me.ccl_testreport.TextColor = System.Drawing.Color.White
        Me.ccl_testreport.TextColor_Gradiant = System.Drawing.Color.White
        Me.ccl_testreport.UseVisualStyleBackColor = True
        '
        'PWM_minus1
        '
        Me.PWM_minus1.CentreAlignment = True
        Me.PWM_minus1.FillColor = System.Drawing.Color.LightSlateGray
        Me.PWM_minus1.FillColor_Gradiant = System.Drawing.Color.Black
        Me.PWM_minus1.FillColorDisabled = System.Drawing.Color.Black
        Me.PWM_minus1.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.PWM_minus1.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.PWM_minus1.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.PWM_minus1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_minus1.HasBorder = False
        Me.PWM_minus1.Location = New System.Drawing.Point(104, 216)
        Me.PWM_minus1.Name = "PWM_minus1"
        Me.PWM_minus1.Size = New System.Drawing.Size(33, 20)
        Me.PWM_minus1.TabIndex = 203
        Me.PWM_minus1.Text = "-1"
        Me.PWM_minus1.TextColor = System.Drawing.Color.White
        Me.PWM_minus1.TextColor_Gradiant = System.Drawing.Color.White
        Me.PWM_minus1.UseVisualStyleBackColor = True
        '
        'PWM_minus10
        '
        Me.PWM_minus10.CentreAlignment = True
        Me.PWM_minus10.FillColor = System.Drawing.Color.LightSlateGray
        Me.PWM_minus10.FillColor_Gradiant = System.Drawing.Color.Black
        Me.PWM_minus10.FillColorDisabled = System.Drawing.Color.Black
        Me.PWM_minus10.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.PWM_minus10.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.PWM_minus10.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.PWM_minus10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_minus10.HasBorder = False
        Me.PWM_minus10.Location = New System.Drawing.Point(104, 239)
        Me.PWM_minus10.Name = "PWM_minus10"
        Me.PWM_minus10.Size = New System.Drawing.Size(33, 20)
        Me.PWM_minus10.TabIndex = 202
        Me.PWM_minus10.Text = "-10"
        Me.PWM_minus10.TextColor = System.Drawing.Color.White
        Me.PWM_minus10.TextColor_Gradiant = System.Drawing.Color.White
        Me.PWM_minus10.UseVisualStyleBackColor = True
        '
        'PWM_plus10
        '
        Me.PWM_plus10.CentreAlignment = True
        Me.PWM_plus10.FillColor = System.Drawing.Color.LightSlateGray
        Me.PWM_plus10.FillColor_Gradiant = System.Drawing.Color.Black
        Me.PWM_plus10.FillColorDisabled = System.Drawing.Color.Black
        Me.PWM_plus10.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.PWM_plus10.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.PWM_plus10.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.PWM_plus10.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_plus10.HasBorder = False
        Me.PWM_plus10.Location = New System.Drawing.Point(104, 52)
        Me.PWM_plus10.Name = "PWM_plus10"
        Me.PWM_plus10.Size = New System.Drawing.Size(33, 20)
        Me.PWM_plus10.TabIndex = 201
        Me.PWM_plus10.Text = "+10"
        Me.PWM_plus10.TextColor = System.Drawing.Color.White
        Me.PWM_plus10.TextColor_Gradiant = System.Drawing.Color.White
        Me.PWM_plus10.UseVisualStyleBackColor = True
        '
        'PWM_plus1
        '
        Me.PWM_plus1.CentreAlignment = True
        Me.PWM_plus1.FillColor = System.Drawing.Color.LightSlateGray
        Me.PWM_plus1.FillColor_Gradiant = System.Drawing.Color.Black
        Me.PWM_plus1.FillColorDisabled = System.Drawing.Color.Black
        Me.PWM_plus1.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.PWM_plus1.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.PWM_plus1.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.PWM_plus1.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.PWM_plus1.HasBorder = False
        Me.PWM_plus1.Location = New System.Drawing.Point(104, 75)
        Me.PWM_plus1.Name = "PWM_plus1"
        Me.PWM_plus1.Size = New System.Drawing.Size(33, 20)
        Me.PWM_plus1.TabIndex = 200
        Me.PWM_plus1.Text = "+1"
        Me.PWM_plus1.TextColor = System.Drawing.Color.White
        Me.PWM_plus1.TextColor_Gradiant = System.Drawing.Color.White
        Me.PWM_plus1.UseVisualStyleBackColor = True
        '
        'CSM_Updatecalibration
        '
        Me.CSM_Updatecalibration.CentreAlignment = True
        Me.CSM_Updatecalibration.FillColor = System.Drawing.Color.LightSlateGray
        Me.CSM_Updatecalibration.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CSM_Updatecalibration.FillColorDisabled = System.Drawing.Color.Black
        Me.CSM_Updatecalibration.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CSM_Updatecalibration.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CSM_Updatecalibration.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CSM_Updatecalibration.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CSM_Updatecalibration.HasBorder = False
        Me.CSM_Updatecalibration.Location = New System.Drawing.Point(9, 289)
        Me.CSM_Updatecalibration.Name = "CSM_Updatecalibration"
        Me.CSM_Updatecalibration.Size = New System.Drawing.Size(365, 20)
        Me.CSM_Updatecalibration.TabIndex = 196
        Me.CSM_Updatecalibration.Text = " Update Charger Calibration"
        Me.CSM_Updatecalibration.TextColor = System.Drawing.Color.White
        Me.CSM_Updatecalibration.TextColor_Gradiant = System.Drawing.Color.White
        Me.CSM_Updatecalibration.UseVisualStyleBackColor = True
        '
        'Gradiant_button2
        '
        Me.Gradiant_button2.CentreAlignment = False
        Me.Gradiant_button2.Enabled = False
        Me.Gradiant_button2.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button2.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button2.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button2.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button2.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button2.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button2.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button2.HasBorder = False
        Me.Gradiant_button2.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button2.Name = "Gradiant_button2"
        Me.Gradiant_button2.Size = New System.Drawing.Size(805, 20)
        Me.Gradiant_button2.TabIndex = 168
        Me.Gradiant_button2.Text = "Application Settings"
        Me.Gradiant_button2.TextColor = System.Drawing.Color.White
        Me.Gradiant_button2.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button2.UseVisualStyleBackColor = True
        '
        'port_refresh
        '
        Me.port_refresh.CentreAlignment = True
        Me.port_refresh.FillColor = System.Drawing.Color.LightSlateGray
        Me.port_refresh.FillColor_Gradiant = System.Drawing.Color.Black
        Me.port_refresh.FillColorDisabled = System.Drawing.Color.Black
        Me.port_refresh.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.port_refresh.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.port_refresh.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.port_refresh.Font = New System.Drawing.Font("Verdana", 6.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.port_refresh.HasBorder = False
        Me.port_refresh.Location = New System.Drawing.Point(64, 34)
        Me.port_refresh.Name = "port_refresh"
        Me.port_refresh.Size = New System.Drawing.Size(45, 21)
        Me.port_refresh.TabIndex = 177
        Me.port_refresh.Text = "Refresh"
        Me.port_refresh.TextColor = System.Drawing.Color.White
        Me.port_refresh.TextColor_Gradiant = System.Drawing.Color.White
        Me.port_refresh.UseVisualStyleBackColor = True
        '
        'firmwareproupload
        '
        Me.firmwareproupload.CentreAlignment = True
        Me.firmwareproupload.FillColor = System.Drawing.Color.LightSlateGray
        Me.firmwareproupload.FillColor_Gradiant = System.Drawing.Color.Black
        Me.firmwareproupload.FillColorDisabled = System.Drawing.Color.Black
        Me.firmwareproupload.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.firmwareproupload.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.firmwareproupload.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.firmwareproupload.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.firmwareproupload.HasBorder = False
        Me.firmwareproupload.Location = New System.Drawing.Point(241, 53)
        Me.firmwareproupload.Name = "firmwareproupload"
        Me.firmwareproupload.Size = New System.Drawing.Size(126, 24)
        Me.firmwareproupload.TabIndex = 190
        Me.firmwareproupload.Text = "2. Firmware and Profile"
        Me.firmwareproupload.TextColor = System.Drawing.Color.White
        Me.firmwareproupload.TextColor_Gradiant = System.Drawing.Color.White
        Me.firmwareproupload.UseVisualStyleBackColor = True
        '
        'FirmwareUpload_Charger
        '
        Me.FirmwareUpload_Charger.CentreAlignment = True
        Me.FirmwareUpload_Charger.FillColor = System.Drawing.Color.LightSlateGray
        Me.FirmwareUpload_Charger.FillColor_Gradiant = System.Drawing.Color.Black
        Me.FirmwareUpload_Charger.FillColorDisabled = System.Drawing.Color.Black
        Me.FirmwareUpload_Charger.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.FirmwareUpload_Charger.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.FirmwareUpload_Charger.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.FirmwareUpload_Charger.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FirmwareUpload_Charger.HasBorder = False
        Me.FirmwareUpload_Charger.Location = New System.Drawing.Point(241, 26)
        Me.FirmwareUpload_Charger.Name = "FirmwareUpload_Charger"
        Me.FirmwareUpload_Charger.Size = New System.Drawing.Size(126, 24)
        Me.FirmwareUpload_Charger.TabIndex = 175
        Me.FirmwareUpload_Charger.Text = "1. Firmware"
        Me.FirmwareUpload_Charger.TextColor = System.Drawing.Color.White
        Me.FirmwareUpload_Charger.TextColor_Gradiant = System.Drawing.Color.White
        Me.FirmwareUpload_Charger.UseVisualStyleBackColor = True
        '
        'AbortScan
        '
        Me.AbortScan.CentreAlignment = True
        Me.AbortScan.FillColor = System.Drawing.Color.LightSlateGray
        Me.AbortScan.FillColor_Gradiant = System.Drawing.Color.Black
        Me.AbortScan.FillColorDisabled = System.Drawing.Color.Black
        Me.AbortScan.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.AbortScan.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.AbortScan.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.AbortScan.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.AbortScan.HasBorder = False
        Me.AbortScan.Location = New System.Drawing.Point(241, 107)
        Me.AbortScan.Name = "AbortScan"
        Me.AbortScan.Size = New System.Drawing.Size(126, 24)
        Me.AbortScan.TabIndex = 176
        Me.AbortScan.Text = "4. Abort Scan"
        Me.AbortScan.TextColor = System.Drawing.Color.White
        Me.AbortScan.TextColor_Gradiant = System.Drawing.Color.White
        Me.AbortScan.UseVisualStyleBackColor = True
        Me.AbortScan.Visible = False
        '
        'ScanNetwork
        '
        Me.ScanNetwork.CentreAlignment = True
        Me.ScanNetwork.FillColor = System.Drawing.Color.LightSlateGray
        Me.ScanNetwork.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ScanNetwork.FillColorDisabled = System.Drawing.Color.Black
        Me.ScanNetwork.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ScanNetwork.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ScanNetwork.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ScanNetwork.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ScanNetwork.HasBorder = False
        Me.ScanNetwork.Location = New System.Drawing.Point(241, 80)
        Me.ScanNetwork.Name = "ScanNetwork"
        Me.ScanNetwork.Size = New System.Drawing.Size(126, 24)
        Me.ScanNetwork.TabIndex = 175
        Me.ScanNetwork.Text = "3. Scan And Connect"
        Me.ScanNetwork.TextColor = System.Drawing.Color.White
        Me.ScanNetwork.TextColor_Gradiant = System.Drawing.Color.White
        Me.ScanNetwork.UseVisualStyleBackColor = True
        '
        'Gradiant_button17
        '
        Me.Gradiant_button17.CentreAlignment = True
        Me.Gradiant_button17.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button17.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button17.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button17.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button17.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button17.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button17.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button17.HasBorder = False
        Me.Gradiant_button17.Location = New System.Drawing.Point(135, 30)
        Me.Gradiant_button17.Name = "Gradiant_button17"
        Me.Gradiant_button17.Size = New System.Drawing.Size(67, 26)
        Me.Gradiant_button17.TabIndex = 193
        Me.Gradiant_button17.Text = "Save"
        Me.Gradiant_button17.TextColor = System.Drawing.Color.White
        Me.Gradiant_button17.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button17.UseVisualStyleBackColor = True
        '
        'Gradiant_button15
        '
        Me.Gradiant_button15.CentreAlignment = True
        Me.Gradiant_button15.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button15.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button15.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button15.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button15.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button15.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button15.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button15.HasBorder = False
        Me.Gradiant_button15.Location = New System.Drawing.Point(135, 30)
        Me.Gradiant_button15.Name = "Gradiant_button15"
        Me.Gradiant_button15.Size = New System.Drawing.Size(67, 26)
        Me.Gradiant_button15.TabIndex = 193
        Me.Gradiant_button15.Text = "Save"
        Me.Gradiant_button15.TextColor = System.Drawing.Color.White
        Me.Gradiant_button15.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button15.UseVisualStyleBackColor = True
        '
        'view_passkeys
        '
        Me.view_passkeys.CentreAlignment = True
        Me.view_passkeys.FillColor = System.Drawing.Color.LightSlateGray
        Me.view_passkeys.FillColor_Gradiant = System.Drawing.Color.Black
        Me.view_passkeys.FillColorDisabled = System.Drawing.Color.Black
        Me.view_passkeys.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.view_passkeys.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.view_passkeys.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.view_passkeys.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.view_passkeys.HasBorder = False
        Me.view_passkeys.Location = New System.Drawing.Point(304, 61)
        Me.view_passkeys.Name = "view_passkeys"
        Me.view_passkeys.Size = New System.Drawing.Size(68, 26)
        Me.view_passkeys.TabIndex = 192
        Me.view_passkeys.Text = "View"
        Me.view_passkeys.TextColor = System.Drawing.Color.White
        Me.view_passkeys.TextColor_Gradiant = System.Drawing.Color.White
        Me.view_passkeys.UseVisualStyleBackColor = True
        '
        'Gradiant_button13
        '
        Me.Gradiant_button13.CentreAlignment = True
        Me.Gradiant_button13.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button13.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button13.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button13.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button13.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button13.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button13.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button13.HasBorder = False
        Me.Gradiant_button13.Location = New System.Drawing.Point(135, 30)
        Me.Gradiant_button13.Name = "Gradiant_button13"
        Me.Gradiant_button13.Size = New System.Drawing.Size(67, 26)
        Me.Gradiant_button13.TabIndex = 193
        Me.Gradiant_button13.Text = "Save"
        Me.Gradiant_button13.TextColor = System.Drawing.Color.White
        Me.Gradiant_button13.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button13.UseVisualStyleBackColor = True
        '
        'Application_login
        '
        Me.Application_login.CentreAlignment = True
        Me.Application_login.FillColor = System.Drawing.Color.LightSlateGray
        Me.Application_login.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Application_login.FillColorDisabled = System.Drawing.Color.Black
        Me.Application_login.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Application_login.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Application_login.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Application_login.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Application_login.HasBorder = False
        Me.Application_login.Location = New System.Drawing.Point(143, 61)
        Me.Application_login.Name = "Application_login"
        Me.Application_login.Size = New System.Drawing.Size(91, 26)
        Me.Application_login.TabIndex = 187
        Me.Application_login.Text = "Log In"
        Me.Application_login.TextColor = System.Drawing.Color.White
        Me.Application_login.TextColor_Gradiant = System.Drawing.Color.White
        Me.Application_login.UseVisualStyleBackColor = True
        '
        'Application_restorepasskeys
        '
        Me.Application_restorepasskeys.CentreAlignment = True
        Me.Application_restorepasskeys.FillColor = System.Drawing.Color.LightSlateGray
        Me.Application_restorepasskeys.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Application_restorepasskeys.FillColorDisabled = System.Drawing.Color.Black
        Me.Application_restorepasskeys.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Application_restorepasskeys.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Application_restorepasskeys.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Application_restorepasskeys.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Application_restorepasskeys.HasBorder = False
        Me.Application_restorepasskeys.Location = New System.Drawing.Point(235, 61)
        Me.Application_restorepasskeys.Name = "Application_restorepasskeys"
        Me.Application_restorepasskeys.Size = New System.Drawing.Size(68, 26)
        Me.Application_restorepasskeys.TabIndex = 188
        Me.Application_restorepasskeys.Text = "Restore"
        Me.Application_restorepasskeys.TextColor = System.Drawing.Color.White
        Me.Application_restorepasskeys.TextColor_Gradiant = System.Drawing.Color.White
        Me.Application_restorepasskeys.UseVisualStyleBackColor = True
        '
        'Gradiant_button4
        '
        Me.Gradiant_button4.CentreAlignment = False
        Me.Gradiant_button4.Enabled = False
        Me.Gradiant_button4.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button4.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button4.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button4.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button4.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button4.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button4.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button4.HasBorder = False
        Me.Gradiant_button4.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button4.Name = "Gradiant_button4"
        Me.Gradiant_button4.Size = New System.Drawing.Size(805, 20)
        Me.Gradiant_button4.TabIndex = 183
        Me.Gradiant_button4.Text = "Communication Status"
        Me.Gradiant_button4.TextColor = System.Drawing.Color.White
        Me.Gradiant_button4.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button4.UseVisualStyleBackColor = True
        '
        'Communication_CountersReset
        '
        Me.Communication_CountersReset.CentreAlignment = True
        Me.Communication_CountersReset.FillColor = System.Drawing.Color.LightSlateGray
        Me.Communication_CountersReset.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Communication_CountersReset.FillColorDisabled = System.Drawing.Color.Black
        Me.Communication_CountersReset.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Communication_CountersReset.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Communication_CountersReset.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Communication_CountersReset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Communication_CountersReset.HasBorder = False
        Me.Communication_CountersReset.Location = New System.Drawing.Point(9, 36)
        Me.Communication_CountersReset.Name = "Communication_CountersReset"
        Me.Communication_CountersReset.Size = New System.Drawing.Size(175, 20)
        Me.Communication_CountersReset.TabIndex = 184
        Me.Communication_CountersReset.Text = "Reset Counters"
        Me.Communication_CountersReset.TextColor = System.Drawing.Color.White
        Me.Communication_CountersReset.TextColor_Gradiant = System.Drawing.Color.White
        Me.Communication_CountersReset.UseVisualStyleBackColor = True
        '
        'Communication_Disconnect
        '
        Me.Communication_Disconnect.CentreAlignment = True
        Me.Communication_Disconnect.FillColor = System.Drawing.Color.LightSlateGray
        Me.Communication_Disconnect.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Communication_Disconnect.FillColorDisabled = System.Drawing.Color.Black
        Me.Communication_Disconnect.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Communication_Disconnect.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Communication_Disconnect.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Communication_Disconnect.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Communication_Disconnect.HasBorder = False
        Me.Communication_Disconnect.Location = New System.Drawing.Point(279, 36)
        Me.Communication_Disconnect.Name = "Communication_Disconnect"
        Me.Communication_Disconnect.Size = New System.Drawing.Size(93, 20)
        Me.Communication_Disconnect.TabIndex = 186
        Me.Communication_Disconnect.Text = "Disconnect"
        Me.Communication_Disconnect.TextColor = System.Drawing.Color.White
        Me.Communication_Disconnect.TextColor_Gradiant = System.Drawing.Color.White
        Me.Communication_Disconnect.UseVisualStyleBackColor = True
        '
        'Communication_Pause
        '
        Me.Communication_Pause.CentreAlignment = True
        Me.Communication_Pause.FillColor = System.Drawing.Color.LightSlateGray
        Me.Communication_Pause.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Communication_Pause.FillColorDisabled = System.Drawing.Color.Black
        Me.Communication_Pause.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Communication_Pause.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Communication_Pause.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Communication_Pause.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Communication_Pause.HasBorder = False
        Me.Communication_Pause.Location = New System.Drawing.Point(185, 36)
        Me.Communication_Pause.Name = "Communication_Pause"
        Me.Communication_Pause.Size = New System.Drawing.Size(93, 20)
        Me.Communication_Pause.TabIndex = 185
        Me.Communication_Pause.Text = "Pause"
        Me.Communication_Pause.TextColor = System.Drawing.Color.White
        Me.Communication_Pause.TextColor_Gradiant = System.Drawing.Color.White
        Me.Communication_Pause.UseVisualStyleBackColor = True
        '
        'Communications_ClearCustomLog
        '
        Me.Communications_ClearCustomLog.CentreAlignment = True
        Me.Communications_ClearCustomLog.FillColor = System.Drawing.Color.LightSlateGray
        Me.Communications_ClearCustomLog.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Communications_ClearCustomLog.FillColorDisabled = System.Drawing.Color.Black
        Me.Communications_ClearCustomLog.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Communications_ClearCustomLog.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Communications_ClearCustomLog.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Communications_ClearCustomLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Communications_ClearCustomLog.HasBorder = False
        Me.Communications_ClearCustomLog.Location = New System.Drawing.Point(246, 289)
        Me.Communications_ClearCustomLog.Name = "Communications_ClearCustomLog"
        Me.Communications_ClearCustomLog.Size = New System.Drawing.Size(126, 20)
        Me.Communications_ClearCustomLog.TabIndex = 214
        Me.Communications_ClearCustomLog.Text = "Clear Custom Log"
        Me.Communications_ClearCustomLog.TextColor = System.Drawing.Color.White
        Me.Communications_ClearCustomLog.TextColor_Gradiant = System.Drawing.Color.White
        Me.Communications_ClearCustomLog.UseVisualStyleBackColor = True
        '
        'Communication_SetFileLog
        '
        Me.Communication_SetFileLog.CentreAlignment = True
        Me.Communication_SetFileLog.FillColor = System.Drawing.Color.LightSlateGray
        Me.Communication_SetFileLog.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Communication_SetFileLog.FillColorDisabled = System.Drawing.Color.Black
        Me.Communication_SetFileLog.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Communication_SetFileLog.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Communication_SetFileLog.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Communication_SetFileLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Communication_SetFileLog.HasBorder = False
        Me.Communication_SetFileLog.Location = New System.Drawing.Point(9, 37)
        Me.Communication_SetFileLog.Name = "Communication_SetFileLog"
        Me.Communication_SetFileLog.Size = New System.Drawing.Size(363, 20)
        Me.Communication_SetFileLog.TabIndex = 197
        Me.Communication_SetFileLog.Text = "Set File Path"
        Me.Communication_SetFileLog.TextColor = System.Drawing.Color.White
        Me.Communication_SetFileLog.TextColor_Gradiant = System.Drawing.Color.White
        Me.Communication_SetFileLog.UseVisualStyleBackColor = True
        '
        'SLG_ClearLog
        '
        Me.SLG_ClearLog.CentreAlignment = True
        Me.SLG_ClearLog.FillColor = System.Drawing.Color.LightSlateGray
        Me.SLG_ClearLog.FillColor_Gradiant = System.Drawing.Color.Black
        Me.SLG_ClearLog.FillColorDisabled = System.Drawing.Color.Black
        Me.SLG_ClearLog.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.SLG_ClearLog.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.SLG_ClearLog.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.SLG_ClearLog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SLG_ClearLog.HasBorder = False
        Me.SLG_ClearLog.Location = New System.Drawing.Point(246, 142)
        Me.SLG_ClearLog.Name = "SLG_ClearLog"
        Me.SLG_ClearLog.Size = New System.Drawing.Size(126, 20)
        Me.SLG_ClearLog.TabIndex = 198
        Me.SLG_ClearLog.Text = "Clear Serial Log"
        Me.SLG_ClearLog.TextColor = System.Drawing.Color.White
        Me.SLG_ClearLog.TextColor_Gradiant = System.Drawing.Color.White
        Me.SLG_ClearLog.UseVisualStyleBackColor = True
        '
        'Gradiant_button5
        '
        Me.Gradiant_button5.CentreAlignment = False
        Me.Gradiant_button5.Enabled = False
        Me.Gradiant_button5.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button5.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button5.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button5.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button5.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button5.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button5.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button5.HasBorder = False
        Me.Gradiant_button5.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button5.Name = "Gradiant_button5"
        Me.Gradiant_button5.Size = New System.Drawing.Size(805, 20)
        Me.Gradiant_button5.TabIndex = 183
        Me.Gradiant_button5.Text = "Charger Settings"
        Me.Gradiant_button5.TextColor = System.Drawing.Color.White
        Me.Gradiant_button5.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button5.UseVisualStyleBackColor = True
        '
        'GlobalSettingsUpload
        '
        Me.GlobalSettingsUpload.CentreAlignment = True
        Me.GlobalSettingsUpload.FillColor = System.Drawing.Color.LightSlateGray
        Me.GlobalSettingsUpload.FillColor_Gradiant = System.Drawing.Color.Black
        Me.GlobalSettingsUpload.FillColorDisabled = System.Drawing.Color.Black
        Me.GlobalSettingsUpload.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.GlobalSettingsUpload.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.GlobalSettingsUpload.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.GlobalSettingsUpload.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GlobalSettingsUpload.HasBorder = False
        Me.GlobalSettingsUpload.Location = New System.Drawing.Point(5, 45)
        Me.GlobalSettingsUpload.Name = "GlobalSettingsUpload"
        Me.GlobalSettingsUpload.Size = New System.Drawing.Size(170, 20)
        Me.GlobalSettingsUpload.TabIndex = 201
        Me.GlobalSettingsUpload.Text = "Download To Charger"
        Me.GlobalSettingsUpload.TextColor = System.Drawing.Color.White
        Me.GlobalSettingsUpload.TextColor_Gradiant = System.Drawing.Color.White
        Me.GlobalSettingsUpload.UseVisualStyleBackColor = True
        '
        'Gradiant_button28
        '
        Me.Gradiant_button28.CentreAlignment = True
        Me.Gradiant_button28.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button28.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button28.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button28.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button28.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button28.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button28.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button28.HasBorder = False
        Me.Gradiant_button28.Location = New System.Drawing.Point(301, 10)
        Me.Gradiant_button28.Name = "Gradiant_button28"
        Me.Gradiant_button28.Size = New System.Drawing.Size(24, 20)
        Me.Gradiant_button28.TabIndex = 213
        Me.Gradiant_button28.Text = "2"
        Me.Gradiant_button28.TextColor = System.Drawing.Color.White
        Me.Gradiant_button28.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button28.UseVisualStyleBackColor = True
        Me.Gradiant_button28.Visible = False
        '
        'Gradiant_button29
        '
        Me.Gradiant_button29.CentreAlignment = True
        Me.Gradiant_button29.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button29.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button29.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button29.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button29.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button29.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button29.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button29.HasBorder = False
        Me.Gradiant_button29.Location = New System.Drawing.Point(276, 10)
        Me.Gradiant_button29.Name = "Gradiant_button29"
        Me.Gradiant_button29.Size = New System.Drawing.Size(24, 20)
        Me.Gradiant_button29.TabIndex = 212
        Me.Gradiant_button29.Text = "1"
        Me.Gradiant_button29.TextColor = System.Drawing.Color.White
        Me.Gradiant_button29.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button29.UseVisualStyleBackColor = True
        Me.Gradiant_button29.Visible = False
        '
        'Gradiant_button25
        '
        Me.Gradiant_button25.CentreAlignment = True
        Me.Gradiant_button25.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button25.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button25.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button25.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button25.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button25.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button25.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button25.HasBorder = False
        Me.Gradiant_button25.Location = New System.Drawing.Point(351, 10)
        Me.Gradiant_button25.Name = "Gradiant_button25"
        Me.Gradiant_button25.Size = New System.Drawing.Size(24, 20)
        Me.Gradiant_button25.TabIndex = 211
        Me.Gradiant_button25.Text = "4"
        Me.Gradiant_button25.TextColor = System.Drawing.Color.White
        Me.Gradiant_button25.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button25.UseVisualStyleBackColor = True
        Me.Gradiant_button25.Visible = False
        '
        'Gradiant_button26
        '
        Me.Gradiant_button26.CentreAlignment = True
        Me.Gradiant_button26.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button26.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button26.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button26.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button26.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button26.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button26.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button26.HasBorder = False
        Me.Gradiant_button26.Location = New System.Drawing.Point(326, 10)
        Me.Gradiant_button26.Name = "Gradiant_button26"
        Me.Gradiant_button26.Size = New System.Drawing.Size(24, 20)
        Me.Gradiant_button26.TabIndex = 210
        Me.Gradiant_button26.Text = "3"
        Me.Gradiant_button26.TextColor = System.Drawing.Color.White
        Me.Gradiant_button26.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button26.UseVisualStyleBackColor = True
        Me.Gradiant_button26.Visible = False
        '
        'Gradiant_button24
        '
        Me.Gradiant_button24.CentreAlignment = True
        Me.Gradiant_button24.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button24.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button24.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button24.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button24.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button24.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button24.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button24.HasBorder = False
        Me.Gradiant_button24.Location = New System.Drawing.Point(351, 10)
        Me.Gradiant_button24.Name = "Gradiant_button24"
        Me.Gradiant_button24.Size = New System.Drawing.Size(24, 20)
        Me.Gradiant_button24.TabIndex = 209
        Me.Gradiant_button24.Text = "2"
        Me.Gradiant_button24.TextColor = System.Drawing.Color.White
        Me.Gradiant_button24.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button24.UseVisualStyleBackColor = True
        Me.Gradiant_button24.Visible = False
        '
        'Gradiant_button23
        '
        Me.Gradiant_button23.CentreAlignment = True
        Me.Gradiant_button23.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button23.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button23.FillColorDisabled = System.Drawing.Color.Black
        Me.Gradiant_button23.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button23.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button23.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button23.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button23.HasBorder = False
        Me.Gradiant_button23.Location = New System.Drawing.Point(326, 10)
        Me.Gradiant_button23.Name = "Gradiant_button23"
        Me.Gradiant_button23.Size = New System.Drawing.Size(24, 20)
        Me.Gradiant_button23.TabIndex = 202
        Me.Gradiant_button23.Text = "1"
        Me.Gradiant_button23.TextColor = System.Drawing.Color.White
        Me.Gradiant_button23.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button23.UseVisualStyleBackColor = True
        Me.Gradiant_button23.Visible = False
        '
        'Profile_NewChargerState
        '
        Me.Profile_NewChargerState.CentreAlignment = True
        Me.Profile_NewChargerState.FillColor = System.Drawing.Color.LightSlateGray
        Me.Profile_NewChargerState.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Profile_NewChargerState.FillColorDisabled = System.Drawing.Color.Black
        Me.Profile_NewChargerState.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Profile_NewChargerState.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Profile_NewChargerState.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Profile_NewChargerState.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Profile_NewChargerState.HasBorder = False
        Me.Profile_NewChargerState.Location = New System.Drawing.Point(289, 33)
        Me.Profile_NewChargerState.Name = "Profile_NewChargerState"
        Me.Profile_NewChargerState.Size = New System.Drawing.Size(83, 21)
        Me.Profile_NewChargerState.TabIndex = 195
        Me.Profile_NewChargerState.Text = "Update"
        Me.Profile_NewChargerState.TextColor = System.Drawing.Color.White
        Me.Profile_NewChargerState.TextColor_Gradiant = System.Drawing.Color.White
        Me.Profile_NewChargerState.UseVisualStyleBackColor = True
        '
        'oneclick_editor
        '
        Me.oneclick_editor.CentreAlignment = True
        Me.oneclick_editor.FillColor = System.Drawing.Color.LightSlateGray
        Me.oneclick_editor.FillColor_Gradiant = System.Drawing.Color.Black
        Me.oneclick_editor.FillColorDisabled = System.Drawing.Color.Black
        Me.oneclick_editor.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.oneclick_editor.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.oneclick_editor.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.oneclick_editor.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oneclick_editor.HasBorder = False
        Me.oneclick_editor.Location = New System.Drawing.Point(7, 61)
        Me.oneclick_editor.Name = "oneclick_editor"
        Me.oneclick_editor.Size = New System.Drawing.Size(183, 21)
        Me.oneclick_editor.TabIndex = 196
        Me.oneclick_editor.Text = "Edit Setup Profiles"
        Me.oneclick_editor.TextColor = System.Drawing.Color.White
        Me.oneclick_editor.TextColor_Gradiant = System.Drawing.Color.White
        Me.oneclick_editor.UseVisualStyleBackColor = True
        '
        'oneclick_download
        '
        Me.oneclick_download.CentreAlignment = True
        Me.oneclick_download.FillColor = System.Drawing.Color.LightSlateGray
        Me.oneclick_download.FillColor_Gradiant = System.Drawing.Color.Black
        Me.oneclick_download.FillColorDisabled = System.Drawing.Color.Black
        Me.oneclick_download.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.oneclick_download.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.oneclick_download.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.oneclick_download.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.oneclick_download.HasBorder = False
        Me.oneclick_download.Location = New System.Drawing.Point(191, 61)
        Me.oneclick_download.Name = "oneclick_download"
        Me.oneclick_download.Size = New System.Drawing.Size(183, 21)
        Me.oneclick_download.TabIndex = 204
        Me.oneclick_download.Text = "Update Charger"
        Me.oneclick_download.TextColor = System.Drawing.Color.White
        Me.oneclick_download.TextColor_Gradiant = System.Drawing.Color.White
        Me.oneclick_download.UseVisualStyleBackColor = True
        '
        'Gradiant_button6
        '
        Me.Gradiant_button6.CentreAlignment = False
        Me.Gradiant_button6.Enabled = False
        Me.Gradiant_button6.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button6.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button6.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button6.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button6.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button6.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button6.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button6.HasBorder = False
        Me.Gradiant_button6.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button6.Name = "Gradiant_button6"
        Me.Gradiant_button6.Size = New System.Drawing.Size(805, 20)
        Me.Gradiant_button6.TabIndex = 183
        Me.Gradiant_button6.Text = "Charger Profile"
        Me.Gradiant_button6.TextColor = System.Drawing.Color.White
        Me.Gradiant_button6.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button6.UseVisualStyleBackColor = True
        '
        'CustomProfile_Upload
        '
        Me.CustomProfile_Upload.CentreAlignment = True
        Me.CustomProfile_Upload.FillColor = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Upload.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CustomProfile_Upload.FillColorDisabled = System.Drawing.Color.Black
        Me.CustomProfile_Upload.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Upload.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Upload.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CustomProfile_Upload.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomProfile_Upload.HasBorder = False
        Me.CustomProfile_Upload.Location = New System.Drawing.Point(133, 196)
        Me.CustomProfile_Upload.Name = "CustomProfile_Upload"
        Me.CustomProfile_Upload.Size = New System.Drawing.Size(239, 21)
        Me.CustomProfile_Upload.TabIndex = 203
        Me.CustomProfile_Upload.Text = "Update Charger"
        Me.CustomProfile_Upload.TextColor = System.Drawing.Color.White
        Me.CustomProfile_Upload.TextColor_Gradiant = System.Drawing.Color.White
        Me.CustomProfile_Upload.UseVisualStyleBackColor = True
        '
        'CustomProfile_Save
        '
        Me.CustomProfile_Save.CentreAlignment = True
    End Sub

End Class
