<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form5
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form5))
        Me.firmware_update_label = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.update_settings_label = New System.Windows.Forms.Label()
        Me.read_settings_label = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Gradiant_button3 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.hex_file = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.pro_file = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.start = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.openhex = New System.Windows.Forms.OpenFileDialog()
        Me.openpro = New System.Windows.Forms.OpenFileDialog()
        Me.closeform = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button()
        Me.SuspendLayout()
        '
        'firmware_update_label
        '
        Me.firmware_update_label.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.firmware_update_label.ForeColor = System.Drawing.Color.Lime
        Me.firmware_update_label.Location = New System.Drawing.Point(214, 156)
        Me.firmware_update_label.Name = "firmware_update_label"
        Me.firmware_update_label.Size = New System.Drawing.Size(341, 16)
        Me.firmware_update_label.TabIndex = 228
        Me.firmware_update_label.Text = "Pending"
        Me.firmware_update_label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.White
        Me.Label12.Location = New System.Drawing.Point(7, 156)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(127, 16)
        Me.Label12.TabIndex = 227
        Me.Label12.Text = "Updating firmware"
        '
        'update_settings_label
        '
        Me.update_settings_label.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.update_settings_label.ForeColor = System.Drawing.Color.Lime
        Me.update_settings_label.Location = New System.Drawing.Point(214, 196)
        Me.update_settings_label.Name = "update_settings_label"
        Me.update_settings_label.Size = New System.Drawing.Size(341, 16)
        Me.update_settings_label.TabIndex = 223
        Me.update_settings_label.Text = "Pending"
        Me.update_settings_label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'read_settings_label
        '
        Me.read_settings_label.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.read_settings_label.ForeColor = System.Drawing.Color.Lime
        Me.read_settings_label.Location = New System.Drawing.Point(214, 176)
        Me.read_settings_label.Name = "read_settings_label"
        Me.read_settings_label.Size = New System.Drawing.Size(341, 16)
        Me.read_settings_label.TabIndex = 222
        Me.read_settings_label.Text = "Pending"
        Me.read_settings_label.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.White
        Me.Label3.Location = New System.Drawing.Point(7, 196)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(143, 16)
        Me.Label3.TabIndex = 218
        Me.Label3.Text = "Updating all settings"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(7, 176)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(172, 16)
        Me.Label2.TabIndex = 217
        Me.Label2.Text = "Reading existing settings"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(6, 26)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(283, 16)
        Me.Label1.TabIndex = 214
        Me.Label1.Text = "Update firmware and charger settings"
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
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
        Me.Gradiant_button3.Size = New System.Drawing.Size(561, 20)
        Me.Gradiant_button3.TabIndex = 210
        Me.Gradiant_button3.Text = "Charger Update and Setup"
        Me.Gradiant_button3.TextColor = System.Drawing.Color.White
        Me.Gradiant_button3.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button3.UseVisualStyleBackColor = True
        '
        'hex_file
        '
        Me.hex_file.CentreAlignment = True
        Me.hex_file.FillColor = System.Drawing.Color.LightSlateGray
        Me.hex_file.FillColor_Gradiant = System.Drawing.Color.Black
        Me.hex_file.FillColorDisabled = System.Drawing.Color.Black
        Me.hex_file.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.hex_file.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.hex_file.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.hex_file.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.hex_file.HasBorder = False
        Me.hex_file.Location = New System.Drawing.Point(7, 48)
        Me.hex_file.Name = "hex_file"
        Me.hex_file.Size = New System.Drawing.Size(124, 20)
        Me.hex_file.TabIndex = 229
        Me.hex_file.Text = "Select .hex file"
        Me.hex_file.TextColor = System.Drawing.Color.White
        Me.hex_file.TextColor_Gradiant = System.Drawing.Color.White
        Me.hex_file.UseVisualStyleBackColor = True
        '
        'pro_file
        '
        Me.pro_file.CentreAlignment = True
        Me.pro_file.FillColor = System.Drawing.Color.LightSlateGray
        Me.pro_file.FillColor_Gradiant = System.Drawing.Color.Black
        Me.pro_file.FillColorDisabled = System.Drawing.Color.Black
        Me.pro_file.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.pro_file.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.pro_file.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.pro_file.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.pro_file.HasBorder = False
        Me.pro_file.Location = New System.Drawing.Point(7, 74)
        Me.pro_file.Name = "pro_file"
        Me.pro_file.Size = New System.Drawing.Size(124, 20)
        Me.pro_file.TabIndex = 230
        Me.pro_file.Text = "Select .pro file"
        Me.pro_file.TextColor = System.Drawing.Color.White
        Me.pro_file.TextColor_Gradiant = System.Drawing.Color.White
        Me.pro_file.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Lime
        Me.Label4.Location = New System.Drawing.Point(294, 50)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(261, 16)
        Me.Label4.TabIndex = 232
        Me.Label4.Text = "select hex file"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Lime
        Me.Label5.Location = New System.Drawing.Point(294, 76)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(261, 16)
        Me.Label5.TabIndex = 231
        Me.Label5.Text = "select pro file"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'start
        '
        Me.start.CentreAlignment = True
        Me.start.FillColor = System.Drawing.Color.LightSlateGray
        Me.start.FillColor_Gradiant = System.Drawing.Color.Black
        Me.start.FillColorDisabled = System.Drawing.Color.Black
        Me.start.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.start.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.start.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.start.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.start.HasBorder = False
        Me.start.Location = New System.Drawing.Point(8, 298)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(414, 20)
        Me.start.TabIndex = 233
        Me.start.Text = "Start Update"
        Me.start.TextColor = System.Drawing.Color.White
        Me.start.TextColor_Gradiant = System.Drawing.Color.White
        Me.start.UseVisualStyleBackColor = True
        '
        'openhex
        '
        Me.openhex.Filter = "hex files (*.hex)|*.hex|All files (*.*)|*.*"
        '
        'openpro
        '
        Me.openpro.FileName = "OpenFileDialog1"
        Me.openpro.Filter = "(*.pro)|*.pro|All files (*.*)|*.*"
        '
        'closeform
        '
        Me.closeform.CentreAlignment = True
        Me.closeform.FillColor = System.Drawing.Color.LightSlateGray
        Me.closeform.FillColor_Gradiant = System.Drawing.Color.Black
        Me.closeform.FillColorDisabled = System.Drawing.Color.Black
        Me.closeform.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.closeform.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.closeform.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.closeform.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.closeform.HasBorder = False
        Me.closeform.Location = New System.Drawing.Point(423, 298)
        Me.closeform.Name = "closeform"
        Me.closeform.Size = New System.Drawing.Size(124, 20)
        Me.closeform.TabIndex = 234
        Me.closeform.Text = "Exit"
        Me.closeform.TextColor = System.Drawing.Color.White
        Me.closeform.TextColor_Gradiant = System.Drawing.Color.White
        Me.closeform.UseVisualStyleBackColor = True
        '
        'Form5
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(561, 332)
        Me.ControlBox = False
        Me.Controls.Add(Me.closeform)
        Me.Controls.Add(Me.start)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pro_file)
        Me.Controls.Add(Me.hex_file)
        Me.Controls.Add(Me.firmware_update_label)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.update_settings_label)
        Me.Controls.Add(Me.read_settings_label)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Gradiant_button3)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form5"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Sentinel Interface Suite"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents firmware_update_label As System.Windows.Forms.Label
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents update_settings_label As System.Windows.Forms.Label
    Friend WithEvents read_settings_label As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Gradiant_button3 As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents hex_file As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents pro_file As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents start As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents openhex As System.Windows.Forms.OpenFileDialog
    Friend WithEvents openpro As System.Windows.Forms.OpenFileDialog
    Friend WithEvents closeform As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
End Class
