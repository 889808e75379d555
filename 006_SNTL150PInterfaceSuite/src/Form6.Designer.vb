<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form6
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form6))
        Me.Label5 = New System.Windows.Forms.Label
        Me.Label4 = New System.Windows.Forms.Label
        Me.mtf_root = New System.Windows.Forms.FolderBrowserDialog
        Me.mtf_noff = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.month_code = New System.Windows.Forms.TextBox
        Me.mtf_browser = New System.Windows.Forms.FolderBrowserDialog
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.year_code = New System.Windows.Forms.TextBox
        Me.filelist = New System.Windows.Forms.ComboBox
        Me.serial_number_new = New System.Windows.Forms.TextBox
        Me.serial_number_start = New System.Windows.Forms.TextBox
        Me.Gradiant_button3 = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.mtf_browse_root = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Label7 = New System.Windows.Forms.Label
        Me.Label8 = New System.Windows.Forms.Label
        Me.mtf_openfile = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.mtf_create_directory = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.mtf_save_root = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.mtf_auto_year = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.mtf_auto_month = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.Label9 = New System.Windows.Forms.Label
        Me.reset_serial_number = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.get_serial_number = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.form_close = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.mtf_openlog = New SNTL150P_Interface_Suite.Usercontrols.gradiant_button
        Me.SuspendLayout()
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(10, 278)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(60, 13)
        Me.Label5.TabIndex = 40
        Me.Label5.Text = "Reset New"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(10, 305)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(54, 13)
        Me.Label4.TabIndex = 39
        Me.Label4.Text = "Next New"
        '
        'mtf_noff
        '
        Me.mtf_noff.AutoSize = True
        Me.mtf_noff.Location = New System.Drawing.Point(137, 79)
        Me.mtf_noff.Name = "mtf_noff"
        Me.mtf_noff.Size = New System.Drawing.Size(64, 13)
        Me.mtf_noff.TabIndex = 34
        Me.mtf_noff.Text = "0 files found"
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(10, 193)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(37, 13)
        Me.Label3.TabIndex = 30
        Me.Label3.Text = "Month"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(10, 167)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(57, 13)
        Me.Label2.TabIndex = 29
        Me.Label2.Text = "Year Code"
        '
        'month_code
        '
        Me.month_code.Location = New System.Drawing.Point(75, 189)
        Me.month_code.MaxLength = 2
        Me.month_code.Name = "month_code"
        Me.month_code.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.month_code.Size = New System.Drawing.Size(86, 20)
        Me.month_code.TabIndex = 28
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(226, 135)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(61, 13)
        Me.Label1.TabIndex = 27
        Me.Label1.Text = "Folder Path"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(226, 151)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.TextBox2.Size = New System.Drawing.Size(321, 59)
        Me.TextBox2.TabIndex = 26
        '
        'year_code
        '
        Me.year_code.Location = New System.Drawing.Point(75, 163)
        Me.year_code.MaxLength = 2
        Me.year_code.Name = "year_code"
        Me.year_code.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.year_code.Size = New System.Drawing.Size(86, 20)
        Me.year_code.TabIndex = 24
        '
        'filelist
        '
        Me.filelist.AutoCompleteMode = System.Windows.Forms.AutoCompleteMode.Suggest
        Me.filelist.AutoCompleteSource = System.Windows.Forms.AutoCompleteSource.ListItems
        Me.filelist.FormattingEnabled = True
        Me.filelist.Location = New System.Drawing.Point(138, 55)
        Me.filelist.Name = "filelist"
        Me.filelist.Size = New System.Drawing.Size(284, 21)
        Me.filelist.TabIndex = 21
        '
        'serial_number_new
        '
        Me.serial_number_new.Location = New System.Drawing.Point(75, 272)
        Me.serial_number_new.MaxLength = 6
        Me.serial_number_new.Name = "serial_number_new"
        Me.serial_number_new.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.serial_number_new.Size = New System.Drawing.Size(86, 20)
        Me.serial_number_new.TabIndex = 45
        '
        'serial_number_start
        '
        Me.serial_number_start.Enabled = False
        Me.serial_number_start.Location = New System.Drawing.Point(75, 298)
        Me.serial_number_start.MaxLength = 6
        Me.serial_number_start.Name = "serial_number_start"
        Me.serial_number_start.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.serial_number_start.Size = New System.Drawing.Size(86, 20)
        Me.serial_number_start.TabIndex = 44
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
        Me.Gradiant_button3.TabIndex = 211
        Me.Gradiant_button3.Text = "Manufacturing Logs and Serial Number Settings"
        Me.Gradiant_button3.TextColor = System.Drawing.Color.White
        Me.Gradiant_button3.TextColor_Gradiant = System.Drawing.Color.White
        Me.Gradiant_button3.UseVisualStyleBackColor = True
        '
        'mtf_browse_root
        '
        Me.mtf_browse_root.CentreAlignment = True
        Me.mtf_browse_root.FillColor = System.Drawing.Color.LightSlateGray
        Me.mtf_browse_root.FillColor_Gradiant = System.Drawing.Color.Black
        Me.mtf_browse_root.FillColorDisabled = System.Drawing.Color.Black
        Me.mtf_browse_root.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.mtf_browse_root.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.mtf_browse_root.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.mtf_browse_root.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtf_browse_root.HasBorder = False
        Me.mtf_browse_root.Location = New System.Drawing.Point(10, 55)
        Me.mtf_browse_root.Name = "mtf_browse_root"
        Me.mtf_browse_root.Size = New System.Drawing.Size(124, 20)
        Me.mtf_browse_root.TabIndex = 230
        Me.mtf_browse_root.Text = "Select Path"
        Me.mtf_browse_root.TextColor = System.Drawing.Color.White
        Me.mtf_browse_root.TextColor_Gradiant = System.Drawing.Color.White
        Me.mtf_browse_root.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.White
        Me.Label7.Location = New System.Drawing.Point(10, 35)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(255, 16)
        Me.Label7.TabIndex = 231
        Me.Label7.Text = "Select Folder to view Test Reports"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label8.ForeColor = System.Drawing.Color.White
        Me.Label8.Location = New System.Drawing.Point(10, 115)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(282, 16)
        Me.Label8.TabIndex = 232
        Me.Label8.Text = "Settings for Serial Number Generation"
        '
        'mtf_openfile
        '
        Me.mtf_openfile.CentreAlignment = True
        Me.mtf_openfile.FillColor = System.Drawing.Color.LightSlateGray
        Me.mtf_openfile.FillColor_Gradiant = System.Drawing.Color.Black
        Me.mtf_openfile.FillColorDisabled = System.Drawing.Color.Black
        Me.mtf_openfile.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.mtf_openfile.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.mtf_openfile.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.mtf_openfile.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtf_openfile.HasBorder = False
        Me.mtf_openfile.Location = New System.Drawing.Point(423, 55)
        Me.mtf_openfile.Name = "mtf_openfile"
        Me.mtf_openfile.Size = New System.Drawing.Size(124, 20)
        Me.mtf_openfile.TabIndex = 233
        Me.mtf_openfile.Text = "Open Report"
        Me.mtf_openfile.TextColor = System.Drawing.Color.White
        Me.mtf_openfile.TextColor_Gradiant = System.Drawing.Color.White
        Me.mtf_openfile.UseVisualStyleBackColor = True
        '
        'mtf_create_directory
        '
        Me.mtf_create_directory.CentreAlignment = True
        Me.mtf_create_directory.FillColor = System.Drawing.Color.LightSlateGray
        Me.mtf_create_directory.FillColor_Gradiant = System.Drawing.Color.Black
        Me.mtf_create_directory.FillColorDisabled = System.Drawing.Color.Black
        Me.mtf_create_directory.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.mtf_create_directory.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.mtf_create_directory.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.mtf_create_directory.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtf_create_directory.HasBorder = False
        Me.mtf_create_directory.Location = New System.Drawing.Point(116, 135)
        Me.mtf_create_directory.Name = "mtf_create_directory"
        Me.mtf_create_directory.Size = New System.Drawing.Size(105, 20)
        Me.mtf_create_directory.TabIndex = 234
        Me.mtf_create_directory.Text = "Save"
        Me.mtf_create_directory.TextColor = System.Drawing.Color.White
        Me.mtf_create_directory.TextColor_Gradiant = System.Drawing.Color.White
        Me.mtf_create_directory.UseVisualStyleBackColor = True
        '
        'mtf_save_root
        '
        Me.mtf_save_root.CentreAlignment = True
        Me.mtf_save_root.FillColor = System.Drawing.Color.LightSlateGray
        Me.mtf_save_root.FillColor_Gradiant = System.Drawing.Color.Black
        Me.mtf_save_root.FillColorDisabled = System.Drawing.Color.Black
        Me.mtf_save_root.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.mtf_save_root.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.mtf_save_root.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.mtf_save_root.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtf_save_root.HasBorder = False
        Me.mtf_save_root.Location = New System.Drawing.Point(10, 135)
        Me.mtf_save_root.Name = "mtf_save_root"
        Me.mtf_save_root.Size = New System.Drawing.Size(105, 20)
        Me.mtf_save_root.TabIndex = 236
        Me.mtf_save_root.Text = "Select Path"
        Me.mtf_save_root.TextColor = System.Drawing.Color.White
        Me.mtf_save_root.TextColor_Gradiant = System.Drawing.Color.White
        Me.mtf_save_root.UseVisualStyleBackColor = True
        '
        'mtf_auto_year
        '
        Me.mtf_auto_year.CentreAlignment = True
        Me.mtf_auto_year.FillColor = System.Drawing.Color.LightSlateGray
        Me.mtf_auto_year.FillColor_Gradiant = System.Drawing.Color.Black
        Me.mtf_auto_year.FillColorDisabled = System.Drawing.Color.Black
        Me.mtf_auto_year.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.mtf_auto_year.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.mtf_auto_year.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.mtf_auto_year.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtf_auto_year.HasBorder = False
        Me.mtf_auto_year.Location = New System.Drawing.Point(164, 164)
        Me.mtf_auto_year.Name = "mtf_auto_year"
        Me.mtf_auto_year.Size = New System.Drawing.Size(57, 20)
        Me.mtf_auto_year.TabIndex = 237
        Me.mtf_auto_year.Text = "Reset"
        Me.mtf_auto_year.TextColor = System.Drawing.Color.White
        Me.mtf_auto_year.TextColor_Gradiant = System.Drawing.Color.White
        Me.mtf_auto_year.UseVisualStyleBackColor = True
        '
        'mtf_auto_month
        '
        Me.mtf_auto_month.CentreAlignment = True
        Me.mtf_auto_month.FillColor = System.Drawing.Color.LightSlateGray
        Me.mtf_auto_month.FillColor_Gradiant = System.Drawing.Color.Black
        Me.mtf_auto_month.FillColorDisabled = System.Drawing.Color.Black
        Me.mtf_auto_month.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.mtf_auto_month.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.mtf_auto_month.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.mtf_auto_month.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtf_auto_month.HasBorder = False
        Me.mtf_auto_month.Location = New System.Drawing.Point(164, 190)
        Me.mtf_auto_month.Name = "mtf_auto_month"
        Me.mtf_auto_month.Size = New System.Drawing.Size(57, 20)
        Me.mtf_auto_month.TabIndex = 238
        Me.mtf_auto_month.Text = "Reset"
        Me.mtf_auto_month.TextColor = System.Drawing.Color.White
        Me.mtf_auto_month.TextColor_Gradiant = System.Drawing.Color.White
        Me.mtf_auto_month.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("Verdana", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.ForeColor = System.Drawing.Color.White
        Me.Label9.Location = New System.Drawing.Point(10, 235)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(208, 16)
        Me.Label9.TabIndex = 239
        Me.Label9.Text = "Serial Number from Log File"
        '
        'reset_serial_number
        '
        Me.reset_serial_number.CentreAlignment = True
        Me.reset_serial_number.FillColor = System.Drawing.Color.LightSlateGray
        Me.reset_serial_number.FillColor_Gradiant = System.Drawing.Color.Black
        Me.reset_serial_number.FillColorDisabled = System.Drawing.Color.Black
        Me.reset_serial_number.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.reset_serial_number.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.reset_serial_number.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.reset_serial_number.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.reset_serial_number.HasBorder = False
        Me.reset_serial_number.Location = New System.Drawing.Point(164, 272)
        Me.reset_serial_number.Name = "reset_serial_number"
        Me.reset_serial_number.Size = New System.Drawing.Size(57, 20)
        Me.reset_serial_number.TabIndex = 241
        Me.reset_serial_number.Text = "Reset"
        Me.reset_serial_number.TextColor = System.Drawing.Color.White
        Me.reset_serial_number.TextColor_Gradiant = System.Drawing.Color.White
        Me.reset_serial_number.UseVisualStyleBackColor = True
        '
        'get_serial_number
        '
        Me.get_serial_number.CentreAlignment = True
        Me.get_serial_number.FillColor = System.Drawing.Color.LightSlateGray
        Me.get_serial_number.FillColor_Gradiant = System.Drawing.Color.Black
        Me.get_serial_number.FillColorDisabled = System.Drawing.Color.Black
        Me.get_serial_number.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.get_serial_number.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.get_serial_number.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.get_serial_number.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.get_serial_number.HasBorder = False
        Me.get_serial_number.Location = New System.Drawing.Point(164, 298)
        Me.get_serial_number.Name = "get_serial_number"
        Me.get_serial_number.Size = New System.Drawing.Size(57, 20)
        Me.get_serial_number.TabIndex = 240
        Me.get_serial_number.Text = "Get"
        Me.get_serial_number.TextColor = System.Drawing.Color.White
        Me.get_serial_number.TextColor_Gradiant = System.Drawing.Color.White
        Me.get_serial_number.UseVisualStyleBackColor = True
        '
        'form_close
        '
        Me.form_close.CentreAlignment = True
        Me.form_close.FillColor = System.Drawing.Color.LightSlateGray
        Me.form_close.FillColor_Gradiant = System.Drawing.Color.Black
        Me.form_close.FillColorDisabled = System.Drawing.Color.Black
        Me.form_close.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.form_close.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.form_close.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.form_close.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.form_close.HasBorder = False
        Me.form_close.Location = New System.Drawing.Point(423, 298)
        Me.form_close.Name = "form_close"
        Me.form_close.Size = New System.Drawing.Size(124, 20)
        Me.form_close.TabIndex = 242
        Me.form_close.Text = "Exit"
        Me.form_close.TextColor = System.Drawing.Color.White
        Me.form_close.TextColor_Gradiant = System.Drawing.Color.White
        Me.form_close.UseVisualStyleBackColor = True
        '
        'mtf_openlog
        '
        Me.mtf_openlog.CentreAlignment = True
        Me.mtf_openlog.FillColor = System.Drawing.Color.LightSlateGray
        Me.mtf_openlog.FillColor_Gradiant = System.Drawing.Color.Black
        Me.mtf_openlog.FillColorDisabled = System.Drawing.Color.Black
        Me.mtf_openlog.FillColorDisabled_Gradiant = System.Drawing.Color.LightSlateGray
        Me.mtf_openlog.FillColorHover = System.Drawing.Color.LightSlateGray
        Me.mtf_openlog.FillColorHover_Gradiant = System.Drawing.Color.Black
        Me.mtf_openlog.Font = New System.Drawing.Font("Verdana", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.mtf_openlog.HasBorder = False
        Me.mtf_openlog.Location = New System.Drawing.Point(226, 211)
        Me.mtf_openlog.Name = "mtf_openlog"
        Me.mtf_openlog.Size = New System.Drawing.Size(321, 20)
        Me.mtf_openlog.TabIndex = 243
        Me.mtf_openlog.Text = "Open Log"
        Me.mtf_openlog.TextColor = System.Drawing.Color.White
        Me.mtf_openlog.TextColor_Gradiant = System.Drawing.Color.White
        Me.mtf_openlog.UseVisualStyleBackColor = True
        '
        'Form6
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.Black
        Me.ClientSize = New System.Drawing.Size(559, 330)
        Me.ControlBox = False
        Me.Controls.Add(Me.mtf_openlog)
        Me.Controls.Add(Me.form_close)
        Me.Controls.Add(Me.reset_serial_number)
        Me.Controls.Add(Me.get_serial_number)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.mtf_auto_month)
        Me.Controls.Add(Me.mtf_auto_year)
        Me.Controls.Add(Me.mtf_save_root)
        Me.Controls.Add(Me.mtf_create_directory)
        Me.Controls.Add(Me.mtf_openfile)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.mtf_browse_root)
        Me.Controls.Add(Me.Gradiant_button3)
        Me.Controls.Add(Me.serial_number_new)
        Me.Controls.Add(Me.serial_number_start)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.mtf_noff)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.month_code)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.TextBox2)
        Me.Controls.Add(Me.year_code)
        Me.Controls.Add(Me.filelist)
        Me.ForeColor = System.Drawing.Color.White
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form6"
        Me.Text = "Sentinel Interface Suite"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents mtf_root As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents mtf_noff As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents month_code As System.Windows.Forms.TextBox
    Friend WithEvents mtf_browser As System.Windows.Forms.FolderBrowserDialog
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents year_code As System.Windows.Forms.TextBox
    Friend WithEvents filelist As System.Windows.Forms.ComboBox
    Friend WithEvents serial_number_new As System.Windows.Forms.TextBox
    Friend WithEvents serial_number_start As System.Windows.Forms.TextBox
    Friend WithEvents Gradiant_button3 As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents mtf_browse_root As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents mtf_openfile As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents mtf_create_directory As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents mtf_save_root As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents mtf_auto_year As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents mtf_auto_month As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents reset_serial_number As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents get_serial_number As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents form_close As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
    Friend WithEvents mtf_openlog As SNTL150P_Interface_Suite.Usercontrols.gradiant_button
End Class
