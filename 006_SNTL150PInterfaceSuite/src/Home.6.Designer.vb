Partial Class Home
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart10()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        Me.CustomProfile_Save.Enabled = False
        Me.CustomProfile_Save.FillColor = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Save.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CustomProfile_Save.FillColorDisabled = System.Drawing.Color.Black
        Me.CustomProfile_Save.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Save.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Save.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CustomProfile_Save.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomProfile_Save.HasBorder = False
        Me.CustomProfile_Save.Location = New System.Drawing.Point(7, 196)
        Me.CustomProfile_Save.Name = "CustomProfile_Save"
        Me.CustomProfile_Save.Size = New System.Drawing.Size(62, 21)
        Me.CustomProfile_Save.TabIndex = 202
        Me.CustomProfile_Save.Text = "Save"
        Me.CustomProfile_Save.TextColor = System.Drawing.Color.White
        Me.CustomProfile_Save.TextColor_Gradiant = System.Drawing.Color.White
        Me.CustomProfile_Save.UseVisualStyleBackColor = True
        '
        'CustomProfile_Delete
        '
        Me.CustomProfile_Delete.CentreAlignment = True
        Me.CustomProfile_Delete.Enabled = False
        Me.CustomProfile_Delete.FillColor = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Delete.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CustomProfile_Delete.FillColorDisabled = System.Drawing.Color.Black
        Me.CustomProfile_Delete.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Delete.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Delete.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CustomProfile_Delete.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomProfile_Delete.HasBorder = False
        Me.CustomProfile_Delete.Location = New System.Drawing.Point(70, 196)
        Me.CustomProfile_Delete.Name = "CustomProfile_Delete"
        Me.CustomProfile_Delete.Size = New System.Drawing.Size(62, 21)
        Me.CustomProfile_Delete.TabIndex = 201
        Me.CustomProfile_Delete.Text = "Delete"
        Me.CustomProfile_Delete.TextColor = System.Drawing.Color.White
        Me.CustomProfile_Delete.TextColor_Gradiant = System.Drawing.Color.White
        Me.CustomProfile_Delete.UseVisualStyleBackColor = True
        '
        'CustomProfile_Addactive
        '
        Me.CustomProfile_Addactive.CentreAlignment = True
        Me.CustomProfile_Addactive.Enabled = False
        Me.CustomProfile_Addactive.FillColor = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Addactive.FillColor_Gradiant = System.Drawing.Color.Black
        Me.CustomProfile_Addactive.FillColorDisabled = System.Drawing.Color.Black
        Me.CustomProfile_Addactive.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Addactive.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.CustomProfile_Addactive.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.CustomProfile_Addactive.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CustomProfile_Addactive.HasBorder = False
        Me.CustomProfile_Addactive.Location = New System.Drawing.Point(279, 135)
        Me.CustomProfile_Addactive.Name = "CustomProfile_Addactive"
        Me.CustomProfile_Addactive.Size = New System.Drawing.Size(90, 24)
        Me.CustomProfile_Addactive.TabIndex = 199
        Me.CustomProfile_Addactive.Text = "Save Active"
        Me.CustomProfile_Addactive.TextColor = System.Drawing.Color.White
        Me.CustomProfile_Addactive.TextColor_Gradiant = System.Drawing.Color.White
        Me.CustomProfile_Addactive.UseVisualStyleBackColor = True
        '
        'EEPROM_Scroll_Down
        '
        Me.EEPROM_Scroll_Down.CentreAlignment = True
        Me.EEPROM_Scroll_Down.FillColor = System.Drawing.Color.LightSlateGray
        Me.EEPROM_Scroll_Down.FillColor_Gradiant = System.Drawing.Color.Black
        Me.EEPROM_Scroll_Down.FillColorDisabled = System.Drawing.Color.Black
        Me.EEPROM_Scroll_Down.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.EEPROM_Scroll_Down.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.EEPROM_Scroll_Down.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.EEPROM_Scroll_Down.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEPROM_Scroll_Down.HasBorder = False
        Me.EEPROM_Scroll_Down.Location = New System.Drawing.Point(620, 322)
        Me.EEPROM_Scroll_Down.Name = "EEPROM_Scroll_Down"
        Me.EEPROM_Scroll_Down.Size = New System.Drawing.Size(90, 20)
        Me.EEPROM_Scroll_Down.TabIndex = 333
        Me.EEPROM_Scroll_Down.Text = "Scroll Down"
        Me.EEPROM_Scroll_Down.TextColor = System.Drawing.Color.White
        Me.EEPROM_Scroll_Down.TextColor_Gradiant = System.Drawing.Color.White
        Me.EEPROM_Scroll_Down.UseVisualStyleBackColor = True
        '
        'EEPROM_Scroll_Up
        '
        Me.EEPROM_Scroll_Up.CentreAlignment = True
        Me.EEPROM_Scroll_Up.FillColor = System.Drawing.Color.LightSlateGray
        Me.EEPROM_Scroll_Up.FillColor_Gradiant = System.Drawing.Color.Black
        Me.EEPROM_Scroll_Up.FillColorDisabled = System.Drawing.Color.Black
        Me.EEPROM_Scroll_Up.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.EEPROM_Scroll_Up.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.EEPROM_Scroll_Up.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.EEPROM_Scroll_Up.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEPROM_Scroll_Up.HasBorder = False
        Me.EEPROM_Scroll_Up.Location = New System.Drawing.Point(529, 322)
        Me.EEPROM_Scroll_Up.Name = "EEPROM_Scroll_Up"
        Me.EEPROM_Scroll_Up.Size = New System.Drawing.Size(90, 20)
        Me.EEPROM_Scroll_Up.TabIndex = 332
        Me.EEPROM_Scroll_Up.Text = "Scroll Up"
        Me.EEPROM_Scroll_Up.TextColor = System.Drawing.Color.White
        Me.EEPROM_Scroll_Up.TextColor_Gradiant = System.Drawing.Color.White
        Me.EEPROM_Scroll_Up.UseVisualStyleBackColor = True
        '
        'EEPROM_To_Top
        '
        Me.EEPROM_To_Top.CentreAlignment = True
        Me.EEPROM_To_Top.FillColor = System.Drawing.Color.LightSlateGray
        Me.EEPROM_To_Top.FillColor_Gradiant = System.Drawing.Color.Black
        Me.EEPROM_To_Top.FillColorDisabled = System.Drawing.Color.Black
        Me.EEPROM_To_Top.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.EEPROM_To_Top.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.EEPROM_To_Top.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.EEPROM_To_Top.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEPROM_To_Top.HasBorder = False
        Me.EEPROM_To_Top.Location = New System.Drawing.Point(438, 322)
        Me.EEPROM_To_Top.Name = "EEPROM_To_Top"
        Me.EEPROM_To_Top.Size = New System.Drawing.Size(90, 20)
        Me.EEPROM_To_Top.TabIndex = 331
        Me.EEPROM_To_Top.Text = "To Top"
        Me.EEPROM_To_Top.TextColor = System.Drawing.Color.White
        Me.EEPROM_To_Top.TextColor_Gradiant = System.Drawing.Color.White
        Me.EEPROM_To_Top.UseVisualStyleBackColor = True
        '
        'EEPROM_To_Bottom
        '
        Me.EEPROM_To_Bottom.CentreAlignment = True
        Me.EEPROM_To_Bottom.FillColor = System.Drawing.Color.LightSlateGray
        Me.EEPROM_To_Bottom.FillColor_Gradiant = System.Drawing.Color.Black
        Me.EEPROM_To_Bottom.FillColorDisabled = System.Drawing.Color.Black
        Me.EEPROM_To_Bottom.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.EEPROM_To_Bottom.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.EEPROM_To_Bottom.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.EEPROM_To_Bottom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.EEPROM_To_Bottom.HasBorder = False
        Me.EEPROM_To_Bottom.Location = New System.Drawing.Point(711, 322)
        Me.EEPROM_To_Bottom.Name = "EEPROM_To_Bottom"
        Me.EEPROM_To_Bottom.Size = New System.Drawing.Size(90, 20)
        Me.EEPROM_To_Bottom.TabIndex = 330
        Me.EEPROM_To_Bottom.Text = "To Bottom"
        Me.EEPROM_To_Bottom.TextColor = System.Drawing.Color.White
        Me.EEPROM_To_Bottom.TextColor_Gradiant = System.Drawing.Color.White
        Me.EEPROM_To_Bottom.UseVisualStyleBackColor = True
        '
        'register_view_scroll_down
        '
        Me.register_view_scroll_down.CentreAlignment = True
        Me.register_view_scroll_down.FillColor = System.Drawing.Color.LightSlateGray
        Me.register_view_scroll_down.FillColor_Gradiant = System.Drawing.Color.Black
        Me.register_view_scroll_down.FillColorDisabled = System.Drawing.Color.Black
        Me.register_view_scroll_down.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.register_view_scroll_down.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.register_view_scroll_down.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.register_view_scroll_down.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.register_view_scroll_down.HasBorder = False
        Me.register_view_scroll_down.Location = New System.Drawing.Point(187, 322)
        Me.register_view_scroll_down.Name = "register_view_scroll_down"
        Me.register_view_scroll_down.Size = New System.Drawing.Size(90, 20)
        Me.register_view_scroll_down.TabIndex = 329
        Me.register_view_scroll_down.Text = "Scroll Down"
        Me.register_view_scroll_down.TextColor = System.Drawing.Color.White
        Me.register_view_scroll_down.TextColor_Gradiant = System.Drawing.Color.White
        Me.register_view_scroll_down.UseVisualStyleBackColor = True
        '
        'register_view_scroll_up
        '
        Me.register_view_scroll_up.CentreAlignment = True
        Me.register_view_scroll_up.FillColor = System.Drawing.Color.LightSlateGray
        Me.register_view_scroll_up.FillColor_Gradiant = System.Drawing.Color.Black
        Me.register_view_scroll_up.FillColorDisabled = System.Drawing.Color.Black
        Me.register_view_scroll_up.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.register_view_scroll_up.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.register_view_scroll_up.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.register_view_scroll_up.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.register_view_scroll_up.HasBorder = False
        Me.register_view_scroll_up.Location = New System.Drawing.Point(96, 322)
        Me.register_view_scroll_up.Name = "register_view_scroll_up"
        Me.register_view_scroll_up.Size = New System.Drawing.Size(90, 20)
        Me.register_view_scroll_up.TabIndex = 328
        Me.register_view_scroll_up.Text = "Scroll Up"
        Me.register_view_scroll_up.TextColor = System.Drawing.Color.White
        Me.register_view_scroll_up.TextColor_Gradiant = System.Drawing.Color.White
        Me.register_view_scroll_up.UseVisualStyleBackColor = True
        '
        'register_view_to_top
        '
        Me.register_view_to_top.CentreAlignment = True
        Me.register_view_to_top.FillColor = System.Drawing.Color.LightSlateGray
        Me.register_view_to_top.FillColor_Gradiant = System.Drawing.Color.Black
        Me.register_view_to_top.FillColorDisabled = System.Drawing.Color.Black
        Me.register_view_to_top.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.register_view_to_top.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.register_view_to_top.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.register_view_to_top.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.register_view_to_top.HasBorder = False
        Me.register_view_to_top.Location = New System.Drawing.Point(5, 322)
        Me.register_view_to_top.Name = "register_view_to_top"
        Me.register_view_to_top.Size = New System.Drawing.Size(90, 20)
        Me.register_view_to_top.TabIndex = 327
        Me.register_view_to_top.Text = "To Top"
        Me.register_view_to_top.TextColor = System.Drawing.Color.White
        Me.register_view_to_top.TextColor_Gradiant = System.Drawing.Color.White
        Me.register_view_to_top.UseVisualStyleBackColor = True
        '
        'register_view_to_bottom
        '
        Me.register_view_to_bottom.CentreAlignment = True
        Me.register_view_to_bottom.FillColor = System.Drawing.Color.LightSlateGray
        Me.register_view_to_bottom.FillColor_Gradiant = System.Drawing.Color.Black
        Me.register_view_to_bottom.FillColorDisabled = System.Drawing.Color.Black
        Me.register_view_to_bottom.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.register_view_to_bottom.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.register_view_to_bottom.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.register_view_to_bottom.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.register_view_to_bottom.HasBorder = False
        Me.register_view_to_bottom.Location = New System.Drawing.Point(278, 322)
        Me.register_view_to_bottom.Name = "register_view_to_bottom"
        Me.register_view_to_bottom.Size = New System.Drawing.Size(90, 20)
        Me.register_view_to_bottom.TabIndex = 326
        Me.register_view_to_bottom.Text = "To Bottom"
        Me.register_view_to_bottom.TextColor = System.Drawing.Color.White
        Me.register_view_to_bottom.TextColor_Gradiant = System.Drawing.Color.White
        Me.register_view_to_bottom.UseVisualStyleBackColor = True
        '
        'Gradiant_button7
        '
        Me.Gradiant_button7.CentreAlignment = False
        Me.Gradiant_button7.Enabled = False
        Me.Gradiant_button7.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button7.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button7.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button7.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button7.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button7.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button7.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button7.HasBorder = False
        Me.Gradiant_button7.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button7.Name = "Gradiant_button7"
        Me.Gradiant_button7.Size = New System.Drawing.Size(805, 20)
        Me.Gradiant_button7.TabIndex = 183
        Me.Gradiant_button7.Text = "Raw Data"
        Me.Gradiant_button7.TextColor = System.Drawing.Color.White
        Me.Gradiant_button7.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button7.UseVisualStyleBackColor = True
        '
        'charge_times_chart
        '
        Me.charge_times_chart.CentreAlignment = True
        Me.charge_times_chart.FillColor = System.Drawing.Color.LightSlateGray
        Me.charge_times_chart.FillColor_Gradiant = System.Drawing.Color.Black
        Me.charge_times_chart.FillColorDisabled = System.Drawing.Color.Black
        Me.charge_times_chart.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.charge_times_chart.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.charge_times_chart.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.charge_times_chart.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charge_times_chart.HasBorder = False
        Me.charge_times_chart.Location = New System.Drawing.Point(2, 271)
        Me.charge_times_chart.Name = "charge_times_chart"
        Me.charge_times_chart.Size = New System.Drawing.Size(188, 20)
        Me.charge_times_chart.TabIndex = 220
        Me.charge_times_chart.Text = "Recharge History"
        Me.charge_times_chart.TextColor = System.Drawing.Color.White
        Me.charge_times_chart.TextColor_Gradiant = System.Drawing.Color.White
        Me.charge_times_chart.UseVisualStyleBackColor = True
        '
        'charge_states_charge
        '
        Me.charge_states_charge.CentreAlignment = True
        Me.charge_states_charge.Enabled = False
        Me.charge_states_charge.FillColor = System.Drawing.Color.LightSlateGray
        Me.charge_states_charge.FillColor_Gradiant = System.Drawing.Color.Black
        Me.charge_states_charge.FillColorDisabled = System.Drawing.Color.Black
        Me.charge_states_charge.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.charge_states_charge.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.charge_states_charge.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.charge_states_charge.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.charge_states_charge.HasBorder = False
        Me.charge_states_charge.Location = New System.Drawing.Point(2, 294)
        Me.charge_states_charge.Name = "charge_states_charge"
        Me.charge_states_charge.Size = New System.Drawing.Size(187, 20)
        Me.charge_states_charge.TabIndex = 219
        Me.charge_states_charge.Text = "Charge State History"
        Me.charge_states_charge.TextColor = System.Drawing.Color.White
        Me.charge_states_charge.TextColor_Gradiant = System.Drawing.Color.White
        Me.charge_states_charge.UseVisualStyleBackColor = True
        '
        'ChargeHistory_Reset
        '
        Me.ChargeHistory_Reset.CentreAlignment = True
        Me.ChargeHistory_Reset.FillColor = System.Drawing.Color.LightSlateGray
        Me.ChargeHistory_Reset.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ChargeHistory_Reset.FillColorDisabled = System.Drawing.Color.Black
        Me.ChargeHistory_Reset.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ChargeHistory_Reset.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ChargeHistory_Reset.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ChargeHistory_Reset.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeHistory_Reset.HasBorder = False
        Me.ChargeHistory_Reset.Location = New System.Drawing.Point(2, 318)
        Me.ChargeHistory_Reset.Name = "ChargeHistory_Reset"
        Me.ChargeHistory_Reset.Size = New System.Drawing.Size(93, 20)
        Me.ChargeHistory_Reset.TabIndex = 217
        Me.ChargeHistory_Reset.Text = "Reset"
        Me.ChargeHistory_Reset.TextColor = System.Drawing.Color.White
        Me.ChargeHistory_Reset.TextColor_Gradiant = System.Drawing.Color.White
        Me.ChargeHistory_Reset.UseVisualStyleBackColor = True
        '
        'Gradiant_button9
        '
        Me.Gradiant_button9.CentreAlignment = False
        Me.Gradiant_button9.Enabled = False
        Me.Gradiant_button9.FillColor = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button9.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button9.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button9.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button9.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Gradiant_button9.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Gradiant_button9.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Gradiant_button9.HasBorder = False
        Me.Gradiant_button9.Location = New System.Drawing.Point(0, 6)
        Me.Gradiant_button9.Name = "Gradiant_button9"
        Me.Gradiant_button9.Size = New System.Drawing.Size(805, 20)
        Me.Gradiant_button9.TabIndex = 175
        Me.Gradiant_button9.Text = "Charge History"
        Me.Gradiant_button9.TextColor = System.Drawing.Color.White
        Me.Gradiant_button9.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button9.UseVisualStyleBackColor = True
        '
        'ChargeHistory_Refresh
        '
        Me.ChargeHistory_Refresh.CentreAlignment = True
        Me.ChargeHistory_Refresh.FillColor = System.Drawing.Color.LightSlateGray
        Me.ChargeHistory_Refresh.FillColor_Gradiant = System.Drawing.Color.Black
        Me.ChargeHistory_Refresh.FillColorDisabled = System.Drawing.Color.Black
        Me.ChargeHistory_Refresh.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.ChargeHistory_Refresh.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.ChargeHistory_Refresh.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.ChargeHistory_Refresh.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ChargeHistory_Refresh.HasBorder = False
        Me.ChargeHistory_Refresh.Location = New System.Drawing.Point(96, 318)
        Me.ChargeHistory_Refresh.Name = "ChargeHistory_Refresh"
        Me.ChargeHistory_Refresh.Size = New System.Drawing.Size(93, 20)
        Me.ChargeHistory_Refresh.TabIndex = 185
        Me.ChargeHistory_Refresh.Text = "Refresh"
        Me.ChargeHistory_Refresh.TextColor = System.Drawing.Color.White
        Me.ChargeHistory_Refresh.TextColor_Gradiant = System.Drawing.Color.White
        Me.ChargeHistory_Refresh.UseVisualStyleBackColor = True
        '
        'Home
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(1018, 740)
        Me.ContextMenuStrip = Me.MenuSystem
        Me.Controls.Add(Me.ChargerDashboard2)
        Me.Controls.Add(Me.circle_pause)
        Me.Controls.Add(Me.circle_play)
        Me.Controls.Add(Me.circle_stop)
        Me.Controls.Add(Me.circle_blank)
        Me.Controls.Add(Me.Panel_chargehistory)
        Me.Controls.Add(Me.Panel_ChargerSettings)
        Me.Controls.Add(Me.Panel_ChargerSetup)
        Me.Controls.Add(Me.Panel_SerialData)
        Me.Controls.Add(Me.Panel_ChargeData)
        Me.Controls.Add(Me.Panel_ChargerProfile)
        Me.Controls.Add(Me.Panel_Communication)
        Me.Controls.Add(Me.CompanyLogoPicture)
        Me.Controls.Add(Me.Panel_Settings)
        Me.Controls.Add(Me.righthandbutton)
        Me.Controls.Add(Me.Panel2)
        Me.Controls.Add(Me.ChargerDashboard1)
        Me.Controls.Add(Me.ProgramState)
        Me.Controls.Add(Me.CompanyNameButton)
        Me.Controls.Add(Me.ApplicationSettingsPanel)
        Me.Controls.Add(Me.CommunicationStatusPanel)
        Me.Controls.Add(Me.ChargerSettingsPanel)
        Me.Controls.Add(Me.ChargerProfilePanel)
        Me.Controls.Add(Me.SerialPanel)
        Me.Controls.Add(Me.ChargeHistoryPanel)
        Me.Controls.Add(Me.ChargeDataPanel)
        Me.Controls.Add(Me.ChargerCalibrationPanel)
        Me.Controls.Add(Me.ShapeContainer1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Home"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sentinel Interface Suite"
        Me.TransparencyKey = System.Drawing.Color.Purple
        Me.settings_comms_settings_panel.ResumeLayout(False)
        Me.settings_comms_settings_panel.PerformLayout()
        CType(Me.node_address_max, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.node_address_min, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.MessageBreakTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ScanRateTime, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NoReplyTimeOut, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        CType(Me.Newalarmholdoff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewCommissioningcharge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.newbatterycheckaction, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewBattDetectVoltage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewBatteryMissingVoltage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewILimit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewBoostDropOut, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewAutoBoost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NewBatteryCheck, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_CustomProfile.ResumeLayout(False)
        Me.Panel_CustomProfile.PerformLayout()
        CType(Me.CustomProfileCellCount, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileBoostTimer, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileHigh, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileLow, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileBoostInitiate, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileBoost, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.CustomProfileFloat, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_ActiveProfile.ResumeLayout(False)
        Me.Panel_ActiveProfile.PerformLayout()
        Me.VoltageControlTab.ResumeLayout(False)
        Me.VoltageControlTab.PerformLayout()
        CType(Me.VCM_Gauge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.VCM_Value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CSM_Panel.ResumeLayout(False)
        Me.CSM_Panel.PerformLayout()
        CType(Me.CSM_PWMValue, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox15.PerformLayout()
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox13.PerformLayout()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel_LogAppSettings.ResumeLayout(False)
        Me.Panel_LogAppSettings.PerformLayout()
        CType(Me.CompanyLogoPicture, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChargerDashboard2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        CType(Me.poweron_hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poweron_days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.poweron_mins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        CType(Me.history_charging_hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_charging_days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_charging_mins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.Hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.Minutes, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox14.PerformLayout()
        CType(Me.BatteryCheckTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        CType(Me.BoostInitiateTimer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        CType(Me.HighHoldOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LowHoldOff, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargeFailHoldOff, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel2.ResumeLayout(False)
        Me.Panel_ChargerConnected.ResumeLayout(False)
        Me.Panel_ChargerConnected.PerformLayout()
        Me.Panel_FirmwareUpload.ResumeLayout(False)
        Me.Panel_FirmwareUpload.PerformLayout()
        Me.Panel_ChargerDisconnected.ResumeLayout(False)
        Me.Panel_ChargerDisconnected.PerformLayout()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChargerDashboard1.ResumeLayout(False)
        Me.ChargerDashboard1.PerformLayout()
        CType(Me.mainsfailindicator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargerPower, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveMasterState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveCommissioningChargeState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActivePowerOnBoostState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveOutputOnState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveRelayState, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ActiveInput1State, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.HighIndicator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.LowIndicator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargerVolts, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BattTemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargeFailIndicator, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargerPWM, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargerAmps, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChargerProfilePanel.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.Panel_chargerstate.ResumeLayout(False)
        Me.Panel_chargerstate.PerformLayout()
        Me.Panel_oneclick.ResumeLayout(False)
        Me.Panel_oneclick.PerformLayout()
        Me.ApplicationSettingsPanel.ResumeLayout(False)
        Me.settings_comms_status_panel.ResumeLayout(False)
        Me.settings_comms_status_panel.PerformLayout()
        Me.settings_environment_panel.ResumeLayout(False)
        Me.settings_environment_panel.PerformLayout()
        Me.Panel_ccl.ResumeLayout(False)
        Me.Panel_ccl.PerformLayout()
        Me.Panel_manager.ResumeLayout(False)
        Me.Panel_manager.PerformLayout()
        Me.Panel_engineer.ResumeLayout(False)
        Me.Panel_engineer.PerformLayout()
        Me.ChargerSettingsPanel.ResumeLayout(False)
        Me.MasterSettingsLabel.ResumeLayout(False)
        Me.MasterSettingsLabel.PerformLayout()
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GlobalSettingsLabel.ResumeLayout(False)
        Me.GlobalSettingsLabel.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.CommunicationStatusPanel.ResumeLayout(False)
        Me.ChargerCalibrationPanel.ResumeLayout(False)
        Me.CCLadvancedpanel.ResumeLayout(False)
        Me.CCLadvancedpanel.PerformLayout()
        CType(Me.soakteststatus2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.power_value, System.ComponentModel.ISupportInitialize).EndInit()
        Me.CCL_setupPanel.ResumeLayout(False)
        Me.CCL_setupPanel.PerformLayout()
        CType(Me.SoakTestState, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ChargeDataPanel.ResumeLayout(False)
        Me.ChargeDataDetails.ResumeLayout(False)
        Me.ChargeDataDetails.PerformLayout()
        CType(Me.AxStrip1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SerialPanel.ResumeLayout(False)
        CType(Me.eepromdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.registerdata, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.NetResize1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuSystem.ResumeLayout(False)
        Me.ChargeHistoryPanel.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        CType(Me.history_acfailurescounter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        CType(Me.history_ac_hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_ac_days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_ac_mins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        CType(Me.history_boostcounter, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        CType(Me.history_battmissing_hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_battmissing_days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_battmissing_mins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        CType(Me.history_float_hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_float_days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_float_mins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.history_boost_hours, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_boost_days, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.history_boost_mins, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        CType(Me.history_maxtemp, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.circle_blank, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.circle_stop, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.circle_play, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.circle_pause, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.Panel3.PerformLayout()
        Me.Panel17.ResumeLayout(False)
        Me.Panel17.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
