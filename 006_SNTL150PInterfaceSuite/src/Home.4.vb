Imports System.IO.Ports
Imports ZedGraph
Partial Public Class Home
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart7()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Home))
        '
        'register
        '
        Me.register.Width = 60
        '
        'Value
        '
        Me.Value.HeaderText = "Value"
        Me.Value.Name = "Value"
        Me.Value.ReadOnly = True
        Me.Value.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.Value.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.Value.Width = 60
        '
        'HB
        '
        Me.HB.HeaderText = "High Byte"
        Me.HB.Name = "HB"
        Me.HB.ReadOnly = True
        Me.HB.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.HB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.HB.Width = 60
        '
        'LB
        '
        Me.LB.HeaderText = "Low Byte"
        Me.LB.Name = "LB"
        Me.LB.ReadOnly = True
        Me.LB.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.LB.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.LB.Width = 60
        '
        'RegisterFunction
        '
        Me.RegisterFunction.HeaderText = "Register Function"
        Me.RegisterFunction.Name = "RegisterFunction"
        Me.RegisterFunction.ReadOnly = True
        Me.RegisterFunction.Resizable = System.Windows.Forms.DataGridViewTriState.[False]
        Me.RegisterFunction.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.NotSortable
        Me.RegisterFunction.Width = 120
        '
        'TextBox35
        '
        Me.TextBox35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox35.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox35.ForeColor = System.Drawing.Color.White
        Me.TextBox35.Location = New System.Drawing.Point(49, 123)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(52, 20)
        Me.TextBox35.TabIndex = 245
        '
        'InitialConnections
        '
        Me.InitialConnections.WorkerSupportsCancellation = True
        '
        'zg2
        '
        Me.zg2.EditButtons = System.Windows.Forms.MouseButtons.Left
        Me.zg2.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zg2.Location = New System.Drawing.Point(204, 31)
        Me.zg2.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.zg2.Name = "zg2"
        Me.zg2.PanModifierKeys = System.Windows.Forms.Keys.Shift
        Me.zg2.ScrollGrace = 0.0R
        Me.zg2.ScrollMaxX = 0.0R
        Me.zg2.ScrollMaxY = 0.0R
        Me.zg2.ScrollMaxY2 = 0.0R
        Me.zg2.ScrollMinX = 0.0R
        Me.zg2.ScrollMinY = 0.0R
        Me.zg2.ScrollMinY2 = 0.0R
        Me.zg2.Size = New System.Drawing.Size(396, 313)
        Me.zg2.TabIndex = 218
        Me.ToolTip1.SetToolTip(Me.zg2, "Shows the length of time (mins) for the last 15 bulk charge cycles." & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "(Time measued in 10 minute bl" & _
        "ocks)")
        Me.zg2.Visible = False
        '
        'zg1
        '
        Me.zg1.EditButtons = System.Windows.Forms.MouseButtons.Left
        Me.zg1.Font = New System.Drawing.Font("Arial Black", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.zg1.Location = New System.Drawing.Point(203, 31)
        Me.zg1.Margin = New System.Windows.Forms.Padding(8, 7, 8, 7)
        Me.zg1.Name = "zg1"
        Me.zg1.PanModifierKeys = System.Windows.Forms.Keys.Shift
        Me.zg1.ScrollGrace = 0.0R
        Me.zg1.ScrollMaxX = 0.0R
        Me.zg1.ScrollMaxY = 0.0R
        Me.zg1.ScrollMaxY2 = 0.0R
        Me.zg1.ScrollMinX = 0.0R
        Me.zg1.ScrollMinY = 0.0R
        Me.zg1.ScrollMinY2 = 0.0R
        Me.zg1.Size = New System.Drawing.Size(398, 313)
        Me.zg1.TabIndex = 216
        Me.ToolTip1.SetToolTip(Me.zg1, "Shows % time SNTL150P has spent in each charger state")
        '
        'NetResize1
        '
        Me.NetResize1.ParentControl = Me
        '
        'ADCAverageTimer
        '
        Me.ADCAverageTimer.Enabled = True
        '
        'OpenFileDialog2
        '
        Me.OpenFileDialog2.Filter = "txt files (*.txt)|*.txt|All files (*.*)|*.*"
        '
        'LoadChartWorker
        '
        Me.LoadChartWorker.WorkerSupportsCancellation = True
        '
        'HintTimer
        '
        Me.HintTimer.Enabled = True
        Me.HintTimer.Interval = 500
        '
        'MenuSystem
        '
        Me.MenuSystem.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.ToolStripMenuItem2, Me.ToolStripSeparator1, Me.ToolStripMenuItem3, Me.ToolStripMenuItem4, Me.ToolStripSeparator2, Me.ToolStripMenuItem5, Me.ToolStripSeparator3, Me.UpdateFirmwareAndProfileToolStripMenuItem, Me.UpdateFirmwareToolStripMenuItem})
        Me.MenuSystem.Name = "MenuSystem"
        Me.MenuSystem.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuSystem.Size = New System.Drawing.Size(222, 176)
        Me.MenuSystem.Text = "Jump to..."
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem1.Text = "Application Settings"
        '
        'ToolStripMenuItem2
        '
        Me.ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        Me.ToolStripMenuItem2.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem2.Text = "Connection Status"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(218, 6)
        '
        'ToolStripMenuItem3
        '
        Me.ToolStripMenuItem3.Name = "ToolStripMenuItem3"
        Me.ToolStripMenuItem3.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem3.Text = "Charger Profile"
        '
        'ToolStripMenuItem4
        '
        Me.ToolStripMenuItem4.Name = "ToolStripMenuItem4"
        Me.ToolStripMenuItem4.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem4.Text = "Charger Settings"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(218, 6)
        '
        'ToolStripMenuItem5
        '
        Me.ToolStripMenuItem5.Name = "ToolStripMenuItem5"
        Me.ToolStripMenuItem5.Size = New System.Drawing.Size(221, 22)
        Me.ToolStripMenuItem5.Text = "Charge Data"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(218, 6)
        '
        'UpdateFirmwareAndProfileToolStripMenuItem
        '
        Me.UpdateFirmwareAndProfileToolStripMenuItem.Name = "UpdateFirmwareAndProfileToolStripMenuItem"
        Me.UpdateFirmwareAndProfileToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.UpdateFirmwareAndProfileToolStripMenuItem.Text = "Update Firmware and Profile"
        '
        'UpdateFirmwareToolStripMenuItem
        '
        Me.UpdateFirmwareToolStripMenuItem.Name = "UpdateFirmwareToolStripMenuItem"
        Me.UpdateFirmwareToolStripMenuItem.Size = New System.Drawing.Size(221, 22)
        Me.UpdateFirmwareToolStripMenuItem.Text = "Update Firmware"
        '
        'PasswordTimer
        '
        Me.PasswordTimer.Interval = 5000
        '
        'ISP
        '
        Me.ISP.WorkerSupportsCancellation = True
        '
        'ChargeHistoryPanel
        '
        Me.ChargeHistoryPanel.Controls.Add(Me.GroupBox20)
        Me.ChargeHistoryPanel.Controls.Add(Me.GroupBox9)
        Me.ChargeHistoryPanel.Controls.Add(Me.charge_times_chart)
        Me.ChargeHistoryPanel.Controls.Add(Me.charge_states_charge)
        Me.ChargeHistoryPanel.Controls.Add(Me.GroupBox16)
        Me.ChargeHistoryPanel.Controls.Add(Me.GroupBox8)
        Me.ChargeHistoryPanel.Controls.Add(Me.GroupBox5)
        Me.ChargeHistoryPanel.Controls.Add(Me.ChargeHistory_Reset)
        Me.ChargeHistoryPanel.Controls.Add(Me.GroupBox10)
        Me.ChargeHistoryPanel.Controls.Add(Me.Gradiant_button9)
        Me.ChargeHistoryPanel.Controls.Add(Me.ChargeHistory_Refresh)
        Me.ChargeHistoryPanel.Controls.Add(Me.GroupBox24)
        Me.ChargeHistoryPanel.Controls.Add(Me.zg2)
        Me.ChargeHistoryPanel.Controls.Add(Me.zg1)
        Me.ChargeHistoryPanel.Location = New System.Drawing.Point(212, 320)
        Me.ChargeHistoryPanel.Name = "ChargeHistoryPanel"
        Me.ChargeHistoryPanel.Size = New System.Drawing.Size(805, 351)
        Me.ChargeHistoryPanel.TabIndex = 183
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.history_acfailurescounter)
        Me.GroupBox20.Controls.Add(Me.Label298)
        Me.GroupBox20.Controls.Add(Me.Label299)
        Me.GroupBox20.Location = New System.Drawing.Point(2, 30)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox20.TabIndex = 110
        Me.GroupBox20.TabStop = False
        '
        'history_acfailurescounter
        '
        Me.history_acfailurescounter.Location = New System.Drawing.Point(5, 27)
        Me.history_acfailurescounter.Name = "history_acfailurescounter"
        Me.history_acfailurescounter.OcxState = CType(resources.GetObject("history_acfailurescounter.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_acfailurescounter.Size = New System.Drawing.Size(177, 38)
        Me.history_acfailurescounter.TabIndex = 98
        '
        'Label298
        '
        Me.Label298.AutoSize = True
        Me.Label298.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label298.ForeColor = System.Drawing.Color.White
        Me.Label298.Location = New System.Drawing.Point(129, 62)
        Me.Label298.Name = "Label298"
        Me.Label298.Size = New System.Drawing.Size(53, 14)
        Me.Label298.TabIndex = 96
        Me.Label298.Text = "count(s)"
        '
        'Label299
        '
        Me.Label299.AutoSize = True
        Me.Label299.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label299.ForeColor = System.Drawing.Color.White
        Me.Label299.Location = New System.Drawing.Point(6, 10)
        Me.Label299.Name = "Label299"
        Me.Label299.Size = New System.Drawing.Size(126, 14)
        Me.Label299.TabIndex = 74
        Me.Label299.Text = "AC Failures Recorded"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.Label278)
        Me.GroupBox9.Controls.Add(Me.Label279)
        Me.GroupBox9.Controls.Add(Me.history_ac_hours)
        Me.GroupBox9.Controls.Add(Me.history_ac_days)
        Me.GroupBox9.Controls.Add(Me.Label280)
        Me.GroupBox9.Controls.Add(Me.history_ac_mins)
        Me.GroupBox9.Controls.Add(Me.Label281)
        Me.GroupBox9.Controls.Add(Me.Label282)
        Me.GroupBox9.Location = New System.Drawing.Point(613, 30)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox9.TabIndex = 107
        Me.GroupBox9.TabStop = False
        '
        'Label278
        '
        Me.Label278.AutoSize = True
        Me.Label278.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label278.ForeColor = System.Drawing.Color.White
        Me.Label278.Location = New System.Drawing.Point(9, 62)
        Me.Label278.Name = "Label278"
        Me.Label278.Size = New System.Drawing.Size(41, 14)
        Me.Label278.TabIndex = 101
        Me.Label278.Text = "day(s)"
        '
        'Label279
        '
        Me.Label279.AutoSize = True
        Me.Label279.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label279.ForeColor = System.Drawing.Color.White
        Me.Label279.Location = New System.Drawing.Point(81, 62)
        Me.Label279.Name = "Label279"
        Me.Label279.Size = New System.Drawing.Size(48, 14)
        Me.Label279.TabIndex = 100
        Me.Label279.Text = "hour(s)"
        '
        'history_ac_hours
        '
        Me.history_ac_hours.Location = New System.Drawing.Point(84, 27)
        Me.history_ac_hours.Name = "history_ac_hours"
        Me.history_ac_hours.OcxState = CType(resources.GetObject("history_ac_hours.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_ac_hours.Size = New System.Drawing.Size(45, 38)
        Me.history_ac_hours.TabIndex = 99
        '
        'history_ac_days
        '
        Me.history_ac_days.Location = New System.Drawing.Point(5, 27)
        Me.history_ac_days.Name = "history_ac_days"
        Me.history_ac_days.OcxState = CType(resources.GetObject("history_ac_days.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_ac_days.Size = New System.Drawing.Size(61, 38)
        Me.history_ac_days.TabIndex = 98
        '
        'Label280
        '
        Me.Label280.AutoSize = True
        Me.Label280.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label280.ForeColor = System.Drawing.Color.White
        Me.Label280.Location = New System.Drawing.Point(140, 62)
        Me.Label280.Name = "Label280"
        Me.Label280.Size = New System.Drawing.Size(43, 14)
        Me.Label280.TabIndex = 96
        Me.Label280.Text = "min(s)"
        '
        'history_ac_mins
        '
        Me.history_ac_mins.Location = New System.Drawing.Point(137, 27)
        Me.history_ac_mins.Name = "history_ac_mins"
        Me.history_ac_mins.OcxState = CType(resources.GetObject("history_ac_mins.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_ac_mins.Size = New System.Drawing.Size(45, 38)
        Me.history_ac_mins.TabIndex = 76
        '
        'Label281
        '
        Me.Label281.AutoSize = True
        Me.Label281.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label281.ForeColor = System.Drawing.Color.White
        Me.Label281.Location = New System.Drawing.Point(6, 10)
        Me.Label281.Name = "Label281"
        Me.Label281.Size = New System.Drawing.Size(107, 14)
        Me.Label281.TabIndex = 74
        Me.Label281.Text = "Time in AC Failure"
        '
        'Label282
        '
        Me.Label282.AutoSize = True
        Me.Label282.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label282.ForeColor = System.Drawing.Color.DimGray
        Me.Label282.Location = New System.Drawing.Point(126, 35)
        Me.Label282.Name = "Label282"
        Me.Label282.Size = New System.Drawing.Size(22, 29)
        Me.Label282.TabIndex = 103
        Me.Label282.Text = ":"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.history_boostcounter)
        Me.GroupBox16.Controls.Add(Me.Label290)
        Me.GroupBox16.Controls.Add(Me.Label291)
        Me.GroupBox16.Location = New System.Drawing.Point(2, 109)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox16.TabIndex = 109
        Me.GroupBox16.TabStop = False
        '
        'history_boostcounter
        '
        Me.history_boostcounter.Location = New System.Drawing.Point(5, 27)
        Me.history_boostcounter.Name = "history_boostcounter"
        Me.history_boostcounter.OcxState = CType(resources.GetObject("history_boostcounter.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_boostcounter.Size = New System.Drawing.Size(177, 38)
        Me.history_boostcounter.TabIndex = 98
        '
        'Label290
        '
        Me.Label290.AutoSize = True
        Me.Label290.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label290.ForeColor = System.Drawing.Color.White
        Me.Label290.Location = New System.Drawing.Point(129, 62)
        Me.Label290.Name = "Label290"
        Me.Label290.Size = New System.Drawing.Size(53, 14)
        Me.Label290.TabIndex = 96
        Me.Label290.Text = "count(s)"
        '
        'Label291
        '
        Me.Label291.AutoSize = True
        Me.Label291.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label291.ForeColor = System.Drawing.Color.White
        Me.Label291.Location = New System.Drawing.Point(6, 10)
        Me.Label291.Name = "Label291"
        Me.Label291.Size = New System.Drawing.Size(143, 14)
        Me.Label291.TabIndex = 74
        Me.Label291.Text = "Boost Cycles Completed"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label273)
        Me.GroupBox8.Controls.Add(Me.Label274)
        Me.GroupBox8.Controls.Add(Me.history_battmissing_hours)
        Me.GroupBox8.Controls.Add(Me.history_battmissing_days)
        Me.GroupBox8.Controls.Add(Me.Label275)
        Me.GroupBox8.Controls.Add(Me.history_battmissing_mins)
        Me.GroupBox8.Controls.Add(Me.Label276)
        Me.GroupBox8.Controls.Add(Me.Label277)
        Me.GroupBox8.Location = New System.Drawing.Point(613, 109)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox8.TabIndex = 107
        Me.GroupBox8.TabStop = False
        '
        'Label273
        '
        Me.Label273.AutoSize = True
        Me.Label273.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label273.ForeColor = System.Drawing.Color.White
        Me.Label273.Location = New System.Drawing.Point(9, 62)
        Me.Label273.Name = "Label273"
        Me.Label273.Size = New System.Drawing.Size(41, 14)
        Me.Label273.TabIndex = 101
        Me.Label273.Text = "day(s)"
        '
        'Label274
        '
        Me.Label274.AutoSize = True
        Me.Label274.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label274.ForeColor = System.Drawing.Color.White
        Me.Label274.Location = New System.Drawing.Point(81, 62)
        Me.Label274.Name = "Label274"
        Me.Label274.Size = New System.Drawing.Size(48, 14)
        Me.Label274.TabIndex = 100
        Me.Label274.Text = "hour(s)"
        '
        'history_battmissing_hours
        '
        Me.history_battmissing_hours.Location = New System.Drawing.Point(84, 27)
        Me.history_battmissing_hours.Name = "history_battmissing_hours"
        Me.history_battmissing_hours.OcxState = CType(resources.GetObject("history_battmissing_hours.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_battmissing_hours.Size = New System.Drawing.Size(45, 38)
        Me.history_battmissing_hours.TabIndex = 99
        '
        'history_battmissing_days
        '
        Me.history_battmissing_days.Location = New System.Drawing.Point(5, 27)
        Me.history_battmissing_days.Name = "history_battmissing_days"
        Me.history_battmissing_days.OcxState = CType(resources.GetObject("history_battmissing_days.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_battmissing_days.Size = New System.Drawing.Size(61, 38)
        Me.history_battmissing_days.TabIndex = 98
        '
        'Label275
        '
        Me.Label275.AutoSize = True
        Me.Label275.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label275.ForeColor = System.Drawing.Color.White
        Me.Label275.Location = New System.Drawing.Point(140, 62)
        Me.Label275.Name = "Label275"
        Me.Label275.Size = New System.Drawing.Size(43, 14)
        Me.Label275.TabIndex = 96
        Me.Label275.Text = "min(s)"
        '
        'history_battmissing_mins
        '
        Me.history_battmissing_mins.Location = New System.Drawing.Point(137, 27)
        Me.history_battmissing_mins.Name = "history_battmissing_mins"
        Me.history_battmissing_mins.OcxState = CType(resources.GetObject("history_battmissing_mins.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_battmissing_mins.Size = New System.Drawing.Size(45, 38)
        Me.history_battmissing_mins.TabIndex = 76
        '
        'Label276
        '
        Me.Label276.AutoSize = True
        Me.Label276.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label276.ForeColor = System.Drawing.Color.White
        Me.Label276.Location = New System.Drawing.Point(6, 10)
        Me.Label276.Name = "Label276"
        Me.Label276.Size = New System.Drawing.Size(124, 14)
        Me.Label276.TabIndex = 74
        Me.Label276.Text = "Time Battery Missing"
        '
        'Label277
        '
        Me.Label277.AutoSize = True
        Me.Label277.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label277.ForeColor = System.Drawing.Color.DimGray
        Me.Label277.Location = New System.Drawing.Point(126, 35)
        Me.Label277.Name = "Label277"
        Me.Label277.Size = New System.Drawing.Size(22, 29)
        Me.Label277.TabIndex = 103
        Me.Label277.Text = ":"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label141)
        Me.GroupBox5.Controls.Add(Me.Label165)
        Me.GroupBox5.Controls.Add(Me.history_float_hours)
        Me.GroupBox5.Controls.Add(Me.history_float_days)
        Me.GroupBox5.Controls.Add(Me.Label170)
        Me.GroupBox5.Controls.Add(Me.history_float_mins)
        Me.GroupBox5.Controls.Add(Me.Label266)
        Me.GroupBox5.Controls.Add(Me.Label271)
        Me.GroupBox5.Location = New System.Drawing.Point(613, 188)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox5.TabIndex = 106
        Me.GroupBox5.TabStop = False
        '
        'Label141
        '
        Me.Label141.AutoSize = True
        Me.Label141.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label141.ForeColor = System.Drawing.Color.White
        Me.Label141.Location = New System.Drawing.Point(9, 62)
        Me.Label141.Name = "Label141"
        Me.Label141.Size = New System.Drawing.Size(41, 14)
        Me.Label141.TabIndex = 101
        Me.Label141.Text = "day(s)"
        '
        'Label165
        '
        Me.Label165.AutoSize = True
        Me.Label165.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label165.ForeColor = System.Drawing.Color.White
        Me.Label165.Location = New System.Drawing.Point(81, 62)
        Me.Label165.Name = "Label165"
        Me.Label165.Size = New System.Drawing.Size(48, 14)
        Me.Label165.TabIndex = 100
        Me.Label165.Text = "hour(s)"
        '
        'history_float_hours
        '
        Me.history_float_hours.Location = New System.Drawing.Point(84, 27)
        Me.history_float_hours.Name = "history_float_hours"
        Me.history_float_hours.OcxState = CType(resources.GetObject("history_float_hours.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_float_hours.Size = New System.Drawing.Size(45, 38)
        Me.history_float_hours.TabIndex = 99
        '
        'history_float_days
        '
        Me.history_float_days.Location = New System.Drawing.Point(5, 27)
        Me.history_float_days.Name = "history_float_days"
        Me.history_float_days.OcxState = CType(resources.GetObject("history_float_days.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_float_days.Size = New System.Drawing.Size(61, 38)
        Me.history_float_days.TabIndex = 98
        '
        'Label170
        '
        Me.Label170.AutoSize = True
        Me.Label170.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label170.ForeColor = System.Drawing.Color.White
        Me.Label170.Location = New System.Drawing.Point(140, 62)
        Me.Label170.Name = "Label170"
        Me.Label170.Size = New System.Drawing.Size(43, 14)
        Me.Label170.TabIndex = 96
        Me.Label170.Text = "min(s)"
        '
        'history_float_mins
        '
        Me.history_float_mins.Location = New System.Drawing.Point(137, 27)
        Me.history_float_mins.Name = "history_float_mins"
        Me.history_float_mins.OcxState = CType(resources.GetObject("history_float_mins.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_float_mins.Size = New System.Drawing.Size(45, 38)
        Me.history_float_mins.TabIndex = 76
        '
        'Label266
        '
        Me.Label266.AutoSize = True
        Me.Label266.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label266.ForeColor = System.Drawing.Color.White
        Me.Label266.Location = New System.Drawing.Point(6, 10)
        Me.Label266.Name = "Label266"
        Me.Label266.Size = New System.Drawing.Size(111, 14)
        Me.Label266.TabIndex = 74
        Me.Label266.Text = "Time In Float Mode"
        '
        'Label271
        '
        Me.Label271.AutoSize = True
        Me.Label271.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label271.ForeColor = System.Drawing.Color.DimGray
        Me.Label271.Location = New System.Drawing.Point(126, 35)
        Me.Label271.Name = "Label271"
        Me.Label271.Size = New System.Drawing.Size(22, 29)
        Me.Label271.TabIndex = 103
        Me.Label271.Text = ":"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Label283)
        Me.GroupBox10.Controls.Add(Me.Label284)
        Me.GroupBox10.Controls.Add(Me.history_boost_hours)
        Me.GroupBox10.Controls.Add(Me.history_boost_days)
        Me.GroupBox10.Controls.Add(Me.Label285)
        Me.GroupBox10.Controls.Add(Me.history_boost_mins)
        Me.GroupBox10.Controls.Add(Me.Label286)
        Me.GroupBox10.Controls.Add(Me.Label287)
        Me.GroupBox10.Location = New System.Drawing.Point(613, 267)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox10.TabIndex = 108
        Me.GroupBox10.TabStop = False
        '
        'Label283
        '
        Me.Label283.AutoSize = True
        Me.Label283.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label283.ForeColor = System.Drawing.Color.White
        Me.Label283.Location = New System.Drawing.Point(9, 62)
        Me.Label283.Name = "Label283"
        Me.Label283.Size = New System.Drawing.Size(41, 14)
        Me.Label283.TabIndex = 101
        Me.Label283.Text = "day(s)"
        '
        'Label284
        '
        Me.Label284.AutoSize = True
        Me.Label284.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label284.ForeColor = System.Drawing.Color.White
        Me.Label284.Location = New System.Drawing.Point(81, 62)
        Me.Label284.Name = "Label284"
        Me.Label284.Size = New System.Drawing.Size(48, 14)
        Me.Label284.TabIndex = 100
        Me.Label284.Text = "hour(s)"
        '
        'history_boost_hours
        '
        Me.history_boost_hours.Location = New System.Drawing.Point(84, 27)
        Me.history_boost_hours.Name = "history_boost_hours"
        Me.history_boost_hours.OcxState = CType(resources.GetObject("history_boost_hours.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_boost_hours.Size = New System.Drawing.Size(45, 38)
        Me.history_boost_hours.TabIndex = 99
        '
        'history_boost_days
        '
        Me.history_boost_days.Location = New System.Drawing.Point(5, 27)
        Me.history_boost_days.Name = "history_boost_days"
        Me.history_boost_days.OcxState = CType(resources.GetObject("history_boost_days.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_boost_days.Size = New System.Drawing.Size(61, 38)
        Me.history_boost_days.TabIndex = 98
        '
        'Label285
        '
        Me.Label285.AutoSize = True
        Me.Label285.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label285.ForeColor = System.Drawing.Color.White
        Me.Label285.Location = New System.Drawing.Point(140, 62)
        Me.Label285.Name = "Label285"
        Me.Label285.Size = New System.Drawing.Size(43, 14)
        Me.Label285.TabIndex = 96
        Me.Label285.Text = "min(s)"
        '
        'history_boost_mins
        '
        Me.history_boost_mins.Location = New System.Drawing.Point(137, 27)
        Me.history_boost_mins.Name = "history_boost_mins"
        Me.history_boost_mins.OcxState = CType(resources.GetObject("history_boost_mins.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_boost_mins.Size = New System.Drawing.Size(45, 38)
        Me.history_boost_mins.TabIndex = 76
        '
        'Label286
        '
        Me.Label286.AutoSize = True
        Me.Label286.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label286.ForeColor = System.Drawing.Color.White
        Me.Label286.Location = New System.Drawing.Point(6, 10)
        Me.Label286.Name = "Label286"
        Me.Label286.Size = New System.Drawing.Size(83, 14)
        Me.Label286.TabIndex = 74
        Me.Label286.Text = "Time in Boost"
        '
        'Label287
        '
        Me.Label287.AutoSize = True
        Me.Label287.Font = New System.Drawing.Font("Tahoma", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label287.ForeColor = System.Drawing.Color.DimGray
        Me.Label287.Location = New System.Drawing.Point(126, 35)
        Me.Label287.Name = "Label287"
        Me.Label287.Size = New System.Drawing.Size(22, 29)
        Me.Label287.TabIndex = 103
        Me.Label287.Text = ":"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.history_maxtemp)
        Me.GroupBox24.Controls.Add(Me.history_maxtemplabel)
        Me.GroupBox24.Controls.Add(Me.Label311)
        Me.GroupBox24.Location = New System.Drawing.Point(2, 188)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(188, 81)
        Me.GroupBox24.TabIndex = 111
        Me.GroupBox24.TabStop = False
        '
        'history_maxtemp
        '
        Me.history_maxtemp.Location = New System.Drawing.Point(92, 27)
        Me.history_maxtemp.Name = "history_maxtemp"
        Me.history_maxtemp.OcxState = CType(resources.GetObject("history_maxtemp.OcxState"), System.Windows.Forms.AxHost.State)
        Me.history_maxtemp.Size = New System.Drawing.Size(90, 38)
        Me.history_maxtemp.TabIndex = 98
        '
        'history_maxtemplabel
        '
        Me.history_maxtemplabel.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.history_maxtemplabel.ForeColor = System.Drawing.Color.White
        Me.history_maxtemplabel.Location = New System.Drawing.Point(8, 62)
        Me.history_maxtemplabel.Name = "history_maxtemplabel"
        Me.history_maxtemplabel.Size = New System.Drawing.Size(172, 17)
        Me.history_maxtemplabel.TabIndex = 96
        Me.history_maxtemplabel.Text = "degrees C"
        Me.history_maxtemplabel.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'Label311
        '
        Me.Label311.AutoSize = True
        Me.Label311.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label311.ForeColor = System.Drawing.Color.White
        Me.Label311.Location = New System.Drawing.Point(6, 10)
        Me.Label311.Name = "Label311"
        Me.Label311.Size = New System.Drawing.Size(147, 14)
        Me.Label311.TabIndex = 74
        Me.Label311.Text = "Max Battery Temperature"
        '
        'circle_blank
        '
        Me.circle_blank.Image = CType(resources.GetObject("circle_blank.Image"), System.Drawing.Image)
        Me.circle_blank.Location = New System.Drawing.Point(20, 25)
        Me.circle_blank.Name = "circle_blank"
        Me.circle_blank.Size = New System.Drawing.Size(60, 60)
        Me.circle_blank.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.circle_blank.TabIndex = 185
        Me.circle_blank.TabStop = False
        '
        'circle_stop
        '
        Me.circle_stop.Image = CType(resources.GetObject("circle_stop.Image"), System.Drawing.Image)
        Me.circle_stop.Location = New System.Drawing.Point(20, 25)
        Me.circle_stop.Name = "circle_stop"
        Me.circle_stop.Size = New System.Drawing.Size(60, 60)
        Me.circle_stop.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.circle_stop.TabIndex = 186
        Me.circle_stop.TabStop = False
        '
        'circle_play
        '
        Me.circle_play.Image = CType(resources.GetObject("circle_play.Image"), System.Drawing.Image)
        Me.circle_play.Location = New System.Drawing.Point(20, 25)
        Me.circle_play.Name = "circle_play"
        Me.circle_play.Size = New System.Drawing.Size(60, 60)
        Me.circle_play.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.circle_play.TabIndex = 187
        Me.circle_play.TabStop = False
        '
        'circle_pause
        '
        Me.circle_pause.Image = CType(resources.GetObject("circle_pause.Image"), System.Drawing.Image)
        Me.circle_pause.Location = New System.Drawing.Point(20, 25)
        Me.circle_pause.Name = "circle_pause"
        Me.circle_pause.Size = New System.Drawing.Size(60, 60)
        Me.circle_pause.SizeMode = System.Windows.Forms.PictureBoxSizeMode.StretchImage
        Me.circle_pause.TabIndex = 188
        Me.circle_pause.TabStop = False
        '
        'Label238
        '
        Me.Label238.AutoSize = True
        Me.Label238.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label238.Location = New System.Drawing.Point(3, 173)
        Me.Label238.Name = "Label238"
        Me.Label238.Size = New System.Drawing.Size(0, 13)
        Me.Label238.TabIndex = 194
        '
        'Label242
        '
        Me.Label242.AutoSize = True
        Me.Label242.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label242.Location = New System.Drawing.Point(3, 69)
        Me.Label242.Name = "Label242"
        Me.Label242.Size = New System.Drawing.Size(0, 13)
        Me.Label242.TabIndex = 187
        '
        'Label239
        '
        Me.Label239.AutoSize = True
        Me.Label239.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label239.Location = New System.Drawing.Point(3, 147)
        Me.Label239.Name = "Label239"
        Me.Label239.Size = New System.Drawing.Size(0, 13)
        Me.Label239.TabIndex = 193
        '
        'Label237
        '
        Me.Label237.AutoSize = True
        Me.Label237.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label237.Location = New System.Drawing.Point(3, 199)
        Me.Label237.Name = "Label237"
        Me.Label237.Size = New System.Drawing.Size(0, 13)
        Me.Label237.TabIndex = 197
        '
        'Label240
        '
        Me.Label240.AutoSize = True
        Me.Label240.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label240.Location = New System.Drawing.Point(3, 121)
        Me.Label240.Name = "Label240"
        Me.Label240.Size = New System.Drawing.Size(0, 13)
        Me.Label240.TabIndex = 191
        '
        'Label241
        '
        Me.Label241.AutoSize = True
        Me.Label241.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label241.Location = New System.Drawing.Point(3, 95)
        Me.Label241.Name = "Label241"
        Me.Label241.Size = New System.Drawing.Size(0, 13)
        Me.Label241.TabIndex = 189
        '
        'TextBox23
        '
        Me.TextBox23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox23.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox23.Location = New System.Drawing.Point(104, 36)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.ReadOnly = True
        Me.TextBox23.Size = New System.Drawing.Size(32, 20)
        Me.TextBox23.TabIndex = 238
        '
        'Label243
        '
        Me.Label243.AutoSize = True
        Me.Label243.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label243.Location = New System.Drawing.Point(3, 43)
        Me.Label243.Name = "Label243"
        Me.Label243.Size = New System.Drawing.Size(0, 13)
        Me.Label243.TabIndex = 184
        '
        'TextBox22
        '
        Me.TextBox22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox22.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox22.Location = New System.Drawing.Point(142, 36)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.ReadOnly = True
        Me.TextBox22.Size = New System.Drawing.Size(32, 20)
        Me.TextBox22.TabIndex = 239
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(3, 3)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(0, 13)
        Me.Label7.TabIndex = 213
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label69.Location = New System.Drawing.Point(45, 20)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(0, 13)
        Me.Label69.TabIndex = 240
        '
        'TextBox25
        '
        Me.TextBox25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox25.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox25.Location = New System.Drawing.Point(104, 62)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.ReadOnly = True
        Me.TextBox25.Size = New System.Drawing.Size(32, 20)
        Me.TextBox25.TabIndex = 241
        '
        'TextBox24
        '
        Me.TextBox24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox24.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox24.Location = New System.Drawing.Point(142, 62)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.ReadOnly = True
        Me.TextBox24.Size = New System.Drawing.Size(32, 20)
        Me.TextBox24.TabIndex = 242
        '
        'TextBox27
        '
        Me.TextBox27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox27.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox27.Location = New System.Drawing.Point(104, 88)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.ReadOnly = True
        Me.TextBox27.Size = New System.Drawing.Size(32, 20)
        Me.TextBox27.TabIndex = 243
        '
        'TextBox26
        '
        Me.TextBox26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox26.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox26.Location = New System.Drawing.Point(142, 88)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.ReadOnly = True
        Me.TextBox26.Size = New System.Drawing.Size(32, 20)
        Me.TextBox26.TabIndex = 244
        '
        'TextBox29
        '
        Me.TextBox29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox29.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox29.Location = New System.Drawing.Point(104, 114)
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.ReadOnly = True
        Me.TextBox29.Size = New System.Drawing.Size(32, 20)
        Me.TextBox29.TabIndex = 245
        '
        'TextBox28
        '
        Me.TextBox28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox28.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox28.Location = New System.Drawing.Point(142, 114)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.ReadOnly = True
        Me.TextBox28.Size = New System.Drawing.Size(32, 20)
        Me.TextBox28.TabIndex = 246
        '
        'TextBox31
        '
        Me.TextBox31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox31.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox31.Location = New System.Drawing.Point(104, 140)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.ReadOnly = True
        Me.TextBox31.Size = New System.Drawing.Size(32, 20)
        Me.TextBox31.TabIndex = 247
        '
        'TextBox30
        '
        Me.TextBox30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox30.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox30.Location = New System.Drawing.Point(142, 140)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.ReadOnly = True
        Me.TextBox30.Size = New System.Drawing.Size(32, 20)
        Me.TextBox30.TabIndex = 248
        '
        'TextBox33
        '
        Me.TextBox33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox33.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox33.Location = New System.Drawing.Point(104, 166)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.ReadOnly = True
        Me.TextBox33.Size = New System.Drawing.Size(32, 20)
        Me.TextBox33.TabIndex = 249
        '
        'TextBox32
        '
        Me.TextBox32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox32.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TextBox32.Location = New System.Drawing.Point(142, 166)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.ReadOnly = True
        Me.TextBox32.Size = New System.Drawing.Size(32, 20)
        Me.TextBox32.TabIndex = 250
        '
        'Label259
        '
        Me.Label259.AutoSize = True
        Me.Label259.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label259.Location = New System.Drawing.Point(106, 20)
        Me.Label259.Name = "Label259"
        Me.Label259.Size = New System.Drawing.Size(0, 13)
        Me.Label259.TabIndex = 312
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label103.ForeColor = System.Drawing.Color.Lime
        Me.Label103.Location = New System.Drawing.Point(3, 300)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(0, 13)
        Me.Label103.TabIndex = 312
        '
        'Label258
        '
        Me.Label258.AutoSize = True
        Me.Label258.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label258.Location = New System.Drawing.Point(145, 20)
        Me.Label258.Name = "Label258"
        Me.Label258.Size = New System.Drawing.Size(0, 13)
        Me.Label258.TabIndex = 313
        '
        'DataGridView1
        '
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(9, 223)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(158, 53)
        Me.DataGridView1.TabIndex = 314
        '
        'Panel3
        '
        Me.Panel3.Controls.Add(Me.DataGridView1)
        Me.Panel3.Controls.Add(Me.Label258)
        Me.Panel3.Controls.Add(Me.Label103)
        Me.Panel3.Controls.Add(Me.Label259)
        Me.Panel3.Controls.Add(Me.TextBox32)
        Me.Panel3.Controls.Add(Me.TextBox33)
        Me.Panel3.Controls.Add(Me.TextBox30)
        Me.Panel3.Controls.Add(Me.TextBox31)
        Me.Panel3.Controls.Add(Me.TextBox28)
        Me.Panel3.Controls.Add(Me.TextBox29)
        Me.Panel3.Controls.Add(Me.TextBox26)
        Me.Panel3.Controls.Add(Me.TextBox27)
        Me.Panel3.Controls.Add(Me.TextBox24)
        Me.Panel3.Controls.Add(Me.TextBox25)
        Me.Panel3.Controls.Add(Me.Label69)
        Me.Panel3.Controls.Add(Me.Label7)
        Me.Panel3.Controls.Add(Me.TextBox22)
        Me.Panel3.Controls.Add(Me.Label243)
        Me.Panel3.Controls.Add(Me.TextBox23)
        Me.Panel3.Controls.Add(Me.Label241)
        Me.Panel3.Controls.Add(Me.Label240)
        Me.Panel3.Controls.Add(Me.Label237)
        Me.Panel3.Controls.Add(Me.Label239)
        Me.Panel3.Controls.Add(Me.Label242)
        Me.Panel3.Controls.Add(Me.Label238)
        Me.Panel3.Location = New System.Drawing.Point(213, 28)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(182, 320)
        Me.Panel3.TabIndex = 314
        '
        'Label224
        '
        Me.Label224.AutoSize = True
        Me.Label224.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label224.Location = New System.Drawing.Point(8, 43)
        Me.Label224.Name = "Label224"
        Me.Label224.Size = New System.Drawing.Size(0, 13)
        Me.Label224.TabIndex = 99
        '
        'Label225
        '
        Me.Label225.AutoSize = True
        Me.Label225.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label225.Location = New System.Drawing.Point(8, 69)
        Me.Label225.Name = "Label225"
        Me.Label225.Size = New System.Drawing.Size(0, 13)
        Me.Label225.TabIndex = 167
        '
        'Label226
        '
        Me.Label226.AutoSize = True
        Me.Label226.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label226.Location = New System.Drawing.Point(8, 95)
        Me.Label226.Name = "Label226"
        Me.Label226.Size = New System.Drawing.Size(0, 13)
        Me.Label226.TabIndex = 169
        '
        'Label227
        '
        Me.Label227.AutoSize = True
        Me.Label227.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label227.Location = New System.Drawing.Point(8, 121)
        Me.Label227.Name = "Label227"
        Me.Label227.Size = New System.Drawing.Size(0, 13)
        Me.Label227.TabIndex = 171
        '
        'Label228
        '
        Me.Label228.AutoSize = True
        Me.Label228.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label228.Location = New System.Drawing.Point(8, 147)
        Me.Label228.Name = "Label228"
        Me.Label228.Size = New System.Drawing.Size(0, 13)
        Me.Label228.TabIndex = 173
        '
        'Label233
        '
        Me.Label233.AutoSize = True
        Me.Label233.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label233.Location = New System.Drawing.Point(8, 173)
    End Sub

#End Region

End Class
