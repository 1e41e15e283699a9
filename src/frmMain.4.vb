Option Strict Off
Option Explicit On
Imports VB = Microsoft.VisualBasic
Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart5()
		'A_lblAlert_1
		Me.A_lblAlert_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_lblAlert_1.LinkColor = System.Drawing.Color.Red
		Me.A_lblAlert_1.Location = New System.Drawing.Point(80, 24)
		Me.A_lblAlert_1.Name = "A_lblAlert_1"
		Me.A_lblAlert_1.Size = New System.Drawing.Size(280, 40)
		Me.A_lblAlert_1.TabIndex = 93
		Me.A_lblAlert_1.TabStop = True
		Me.A_lblAlert_1.Text = "ALARM SOUNDING"
		Me.A_lblAlert_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.A_lblAlert_1.Visible = False
		'A_lblSetGoOff_1
		Me.A_lblSetGoOff_1.BackColor = System.Drawing.Color.Transparent
		Me.A_lblSetGoOff_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_lblSetGoOff_1.ForeColor = System.Drawing.Color.AliceBlue
		Me.A_lblSetGoOff_1.Location = New System.Drawing.Point(304, 24)
		Me.A_lblSetGoOff_1.Name = "A_lblSetGoOff_1"
		Me.A_lblSetGoOff_1.Size = New System.Drawing.Size(80, 16)
		Me.A_lblSetGoOff_1.TabIndex = 92
		Me.A_lblSetGoOff_1.Text = "Set To Go Off"
		Me.A_lblSetGoOff_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'A_lblNotify_1
		Me.A_lblNotify_1.BackColor = System.Drawing.Color.Transparent
		Me.A_lblNotify_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_lblNotify_1.ForeColor = System.Drawing.Color.AliceBlue
		Me.A_lblNotify_1.LinkColor = System.Drawing.Color.AliceBlue
		Me.A_lblNotify_1.Location = New System.Drawing.Point(304, 40)
		Me.A_lblNotify_1.Name = "A_lblNotify_1"
		Me.A_lblNotify_1.Size = New System.Drawing.Size(80, 16)
		Me.A_lblNotify_1.TabIndex = 43
		Me.A_lblNotify_1.TabStop = True
		Me.A_lblNotify_1.Text = "MTWRFSSu"
		Me.A_lblNotify_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'A_cboAMPM_1
		Me.A_cboAMPM_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
		Me.A_cboAMPM_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_cboAMPM_1.Location = New System.Drawing.Point(248, 28)
		Me.A_cboAMPM_1.Name = "A_cboAMPM_1"
		Me.A_cboAMPM_1.Size = New System.Drawing.Size(58, 35)
		Me.A_cboAMPM_1.TabIndex = 41
		'A_lblAlarm_1
		Me.A_lblAlarm_1.ActiveLinkColor = System.Drawing.Color.Gold
		Me.A_lblAlarm_1.BackColor = System.Drawing.Color.Transparent
		Me.A_lblAlarm_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_lblAlarm_1.ForeColor = System.Drawing.Color.White
		Me.A_lblAlarm_1.LinkColor = System.Drawing.Color.AliceBlue
		Me.A_lblAlarm_1.Location = New System.Drawing.Point(8, 16)
		Me.A_lblAlarm_1.Name = "A_lblAlarm_1"
		Me.A_lblAlarm_1.Size = New System.Drawing.Size(104, 48)
		Me.A_lblAlarm_1.TabIndex = 40
		Me.A_lblAlarm_1.TabStop = True
		Me.A_lblAlarm_1.Text = "ALARM #1"
		Me.A_lblAlarm_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'A_optOff_1
		Me.A_optOff_1.BackColor = System.Drawing.Color.Transparent
		Me.A_optOff_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_optOff_1.ForeColor = System.Drawing.Color.AliceBlue
		Me.A_optOff_1.Location = New System.Drawing.Point(392, 48)
		Me.A_optOff_1.Name = "A_optOff_1"
		Me.A_optOff_1.Size = New System.Drawing.Size(48, 16)
		Me.A_optOff_1.TabIndex = 10
		Me.A_optOff_1.Text = "OFF"
		'A_optOn_1
		Me.A_optOn_1.BackColor = System.Drawing.Color.Transparent
		Me.A_optOn_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_optOn_1.ForeColor = System.Drawing.Color.AliceBlue
		Me.A_optOn_1.Location = New System.Drawing.Point(392, 24)
		Me.A_optOn_1.Name = "A_optOn_1"
		Me.A_optOn_1.Size = New System.Drawing.Size(48, 16)
		Me.A_optOn_1.TabIndex = 9
		Me.A_optOn_1.Text = "ON"
		'A_txtMin_1
		Me.A_txtMin_1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_txtMin_1.Location = New System.Drawing.Point(176, 24)
		Me.A_txtMin_1.Name = "A_txtMin_1"
		Me.A_txtMin_1.Size = New System.Drawing.Size(64, 44)
		Me.A_txtMin_1.TabIndex = 1
		Me.A_txtMin_1.Text = "0"
		Me.A_txtMin_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'A_lblHour_1
		Me.A_lblHour_1.BackColor = System.Drawing.Color.Transparent
		Me.A_lblHour_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_lblHour_1.ForeColor = System.Drawing.Color.AliceBlue
		Me.A_lblHour_1.Location = New System.Drawing.Point(125, 8)
		Me.A_lblHour_1.Name = "A_lblHour_1"
		Me.A_lblHour_1.Size = New System.Drawing.Size(40, 16)
		Me.A_lblHour_1.TabIndex = 30
		Me.A_lblHour_1.Text = "Hour"
		Me.A_lblHour_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'A_txtHour_1
		Me.A_txtHour_1.BackColor = System.Drawing.Color.White
		Me.A_txtHour_1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_txtHour_1.Location = New System.Drawing.Point(120, 24)
		Me.A_txtHour_1.Name = "A_txtHour_1"
		Me.A_txtHour_1.Size = New System.Drawing.Size(48, 44)
		Me.A_txtHour_1.TabIndex = 0
		Me.A_txtHour_1.Text = "0"
		Me.A_txtHour_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
		'A_lblMin_1
		Me.A_lblMin_1.BackColor = System.Drawing.Color.Transparent
		Me.A_lblMin_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.A_lblMin_1.ForeColor = System.Drawing.Color.AliceBlue
		Me.A_lblMin_1.Location = New System.Drawing.Point(184, 8)
		Me.A_lblMin_1.Name = "A_lblMin_1"
		Me.A_lblMin_1.Size = New System.Drawing.Size(48, 16)
		Me.A_lblMin_1.TabIndex = 28
		Me.A_lblMin_1.Text = "Minutes"
		Me.A_lblMin_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
		'tabReminder
		Me.tabReminder.BackColor = System.Drawing.Color.DarkGray
		Me.tabReminder.Controls.AddRange(New System.Windows.Forms.Control() {Me.R_lblFree, Me.R_gbReminder_7, Me.R_gbReminder_6, Me.R_gbReminder_5, Me.R_gbReminder_4, Me.R_gbReminder_3, Me.R_gbReminder_2, Me.R_gbReminder_1})
		Me.tabReminder.Location = New System.Drawing.Point(4, 25)
		Me.tabReminder.Name = "tabReminder"
		Me.tabReminder.Size = New System.Drawing.Size(496, 539)
		Me.tabReminder.TabIndex = 2
		Me.tabReminder.Text = " Date Reminder "
		'R_lblFree
		Me.R_lblFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblFree.LinkColor = System.Drawing.Color.White
		Me.R_lblFree.Location = New System.Drawing.Point(400, 520)
		Me.R_lblFree.Name = "R_lblFree"
		Me.R_lblFree.Size = New System.Drawing.Size(72, 16)
		Me.R_lblFree.TabIndex = 116
		Me.R_lblFree.TabStop = True
		Me.R_lblFree.Text = "Use Free Ver"
		Me.R_lblFree.TextAlign = System.Drawing.ContentAlignment.TopCenter
		Me.ToolTip.SetToolTip(Me.R_lblFree, "Use Free Version")
		'R_gbReminder_7
		Me.R_gbReminder_7.BackColor = System.Drawing.Color.DarkGray
		Me.R_gbReminder_7.Controls.AddRange(New System.Windows.Forms.Control() {Me.R_txtNotes_7, Me.R_lblDate_7, Me.R_lblTime_7, Me.R_lblNotes_7, Me.R_lblReminder_7, Me.R_optOff_7, Me.R_optOn_7, Me.R_lblAlert_7, Me.R_lblReset_7})
		Me.R_gbReminder_7.Location = New System.Drawing.Point(24, 440)
		Me.R_gbReminder_7.Name = "R_gbReminder_7"
		Me.R_gbReminder_7.Size = New System.Drawing.Size(448, 72)
		Me.R_gbReminder_7.TabIndex = 96
		Me.R_gbReminder_7.TabStop = False
		'R_txtNotes_7
		Me.R_txtNotes_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_txtNotes_7.Location = New System.Drawing.Point(176, 40)
		Me.R_txtNotes_7.Multiline = True
		Me.R_txtNotes_7.Name = "R_txtNotes_7"
		Me.R_txtNotes_7.Size = New System.Drawing.Size(184, 20)
		Me.R_txtNotes_7.TabIndex = 98
		Me.R_txtNotes_7.Text = ""
		'R_lblDate_7
		Me.R_lblDate_7.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblDate_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblDate_7.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblDate_7.Location = New System.Drawing.Point(128, 16)
		Me.R_lblDate_7.Name = "R_lblDate_7"
		Me.R_lblDate_7.Size = New System.Drawing.Size(112, 16)
		Me.R_lblDate_7.TabIndex = 97
		Me.R_lblDate_7.TabStop = True
		Me.R_lblDate_7.Text = "Date: 12/12/2007"
		Me.R_lblDate_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblTime_7
		Me.R_lblTime_7.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblTime_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblTime_7.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblTime_7.Location = New System.Drawing.Point(256, 16)
		Me.R_lblTime_7.Name = "R_lblTime_7"
		Me.R_lblTime_7.Size = New System.Drawing.Size(104, 16)
		Me.R_lblTime_7.TabIndex = 96
		Me.R_lblTime_7.TabStop = True
		Me.R_lblTime_7.Text = "Time: 12:12 pm"
		Me.R_lblTime_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblNotes_7
		Me.R_lblNotes_7.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblNotes_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblNotes_7.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblNotes_7.Location = New System.Drawing.Point(128, 42)
		Me.R_lblNotes_7.Name = "R_lblNotes_7"
		Me.R_lblNotes_7.Size = New System.Drawing.Size(48, 16)
		Me.R_lblNotes_7.TabIndex = 95
		Me.R_lblNotes_7.TabStop = True
		Me.R_lblNotes_7.Text = "Notes"
		Me.R_lblNotes_7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblReminder_7
		Me.R_lblReminder_7.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReminder_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReminder_7.LinkColor = System.Drawing.Color.Navy
		Me.R_lblReminder_7.Location = New System.Drawing.Point(8, 16)
		Me.R_lblReminder_7.Name = "R_lblReminder_7"
		Me.R_lblReminder_7.Size = New System.Drawing.Size(104, 48)
		Me.R_lblReminder_7.TabIndex = 40
		Me.R_lblReminder_7.TabStop = True
		Me.R_lblReminder_7.Text = "REMINDER #7"
		Me.R_lblReminder_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'R_optOff_7
		Me.R_optOff_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOff_7.ForeColor = System.Drawing.Color.White
		Me.R_optOff_7.Location = New System.Drawing.Point(392, 48)
		Me.R_optOff_7.Name = "R_optOff_7"
		Me.R_optOff_7.Size = New System.Drawing.Size(48, 16)
		Me.R_optOff_7.TabIndex = 10
		Me.R_optOff_7.Text = "OFF"
		'R_optOn_7
		Me.R_optOn_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOn_7.ForeColor = System.Drawing.Color.White
		Me.R_optOn_7.Location = New System.Drawing.Point(392, 24)
		Me.R_optOn_7.Name = "R_optOn_7"
		Me.R_optOn_7.Size = New System.Drawing.Size(48, 16)
		Me.R_optOn_7.TabIndex = 9
		Me.R_optOn_7.Text = "ON"
		'R_lblAlert_7
		Me.R_lblAlert_7.BackColor = System.Drawing.Color.Transparent
		Me.R_lblAlert_7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblAlert_7.LinkColor = System.Drawing.Color.Red
		Me.R_lblAlert_7.Location = New System.Drawing.Point(84, 20)
		Me.R_lblAlert_7.Name = "R_lblAlert_7"
		Me.R_lblAlert_7.Size = New System.Drawing.Size(280, 40)
		Me.R_lblAlert_7.TabIndex = 100
		Me.R_lblAlert_7.TabStop = True
		Me.R_lblAlert_7.Text = "REMINDER SOUNDING"
		Me.R_lblAlert_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.R_lblAlert_7.Visible = False
		'R_lblReset_7
		Me.R_lblReset_7.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReset_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReset_7.LinkColor = System.Drawing.Color.Red
		Me.R_lblReset_7.Location = New System.Drawing.Point(176, 16)
		Me.R_lblReset_7.Name = "R_lblReset_7"
		Me.R_lblReset_7.Size = New System.Drawing.Size(128, 48)
		Me.R_lblReset_7.TabIndex = 99
		Me.R_lblReset_7.TabStop = True
		Me.R_lblReset_7.Text = "ALARM SOUNDED Click to reset"
		Me.R_lblReset_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.R_lblReset_7.Visible = False
		'R_gbReminder_6
		Me.R_gbReminder_6.BackColor = System.Drawing.Color.DarkGray
		Me.R_gbReminder_6.Controls.AddRange(New System.Windows.Forms.Control() {Me.R_txtNotes_6, Me.R_lblDate_6, Me.R_lblTime_6, Me.R_lblNotes_6, Me.R_lblReminder_6, Me.R_optOff_6, Me.R_optOn_6, Me.R_lblAlert_6, Me.R_lblReset_6})
		Me.R_gbReminder_6.Location = New System.Drawing.Point(24, 368)
		Me.R_gbReminder_6.Name = "R_gbReminder_6"
		Me.R_gbReminder_6.Size = New System.Drawing.Size(448, 72)
		Me.R_gbReminder_6.TabIndex = 95
		Me.R_gbReminder_6.TabStop = False
		'R_txtNotes_6
		Me.R_txtNotes_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_txtNotes_6.Location = New System.Drawing.Point(176, 40)
		Me.R_txtNotes_6.Multiline = True
		Me.R_txtNotes_6.Name = "R_txtNotes_6"
		Me.R_txtNotes_6.Size = New System.Drawing.Size(184, 20)
		Me.R_txtNotes_6.TabIndex = 98
		Me.R_txtNotes_6.Text = ""
		'R_lblDate_6
		Me.R_lblDate_6.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblDate_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblDate_6.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblDate_6.Location = New System.Drawing.Point(128, 16)
		Me.R_lblDate_6.Name = "R_lblDate_6"
		Me.R_lblDate_6.Size = New System.Drawing.Size(112, 16)
		Me.R_lblDate_6.TabIndex = 97
		Me.R_lblDate_6.TabStop = True
		Me.R_lblDate_6.Text = "Date: 12/12/2007"
		Me.R_lblDate_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblTime_6
		Me.R_lblTime_6.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblTime_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblTime_6.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblTime_6.Location = New System.Drawing.Point(256, 16)
		Me.R_lblTime_6.Name = "R_lblTime_6"
		Me.R_lblTime_6.Size = New System.Drawing.Size(104, 16)
		Me.R_lblTime_6.TabIndex = 96
		Me.R_lblTime_6.TabStop = True
		Me.R_lblTime_6.Text = "Time: 12:12 pm"
		Me.R_lblTime_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblNotes_6
		Me.R_lblNotes_6.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblNotes_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblNotes_6.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblNotes_6.Location = New System.Drawing.Point(128, 42)
		Me.R_lblNotes_6.Name = "R_lblNotes_6"
		Me.R_lblNotes_6.Size = New System.Drawing.Size(48, 16)
		Me.R_lblNotes_6.TabIndex = 95
		Me.R_lblNotes_6.TabStop = True
		Me.R_lblNotes_6.Text = "Notes"
		Me.R_lblNotes_6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblReminder_6
		Me.R_lblReminder_6.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReminder_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReminder_6.LinkColor = System.Drawing.Color.Navy
		Me.R_lblReminder_6.Location = New System.Drawing.Point(8, 16)
		Me.R_lblReminder_6.Name = "R_lblReminder_6"
		Me.R_lblReminder_6.Size = New System.Drawing.Size(104, 48)
		Me.R_lblReminder_6.TabIndex = 40
		Me.R_lblReminder_6.TabStop = True
		Me.R_lblReminder_6.Text = "REMINDER #6"
		Me.R_lblReminder_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'R_optOff_6
		Me.R_optOff_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOff_6.ForeColor = System.Drawing.Color.White
		Me.R_optOff_6.Location = New System.Drawing.Point(392, 48)
		Me.R_optOff_6.Name = "R_optOff_6"
		Me.R_optOff_6.Size = New System.Drawing.Size(48, 16)
		Me.R_optOff_6.TabIndex = 10
		Me.R_optOff_6.Text = "OFF"
		'R_optOn_6
		Me.R_optOn_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOn_6.ForeColor = System.Drawing.Color.White
		Me.R_optOn_6.Location = New System.Drawing.Point(392, 24)
		Me.R_optOn_6.Name = "R_optOn_6"
		Me.R_optOn_6.Size = New System.Drawing.Size(48, 16)
		Me.R_optOn_6.TabIndex = 9
		Me.R_optOn_6.Text = "ON"
		'R_lblAlert_6
		Me.R_lblAlert_6.BackColor = System.Drawing.Color.Transparent
		Me.R_lblAlert_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblAlert_6.LinkColor = System.Drawing.Color.Red
		Me.R_lblAlert_6.Location = New System.Drawing.Point(84, 20)
		Me.R_lblAlert_6.Name = "R_lblAlert_6"
		Me.R_lblAlert_6.Size = New System.Drawing.Size(280, 40)
		Me.R_lblAlert_6.TabIndex = 100
		Me.R_lblAlert_6.TabStop = True
		Me.R_lblAlert_6.Text = "REMINDER SOUNDING"
		Me.R_lblAlert_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.R_lblAlert_6.Visible = False
		'R_lblReset_6
		Me.R_lblReset_6.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReset_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReset_6.LinkColor = System.Drawing.Color.Red
		Me.R_lblReset_6.Location = New System.Drawing.Point(176, 16)
		Me.R_lblReset_6.Name = "R_lblReset_6"
		Me.R_lblReset_6.Size = New System.Drawing.Size(128, 48)
		Me.R_lblReset_6.TabIndex = 99
		Me.R_lblReset_6.TabStop = True
		Me.R_lblReset_6.Text = "ALARM SOUNDED Click to reset"
		Me.R_lblReset_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.R_lblReset_6.Visible = False
		'R_gbReminder_5
		Me.R_gbReminder_5.BackColor = System.Drawing.Color.DarkGray
		Me.R_gbReminder_5.Controls.AddRange(New System.Windows.Forms.Control() {Me.R_txtNotes_5, Me.R_lblDate_5, Me.R_lblTime_5, Me.R_lblNotes_5, Me.R_lblReminder_5, Me.R_optOff_5, Me.R_optOn_5, Me.R_lblAlert_5, Me.R_lblReset_5})
		Me.R_gbReminder_5.Location = New System.Drawing.Point(24, 296)
		Me.R_gbReminder_5.Name = "R_gbReminder_5"
		Me.R_gbReminder_5.Size = New System.Drawing.Size(448, 72)
		Me.R_gbReminder_5.TabIndex = 94
		Me.R_gbReminder_5.TabStop = False
		'R_txtNotes_5
		Me.R_txtNotes_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_txtNotes_5.Location = New System.Drawing.Point(176, 40)
		Me.R_txtNotes_5.Multiline = True
		Me.R_txtNotes_5.Name = "R_txtNotes_5"
		Me.R_txtNotes_5.Size = New System.Drawing.Size(184, 20)
		Me.R_txtNotes_5.TabIndex = 98
		Me.R_txtNotes_5.Text = ""
		'R_lblDate_5
		Me.R_lblDate_5.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblDate_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblDate_5.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblDate_5.Location = New System.Drawing.Point(128, 16)
		Me.R_lblDate_5.Name = "R_lblDate_5"
		Me.R_lblDate_5.Size = New System.Drawing.Size(112, 16)
		Me.R_lblDate_5.TabIndex = 97
		Me.R_lblDate_5.TabStop = True
		Me.R_lblDate_5.Text = "Date: 12/12/2007"
		Me.R_lblDate_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblTime_5
		Me.R_lblTime_5.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblTime_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblTime_5.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblTime_5.Location = New System.Drawing.Point(256, 16)
		Me.R_lblTime_5.Name = "R_lblTime_5"
		Me.R_lblTime_5.Size = New System.Drawing.Size(104, 16)
		Me.R_lblTime_5.TabIndex = 96
		Me.R_lblTime_5.TabStop = True
		Me.R_lblTime_5.Text = "Time: 12:12 pm"
		Me.R_lblTime_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblNotes_5
		Me.R_lblNotes_5.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblNotes_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblNotes_5.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblNotes_5.Location = New System.Drawing.Point(128, 42)
		Me.R_lblNotes_5.Name = "R_lblNotes_5"
		Me.R_lblNotes_5.Size = New System.Drawing.Size(48, 16)
		Me.R_lblNotes_5.TabIndex = 95
		Me.R_lblNotes_5.TabStop = True
		Me.R_lblNotes_5.Text = "Notes"
		Me.R_lblNotes_5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblReminder_5
		Me.R_lblReminder_5.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReminder_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReminder_5.LinkColor = System.Drawing.Color.Navy
		Me.R_lblReminder_5.Location = New System.Drawing.Point(8, 16)
		Me.R_lblReminder_5.Name = "R_lblReminder_5"
		Me.R_lblReminder_5.Size = New System.Drawing.Size(104, 48)
		Me.R_lblReminder_5.TabIndex = 40
		Me.R_lblReminder_5.TabStop = True
		Me.R_lblReminder_5.Text = "REMINDER #5"
		Me.R_lblReminder_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'R_optOff_5
		Me.R_optOff_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOff_5.ForeColor = System.Drawing.Color.White
		Me.R_optOff_5.Location = New System.Drawing.Point(392, 48)
		Me.R_optOff_5.Name = "R_optOff_5"
		Me.R_optOff_5.Size = New System.Drawing.Size(48, 16)
		Me.R_optOff_5.TabIndex = 10
		Me.R_optOff_5.Text = "OFF"
		'R_optOn_5
		Me.R_optOn_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOn_5.ForeColor = System.Drawing.Color.White
		Me.R_optOn_5.Location = New System.Drawing.Point(392, 24)
		Me.R_optOn_5.Name = "R_optOn_5"
		Me.R_optOn_5.Size = New System.Drawing.Size(48, 16)
		Me.R_optOn_5.TabIndex = 9
		Me.R_optOn_5.Text = "ON"
		'R_lblAlert_5
		Me.R_lblAlert_5.BackColor = System.Drawing.Color.Transparent
		Me.R_lblAlert_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblAlert_5.LinkColor = System.Drawing.Color.Red
		Me.R_lblAlert_5.Location = New System.Drawing.Point(84, 20)
		Me.R_lblAlert_5.Name = "R_lblAlert_5"
		Me.R_lblAlert_5.Size = New System.Drawing.Size(280, 40)
		Me.R_lblAlert_5.TabIndex = 100
		Me.R_lblAlert_5.TabStop = True
		Me.R_lblAlert_5.Text = "REMINDER SOUNDING"
		Me.R_lblAlert_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.R_lblAlert_5.Visible = False
		'R_lblReset_5
		Me.R_lblReset_5.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReset_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReset_5.LinkColor = System.Drawing.Color.Red
		Me.R_lblReset_5.Location = New System.Drawing.Point(176, 16)
		Me.R_lblReset_5.Name = "R_lblReset_5"
		Me.R_lblReset_5.Size = New System.Drawing.Size(128, 48)
		Me.R_lblReset_5.TabIndex = 99
		Me.R_lblReset_5.TabStop = True
		Me.R_lblReset_5.Text = "ALARM SOUNDED Click to reset"
		Me.R_lblReset_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.R_lblReset_5.Visible = False
		'R_gbReminder_4
		Me.R_gbReminder_4.BackColor = System.Drawing.Color.DarkGray
		Me.R_gbReminder_4.Controls.AddRange(New System.Windows.Forms.Control() {Me.R_txtNotes_4, Me.R_lblDate_4, Me.R_lblTime_4, Me.R_lblNotes_4, Me.R_lblReminder_4, Me.R_optOff_4, Me.R_optOn_4, Me.R_lblAlert_4, Me.R_lblReset_4})
		Me.R_gbReminder_4.Location = New System.Drawing.Point(24, 224)
		Me.R_gbReminder_4.Name = "R_gbReminder_4"
		Me.R_gbReminder_4.Size = New System.Drawing.Size(448, 72)
		Me.R_gbReminder_4.TabIndex = 93
		Me.R_gbReminder_4.TabStop = False
		'R_txtNotes_4
		Me.R_txtNotes_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_txtNotes_4.Location = New System.Drawing.Point(176, 40)
		Me.R_txtNotes_4.Multiline = True
		Me.R_txtNotes_4.Name = "R_txtNotes_4"
		Me.R_txtNotes_4.Size = New System.Drawing.Size(184, 20)
		Me.R_txtNotes_4.TabIndex = 98
		Me.R_txtNotes_4.Text = ""
		'R_lblDate_4
		Me.R_lblDate_4.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblDate_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblDate_4.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblDate_4.Location = New System.Drawing.Point(128, 16)
		Me.R_lblDate_4.Name = "R_lblDate_4"
		Me.R_lblDate_4.Size = New System.Drawing.Size(112, 16)
		Me.R_lblDate_4.TabIndex = 97
		Me.R_lblDate_4.TabStop = True
		Me.R_lblDate_4.Text = "Date: 12/12/2007"
		Me.R_lblDate_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblTime_4
		Me.R_lblTime_4.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblTime_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblTime_4.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblTime_4.Location = New System.Drawing.Point(256, 16)
		Me.R_lblTime_4.Name = "R_lblTime_4"
		Me.R_lblTime_4.Size = New System.Drawing.Size(104, 16)
		Me.R_lblTime_4.TabIndex = 96
		Me.R_lblTime_4.TabStop = True
		Me.R_lblTime_4.Text = "Time: 12:12 pm"
		Me.R_lblTime_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblNotes_4
		Me.R_lblNotes_4.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblNotes_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblNotes_4.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblNotes_4.Location = New System.Drawing.Point(128, 42)
		Me.R_lblNotes_4.Name = "R_lblNotes_4"
		Me.R_lblNotes_4.Size = New System.Drawing.Size(48, 16)
		Me.R_lblNotes_4.TabIndex = 95
		Me.R_lblNotes_4.TabStop = True
		Me.R_lblNotes_4.Text = "Notes"
		Me.R_lblNotes_4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblReminder_4
		Me.R_lblReminder_4.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReminder_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReminder_4.LinkColor = System.Drawing.Color.Navy
		Me.R_lblReminder_4.Location = New System.Drawing.Point(8, 16)
		Me.R_lblReminder_4.Name = "R_lblReminder_4"
		Me.R_lblReminder_4.Size = New System.Drawing.Size(104, 48)
		Me.R_lblReminder_4.TabIndex = 40
		Me.R_lblReminder_4.TabStop = True
		Me.R_lblReminder_4.Text = "REMINDER #4"
		Me.R_lblReminder_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'R_optOff_4
		Me.R_optOff_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOff_4.ForeColor = System.Drawing.Color.White
		Me.R_optOff_4.Location = New System.Drawing.Point(392, 48)
		Me.R_optOff_4.Name = "R_optOff_4"
		Me.R_optOff_4.Size = New System.Drawing.Size(48, 16)
		Me.R_optOff_4.TabIndex = 10
		Me.R_optOff_4.Text = "OFF"
		'R_optOn_4
		Me.R_optOn_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOn_4.ForeColor = System.Drawing.Color.White
		Me.R_optOn_4.Location = New System.Drawing.Point(392, 24)
		Me.R_optOn_4.Name = "R_optOn_4"
		Me.R_optOn_4.Size = New System.Drawing.Size(48, 16)
		Me.R_optOn_4.TabIndex = 9
		Me.R_optOn_4.Text = "ON"
		'R_lblAlert_4
		Me.R_lblAlert_4.BackColor = System.Drawing.Color.Transparent
		Me.R_lblAlert_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblAlert_4.LinkColor = System.Drawing.Color.Red
		Me.R_lblAlert_4.Location = New System.Drawing.Point(84, 20)
		Me.R_lblAlert_4.Name = "R_lblAlert_4"
		Me.R_lblAlert_4.Size = New System.Drawing.Size(280, 40)
		Me.R_lblAlert_4.TabIndex = 100
		Me.R_lblAlert_4.TabStop = True
		Me.R_lblAlert_4.Text = "REMINDER SOUNDING"
		Me.R_lblAlert_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.R_lblAlert_4.Visible = False
		'R_lblReset_4
		Me.R_lblReset_4.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReset_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReset_4.LinkColor = System.Drawing.Color.Red
		Me.R_lblReset_4.Location = New System.Drawing.Point(176, 16)
		Me.R_lblReset_4.Name = "R_lblReset_4"
		Me.R_lblReset_4.Size = New System.Drawing.Size(128, 48)
		Me.R_lblReset_4.TabIndex = 99
		Me.R_lblReset_4.TabStop = True
		Me.R_lblReset_4.Text = "ALARM SOUNDED Click to reset"
		Me.R_lblReset_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		Me.R_lblReset_4.Visible = False
		'R_gbReminder_3
		Me.R_gbReminder_3.BackColor = System.Drawing.Color.DarkGray
		Me.R_gbReminder_3.Controls.AddRange(New System.Windows.Forms.Control() {Me.R_txtNotes_3, Me.R_lblDate_3, Me.R_lblTime_3, Me.R_lblNotes_3, Me.R_lblReminder_3, Me.R_optOff_3, Me.R_optOn_3, Me.R_lblAlert_3, Me.R_lblReset_3})
		Me.R_gbReminder_3.Location = New System.Drawing.Point(24, 152)
		Me.R_gbReminder_3.Name = "R_gbReminder_3"
		Me.R_gbReminder_3.Size = New System.Drawing.Size(448, 72)
		Me.R_gbReminder_3.TabIndex = 92
		Me.R_gbReminder_3.TabStop = False
		'R_txtNotes_3
		Me.R_txtNotes_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_txtNotes_3.Location = New System.Drawing.Point(176, 40)
		Me.R_txtNotes_3.Multiline = True
		Me.R_txtNotes_3.Name = "R_txtNotes_3"
		Me.R_txtNotes_3.Size = New System.Drawing.Size(184, 20)
		Me.R_txtNotes_3.TabIndex = 98
		Me.R_txtNotes_3.Text = ""
		'R_lblDate_3
		Me.R_lblDate_3.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblDate_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblDate_3.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblDate_3.Location = New System.Drawing.Point(128, 16)
		Me.R_lblDate_3.Name = "R_lblDate_3"
		Me.R_lblDate_3.Size = New System.Drawing.Size(112, 16)
		Me.R_lblDate_3.TabIndex = 97
		Me.R_lblDate_3.TabStop = True
		Me.R_lblDate_3.Text = "Date: 12/12/2007"
		Me.R_lblDate_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblTime_3
		Me.R_lblTime_3.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblTime_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblTime_3.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblTime_3.Location = New System.Drawing.Point(256, 16)
		Me.R_lblTime_3.Name = "R_lblTime_3"
		Me.R_lblTime_3.Size = New System.Drawing.Size(104, 16)
		Me.R_lblTime_3.TabIndex = 96
		Me.R_lblTime_3.TabStop = True
		Me.R_lblTime_3.Text = "Time: 12:12 pm"
		Me.R_lblTime_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblNotes_3
		Me.R_lblNotes_3.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblNotes_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblNotes_3.LinkColor = System.Drawing.Color.Yellow
		Me.R_lblNotes_3.Location = New System.Drawing.Point(128, 42)
		Me.R_lblNotes_3.Name = "R_lblNotes_3"
		Me.R_lblNotes_3.Size = New System.Drawing.Size(48, 16)
		Me.R_lblNotes_3.TabIndex = 95
		Me.R_lblNotes_3.TabStop = True
		Me.R_lblNotes_3.Text = "Notes"
		Me.R_lblNotes_3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		'R_lblReminder_3
		Me.R_lblReminder_3.ActiveLinkColor = System.Drawing.Color.Gold
		Me.R_lblReminder_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_lblReminder_3.LinkColor = System.Drawing.Color.Navy
		Me.R_lblReminder_3.Location = New System.Drawing.Point(8, 16)
		Me.R_lblReminder_3.Name = "R_lblReminder_3"
		Me.R_lblReminder_3.Size = New System.Drawing.Size(104, 48)
		Me.R_lblReminder_3.TabIndex = 40
		Me.R_lblReminder_3.TabStop = True
		Me.R_lblReminder_3.Text = "REMINDER #3"
		Me.R_lblReminder_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		'R_optOff_3
		Me.R_optOff_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.R_optOff_3.ForeColor = System.Drawing.Color.White
		Me.R_optOff_3.Location = New System.Drawing.Point(392, 48)
		Me.R_optOff_3.Name = "R_optOff_3"
		Me.R_optOff_3.Size = New System.Drawing.Size(48, 16)
		Me.R_optOff_3.TabIndex = 10
		Me.R_optOff_3.Text = "OFF"
		'R_optOn_3
		Me.R_optOn_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
	End Sub
#End Region 
End Class
