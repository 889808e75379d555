<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form2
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
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form2))
        Me.formlabel = New System.Windows.Forms.Label
        Me.formprogress = New System.Windows.Forms.ProgressBar
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.formstatus = New System.Windows.Forms.Label
        Me.formcancel = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.formfunction = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.SuspendLayout()
        '
        'formlabel
        '
        Me.formlabel.AutoSize = True
        Me.formlabel.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.formlabel.ForeColor = System.Drawing.Color.White
        Me.formlabel.Location = New System.Drawing.Point(6, 26)
        Me.formlabel.Name = "formlabel"
        Me.formlabel.Size = New System.Drawing.Size(283, 16)
        Me.formlabel.TabIndex = 180
        Me.formlabel.Text = "Applying Selected Settings to Charger" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'formprogress
        '
        Me.formprogress.ForeColor = System.Drawing.Color.Lime
        Me.formprogress.Location = New System.Drawing.Point(9, 65)
        Me.formprogress.Name = "formprogress"
        Me.formprogress.Size = New System.Drawing.Size(385, 23)
        Me.formprogress.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.formprogress.TabIndex = 181
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        '
        'formstatus
        '
        Me.formstatus.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.formstatus.ForeColor = System.Drawing.Color.Lime
        Me.formstatus.Location = New System.Drawing.Point(9, 91)
        Me.formstatus.Name = "formstatus"
        Me.formstatus.Size = New System.Drawing.Size(385, 19)
        Me.formstatus.TabIndex = 209
        Me.formstatus.Text = "[status]"
        '
        'formcancel
        '
        Me.formcancel.CentreAlignment = True
        Me.formcancel.FillColor = System.Drawing.Color.LightSlateGray
        Me.formcancel.FillColor_Gradiant = System.Drawing.Color.Black
        Me.formcancel.FillColorDisabled = System.Drawing.Color.Black
        Me.formcancel.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.formcancel.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.formcancel.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.formcancel.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.formcancel.HasBorder = False
        Me.formcancel.Location = New System.Drawing.Point(9, 134)
        Me.formcancel.Name = "formcancel"
        Me.formcancel.Size = New System.Drawing.Size(385, 20)
        Me.formcancel.TabIndex = 208
        Me.formcancel.Text = "Cancel"
        Me.formcancel.TextColor = System.Drawing.Color.White
        Me.formcancel.TextColor_Gradiant = System.Drawing.Color.White
        Me.formcancel.UseVisualStyleBackColor = True
        '
        'formfunction
        '
        Me.formfunction.CentreAlignment = False
        Me.formfunction.Enabled = False
        Me.formfunction.FillColor = System.Drawing.Color.LightSlateGray
        Me.formfunction.FillColor_Gradiant = System.Drawing.Color.Black
        Me.formfunction.FillColorDisabled = System.Drawing.Color.LightSlateGray
        Me.formfunction.FillColorDisabled_Gradiant = System.Drawing.Color.Black
        Me.formfunction.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.formfunction.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.formfunction.Font = New System.Drawing.Font("Verdana", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.formfunction.HasBorder = False
        Me.formfunction.Location = New System.Drawing.Point(0, 1)
        Me.formfunction.Name = "formfunction"
        Me.formfunction.Size = New System.Drawing.Size(408, 20)
        Me.formfunction.TabIndex = 176
        Me.formfunction.Text = "Charger Setup"
        Me.formfunction.TextColor = System.Drawing.Color.White
        Me.formfunction.TextColor_Gradiant = System.Drawing.Color.White
        Me.formfunction.UseVisualStyleBackColor = True
        '
        'Form2
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.AutoValidate = System.Windows.Forms.AutoValidate.EnablePreventFocusChange
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(406, 164)
        Me.ControlBox = False
        Me.Controls.Add(Me.formstatus)
        Me.Controls.Add(Me.formcancel)
        Me.Controls.Add(Me.formprogress)
        Me.Controls.Add(Me.formlabel)
        Me.Controls.Add(Me.formfunction)
        Me.ForeColor = System.Drawing.Color.White
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Form2"
        Me.SizeGripStyle = System.Windows.Forms.SizeGripStyle.Hide
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Sentinel Interface Suite"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents formfunction As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents formlabel As System.Windows.Forms.Label
    Friend WithEvents formprogress As System.Windows.Forms.ProgressBar
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents formcancel As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents formstatus As System.Windows.Forms.Label
End Class
