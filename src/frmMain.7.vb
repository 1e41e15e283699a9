Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()

        '
        'T_lblReset_6
        '
        Me.T_lblReset_6.Location = New System.Drawing.Point(384, 48)
        Me.T_lblReset_6.Name = "T_lblReset_6"
        Me.T_lblReset_6.Size = New System.Drawing.Size(48, 16)
        Me.T_lblReset_6.TabIndex = 16
        Me.T_lblReset_6.TabStop = True
        Me.T_lblReset_6.Text = "RESET"
        Me.T_lblReset_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblActive_6
        '
        Me.T_lblActive_6.BackColor = System.Drawing.Color.Transparent
        Me.T_lblActive_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblActive_6.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblActive_6.Location = New System.Drawing.Point(376, 16)
        Me.T_lblActive_6.Name = "T_lblActive_6"
        Me.T_lblActive_6.Size = New System.Drawing.Size(64, 16)
        Me.T_lblActive_6.TabIndex = 15
        Me.T_lblActive_6.TabStop = True
        Me.T_lblActive_6.Text = "ACTIVATE"
        Me.T_lblActive_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_optDown_6
        '
        Me.T_optDown_6.ForeColor = System.Drawing.Color.White
        Me.T_optDown_6.Location = New System.Drawing.Point(328, 48)
        Me.T_optDown_6.Name = "T_optDown_6"
        Me.T_optDown_6.Size = New System.Drawing.Size(48, 16)
        Me.T_optDown_6.TabIndex = 10
        Me.T_optDown_6.Text = "( - )"
        '
        'T_optUp_6
        '
        Me.T_optUp_6.ForeColor = System.Drawing.Color.White
        Me.T_optUp_6.Location = New System.Drawing.Point(328, 24)
        Me.T_optUp_6.Name = "T_optUp_6"
        Me.T_optUp_6.Size = New System.Drawing.Size(48, 16)
        Me.T_optUp_6.TabIndex = 9
        Me.T_optUp_6.Text = "( + )"
        '
        'T_txtSec_6
        '
        Me.T_txtSec_6.BackColor = System.Drawing.SystemColors.Window
        Me.T_txtSec_6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtSec_6.Location = New System.Drawing.Point(256, 24)
        Me.T_txtSec_6.Name = "T_txtSec_6"
        Me.T_txtSec_6.Size = New System.Drawing.Size(64, 44)
        Me.T_txtSec_6.TabIndex = 2
        Me.T_txtSec_6.Text = "0"
        Me.T_txtSec_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_txtMin_6
        '
        Me.T_txtMin_6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtMin_6.Location = New System.Drawing.Point(176, 24)
        Me.T_txtMin_6.Name = "T_txtMin_6"
        Me.T_txtMin_6.Size = New System.Drawing.Size(64, 44)
        Me.T_txtMin_6.TabIndex = 1
        Me.T_txtMin_6.Text = "0"
        Me.T_txtMin_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblHour_6
        '
        Me.T_lblHour_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblHour_6.ForeColor = System.Drawing.Color.White
        Me.T_lblHour_6.Location = New System.Drawing.Point(125, 8)
        Me.T_lblHour_6.Name = "T_lblHour_6"
        Me.T_lblHour_6.Size = New System.Drawing.Size(40, 16)
        Me.T_lblHour_6.TabIndex = 30
        Me.T_lblHour_6.Text = "Hours"
        Me.T_lblHour_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_txtHour_6
        '
        Me.T_txtHour_6.BackColor = System.Drawing.Color.White
        Me.T_txtHour_6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtHour_6.Location = New System.Drawing.Point(120, 24)
        Me.T_txtHour_6.Name = "T_txtHour_6"
        Me.T_txtHour_6.Size = New System.Drawing.Size(48, 44)
        Me.T_txtHour_6.TabIndex = 0
        Me.T_txtHour_6.Text = "0"
        Me.T_txtHour_6.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblMin_6
        '
        Me.T_lblMin_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblMin_6.ForeColor = System.Drawing.Color.White
        Me.T_lblMin_6.Location = New System.Drawing.Point(184, 8)
        Me.T_lblMin_6.Name = "T_lblMin_6"
        Me.T_lblMin_6.Size = New System.Drawing.Size(48, 16)
        Me.T_lblMin_6.TabIndex = 28
        Me.T_lblMin_6.Text = "Minutes"
        Me.T_lblMin_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblSec_6
        '
        Me.T_lblSec_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSec_6.ForeColor = System.Drawing.Color.White
        Me.T_lblSec_6.Location = New System.Drawing.Point(264, 8)
        Me.T_lblSec_6.Name = "T_lblSec_6"
        Me.T_lblSec_6.Size = New System.Drawing.Size(48, 16)
        Me.T_lblSec_6.TabIndex = 27
        Me.T_lblSec_6.Text = "Seconds"
        '
        'chkTimer_6
        '
        Me.chkTimer_6.Location = New System.Drawing.Point(8, 392)
        Me.chkTimer_6.Name = "chkTimer_6"
        Me.chkTimer_6.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_6.TabIndex = 110
        '
        'T_gbTimer_2
        '
        Me.T_gbTimer_2.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_2.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblTimerDelay_2, Me.T_lblPost_2, Me.T_lblTimer_2, Me.T_lblRevert_2, Me.T_lblAlert_2, Me.T_lblReset_2, Me.T_lblActive_2, Me.T_optDown_2, Me.T_optUp_2, Me.T_txtSec_2, Me.T_txtMin_2, Me.T_lblHour_2, Me.T_txtHour_2, Me.T_lblMin_2, Me.T_lblSec_2})
        Me.T_gbTimer_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_gbTimer_2.Location = New System.Drawing.Point(32, 80)
        Me.T_gbTimer_2.Name = "T_gbTimer_2"
        Me.T_gbTimer_2.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_2.TabIndex = 109
        Me.T_gbTimer_2.TabStop = False
        '
        'T_lblTimerDelay_2
        '
        Me.T_lblTimerDelay_2.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_lblTimerDelay_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimerDelay_2.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblTimerDelay_2.Location = New System.Drawing.Point(328, 24)
        Me.T_lblTimerDelay_2.Name = "T_lblTimerDelay_2"
        Me.T_lblTimerDelay_2.Size = New System.Drawing.Size(112, 40)
        Me.T_lblTimerDelay_2.TabIndex = 107
        Me.T_lblTimerDelay_2.TabStop = True
        Me.T_lblTimerDelay_2.Text = "Timer Delay (-) :60"
        Me.T_lblTimerDelay_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblTimerDelay_2.Visible = False
        '
        'T_lblPost_2
        '
        Me.T_lblPost_2.BackColor = System.Drawing.Color.Transparent
        Me.T_lblPost_2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_lblPost_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblPost_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_lblPost_2.LinkColor = System.Drawing.Color.Red
        Me.T_lblPost_2.Location = New System.Drawing.Point(352, 24)
        Me.T_lblPost_2.Name = "T_lblPost_2"
        Me.T_lblPost_2.Size = New System.Drawing.Size(88, 40)
        Me.T_lblPost_2.TabIndex = 92
        Me.T_lblPost_2.TabStop = True
        Me.T_lblPost_2.Text = "(+) 00:00:00"
        Me.T_lblPost_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblPost_2.Visible = False
        '
        'T_lblTimer_2
        '
        Me.T_lblTimer_2.ActiveLinkColor = System.Drawing.Color.Gold
        Me.T_lblTimer_2.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimer_2.LinkColor = System.Drawing.SystemColors.Window
        Me.T_lblTimer_2.Location = New System.Drawing.Point(8, 16)
        Me.T_lblTimer_2.Name = "T_lblTimer_2"
        Me.T_lblTimer_2.Size = New System.Drawing.Size(104, 48)
        Me.T_lblTimer_2.TabIndex = 93
        Me.T_lblTimer_2.TabStop = True
        Me.T_lblTimer_2.Text = "TIMER #2"
        Me.T_lblTimer_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_lblRevert_2
        '
        Me.T_lblRevert_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblRevert_2.LinkColor = System.Drawing.Color.White
        Me.T_lblRevert_2.Location = New System.Drawing.Point(376, 32)
        Me.T_lblRevert_2.Name = "T_lblRevert_2"
        Me.T_lblRevert_2.Size = New System.Drawing.Size(64, 16)
        Me.T_lblRevert_2.TabIndex = 39
        Me.T_lblRevert_2.TabStop = True
        Me.T_lblRevert_2.Text = "REVERT"
        Me.T_lblRevert_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblAlert_2
        '
        Me.T_lblAlert_2.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblAlert_2.LinkColor = System.Drawing.Color.Red
        Me.T_lblAlert_2.Location = New System.Drawing.Point(80, 24)
        Me.T_lblAlert_2.Name = "T_lblAlert_2"
        Me.T_lblAlert_2.Size = New System.Drawing.Size(280, 40)
        Me.T_lblAlert_2.TabIndex = 38
        Me.T_lblAlert_2.TabStop = True
        Me.T_lblAlert_2.Text = "COUNTDOWN COMPLETE"
        Me.T_lblAlert_2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblAlert_2.Visible = False
        '
        'T_lblReset_2
        '
        Me.T_lblReset_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblReset_2.LinkColor = System.Drawing.Color.White
        Me.T_lblReset_2.Location = New System.Drawing.Point(384, 48)
        Me.T_lblReset_2.Name = "T_lblReset_2"
        Me.T_lblReset_2.Size = New System.Drawing.Size(48, 16)
        Me.T_lblReset_2.TabIndex = 16
        Me.T_lblReset_2.TabStop = True
        Me.T_lblReset_2.Text = "RESET"
        Me.T_lblReset_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblActive_2
        '
        Me.T_lblActive_2.BackColor = System.Drawing.Color.Transparent
        Me.T_lblActive_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblActive_2.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblActive_2.Location = New System.Drawing.Point(376, 16)
        Me.T_lblActive_2.Name = "T_lblActive_2"
        Me.T_lblActive_2.Size = New System.Drawing.Size(64, 16)
        Me.T_lblActive_2.TabIndex = 15
        Me.T_lblActive_2.TabStop = True
        Me.T_lblActive_2.Text = "ACTIVATE"
        Me.T_lblActive_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_optDown_2
        '
        Me.T_optDown_2.ForeColor = System.Drawing.Color.White
        Me.T_optDown_2.Location = New System.Drawing.Point(328, 48)
        Me.T_optDown_2.Name = "T_optDown_2"
        Me.T_optDown_2.Size = New System.Drawing.Size(48, 16)
        Me.T_optDown_2.TabIndex = 10
        Me.T_optDown_2.Text = "( - )"
        '
        'T_optUp_2
        '
        Me.T_optUp_2.ForeColor = System.Drawing.Color.White
        Me.T_optUp_2.Location = New System.Drawing.Point(328, 24)
        Me.T_optUp_2.Name = "T_optUp_2"
        Me.T_optUp_2.Size = New System.Drawing.Size(48, 16)
        Me.T_optUp_2.TabIndex = 9
        Me.T_optUp_2.Text = "( + )"
        '
        'T_txtSec_2
        '
        Me.T_txtSec_2.BackColor = System.Drawing.SystemColors.Window
        Me.T_txtSec_2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtSec_2.Location = New System.Drawing.Point(256, 24)
        Me.T_txtSec_2.Name = "T_txtSec_2"
        Me.T_txtSec_2.Size = New System.Drawing.Size(64, 44)
        Me.T_txtSec_2.TabIndex = 2
        Me.T_txtSec_2.Text = "0"
        Me.T_txtSec_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_txtMin_2
        '
        Me.T_txtMin_2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtMin_2.Location = New System.Drawing.Point(176, 24)
        Me.T_txtMin_2.Name = "T_txtMin_2"
        Me.T_txtMin_2.Size = New System.Drawing.Size(64, 44)
        Me.T_txtMin_2.TabIndex = 1
        Me.T_txtMin_2.Text = "0"
        Me.T_txtMin_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblHour_2
        '
        Me.T_lblHour_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblHour_2.ForeColor = System.Drawing.Color.White
        Me.T_lblHour_2.Location = New System.Drawing.Point(125, 8)
        Me.T_lblHour_2.Name = "T_lblHour_2"
        Me.T_lblHour_2.Size = New System.Drawing.Size(40, 16)
        Me.T_lblHour_2.TabIndex = 30
        Me.T_lblHour_2.Text = "Hours"
        Me.T_lblHour_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_txtHour_2
        '
        Me.T_txtHour_2.BackColor = System.Drawing.Color.White
        Me.T_txtHour_2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtHour_2.Location = New System.Drawing.Point(120, 24)
        Me.T_txtHour_2.Name = "T_txtHour_2"
        Me.T_txtHour_2.Size = New System.Drawing.Size(48, 44)
        Me.T_txtHour_2.TabIndex = 0
        Me.T_txtHour_2.Text = "0"
        Me.T_txtHour_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblMin_2
        '
        Me.T_lblMin_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblMin_2.ForeColor = System.Drawing.Color.White
        Me.T_lblMin_2.Location = New System.Drawing.Point(184, 8)
        Me.T_lblMin_2.Name = "T_lblMin_2"
        Me.T_lblMin_2.Size = New System.Drawing.Size(48, 16)
        Me.T_lblMin_2.TabIndex = 28
        Me.T_lblMin_2.Text = "Minutes"
        Me.T_lblMin_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblSec_2
        '
        Me.T_lblSec_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSec_2.ForeColor = System.Drawing.Color.White
        Me.T_lblSec_2.Location = New System.Drawing.Point(264, 8)
        Me.T_lblSec_2.Name = "T_lblSec_2"
        Me.T_lblSec_2.Size = New System.Drawing.Size(48, 16)
        Me.T_lblSec_2.TabIndex = 27
        Me.T_lblSec_2.Text = "Seconds"
        '
        'T_gbTimer_5
        '
        Me.T_gbTimer_5.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_5.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblTimerDelay_5, Me.T_lblPost_5, Me.T_lblTimer_5, Me.T_lblRevert_5, Me.T_lblAlert_5, Me.T_lblReset_5, Me.T_lblActive_5, Me.T_optDown_5, Me.T_optUp_5, Me.T_txtSec_5, Me.T_txtMin_5, Me.T_lblHour_5, Me.T_txtHour_5, Me.T_lblMin_5, Me.T_lblSec_5})
        Me.T_gbTimer_5.Location = New System.Drawing.Point(32, 296)
        Me.T_gbTimer_5.Name = "T_gbTimer_5"
        Me.T_gbTimer_5.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_5.TabIndex = 108
        Me.T_gbTimer_5.TabStop = False
        '
        'T_lblTimerDelay_5
        '
        Me.T_lblTimerDelay_5.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_lblTimerDelay_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimerDelay_5.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblTimerDelay_5.Location = New System.Drawing.Point(328, 24)
        Me.T_lblTimerDelay_5.Name = "T_lblTimerDelay_5"
        Me.T_lblTimerDelay_5.Size = New System.Drawing.Size(112, 40)
        Me.T_lblTimerDelay_5.TabIndex = 107
        Me.T_lblTimerDelay_5.TabStop = True
        Me.T_lblTimerDelay_5.Text = "Timer Delay (-) :60"
        Me.T_lblTimerDelay_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblTimerDelay_5.Visible = False
        '
        'T_lblPost_5
        '
        Me.T_lblPost_5.BackColor = System.Drawing.Color.Transparent
        Me.T_lblPost_5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_lblPost_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblPost_5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_lblPost_5.LinkColor = System.Drawing.Color.Red
        Me.T_lblPost_5.Location = New System.Drawing.Point(352, 24)
        Me.T_lblPost_5.Name = "T_lblPost_5"
        Me.T_lblPost_5.Size = New System.Drawing.Size(88, 40)
        Me.T_lblPost_5.TabIndex = 92
        Me.T_lblPost_5.TabStop = True
        Me.T_lblPost_5.Text = "(+) 00:00:00"
        Me.T_lblPost_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblPost_5.Visible = False
        '
        'T_lblTimer_5
        '
        Me.T_lblTimer_5.ActiveLinkColor = System.Drawing.Color.Gold
        Me.T_lblTimer_5.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimer_5.LinkColor = System.Drawing.SystemColors.Window
        Me.T_lblTimer_5.Location = New System.Drawing.Point(8, 16)
        Me.T_lblTimer_5.Name = "T_lblTimer_5"
        Me.T_lblTimer_5.Size = New System.Drawing.Size(104, 48)
        Me.T_lblTimer_5.TabIndex = 93
        Me.T_lblTimer_5.TabStop = True
        Me.T_lblTimer_5.Text = "TIMER #5"
        Me.T_lblTimer_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_lblRevert_5
        '
        Me.T_lblRevert_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblRevert_5.LinkColor = System.Drawing.Color.White
        Me.T_lblRevert_5.Location = New System.Drawing.Point(376, 32)
        Me.T_lblRevert_5.Name = "T_lblRevert_5"
        Me.T_lblRevert_5.Size = New System.Drawing.Size(64, 16)
        Me.T_lblRevert_5.TabIndex = 39
        Me.T_lblRevert_5.TabStop = True
        Me.T_lblRevert_5.Text = "REVERT"
        Me.T_lblRevert_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblAlert_5
        '
        Me.T_lblAlert_5.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblAlert_5.LinkColor = System.Drawing.Color.Red
        Me.T_lblAlert_5.Location = New System.Drawing.Point(80, 24)
        Me.T_lblAlert_5.Name = "T_lblAlert_5"
        Me.T_lblAlert_5.Size = New System.Drawing.Size(280, 40)
        Me.T_lblAlert_5.TabIndex = 38
        Me.T_lblAlert_5.TabStop = True
        Me.T_lblAlert_5.Text = "COUNTDOWN COMPLETE"
        Me.T_lblAlert_5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblAlert_5.Visible = False
        '
        'T_lblReset_5
        '
        Me.T_lblReset_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblReset_5.LinkColor = System.Drawing.Color.White
        Me.T_lblReset_5.Location = New System.Drawing.Point(384, 48)
        Me.T_lblReset_5.Name = "T_lblReset_5"
        Me.T_lblReset_5.Size = New System.Drawing.Size(48, 16)
        Me.T_lblReset_5.TabIndex = 16
        Me.T_lblReset_5.TabStop = True
        Me.T_lblReset_5.Text = "RESET"
        Me.T_lblReset_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblActive_5
        '
        Me.T_lblActive_5.BackColor = System.Drawing.Color.Transparent
        Me.T_lblActive_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblActive_5.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblActive_5.Location = New System.Drawing.Point(376, 16)
        Me.T_lblActive_5.Name = "T_lblActive_5"
        Me.T_lblActive_5.Size = New System.Drawing.Size(64, 16)
        Me.T_lblActive_5.TabIndex = 15
        Me.T_lblActive_5.TabStop = True
        Me.T_lblActive_5.Text = "ACTIVATE"
        Me.T_lblActive_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_optDown_5
        '
        Me.T_optDown_5.ForeColor = System.Drawing.Color.White
        Me.T_optDown_5.Location = New System.Drawing.Point(328, 48)
        Me.T_optDown_5.Name = "T_optDown_5"
        Me.T_optDown_5.Size = New System.Drawing.Size(48, 16)
        Me.T_optDown_5.TabIndex = 10
        Me.T_optDown_5.Text = "( - )"
        '
        'T_optUp_5
        '
        Me.T_optUp_5.ForeColor = System.Drawing.Color.White
        Me.T_optUp_5.Location = New System.Drawing.Point(328, 24)
        Me.T_optUp_5.Name = "T_optUp_5"
        Me.T_optUp_5.Size = New System.Drawing.Size(48, 16)
        Me.T_optUp_5.TabIndex = 9
        Me.T_optUp_5.Text = "( + )"
        '
        'T_txtSec_5
        '
        Me.T_txtSec_5.BackColor = System.Drawing.SystemColors.Window
        Me.T_txtSec_5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtSec_5.Location = New System.Drawing.Point(256, 24)
        Me.T_txtSec_5.Name = "T_txtSec_5"
        Me.T_txtSec_5.Size = New System.Drawing.Size(64, 44)
        Me.T_txtSec_5.TabIndex = 2
        Me.T_txtSec_5.Text = "0"
        Me.T_txtSec_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_txtMin_5
        '
        Me.T_txtMin_5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtMin_5.Location = New System.Drawing.Point(176, 24)
        Me.T_txtMin_5.Name = "T_txtMin_5"
        Me.T_txtMin_5.Size = New System.Drawing.Size(64, 44)
        Me.T_txtMin_5.TabIndex = 1
        Me.T_txtMin_5.Text = "0"
        Me.T_txtMin_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblHour_5
        '
        Me.T_lblHour_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblHour_5.ForeColor = System.Drawing.Color.White
        Me.T_lblHour_5.Location = New System.Drawing.Point(125, 8)
        Me.T_lblHour_5.Name = "T_lblHour_5"
        Me.T_lblHour_5.Size = New System.Drawing.Size(40, 16)
        Me.T_lblHour_5.TabIndex = 30
        Me.T_lblHour_5.Text = "Hours"
        Me.T_lblHour_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_txtHour_5
        '
        Me.T_txtHour_5.BackColor = System.Drawing.Color.White
        Me.T_txtHour_5.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtHour_5.Location = New System.Drawing.Point(120, 24)
        Me.T_txtHour_5.Name = "T_txtHour_5"
        Me.T_txtHour_5.Size = New System.Drawing.Size(48, 44)
        Me.T_txtHour_5.TabIndex = 0
        Me.T_txtHour_5.Text = "0"
        Me.T_txtHour_5.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblMin_5
        '
        Me.T_lblMin_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblMin_5.ForeColor = System.Drawing.Color.White
        Me.T_lblMin_5.Location = New System.Drawing.Point(184, 8)
        Me.T_lblMin_5.Name = "T_lblMin_5"
        Me.T_lblMin_5.Size = New System.Drawing.Size(48, 16)
        Me.T_lblMin_5.TabIndex = 28
        Me.T_lblMin_5.Text = "Minutes"
        Me.T_lblMin_5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblSec_5
        '
        Me.T_lblSec_5.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSec_5.ForeColor = System.Drawing.Color.White
        Me.T_lblSec_5.Location = New System.Drawing.Point(264, 8)
        Me.T_lblSec_5.Name = "T_lblSec_5"
        Me.T_lblSec_5.Size = New System.Drawing.Size(48, 16)
        Me.T_lblSec_5.TabIndex = 27
        Me.T_lblSec_5.Text = "Seconds"
        '
        'T_gbTimer_4
        '
        Me.T_gbTimer_4.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_4.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblTimerDelay_4, Me.T_lblPost_4, Me.T_lblTimer_4, Me.T_lblRevert_4, Me.T_lblAlert_4, Me.T_lblReset_4, Me.T_lblActive_4, Me.T_optDown_4, Me.T_optUp_4, Me.T_txtSec_4, Me.T_txtMin_4, Me.T_lblHour_4, Me.T_txtHour_4, Me.T_lblMin_4, Me.T_lblSec_4})
        Me.T_gbTimer_4.Location = New System.Drawing.Point(32, 224)
        Me.T_gbTimer_4.Name = "T_gbTimer_4"
        Me.T_gbTimer_4.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_4.TabIndex = 107
        Me.T_gbTimer_4.TabStop = False
        '
        'T_lblTimerDelay_4
        '
        Me.T_lblTimerDelay_4.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_lblTimerDelay_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimerDelay_4.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblTimerDelay_4.Location = New System.Drawing.Point(328, 24)
        Me.T_lblTimerDelay_4.Name = "T_lblTimerDelay_4"
        Me.T_lblTimerDelay_4.Size = New System.Drawing.Size(112, 40)
        Me.T_lblTimerDelay_4.TabIndex = 107
        Me.T_lblTimerDelay_4.TabStop = True
        Me.T_lblTimerDelay_4.Text = "Timer Delay (-) :60"
        Me.T_lblTimerDelay_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblTimerDelay_4.Visible = False
        '
        'T_lblPost_4
        '
        Me.T_lblPost_4.BackColor = System.Drawing.Color.Transparent
        Me.T_lblPost_4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_lblPost_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblPost_4.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_lblPost_4.LinkColor = System.Drawing.Color.Red
        Me.T_lblPost_4.Location = New System.Drawing.Point(352, 24)
        Me.T_lblPost_4.Name = "T_lblPost_4"
        Me.T_lblPost_4.Size = New System.Drawing.Size(88, 40)
        Me.T_lblPost_4.TabIndex = 92
        Me.T_lblPost_4.TabStop = True
        Me.T_lblPost_4.Text = "(+) 00:00:00"
        Me.T_lblPost_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblPost_4.Visible = False
        '
        'T_lblTimer_4
        '
        Me.T_lblTimer_4.ActiveLinkColor = System.Drawing.Color.Gold
        Me.T_lblTimer_4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimer_4.LinkColor = System.Drawing.SystemColors.Window
        Me.T_lblTimer_4.Location = New System.Drawing.Point(8, 16)
        Me.T_lblTimer_4.Name = "T_lblTimer_4"
        Me.T_lblTimer_4.Size = New System.Drawing.Size(104, 48)
        Me.T_lblTimer_4.TabIndex = 93
        Me.T_lblTimer_4.TabStop = True
        Me.T_lblTimer_4.Text = "TIMER #4"
        Me.T_lblTimer_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_lblRevert_4
        '
        Me.T_lblRevert_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblRevert_4.LinkColor = System.Drawing.Color.White
        Me.T_lblRevert_4.Location = New System.Drawing.Point(376, 32)
        Me.T_lblRevert_4.Name = "T_lblRevert_4"
        Me.T_lblRevert_4.Size = New System.Drawing.Size(64, 16)
        Me.T_lblRevert_4.TabIndex = 39
        Me.T_lblRevert_4.TabStop = True
        Me.T_lblRevert_4.Text = "REVERT"
        Me.T_lblRevert_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblAlert_4
        '
        Me.T_lblAlert_4.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblAlert_4.LinkColor = System.Drawing.Color.Red
        Me.T_lblAlert_4.Location = New System.Drawing.Point(80, 24)
        Me.T_lblAlert_4.Name = "T_lblAlert_4"
        Me.T_lblAlert_4.Size = New System.Drawing.Size(280, 40)
        Me.T_lblAlert_4.TabIndex = 38
        Me.T_lblAlert_4.TabStop = True
        Me.T_lblAlert_4.Text = "COUNTDOWN COMPLETE"
        Me.T_lblAlert_4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblAlert_4.Visible = False
        '
        'T_lblReset_4
        '
        Me.T_lblReset_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblReset_4.LinkColor = System.Drawing.Color.White
        Me.T_lblReset_4.Location = New System.Drawing.Point(384, 48)
        Me.T_lblReset_4.Name = "T_lblReset_4"
        Me.T_lblReset_4.Size = New System.Drawing.Size(48, 16)
        Me.T_lblReset_4.TabIndex = 16
        Me.T_lblReset_4.TabStop = True
        Me.T_lblReset_4.Text = "RESET"
        Me.T_lblReset_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblActive_4
        '
        Me.T_lblActive_4.BackColor = System.Drawing.Color.Transparent
        Me.T_lblActive_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblActive_4.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblActive_4.Location = New System.Drawing.Point(376, 16)
        Me.T_lblActive_4.Name = "T_lblActive_4"
        Me.T_lblActive_4.Size = New System.Drawing.Size(64, 16)
        Me.T_lblActive_4.TabIndex = 15
        Me.T_lblActive_4.TabStop = True
        Me.T_lblActive_4.Text = "ACTIVATE"
        Me.T_lblActive_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_optDown_4
        '
        Me.T_optDown_4.ForeColor = System.Drawing.Color.White
        Me.T_optDown_4.Location = New System.Drawing.Point(328, 48)
        Me.T_optDown_4.Name = "T_optDown_4"
        Me.T_optDown_4.Size = New System.Drawing.Size(48, 16)
        Me.T_optDown_4.TabIndex = 10
        Me.T_optDown_4.Text = "( - )"
        '
        'T_optUp_4
        '
        Me.T_optUp_4.ForeColor = System.Drawing.Color.White
        Me.T_optUp_4.Location = New System.Drawing.Point(328, 24)
        Me.T_optUp_4.Name = "T_optUp_4"
        Me.T_optUp_4.Size = New System.Drawing.Size(48, 16)
        Me.T_optUp_4.TabIndex = 9
        Me.T_optUp_4.Text = "( + )"
        '
        'T_txtSec_4
        '
        Me.T_txtSec_4.BackColor = System.Drawing.SystemColors.Window
        Me.T_txtSec_4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtSec_4.Location = New System.Drawing.Point(256, 24)
        Me.T_txtSec_4.Name = "T_txtSec_4"
        Me.T_txtSec_4.Size = New System.Drawing.Size(64, 44)
        Me.T_txtSec_4.TabIndex = 2
        Me.T_txtSec_4.Text = "0"
        Me.T_txtSec_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_txtMin_4
        '
        Me.T_txtMin_4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtMin_4.Location = New System.Drawing.Point(176, 24)
        Me.T_txtMin_4.Name = "T_txtMin_4"
        Me.T_txtMin_4.Size = New System.Drawing.Size(64, 44)
        Me.T_txtMin_4.TabIndex = 1
        Me.T_txtMin_4.Text = "0"
        Me.T_txtMin_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblHour_4
        '
        Me.T_lblHour_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblHour_4.ForeColor = System.Drawing.Color.White
        Me.T_lblHour_4.Location = New System.Drawing.Point(125, 8)
        Me.T_lblHour_4.Name = "T_lblHour_4"
        Me.T_lblHour_4.Size = New System.Drawing.Size(40, 16)
        Me.T_lblHour_4.TabIndex = 30
        Me.T_lblHour_4.Text = "Hours"
        Me.T_lblHour_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_txtHour_4
        '
        Me.T_txtHour_4.BackColor = System.Drawing.Color.White
        Me.T_txtHour_4.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtHour_4.Location = New System.Drawing.Point(120, 24)
        Me.T_txtHour_4.Name = "T_txtHour_4"
        Me.T_txtHour_4.Size = New System.Drawing.Size(48, 44)
        Me.T_txtHour_4.TabIndex = 0
        Me.T_txtHour_4.Text = "0"
        Me.T_txtHour_4.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblMin_4
        '
        Me.T_lblMin_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblMin_4.ForeColor = System.Drawing.Color.White
        Me.T_lblMin_4.Location = New System.Drawing.Point(184, 8)
        Me.T_lblMin_4.Name = "T_lblMin_4"
        Me.T_lblMin_4.Size = New System.Drawing.Size(48, 16)
        Me.T_lblMin_4.TabIndex = 28
        Me.T_lblMin_4.Text = "Minutes"
        Me.T_lblMin_4.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblSec_4
        '
        Me.T_lblSec_4.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSec_4.ForeColor = System.Drawing.Color.White
        Me.T_lblSec_4.Location = New System.Drawing.Point(264, 8)
        Me.T_lblSec_4.Name = "T_lblSec_4"
        Me.T_lblSec_4.Size = New System.Drawing.Size(48, 16)
        Me.T_lblSec_4.TabIndex = 27
        Me.T_lblSec_4.Text = "Seconds"
        '
        'T_gbTimer_3
        '
        Me.T_gbTimer_3.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_3.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblTimerDelay_3, Me.T_lblPost_3, Me.T_lblTimer_3, Me.T_lblRevert_3, Me.T_lblAlert_3, Me.T_lblReset_3, Me.T_lblActive_3, Me.T_optDown_3, Me.T_optUp_3, Me.T_txtSec_3, Me.T_txtMin_3, Me.T_lblHour_3, Me.T_txtHour_3, Me.T_lblMin_3, Me.T_lblSec_3})
        Me.T_gbTimer_3.Location = New System.Drawing.Point(32, 152)
        Me.T_gbTimer_3.Name = "T_gbTimer_3"
        Me.T_gbTimer_3.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_3.TabIndex = 106
        Me.T_gbTimer_3.TabStop = False
        '
        'T_lblTimerDelay_3
        '
        Me.T_lblTimerDelay_3.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_lblTimerDelay_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimerDelay_3.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblTimerDelay_3.Location = New System.Drawing.Point(328, 24)
        Me.T_lblTimerDelay_3.Name = "T_lblTimerDelay_3"
        Me.T_lblTimerDelay_3.Size = New System.Drawing.Size(112, 40)
        Me.T_lblTimerDelay_3.TabIndex = 107
        Me.T_lblTimerDelay_3.TabStop = True
        Me.T_lblTimerDelay_3.Text = "Timer Delay (-) :60"
        Me.T_lblTimerDelay_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblTimerDelay_3.Visible = False
        '
        'T_lblPost_3
        '
        Me.T_lblPost_3.BackColor = System.Drawing.Color.Transparent
        Me.T_lblPost_3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_lblPost_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblPost_3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_lblPost_3.LinkColor = System.Drawing.Color.Red
        Me.T_lblPost_3.Location = New System.Drawing.Point(352, 24)
        Me.T_lblPost_3.Name = "T_lblPost_3"
        Me.T_lblPost_3.Size = New System.Drawing.Size(88, 40)
        Me.T_lblPost_3.TabIndex = 92
        Me.T_lblPost_3.TabStop = True
        Me.T_lblPost_3.Text = "(+) 00:00:00"
        Me.T_lblPost_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblPost_3.Visible = False
        '
        'T_lblTimer_3
        '
        Me.T_lblTimer_3.ActiveLinkColor = System.Drawing.Color.Gold
        Me.T_lblTimer_3.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimer_3.LinkColor = System.Drawing.SystemColors.Window
        Me.T_lblTimer_3.Location = New System.Drawing.Point(8, 16)
        Me.T_lblTimer_3.Name = "T_lblTimer_3"
    End Sub

End Class
