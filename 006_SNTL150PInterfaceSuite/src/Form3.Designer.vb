<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.CSM_PWMValue = New AxSLIDERLib.AxGSlider
        Me.Voltage_Info_Label = New System.Windows.Forms.Label
        Me.Enter_Voltage_Label = New System.Windows.Forms.Label
        Me.Enter_Voltage_Vdc = New System.Windows.Forms.Label
        Me.CalVoltage = New System.Windows.Forms.TextBox
        Me.Current_Info_Label = New System.Windows.Forms.Label
        Me.Enter_current_Label = New System.Windows.Forms.Label
        Me.Enter_current_Adc = New System.Windows.Forms.Label
        Me.CalCurrent = New System.Windows.Forms.TextBox
        Me.ChargerAmps = New AxAGAUGELib.AxAGauge
        Me.ChargerVolts = New AxAGAUGELib.AxAGauge
        Me.Output_Off = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Output_On = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Skip_current = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Skip_Voltage = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Finish = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Update_current = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Start = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.PWM_minus1 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.PWM_minus10 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.PWM_plus10 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.PWM_plus1 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Update_voltage = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Restore_defaults = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Gradiant_button3 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        CType(Me.CSM_PWMValue, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargerAmps, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ChargerVolts, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 10
        '
        'CSM_PWMValue
        '
        Me.CSM_PWMValue.Location = New System.Drawing.Point(9, 32)
        Me.CSM_PWMValue.Name = "CSM_PWMValue"
        Me.CSM_PWMValue.OcxState = CType(resources.GetObject("CSM_PWMValue.OcxState"), System.Windows.Forms.AxHost.State)
        Me.CSM_PWMValue.Size = New System.Drawing.Size(133, 267)
        Me.CSM_PWMValue.TabIndex = 232
        Me.CSM_PWMValue.Visible = False
        '
        'Voltage_Info_Label
        '
        Me.Voltage_Info_Label.AutoSize = True
        Me.Voltage_Info_Label.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Voltage_Info_Label.ForeColor = System.Drawing.Color.White
        Me.Voltage_Info_Label.Location = New System.Drawing.Point(186, 63)
        Me.Voltage_Info_Label.Name = "Voltage_Info_Label"
        Me.Voltage_Info_Label.Size = New System.Drawing.Size(201, 64)
        Me.Voltage_Info_Label.TabIndex = 238
        Me.Voltage_Info_Label.Text = "Software Suite will now ramp" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "output to optimum level." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When indicated enter" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "recorded voltage" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.Voltage_Info_Label.Visible = False
        '
        'Enter_Voltage_Label
        '
        Me.Enter_Voltage_Label.AutoSize = True
        Me.Enter_Voltage_Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enter_Voltage_Label.ForeColor = System.Drawing.Color.White
        Me.Enter_Voltage_Label.Location = New System.Drawing.Point(186, 139)
        Me.Enter_Voltage_Label.Name = "Enter_Voltage_Label"
        Me.Enter_Voltage_Label.Size = New System.Drawing.Size(89, 13)
        Me.Enter_Voltage_Label.TabIndex = 241
        Me.Enter_Voltage_Label.Text = "Enter Voltage:"
        Me.Enter_Voltage_Label.Visible = False
        '
        'Enter_Voltage_Vdc
        '
        Me.Enter_Voltage_Vdc.AutoSize = True
        Me.Enter_Voltage_Vdc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enter_Voltage_Vdc.ForeColor = System.Drawing.Color.White
        Me.Enter_Voltage_Vdc.Location = New System.Drawing.Point(358, 139)
        Me.Enter_Voltage_Vdc.Name = "Enter_Voltage_Vdc"
        Me.Enter_Voltage_Vdc.Size = New System.Drawing.Size(28, 13)
        Me.Enter_Voltage_Vdc.TabIndex = 240
        Me.Enter_Voltage_Vdc.Text = "Vdc"
        Me.Enter_Voltage_Vdc.Visible = False
        '
        'CalVoltage
        '
        Me.CalVoltage.Location = New System.Drawing.Point(281, 135)
        Me.CalVoltage.Name = "CalVoltage"
        Me.CalVoltage.Size = New System.Drawing.Size(67, 20)
        Me.CalVoltage.TabIndex = 239
        Me.CalVoltage.Visible = False
        '
        'Current_Info_Label
        '
        Me.Current_Info_Label.AutoSize = True
        Me.Current_Info_Label.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Current_Info_Label.ForeColor = System.Drawing.Color.White
        Me.Current_Info_Label.Location = New System.Drawing.Point(185, 194)
        Me.Current_Info_Label.Name = "Current_Info_Label"
        Me.Current_Info_Label.Size = New System.Drawing.Size(213, 48)
        Me.Current_Info_Label.TabIndex = 243
        Me.Current_Info_Label.Text = "Apply known load to charger." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "When indicated enter recorded" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "current"
        Me.Current_Info_Label.Visible = False
        '
        'Enter_current_Label
        '
        Me.Enter_current_Label.AutoSize = True
        Me.Enter_current_Label.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enter_current_Label.ForeColor = System.Drawing.Color.White
        Me.Enter_current_Label.Location = New System.Drawing.Point(186, 248)
        Me.Enter_current_Label.Name = "Enter_current_Label"
        Me.Enter_current_Label.Size = New System.Drawing.Size(90, 13)
        Me.Enter_current_Label.TabIndex = 246
        Me.Enter_current_Label.Text = "Enter Current:"
        Me.Enter_current_Label.Visible = False
        '
        'Enter_current_Adc
        '
        Me.Enter_current_Adc.AutoSize = True
        Me.Enter_current_Adc.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Enter_current_Adc.ForeColor = System.Drawing.Color.White
        Me.Enter_current_Adc.Location = New System.Drawing.Point(358, 248)
        Me.Enter_current_Adc.Name = "Enter_current_Adc"
        Me.Enter_current_Adc.Size = New System.Drawing.Size(28, 13)
        Me.Enter_current_Adc.TabIndex = 245
        Me.Enter_current_Adc.Text = "Adc"
        Me.Enter_current_Adc.Visible = False
        '
        'CalCurrent
        '
        Me.CalCurrent.Location = New System.Drawing.Point(281, 244)
        Me.CalCurrent.Name = "CalCurrent"
        Me.CalCurrent.Size = New System.Drawing.Size(67, 20)
        Me.CalCurrent.TabIndex = 244
        Me.CalCurrent.Visible = False
        '
        'ChargerAmps
        '
        Me.ChargerAmps.Location = New System.Drawing.Point(404, 177)
        Me.ChargerAmps.Name = "ChargerAmps"
        Me.ChargerAmps.OcxState = CType(resources.GetObject("ChargerAmps.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChargerAmps.Size = New System.Drawing.Size(150, 150)
        Me.ChargerAmps.TabIndex = 251
        Me.ChargerAmps.Visible = False
        '
        'ChargerVolts
        '
        Me.ChargerVolts.Location = New System.Drawing.Point(404, 27)
        Me.ChargerVolts.Name = "ChargerVolts"
        Me.ChargerVolts.OcxState = CType(resources.GetObject("ChargerVolts.OcxState"), System.Windows.Forms.AxHost.State)
        Me.ChargerVolts.Size = New System.Drawing.Size(150, 150)
        Me.ChargerVolts.TabIndex = 252
        Me.ChargerVolts.Visible = False
        '
        'Output_Off
        '
        Me.Output_Off.CentreAlignment = True
        Me.Output_Off.Enabled = False
        Me.Output_Off.FillColor = System.Drawing.Color.LightSlateGray
        Me.Output_Off.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Output_Off.FillColorDisabled = System.Drawing.Color.Black
        Me.Output_Off.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Output_Off.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Output_Off.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Output_Off.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output_Off.HasBorder = False
        Me.Output_Off.Location = New System.Drawing.Point(485, 1)
        Me.Output_Off.Name = "Output_Off"
        Me.Output_Off.Size = New System.Drawing.Size(75, 20)
        Me.Output_Off.TabIndex = 258
        Me.Output_Off.Text = "Output Off"
        Me.Output_Off.TextColor = System.Drawing.Color.White
        Me.Output_Off.TextColor_Gradiant = System.Drawing.Color.White
        Me.Output_Off.UseVisualStyleBackColor = True
        '
        'Output_On
        '
        Me.Output_On.CentreAlignment = True
        Me.Output_On.FillColor = System.Drawing.Color.LightSlateGray
        Me.Output_On.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Output_On.FillColorDisabled = System.Drawing.Color.Black
        Me.Output_On.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Output_On.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Output_On.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Output_On.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Output_On.HasBorder = False
        Me.Output_On.Location = New System.Drawing.Point(409, 1)
        Me.Output_On.Name = "Output_On"
        Me.Output_On.Size = New System.Drawing.Size(75, 20)
        Me.Output_On.TabIndex = 257
        Me.Output_On.Text = "Output On"
        Me.Output_On.TextColor = System.Drawing.Color.White
        Me.Output_On.TextColor_Gradiant = System.Drawing.Color.White
        Me.Output_On.UseVisualStyleBackColor = True
        '
        'Skip_current
        '
        Me.Skip_current.CentreAlignment = True
        Me.Skip_current.FillColor = System.Drawing.Color.LightSlateGray
        Me.Skip_current.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Skip_current.FillColorDisabled = System.Drawing.Color.Black
        Me.Skip_current.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Skip_current.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Skip_current.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Skip_current.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Skip_current.HasBorder = False
        Me.Skip_current.Location = New System.Drawing.Point(177, 274)
        Me.Skip_current.Name = "Skip_current"
        Me.Skip_current.Size = New System.Drawing.Size(98, 20)
        Me.Skip_current.TabIndex = 254
        Me.Skip_current.Text = "Skip"
        Me.Skip_current.TextColor = System.Drawing.Color.White
        Me.Skip_current.TextColor_Gradiant = System.Drawing.Color.White
        Me.Skip_current.UseVisualStyleBackColor = True
        Me.Skip_current.Visible = False
        '
        'Skip_Voltage
        '
        Me.Skip_Voltage.CentreAlignment = True
        Me.Skip_Voltage.FillColor = System.Drawing.Color.LightSlateGray
        Me.Skip_Voltage.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Skip_Voltage.FillColorDisabled = System.Drawing.Color.Black
        Me.Skip_Voltage.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Skip_Voltage.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Skip_Voltage.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Skip_Voltage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Skip_Voltage.HasBorder = False
        Me.Skip_Voltage.Location = New System.Drawing.Point(177, 166)
        Me.Skip_Voltage.Name = "Skip_Voltage"
        Me.Skip_Voltage.Size = New System.Drawing.Size(98, 20)
        Me.Skip_Voltage.TabIndex = 253
        Me.Skip_Voltage.Text = "Skip"
        Me.Skip_Voltage.TextColor = System.Drawing.Color.White
        Me.Skip_Voltage.TextColor_Gradiant = System.Drawing.Color.White
        Me.Skip_Voltage.UseVisualStyleBackColor = True
        Me.Skip_Voltage.Visible = False
        '
        'Finish
        '
        Me.Finish.CentreAlignment = True
        Me.Finish.FillColor = System.Drawing.Color.LightSlateGray
        Me.Finish.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Finish.FillColorDisabled = System.Drawing.Color.Black
        Me.Finish.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Finish.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Finish.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Finish.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Finish.HasBorder = False
        Me.Finish.Location = New System.Drawing.Point(177, 305)
        Me.Finish.Name = "Finish"
        Me.Finish.Size = New System.Drawing.Size(213, 20)
        Me.Finish.TabIndex = 249
        Me.Finish.Text = "Finish Calibration"
        Me.Finish.TextColor = System.Drawing.Color.White
        Me.Finish.TextColor_Gradiant = System.Drawing.Color.White
        Me.Finish.UseVisualStyleBackColor = True
        '
        'Update_current
        '
        Me.Update_current.CentreAlignment = True
        Me.Update_current.FillColor = System.Drawing.Color.LightSlateGray
        Me.Update_current.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Update_current.FillColorDisabled = System.Drawing.Color.Black
        Me.Update_current.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Update_current.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Update_current.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Update_current.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Update_current.HasBorder = False
        Me.Update_current.Location = New System.Drawing.Point(276, 274)
        Me.Update_current.Name = "Update_current"
        Me.Update_current.Size = New System.Drawing.Size(114, 20)
        Me.Update_current.TabIndex = 248
        Me.Update_current.Text = "Update Charger"
        Me.Update_current.TextColor = System.Drawing.Color.White
        Me.Update_current.TextColor_Gradiant = System.Drawing.Color.White
        Me.Update_current.UseVisualStyleBackColor = True
        Me.Update_current.Visible = False
        '
        'Start
        '
        Me.Start.CentreAlignment = True
        Me.Start.FillColor = System.Drawing.Color.LightSlateGray
        Me.Start.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Start.FillColorDisabled = System.Drawing.Color.Black
        Me.Start.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Start.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Start.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Start.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Start.HasBorder = False
        Me.Start.Location = New System.Drawing.Point(189, 32)
        Me.Start.Name = "Start"
        Me.Start.Size = New System.Drawing.Size(201, 20)
        Me.Start.TabIndex = 242
        Me.Start.Text = "Start"
        Me.Start.TextColor = System.Drawing.Color.White
        Me.Start.TextColor_Gradiant = System.Drawing.Color.White
        Me.Start.UseVisualStyleBackColor = True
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
        Me.PWM_minus1.Location = New System.Drawing.Point(110, 243)
        Me.PWM_minus1.Name = "PWM_minus1"
        Me.PWM_minus1.Size = New System.Drawing.Size(33, 20)
        Me.PWM_minus1.TabIndex = 236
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
        Me.PWM_minus10.Location = New System.Drawing.Point(110, 266)
        Me.PWM_minus10.Name = "PWM_minus10"
        Me.PWM_minus10.Size = New System.Drawing.Size(33, 20)
        Me.PWM_minus10.TabIndex = 235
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
        Me.PWM_plus10.Location = New System.Drawing.Point(110, 55)
        Me.PWM_plus10.Name = "PWM_plus10"
        Me.PWM_plus10.Size = New System.Drawing.Size(33, 20)
        Me.PWM_plus10.TabIndex = 234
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
        Me.PWM_plus1.Location = New System.Drawing.Point(110, 78)
        Me.PWM_plus1.Name = "PWM_plus1"
        Me.PWM_plus1.Size = New System.Drawing.Size(33, 20)
        Me.PWM_plus1.TabIndex = 233
        Me.PWM_plus1.Text = "+1"
        Me.PWM_plus1.TextColor = System.Drawing.Color.White
        Me.PWM_plus1.TextColor_Gradiant = System.Drawing.Color.White
        Me.PWM_plus1.UseVisualStyleBackColor = True
        '
        'Update_voltage
        '
        Me.Update_voltage.CentreAlignment = True
        Me.Update_voltage.FillColor = System.Drawing.Color.LightSlateGray
        Me.Update_voltage.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Update_voltage.FillColorDisabled = System.Drawing.Color.Black
        Me.Update_voltage.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Update_voltage.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Update_voltage.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Update_voltage.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Update_voltage.HasBorder = False
        Me.Update_voltage.Location = New System.Drawing.Point(276, 166)
        Me.Update_voltage.Name = "Update_voltage"
        Me.Update_voltage.Size = New System.Drawing.Size(114, 20)
        Me.Update_voltage.TabIndex = 231
        Me.Update_voltage.Text = "Update Charger"
        Me.Update_voltage.TextColor = System.Drawing.Color.White
        Me.Update_voltage.TextColor_Gradiant = System.Drawing.Color.White
        Me.Update_voltage.UseVisualStyleBackColor = True
        Me.Update_voltage.Visible = False
        '
        'Restore_defaults
        '
        Me.Restore_defaults.CentreAlignment = True
        Me.Restore_defaults.FillColor = System.Drawing.Color.LightSlateGray
        Me.Restore_defaults.FillColor_Gradiant = System.Drawing.Color.Black
        Me.Restore_defaults.FillColorDisabled = System.Drawing.Color.Black
        Me.Restore_defaults.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.Restore_defaults.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.Restore_defaults.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.Restore_defaults.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Restore_defaults.HasBorder = False
        Me.Restore_defaults.Location = New System.Drawing.Point(9, 305)
        Me.Restore_defaults.Name = "Restore_defaults"
        Me.Restore_defaults.Size = New System.Drawing.Size(167, 20)
        Me.Restore_defaults.TabIndex = 216
        Me.Restore_defaults.Text = "Restore Detaults"
        Me.Restore_defaults.TextColor = System.Drawing.Color.White
        Me.Restore_defaults.TextColor_Gradiant = System.Drawing.Color.White
        Me.Restore_defaults.UseVisualStyleBackColor = True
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
        Me.Gradiant_button3.Location = New System.Drawing.Point(0, 1)
        Me.Gradiant_button3.Name = "Gradiant_button3"
        Me.Gradiant_button3.Size = New System.Drawing.Size(408, 20)
        Me.Gradiant_button3.TabIndex = 210
        Me.Gradiant_button3.Text = "Charger Calibration"
        Me.Gradiant_button3.TextColor = System.Drawing.Color.White
        Me.Gradiant_button3.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button3.UseVisualStyleBackColor = True
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(561, 332)
        Me.ControlBox = False
        Me.Controls.Add(Me.Output_Off)
        Me.Controls.Add(Me.Output_On)
        Me.Controls.Add(Me.Skip_current)
        Me.Controls.Add(Me.Skip_Voltage)
        Me.Controls.Add(Me.ChargerVolts)
        Me.Controls.Add(Me.ChargerAmps)
        Me.Controls.Add(Me.Finish)
        Me.Controls.Add(Me.Update_current)
        Me.Controls.Add(Me.Enter_current_Label)
        Me.Controls.Add(Me.Enter_current_Adc)
        Me.Controls.Add(Me.CalCurrent)
        Me.Controls.Add(Me.Current_Info_Label)
        Me.Controls.Add(Me.Start)
        Me.Controls.Add(Me.Enter_Voltage_Label)
        Me.Controls.Add(Me.Enter_Voltage_Vdc)
        Me.Controls.Add(Me.CalVoltage)
        Me.Controls.Add(Me.Voltage_Info_Label)
        Me.Controls.Add(Me.PWM_minus1)
        Me.Controls.Add(Me.PWM_minus10)
        Me.Controls.Add(Me.PWM_plus10)
        Me.Controls.Add(Me.PWM_plus1)
        Me.Controls.Add(Me.CSM_PWMValue)
        Me.Controls.Add(Me.Update_voltage)
        Me.Controls.Add(Me.Restore_defaults)
        Me.Controls.Add(Me.Gradiant_button3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.Text = "Sentinel Interface Suite"
        CType(Me.CSM_PWMValue, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargerAmps, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ChargerVolts, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Restore_defaults As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Gradiant_button3 As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Update_voltage As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents PWM_minus1 As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents PWM_minus10 As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents PWM_plus10 As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents PWM_plus1 As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents CSM_PWMValue As AxSLIDERLib.AxGSlider
    Friend WithEvents Voltage_Info_Label As System.Windows.Forms.Label
    Friend WithEvents Enter_Voltage_Label As System.Windows.Forms.Label
    Friend WithEvents Enter_Voltage_Vdc As System.Windows.Forms.Label
    Friend WithEvents CalVoltage As System.Windows.Forms.TextBox
    Friend WithEvents Start As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Current_Info_Label As System.Windows.Forms.Label
    Friend WithEvents Enter_current_Label As System.Windows.Forms.Label
    Friend WithEvents Enter_current_Adc As System.Windows.Forms.Label
    Friend WithEvents CalCurrent As System.Windows.Forms.TextBox
    Friend WithEvents Update_current As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Finish As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents ChargerAmps As AxAGAUGELib.AxAGauge
    Friend WithEvents ChargerVolts As AxAGAUGELib.AxAGauge
    Friend WithEvents Skip_Voltage As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Skip_current As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Output_On As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Output_Off As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
End Class
