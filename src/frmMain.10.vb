Option Strict Off
Option Explicit On


Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart6()
		Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain))
		With Me.R_optOn_3
			.ForeColor = System.Drawing.Color.White
			.Location = New System.Drawing.Point(392, 24)
			.Name = "R_optOn_3"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 9
			.Text = "ON"
		End With
		With Me.R_lblAlert_3
			.BackColor = System.Drawing.Color.Transparent
			.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Red
			.Location = New System.Drawing.Point(84, 20)
			.Name = "R_lblAlert_3"
			.Size = New System.Drawing.Size(280, 40)
			.TabIndex = 100
			.TabStop = True
			.Text = "REMINDER SOUNDING"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
			.Visible = False
		End With
		With Me.R_lblReset_3
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Red
			.Location = New System.Drawing.Point(176, 16)
			.Name = "R_lblReset_3"
			.Size = New System.Drawing.Size(128, 48)
			.TabIndex = 99
			.TabStop = True
			.Text = "ALARM SOUNDED Click to reset"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
			.Visible = False
		End With
		With Me.R_gbReminder_2
			.BackColor = System.Drawing.Color.DarkGray
			.Controls.AddRange(New System.Windows.Forms.Control() {Me.R_txtNotes_2, Me.R_lblDate_2, Me.R_lblTime_2, Me.R_lblNotes_2, Me.R_lblReminder_2, Me.R_optOff_2, Me.R_optOn_2, Me.R_lblAlert_2, Me.R_lblReset_2})
			.Location = New System.Drawing.Point(24, 80)
			.Name = "R_gbReminder_2"
			.Size = New System.Drawing.Size(448, 72)
			.TabIndex = 91
			.TabStop = False
		End With
		With Me.R_txtNotes_2
			.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.Location = New System.Drawing.Point(176, 40)
			.Multiline = True
			.Name = "R_txtNotes_2"
			.Size = New System.Drawing.Size(184, 20)
			.TabIndex = 98
			.Text = ""
		End With
		With Me.R_lblDate_2
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Yellow
			.Location = New System.Drawing.Point(128, 16)
			.Name = "R_lblDate_2"
			.Size = New System.Drawing.Size(112, 16)
			.TabIndex = 97
			.TabStop = True
			.Text = "Date: 12/12/2007"
			.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		End With
		With Me.R_lblTime_2
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Yellow
			.Location = New System.Drawing.Point(256, 16)
			.Name = "R_lblTime_2"
			.Size = New System.Drawing.Size(104, 16)
			.TabIndex = 96
			.TabStop = True
			.Text = "Time: 12:12 pm"
			.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		End With
		With Me.R_lblNotes_2
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Yellow
			.Location = New System.Drawing.Point(128, 42)
			.Name = "R_lblNotes_2"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 95
			.TabStop = True
			.Text = "Notes"
			.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		End With
		With Me.R_lblReminder_2
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Navy
			.Location = New System.Drawing.Point(8, 16)
			.Name = "R_lblReminder_2"
			.Size = New System.Drawing.Size(104, 48)
			.TabIndex = 40
			.TabStop = True
			.Text = "REMINDER #2"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		End With
		With Me.R_optOff_2
			.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.ForeColor = System.Drawing.Color.White
			.Location = New System.Drawing.Point(392, 48)
			.Name = "R_optOff_2"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 10
			.Text = "OFF"
		End With
		With Me.R_optOn_2
			.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.ForeColor = System.Drawing.Color.White
			.Location = New System.Drawing.Point(392, 24)
			.Name = "R_optOn_2"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 9
			.Text = "ON"
		End With
		With Me.R_lblAlert_2
			.BackColor = System.Drawing.Color.Transparent
			.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Red
			.Location = New System.Drawing.Point(84, 20)
			.Name = "R_lblAlert_2"
			.Size = New System.Drawing.Size(280, 40)
			.TabIndex = 100
			.TabStop = True
			.Text = "REMINDER SOUNDING"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
			.Visible = False
		End With
		With Me.R_lblReset_2
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Red
			.Location = New System.Drawing.Point(176, 16)
			.Name = "R_lblReset_2"
			.Size = New System.Drawing.Size(128, 48)
			.TabIndex = 99
			.TabStop = True
			.Text = "ALARM SOUNDED Click to reset"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
			.Visible = False
		End With
		With Me.R_gbReminder_1
			.BackColor = System.Drawing.Color.DarkGray
			.Controls.AddRange(New System.Windows.Forms.Control() {Me.R_txtNotes_1, Me.R_lblDate_1, Me.R_lblTime_1, Me.R_lblNotes_1, Me.R_lblReminder_1, Me.R_optOff_1, Me.R_optOn_1, Me.R_lblAlert_1, Me.R_lblReset_1})
			.Location = New System.Drawing.Point(24, 8)
			.Name = "R_gbReminder_1"
			.Size = New System.Drawing.Size(448, 72)
			.TabIndex = 90
			.TabStop = False
		End With
		With Me.R_txtNotes_1
			.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.Location = New System.Drawing.Point(176, 40)
			.Multiline = True
			.Name = "R_txtNotes_1"
			.Size = New System.Drawing.Size(184, 20)
			.TabIndex = 98
			.Text = ""
		End With
		With Me.R_lblDate_1
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Yellow
			.Location = New System.Drawing.Point(128, 16)
			.Name = "R_lblDate_1"
			.Size = New System.Drawing.Size(112, 16)
			.TabIndex = 97
			.TabStop = True
			.Text = "Date: 12/12/2007"
			.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		End With
		With Me.R_lblTime_1
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Yellow
			.Location = New System.Drawing.Point(256, 16)
			.Name = "R_lblTime_1"
			.Size = New System.Drawing.Size(104, 16)
			.TabIndex = 96
			.TabStop = True
			.Text = "Time: 12:12 pm"
			.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		End With
		With Me.R_lblNotes_1
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Yellow
			.Location = New System.Drawing.Point(128, 42)
			.Name = "R_lblNotes_1"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 95
			.TabStop = True
			.Text = "Notes"
			.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
		End With
		With Me.R_lblReminder_1
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Navy
			.Location = New System.Drawing.Point(8, 16)
			.Name = "R_lblReminder_1"
			.Size = New System.Drawing.Size(104, 48)
			.TabIndex = 40
			.TabStop = True
			.Text = "REMINDER #1"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		End With
		With Me.R_optOff_1
			.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.ForeColor = System.Drawing.Color.White
			.Location = New System.Drawing.Point(392, 48)
			.Name = "R_optOff_1"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 10
			.Text = "OFF"
		End With
		With Me.R_optOn_1
			.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.ForeColor = System.Drawing.Color.White
			.Location = New System.Drawing.Point(392, 24)
			.Name = "R_optOn_1"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 9
			.Text = "ON"
		End With
		With Me.R_lblAlert_1
			.BackColor = System.Drawing.Color.Transparent
			.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Red
			.Location = New System.Drawing.Point(84, 20)
			.Name = "R_lblAlert_1"
			.Size = New System.Drawing.Size(280, 40)
			.TabIndex = 100
			.TabStop = True
			.Text = "REMINDER SOUNDING"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
			.Visible = False
		End With
		With Me.R_lblReset_1
			.ActiveLinkColor = System.Drawing.Color.Gold
			.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.LinkColor = System.Drawing.Color.Red
			.Location = New System.Drawing.Point(176, 16)
			.Name = "R_lblReset_1"
			.Size = New System.Drawing.Size(128, 48)
			.TabIndex = 99
			.TabStop = True
			.Text = "ALARM SOUNDED Click to reset"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
			.Visible = False
		End With
		With Me.lblOpacity
			.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.ForeColor = System.Drawing.Color.White
			.Location = New System.Drawing.Point(416, 10)
			.Name = "lblOpacity"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 111
			.Text = "Opacity"
			.TextAlign = System.Drawing.ContentAlignment.TopCenter
		End With
		With Me.cboOpacity
			.Increment = New Decimal(New Integer() {5, 0, 0, 0})
			.Location = New System.Drawing.Point(464, 8)
			.Minimum = New Decimal(New Integer() {20, 0, 0, 0})
			.Name = "cboOpacity"
			.Size = New System.Drawing.Size(40, 20)
			.TabIndex = 110
			.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
			.Value = New Decimal(New Integer() {100, 0, 0, 0})
		End With
		Me.A_Timer_1.Interval = 2000
		Me.A_TimerUp_1.Interval = 5000
		Me.A_TimerDelay_1.Interval = 60000
		Me.A_TimerPost_1.Interval = 1000
		With Me.lblSettings
			.LinkColor = System.Drawing.Color.White
			.Location = New System.Drawing.Point(296, 8)
			.Name = "lblSettings"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 114
			.TabStop = True
			.Text = "Settings"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		End With
		Me.A_TimerBeep_1.Interval = 200
		Me.T_Timer_1.Interval = 1000
		Me.T_TimerUp_1.Interval = 5000
		Me.T_TimerBeep_1.Interval = 200
		Me.T_TimerPost_1.Interval = 1000
		Me.TimerToolTip.Interval = 2500
		Me.T_TimerDelay_1.Interval = 1000
		Me.T_TimerPost_2.Interval = 1000
		Me.T_TimerPost_3.Interval = 1000
		Me.T_TimerPost_4.Interval = 1000
		Me.T_TimerPost_5.Interval = 1000
		Me.T_TimerBeep_2.Interval = 200
		Me.T_TimerBeep_3.Interval = 200
		Me.T_TimerBeep_4.Interval = 200
		Me.T_TimerBeep_5.Interval = 200
		Me.T_Timer_2.Interval = 1000
		Me.T_Timer_3.Interval = 1000
		Me.T_Timer_4.Interval = 1000
		Me.T_Timer_5.Interval = 1000
		Me.T_TimerUp_2.Interval = 5000
		Me.T_TimerUp_3.Interval = 5000
		Me.T_TimerUp_4.Interval = 5000
		Me.T_TimerUp_5.Interval = 5000
		Me.T_TimerDelay_2.Interval = 1000
		Me.T_TimerDelay_3.Interval = 1000
		Me.T_TimerDelay_4.Interval = 1000
		Me.T_TimerDelay_5.Interval = 1000
		Me.A_Timer_2.Interval = 2000
		Me.Timer1.Interval = 2000
		Me.A_Timer_3.Interval = 2000
		Me.A_Timer_4.Interval = 2000
		Me.A_Timer_5.Interval = 2000
		Me.A_TimerPost_2.Interval = 1000
		Me.A_TimerPost_3.Interval = 1000
		Me.A_TimerPost_4.Interval = 1000
		Me.A_TimerPost_5.Interval = 1000
		Me.A_TimerUp_2.Interval = 5000
		Me.A_TimerUp_3.Interval = 5000
		Me.A_TimerUp_4.Interval = 5000
		Me.A_TimerUp_5.Interval = 5000
		Me.A_TimerBeep_2.Interval = 200
		Me.A_TimerBeep_3.Interval = 200
		Me.A_TimerBeep_4.Interval = 200
		Me.A_TimerBeep_5.Interval = 200
		Me.A_TimerDelay_2.Interval = 60000
		Me.A_TimerDelay_3.Interval = 60000
		Me.A_TimerDelay_4.Interval = 60000
		Me.A_TimerDelay_5.Interval = 60000
		Me.R_Timer_1.Interval = 20000
		Me.R_Timer_2.Interval = 20000
		Me.R_Timer_3.Interval = 20000
		Me.R_Timer_4.Interval = 20000
		Me.R_Timer_5.Interval = 20000
		Me.R_TimerUp_1.Interval = 5000
		Me.R_TimerUp_2.Interval = 5000
		Me.R_TimerUp_3.Interval = 5000
		Me.R_TimerUp_4.Interval = 5000
		Me.R_TimerUp_5.Interval = 5000
		Me.R_TimerBeep_1.Interval = 200
		Me.R_TimerBeep_2.Interval = 200
		Me.R_TimerBeep_3.Interval = 200
		Me.R_TimerBeep_4.Interval = 200
		Me.R_TimerBeep_5.Interval = 200
		Me.TimerScreenShot.Enabled = True
		Me.TimerScreenShot.Interval = 60000
		With Me.lblSounds
			.LinkColor = System.Drawing.Color.White
			.Location = New System.Drawing.Point(360, 8)
			.Name = "lblSounds"
			.Size = New System.Drawing.Size(48, 16)
			.TabIndex = 115
			.TabStop = True
			.Text = "Sounds"
			.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
		End With
		Me.T_Timer_6.Interval = 1000
		Me.T_Timer_7.Interval = 1000
		Me.T_TimerDelay_6.Interval = 1000
		Me.T_TimerDelay_7.Interval = 1000
		Me.T_TimerUp_6.Interval = 5000
		Me.T_TimerUp_7.Interval = 5000
		Me.T_TimerBeep_6.Interval = 200
		Me.T_TimerBeep_7.Interval = 200
		Me.T_TimerPost_6.Interval = 1000
		Me.T_TimerPost_7.Interval = 1000
		Me.R_TimerBeep_6.Interval = 200
		Me.R_TimerBeep_7.Interval = 200
		Me.R_TimerUp_6.Interval = 5000
		Me.R_TimerUp_7.Interval = 5000
		Me.R_Timer_7.Interval = 20000
		Me.R_Timer_6.Interval = 20000
		Me.A_TimerBeep_6.Interval = 200
		Me.A_TimerBeep_7.Interval = 200
		Me.A_TimerPost_6.Interval = 1000
		Me.A_TimerPost_7.Interval = 1000
		Me.A_TimerUp_6.Interval = 5000
		Me.A_TimerUp_7.Interval = 5000
		Me.A_Timer_6.Interval = 2000
		Me.A_Timer_7.Interval = 2000
		Me.A_TimerDelay_6.Interval = 60000
		Me.A_TimerDelay_7.Interval = 60000
		Me.TimedVersion.Interval = 1000
		With Me.cmdProfiles
			.FlatStyle = System.Windows.Forms.FlatStyle.Flat
			.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.Location = New System.Drawing.Point(455, 34)
			.Name = "cmdProfiles"
			.Size = New System.Drawing.Size(56, 21)
			.TabIndex = 119
			.Text = "PROFILES"
		End With
		Me.ToolTip.SetToolTip(Me.cmdProfiles, "Maintain timer, alarm, reminder names using profile interface")
		With Me.cmdQuick
			.FlatStyle = System.Windows.Forms.FlatStyle.Flat
			.Font = New System.Drawing.Font("Microsoft Sans Serif", 6.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
			.Location = New System.Drawing.Point(391, 34)
			.Name = "cmdQuick"
			.Size = New System.Drawing.Size(64, 21)
			.TabIndex = 120
			.Text = "QUICK EDIT"
		End With
		Me.ToolTip.SetToolTip(Me.cmdQuick, "Rename timer, alarm, reminder quickly")
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(520, 605)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdQuick, Me.cmdProfiles, Me.lblSounds, Me.lblSettings, Me.lblOpacity, Me.cboOpacity, Me.TabControl, Me.lblHelp, Me.Label2, Me.Label1, Me.cboTimers, Me.lblAbout})
		Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
		Me.MaximizeBox = False
		Me.Name = "frmMain"
		Me.Text = "Jalveto Countdown PRO 2.0"
		CType(Me.cboTimers, System.ComponentModel.ISupportInitialize).EndInit()
		Me.TabControl.ResumeLayout(False)
		Me.tabTimer.ResumeLayout(False)
		Me.T_gbTimer_7.ResumeLayout(False)
		Me.T_gbTimer_6.ResumeLayout(False)
		Me.T_gbTimer_2.ResumeLayout(False)
		Me.T_gbTimer_5.ResumeLayout(False)
		Me.T_gbTimer_4.ResumeLayout(False)
		Me.T_gbTimer_3.ResumeLayout(False)
		Me.T_gbTimer_1.ResumeLayout(False)
		Me.tabAlarm.ResumeLayout(False)
		Me.A_gbAlarm_7.ResumeLayout(False)
		Me.A_gbAlarm_6.ResumeLayout(False)
		Me.A_gbAlarm_5.ResumeLayout(False)
		Me.A_gbAlarm_4.ResumeLayout(False)
		Me.A_gbAlarm_3.ResumeLayout(False)
		Me.A_gbAlarm_2.ResumeLayout(False)
		Me.A_gbAlarm_1.ResumeLayout(False)
		Me.tabReminder.ResumeLayout(False)
		Me.R_gbReminder_7.ResumeLayout(False)
		Me.R_gbReminder_6.ResumeLayout(False)
		Me.R_gbReminder_5.ResumeLayout(False)
		Me.R_gbReminder_4.ResumeLayout(False)
		Me.R_gbReminder_3.ResumeLayout(False)
		Me.R_gbReminder_2.ResumeLayout(False)
		Me.R_gbReminder_1.ResumeLayout(False)
		CType(Me.cboOpacity, System.ComponentModel.ISupportInitialize).EndInit()
		Me.ResumeLayout(False)
	End Sub
	
End Class
