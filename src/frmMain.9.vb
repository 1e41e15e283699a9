Option Strict Off
Option Explicit On

Imports System.Data.OleDb
Imports System.Media

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart4()
        'A_txtMin_6
        Me.A_txtMin_6.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_6.Name = "A_txtMin_6"
        Me.A_txtMin_6.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_6.TabIndex = 1
        Me.A_txtMin_6.Text = "0"
        Me.A_txtMin_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblHour_6
        Me.A_lblHour_6.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_6.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_6.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_6.Name = "A_lblHour_6"
        Me.A_lblHour_6.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_6.TabIndex = 30
        Me.A_lblHour_6.Text = "Hour"
        Me.A_lblHour_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_txtHour_6
        Me.A_txtHour_6.BackColor = System.Drawing.Color.White
        Me.A_txtHour_6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_6.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_6.Name = "A_txtHour_6"
        Me.A_txtHour_6.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_6.TabIndex = 0
        Me.A_txtHour_6.Text = "0"
        Me.A_txtHour_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblMin_6
        Me.A_lblMin_6.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_6.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_6.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_6.Name = "A_lblMin_6"
        Me.A_lblMin_6.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_6.TabIndex = 28
        Me.A_lblMin_6.Text = "Minutes"
        Me.A_lblMin_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_gbAlarm_5
        Me.A_gbAlarm_5.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblPost_5, Me.A_lblAlert_5, Me.A_lblSetGoOff_5, Me.A_lblNotify_5, Me.A_cboAMPM_5, Me.A_lblAlarm_5, Me.A_optOff_5, Me.A_optOn_5, Me.A_txtMin_5, Me.A_lblHour_5, Me.A_txtHour_5, Me.A_lblMin_5})
        Me.A_gbAlarm_5.Location = New System.Drawing.Point(24, 296)
        Me.A_gbAlarm_5.Name = "A_gbAlarm_5"
        Me.A_gbAlarm_5.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_5.TabIndex = 95
        Me.A_gbAlarm_5.TabStop = False
        'A_lblPost_5
        Me.A_lblPost_5.BackColor = System.Drawing.Color.Transparent
        Me.A_lblPost_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_lblPost_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblPost_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A_lblPost_5.LinkColor = System.Drawing.Color.Red
        Me.A_lblPost_5.Location = New System.Drawing.Point(344, 24)
        Me.A_lblPost_5.Name = "A_lblPost_5"
        Me.A_lblPost_5.Size = New System.Drawing.Size(88, 40)
        Me.A_lblPost_5.TabIndex = 94
        Me.A_lblPost_5.TabStop = True
        Me.A_lblPost_5.Text = "(+) 00:00:00"
        Me.A_lblPost_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblPost_5.Visible = False
        'A_lblAlert_5
        Me.A_lblAlert_5.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlert_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlert_5.LinkColor = System.Drawing.Color.Red
        Me.A_lblAlert_5.Location = New System.Drawing.Point(80, 24)
        Me.A_lblAlert_5.Name = "A_lblAlert_5"
        Me.A_lblAlert_5.Size = New System.Drawing.Size(280, 40)
        Me.A_lblAlert_5.TabIndex = 93
        Me.A_lblAlert_5.TabStop = True
        Me.A_lblAlert_5.Text = "ALARM SOUNDING"
        Me.A_lblAlert_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblAlert_5.Visible = False
        'A_lblSetGoOff_5
        Me.A_lblSetGoOff_5.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_5.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_5.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_5.Name = "A_lblSetGoOff_5"
        Me.A_lblSetGoOff_5.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_5.TabIndex = 92
        Me.A_lblSetGoOff_5.Text = "Set To Go Off"
        Me.A_lblSetGoOff_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_lblNotify_5
        Me.A_lblNotify_5.BackColor = System.Drawing.Color.Transparent
        Me.A_lblNotify_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblNotify_5.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_5.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_5.Location = New System.Drawing.Point(304, 40)
        Me.A_lblNotify_5.Name = "A_lblNotify_5"
        Me.A_lblNotify_5.Size = New System.Drawing.Size(80, 16)
        Me.A_lblNotify_5.TabIndex = 43
        Me.A_lblNotify_5.TabStop = True
        Me.A_lblNotify_5.Text = "MTWRFSSu"
        Me.A_lblNotify_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_cboAMPM_5
        Me.A_cboAMPM_5.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_5.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_5.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_5.Name = "A_cboAMPM_5"
        Me.A_cboAMPM_5.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_5.TabIndex = 41
        'A_lblAlarm_5
        Me.A_lblAlarm_5.ActiveLinkColor = System.Drawing.Color.Gold
        Me.A_lblAlarm_5.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlarm_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlarm_5.ForeColor = System.Drawing.Color.White
        Me.A_lblAlarm_5.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblAlarm_5.Location = New System.Drawing.Point(8, 16)
        Me.A_lblAlarm_5.Name = "A_lblAlarm_5"
        Me.A_lblAlarm_5.Size = New System.Drawing.Size(104, 48)
        Me.A_lblAlarm_5.TabIndex = 40
        Me.A_lblAlarm_5.TabStop = True
        Me.A_lblAlarm_5.Text = "ALARM #5"
        Me.A_lblAlarm_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A_optOff_5
        Me.A_optOff_5.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_5.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_5.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_5.Name = "A_optOff_5"
        Me.A_optOff_5.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_5.TabIndex = 10
        Me.A_optOff_5.Text = "OFF"
        'A_optOn_5
        Me.A_optOn_5.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_5.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_5.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_5.Name = "A_optOn_5"
        Me.A_optOn_5.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_5.TabIndex = 9
        Me.A_optOn_5.Text = "ON"
        'A_txtMin_5
        Me.A_txtMin_5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtMin_5.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_5.Name = "A_txtMin_5"
        Me.A_txtMin_5.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_5.TabIndex = 1
        Me.A_txtMin_5.Text = "0"
        Me.A_txtMin_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblHour_5
        Me.A_lblHour_5.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_5.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_5.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_5.Name = "A_lblHour_5"
        Me.A_lblHour_5.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_5.TabIndex = 30
        Me.A_lblHour_5.Text = "Hour"
        Me.A_lblHour_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_txtHour_5
        Me.A_txtHour_5.BackColor = System.Drawing.Color.White
        Me.A_txtHour_5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_5.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_5.Name = "A_txtHour_5"
        Me.A_txtHour_5.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_5.TabIndex = 0
        Me.A_txtHour_5.Text = "0"
        Me.A_txtHour_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblMin_5
        Me.A_lblMin_5.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_5.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_5.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_5.Name = "A_lblMin_5"
        Me.A_lblMin_5.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_5.TabIndex = 28
        Me.A_lblMin_5.Text = "Minutes"
        Me.A_lblMin_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_gbAlarm_4
        Me.A_gbAlarm_4.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblPost_4, Me.A_lblAlert_4, Me.A_lblSetGoOff_4, Me.A_lblNotify_4, Me.A_cboAMPM_4, Me.A_lblAlarm_4, Me.A_optOff_4, Me.A_optOn_4, Me.A_txtMin_4, Me.A_lblHour_4, Me.A_txtHour_4, Me.A_lblMin_4})
        Me.A_gbAlarm_4.Location = New System.Drawing.Point(24, 224)
        Me.A_gbAlarm_4.Name = "A_gbAlarm_4"
        Me.A_gbAlarm_4.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_4.TabIndex = 94
        Me.A_gbAlarm_4.TabStop = False
        'A_lblPost_4
        Me.A_lblPost_4.BackColor = System.Drawing.Color.Transparent
        Me.A_lblPost_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_lblPost_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblPost_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A_lblPost_4.LinkColor = System.Drawing.Color.Red
        Me.A_lblPost_4.Location = New System.Drawing.Point(344, 24)
        Me.A_lblPost_4.Name = "A_lblPost_4"
        Me.A_lblPost_4.Size = New System.Drawing.Size(88, 40)
        Me.A_lblPost_4.TabIndex = 94
        Me.A_lblPost_4.TabStop = True
        Me.A_lblPost_4.Text = "(+) 00:00:00"
        Me.A_lblPost_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblPost_4.Visible = False
        'A_lblAlert_4
        Me.A_lblAlert_4.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlert_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlert_4.LinkColor = System.Drawing.Color.Red
        Me.A_lblAlert_4.Location = New System.Drawing.Point(80, 24)
        Me.A_lblAlert_4.Name = "A_lblAlert_4"
        Me.A_lblAlert_4.Size = New System.Drawing.Size(280, 40)
        Me.A_lblAlert_4.TabIndex = 93
        Me.A_lblAlert_4.TabStop = True
        Me.A_lblAlert_4.Text = "ALARM SOUNDING"
        Me.A_lblAlert_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblAlert_4.Visible = False
        'A_lblSetGoOff_4
        Me.A_lblSetGoOff_4.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_4.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_4.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_4.Name = "A_lblSetGoOff_4"
        Me.A_lblSetGoOff_4.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_4.TabIndex = 92
        Me.A_lblSetGoOff_4.Text = "Set To Go Off"
        Me.A_lblSetGoOff_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_lblNotify_4
        Me.A_lblNotify_4.BackColor = System.Drawing.Color.Transparent
        Me.A_lblNotify_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblNotify_4.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_4.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_4.Location = New System.Drawing.Point(304, 40)
        Me.A_lblNotify_4.Name = "A_lblNotify_4"
        Me.A_lblNotify_4.Size = New System.Drawing.Size(80, 16)
        Me.A_lblNotify_4.TabIndex = 43
        Me.A_lblNotify_4.TabStop = True
        Me.A_lblNotify_4.Text = "MTWRFSSu"
        Me.A_lblNotify_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_cboAMPM_4
        Me.A_cboAMPM_4.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_4.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_4.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_4.Name = "A_cboAMPM_4"
        Me.A_cboAMPM_4.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_4.TabIndex = 41
        'A_lblAlarm_4
        Me.A_lblAlarm_4.ActiveLinkColor = System.Drawing.Color.Gold
        Me.A_lblAlarm_4.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlarm_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlarm_4.ForeColor = System.Drawing.Color.White
        Me.A_lblAlarm_4.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblAlarm_4.Location = New System.Drawing.Point(8, 16)
        Me.A_lblAlarm_4.Name = "A_lblAlarm_4"
        Me.A_lblAlarm_4.Size = New System.Drawing.Size(104, 48)
        Me.A_lblAlarm_4.TabIndex = 40
        Me.A_lblAlarm_4.TabStop = True
        Me.A_lblAlarm_4.Text = "ALARM #4"
        Me.A_lblAlarm_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A_optOff_4
        Me.A_optOff_4.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_4.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_4.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_4.Name = "A_optOff_4"
        Me.A_optOff_4.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_4.TabIndex = 10
        Me.A_optOff_4.Text = "OFF"
        'A_optOn_4
        Me.A_optOn_4.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_4.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_4.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_4.Name = "A_optOn_4"
        Me.A_optOn_4.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_4.TabIndex = 9
        Me.A_optOn_4.Text = "ON"
        'A_txtMin_4
        Me.A_txtMin_4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtMin_4.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_4.Name = "A_txtMin_4"
        Me.A_txtMin_4.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_4.TabIndex = 1
        Me.A_txtMin_4.Text = "0"
        Me.A_txtMin_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblHour_4
        Me.A_lblHour_4.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_4.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_4.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_4.Name = "A_lblHour_4"
        Me.A_lblHour_4.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_4.TabIndex = 30
        Me.A_lblHour_4.Text = "Hour"
        Me.A_lblHour_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_txtHour_4
        Me.A_txtHour_4.BackColor = System.Drawing.Color.White
        Me.A_txtHour_4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_4.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_4.Name = "A_txtHour_4"
        Me.A_txtHour_4.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_4.TabIndex = 0
        Me.A_txtHour_4.Text = "0"
        Me.A_txtHour_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblMin_4
        Me.A_lblMin_4.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_4.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_4.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_4.Name = "A_lblMin_4"
        Me.A_lblMin_4.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_4.TabIndex = 28
        Me.A_lblMin_4.Text = "Minutes"
        Me.A_lblMin_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_gbAlarm_3
        Me.A_gbAlarm_3.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblPost_3, Me.A_lblAlert_3, Me.A_lblSetGoOff_3, Me.A_lblNotify_3, Me.A_cboAMPM_3, Me.A_lblAlarm_3, Me.A_optOff_3, Me.A_optOn_3, Me.A_txtMin_3, Me.A_lblHour_3, Me.A_txtHour_3, Me.A_lblMin_3})
        Me.A_gbAlarm_3.Location = New System.Drawing.Point(24, 152)
        Me.A_gbAlarm_3.Name = "A_gbAlarm_3"
        Me.A_gbAlarm_3.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_3.TabIndex = 93
        Me.A_gbAlarm_3.TabStop = False
        'A_lblPost_3
        Me.A_lblPost_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblPost_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_lblPost_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblPost_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A_lblPost_3.LinkColor = System.Drawing.Color.Red
        Me.A_lblPost_3.Location = New System.Drawing.Point(344, 24)
        Me.A_lblPost_3.Name = "A_lblPost_3"
        Me.A_lblPost_3.Size = New System.Drawing.Size(88, 40)
        Me.A_lblPost_3.TabIndex = 94
        Me.A_lblPost_3.TabStop = True
        Me.A_lblPost_3.Text = "(+) 00:00:00"
        Me.A_lblPost_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblPost_3.Visible = False
        'A_lblAlert_3
        Me.A_lblAlert_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlert_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlert_3.LinkColor = System.Drawing.Color.Red
        Me.A_lblAlert_3.Location = New System.Drawing.Point(80, 24)
        Me.A_lblAlert_3.Name = "A_lblAlert_3"
        Me.A_lblAlert_3.Size = New System.Drawing.Size(280, 40)
        Me.A_lblAlert_3.TabIndex = 93
        Me.A_lblAlert_3.TabStop = True
        Me.A_lblAlert_3.Text = "ALARM SOUNDING"
        Me.A_lblAlert_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblAlert_3.Visible = False
        'A_lblSetGoOff_3
        Me.A_lblSetGoOff_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_3.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_3.Name = "A_lblSetGoOff_3"
        Me.A_lblSetGoOff_3.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_3.TabIndex = 92
        Me.A_lblSetGoOff_3.Text = "Set To Go Off"
        Me.A_lblSetGoOff_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_lblNotify_3
        Me.A_lblNotify_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblNotify_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblNotify_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_3.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_3.Location = New System.Drawing.Point(304, 40)
        Me.A_lblNotify_3.Name = "A_lblNotify_3"
        Me.A_lblNotify_3.Size = New System.Drawing.Size(80, 16)
        Me.A_lblNotify_3.TabIndex = 43
        Me.A_lblNotify_3.TabStop = True
        Me.A_lblNotify_3.Text = "MTWRFSSu"
        Me.A_lblNotify_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_cboAMPM_3
        Me.A_cboAMPM_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_3.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_3.Name = "A_cboAMPM_3"
        Me.A_cboAMPM_3.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_3.TabIndex = 41
        'A_lblAlarm_3
        Me.A_lblAlarm_3.ActiveLinkColor = System.Drawing.Color.Gold
        Me.A_lblAlarm_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlarm_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlarm_3.ForeColor = System.Drawing.Color.White
        Me.A_lblAlarm_3.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblAlarm_3.Location = New System.Drawing.Point(8, 16)
        Me.A_lblAlarm_3.Name = "A_lblAlarm_3"
        Me.A_lblAlarm_3.Size = New System.Drawing.Size(104, 48)
        Me.A_lblAlarm_3.TabIndex = 40
        Me.A_lblAlarm_3.TabStop = True
        Me.A_lblAlarm_3.Text = "ALARM #3"
        Me.A_lblAlarm_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A_optOff_3
        Me.A_optOff_3.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_3.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_3.Name = "A_optOff_3"
        Me.A_optOff_3.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_3.TabIndex = 10
        Me.A_optOff_3.Text = "OFF"
        'A_optOn_3
        Me.A_optOn_3.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_3.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_3.Name = "A_optOn_3"
        Me.A_optOn_3.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_3.TabIndex = 9
        Me.A_optOn_3.Text = "ON"
        'A_txtMin_3
        Me.A_txtMin_3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtMin_3.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_3.Name = "A_txtMin_3"
        Me.A_txtMin_3.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_3.TabIndex = 1
        Me.A_txtMin_3.Text = "0"
        Me.A_txtMin_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblHour_3
        Me.A_lblHour_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_3.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_3.Name = "A_lblHour_3"
        Me.A_lblHour_3.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_3.TabIndex = 30
        Me.A_lblHour_3.Text = "Hour"
        Me.A_lblHour_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_txtHour_3
        Me.A_txtHour_3.BackColor = System.Drawing.Color.White
        Me.A_txtHour_3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_3.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_3.Name = "A_txtHour_3"
        Me.A_txtHour_3.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_3.TabIndex = 0
        Me.A_txtHour_3.Text = "0"
        Me.A_txtHour_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblMin_3
        Me.A_lblMin_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_3.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_3.Name = "A_lblMin_3"
        Me.A_lblMin_3.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_3.TabIndex = 28
        Me.A_lblMin_3.Text = "Minutes"
        Me.A_lblMin_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_gbAlarm_2
        Me.A_gbAlarm_2.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblPost_2, Me.A_lblAlert_2, Me.A_lblSetGoOff_2, Me.A_lblNotify_2, Me.A_cboAMPM_2, Me.A_lblAlarm_2, Me.A_optOff_2, Me.A_optOn_2, Me.A_txtMin_2, Me.A_lblHour_2, Me.A_txtHour_2, Me.A_lblMin_2})
        Me.A_gbAlarm_2.Location = New System.Drawing.Point(24, 80)
        Me.A_gbAlarm_2.Name = "A_gbAlarm_2"
        Me.A_gbAlarm_2.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_2.TabIndex = 92
        Me.A_gbAlarm_2.TabStop = False
        'A_lblPost_2
        Me.A_lblPost_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblPost_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_lblPost_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblPost_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A_lblPost_2.LinkColor = System.Drawing.Color.Red
        Me.A_lblPost_2.Location = New System.Drawing.Point(344, 24)
        Me.A_lblPost_2.Name = "A_lblPost_2"
        Me.A_lblPost_2.Size = New System.Drawing.Size(88, 40)
        Me.A_lblPost_2.TabIndex = 96
        Me.A_lblPost_2.TabStop = True
        Me.A_lblPost_2.Text = "(+) 00:00:00"
        Me.A_lblPost_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblPost_2.Visible = False
        'A_lblAlert_2
        Me.A_lblAlert_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlert_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlert_2.LinkColor = System.Drawing.Color.Red
        Me.A_lblAlert_2.Location = New System.Drawing.Point(80, 24)
        Me.A_lblAlert_2.Name = "A_lblAlert_2"
        Me.A_lblAlert_2.Size = New System.Drawing.Size(280, 40)
        Me.A_lblAlert_2.TabIndex = 95
        Me.A_lblAlert_2.TabStop = True
        Me.A_lblAlert_2.Text = "ALARM SOUNDING"
        Me.A_lblAlert_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblAlert_2.Visible = False
        'A_lblSetGoOff_2
        Me.A_lblSetGoOff_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_2.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_2.Name = "A_lblSetGoOff_2"
        Me.A_lblSetGoOff_2.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_2.TabIndex = 92
        Me.A_lblSetGoOff_2.Text = "Set To Go Off"
        Me.A_lblSetGoOff_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_lblNotify_2
        Me.A_lblNotify_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblNotify_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblNotify_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_2.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_2.Location = New System.Drawing.Point(304, 40)
        Me.A_lblNotify_2.Name = "A_lblNotify_2"
        Me.A_lblNotify_2.Size = New System.Drawing.Size(80, 16)
        Me.A_lblNotify_2.TabIndex = 43
        Me.A_lblNotify_2.TabStop = True
        Me.A_lblNotify_2.Text = "MTWRFSSu"
        Me.A_lblNotify_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_cboAMPM_2
        Me.A_cboAMPM_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_2.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_2.Name = "A_cboAMPM_2"
        Me.A_cboAMPM_2.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_2.TabIndex = 41
        'A_lblAlarm_2
        Me.A_lblAlarm_2.ActiveLinkColor = System.Drawing.Color.Gold
        Me.A_lblAlarm_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlarm_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlarm_2.ForeColor = System.Drawing.Color.White
        Me.A_lblAlarm_2.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblAlarm_2.Location = New System.Drawing.Point(8, 16)
        Me.A_lblAlarm_2.Name = "A_lblAlarm_2"
        Me.A_lblAlarm_2.Size = New System.Drawing.Size(104, 48)
        Me.A_lblAlarm_2.TabIndex = 40
        Me.A_lblAlarm_2.TabStop = True
        Me.A_lblAlarm_2.Text = "ALARM #2"
        Me.A_lblAlarm_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        'A_optOff_2
        Me.A_optOff_2.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_2.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_2.Name = "A_optOff_2"
        Me.A_optOff_2.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_2.TabIndex = 10
        Me.A_optOff_2.Text = "OFF"
        'A_optOn_2
        Me.A_optOn_2.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_2.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_2.Name = "A_optOn_2"
        Me.A_optOn_2.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_2.TabIndex = 9
        Me.A_optOn_2.Text = "ON"
        'A_txtMin_2
        Me.A_txtMin_2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtMin_2.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_2.Name = "A_txtMin_2"
        Me.A_txtMin_2.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_2.TabIndex = 1
        Me.A_txtMin_2.Text = "0"
        Me.A_txtMin_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblHour_2
        Me.A_lblHour_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_2.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_2.Name = "A_lblHour_2"
        Me.A_lblHour_2.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_2.TabIndex = 30
        Me.A_lblHour_2.Text = "Hour"
        Me.A_lblHour_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_txtHour_2
        Me.A_txtHour_2.BackColor = System.Drawing.Color.White
        Me.A_txtHour_2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_2.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_2.Name = "A_txtHour_2"
        Me.A_txtHour_2.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_2.TabIndex = 0
        Me.A_txtHour_2.Text = "0"
        Me.A_txtHour_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        'A_lblMin_2
        Me.A_lblMin_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_2.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_2.Name = "A_lblMin_2"
        Me.A_lblMin_2.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_2.TabIndex = 28
        Me.A_lblMin_2.Text = "Minutes"
        Me.A_lblMin_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        'A_gbAlarm_1
        Me.A_gbAlarm_1.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblPost_1, Me.A_lblAlert_1, Me.A_lblSetGoOff_1, Me.A_lblNotify_1, Me.A_cboAMPM_1, Me.A_lblAlarm_1, Me.A_optOff_1, Me.A_optOn_1, Me.A_txtMin_1, Me.A_lblHour_1, Me.A_txtHour_1, Me.A_lblMin_1})
        Me.A_gbAlarm_1.Location = New System.Drawing.Point(24, 8)
        Me.A_gbAlarm_1.Name = "A_gbAlarm_1"
        Me.A_gbAlarm_1.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_1.TabIndex = 89
        Me.A_gbAlarm_1.TabStop = False
        'A_lblPost_1
        Me.A_lblPost_1.BackColor = System.Drawing.Color.Transparent
        Me.A_lblPost_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_lblPost_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblPost_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A_lblPost_1.LinkColor = System.Drawing.Color.Red
        Me.A_lblPost_1.Location = New System.Drawing.Point(344, 24)
        Me.A_lblPost_1.Name = "A_lblPost_1"
        Me.A_lblPost_1.Size = New System.Drawing.Size(88, 40)
        Me.A_lblPost_1.TabIndex = 94
        Me.A_lblPost_1.TabStop = True
        Me.A_lblPost_1.Text = "(+) 00:00:00"
        Me.A_lblPost_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblPost_1.Visible = False
        'A_lblAlert_1
        Me.A_lblAlert_1.BackColor = System.Drawing.Color.Transparent
    End Sub
End Class
