Option Strict Off
Option Explicit On

#Region "Imports"

Imports Microsoft.Win32.Registry
Imports VB = Microsoft.VisualBasic
#End Region

Partial Public Class frmMain
	Inherits System.Windows.Forms.Form
	
#Region "Windows Form Designer generated code "
	<System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponentPart3()

        '
        'T_lblTimer_3
        '
        Me.T_lblTimer_3.Size = New System.Drawing.Size(104, 48)
        Me.T_lblTimer_3.TabIndex = 93
        Me.T_lblTimer_3.TabStop = True
        Me.T_lblTimer_3.Text = "TIMER #3"
        Me.T_lblTimer_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_lblRevert_3
        '
        Me.T_lblRevert_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblRevert_3.LinkColor = System.Drawing.Color.White
        Me.T_lblRevert_3.Location = New System.Drawing.Point(376, 32)
        Me.T_lblRevert_3.Name = "T_lblRevert_3"
        Me.T_lblRevert_3.Size = New System.Drawing.Size(64, 16)
        Me.T_lblRevert_3.TabIndex = 39
        Me.T_lblRevert_3.TabStop = True
        Me.T_lblRevert_3.Text = "REVERT"
        Me.T_lblRevert_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblAlert_3
        '
        Me.T_lblAlert_3.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblAlert_3.LinkColor = System.Drawing.Color.Red
        Me.T_lblAlert_3.Location = New System.Drawing.Point(80, 24)
        Me.T_lblAlert_3.Name = "T_lblAlert_3"
        Me.T_lblAlert_3.Size = New System.Drawing.Size(280, 40)
        Me.T_lblAlert_3.TabIndex = 38
        Me.T_lblAlert_3.TabStop = True
        Me.T_lblAlert_3.Text = "COUNTDOWN COMPLETE"
        Me.T_lblAlert_3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblAlert_3.Visible = False
        '
        'T_lblReset_3
        '
        Me.T_lblReset_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblReset_3.LinkColor = System.Drawing.Color.White
        Me.T_lblReset_3.Location = New System.Drawing.Point(384, 48)
        Me.T_lblReset_3.Name = "T_lblReset_3"
        Me.T_lblReset_3.Size = New System.Drawing.Size(48, 16)
        Me.T_lblReset_3.TabIndex = 16
        Me.T_lblReset_3.TabStop = True
        Me.T_lblReset_3.Text = "RESET"
        Me.T_lblReset_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblActive_3
        '
        Me.T_lblActive_3.BackColor = System.Drawing.Color.Transparent
        Me.T_lblActive_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblActive_3.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblActive_3.Location = New System.Drawing.Point(376, 16)
        Me.T_lblActive_3.Name = "T_lblActive_3"
        Me.T_lblActive_3.Size = New System.Drawing.Size(64, 16)
        Me.T_lblActive_3.TabIndex = 15
        Me.T_lblActive_3.TabStop = True
        Me.T_lblActive_3.Text = "ACTIVATE"
        Me.T_lblActive_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_optDown_3
        '
        Me.T_optDown_3.ForeColor = System.Drawing.Color.White
        Me.T_optDown_3.Location = New System.Drawing.Point(328, 48)
        Me.T_optDown_3.Name = "T_optDown_3"
        Me.T_optDown_3.Size = New System.Drawing.Size(48, 16)
        Me.T_optDown_3.TabIndex = 10
        Me.T_optDown_3.Text = "( - )"
        '
        'T_optUp_3
        '
        Me.T_optUp_3.ForeColor = System.Drawing.Color.White
        Me.T_optUp_3.Location = New System.Drawing.Point(328, 24)
        Me.T_optUp_3.Name = "T_optUp_3"
        Me.T_optUp_3.Size = New System.Drawing.Size(48, 16)
        Me.T_optUp_3.TabIndex = 9
        Me.T_optUp_3.Text = "( + )"
        '
        'T_txtSec_3
        '
        Me.T_txtSec_3.BackColor = System.Drawing.SystemColors.Window
        Me.T_txtSec_3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtSec_3.Location = New System.Drawing.Point(256, 24)
        Me.T_txtSec_3.Name = "T_txtSec_3"
        Me.T_txtSec_3.Size = New System.Drawing.Size(64, 44)
        Me.T_txtSec_3.TabIndex = 2
        Me.T_txtSec_3.Text = "0"
        Me.T_txtSec_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_txtMin_3
        '
        Me.T_txtMin_3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtMin_3.Location = New System.Drawing.Point(176, 24)
        Me.T_txtMin_3.Name = "T_txtMin_3"
        Me.T_txtMin_3.Size = New System.Drawing.Size(64, 44)
        Me.T_txtMin_3.TabIndex = 1
        Me.T_txtMin_3.Text = "0"
        Me.T_txtMin_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblHour_3
        '
        Me.T_lblHour_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblHour_3.ForeColor = System.Drawing.Color.White
        Me.T_lblHour_3.Location = New System.Drawing.Point(125, 8)
        Me.T_lblHour_3.Name = "T_lblHour_3"
        Me.T_lblHour_3.Size = New System.Drawing.Size(40, 16)
        Me.T_lblHour_3.TabIndex = 30
        Me.T_lblHour_3.Text = "Hours"
        Me.T_lblHour_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_txtHour_3
        '
        Me.T_txtHour_3.BackColor = System.Drawing.Color.White
        Me.T_txtHour_3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtHour_3.Location = New System.Drawing.Point(120, 24)
        Me.T_txtHour_3.Name = "T_txtHour_3"
        Me.T_txtHour_3.Size = New System.Drawing.Size(48, 44)
        Me.T_txtHour_3.TabIndex = 0
        Me.T_txtHour_3.Text = "0"
        Me.T_txtHour_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblMin_3
        '
        Me.T_lblMin_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblMin_3.ForeColor = System.Drawing.Color.White
        Me.T_lblMin_3.Location = New System.Drawing.Point(184, 8)
        Me.T_lblMin_3.Name = "T_lblMin_3"
        Me.T_lblMin_3.Size = New System.Drawing.Size(48, 16)
        Me.T_lblMin_3.TabIndex = 28
        Me.T_lblMin_3.Text = "Minutes"
        Me.T_lblMin_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblSec_3
        '
        Me.T_lblSec_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSec_3.ForeColor = System.Drawing.Color.White
        Me.T_lblSec_3.Location = New System.Drawing.Point(264, 8)
        Me.T_lblSec_3.Name = "T_lblSec_3"
        Me.T_lblSec_3.Size = New System.Drawing.Size(48, 16)
        Me.T_lblSec_3.TabIndex = 27
        Me.T_lblSec_3.Text = "Seconds"
        '
        'chkTimer_All
        '
        Me.chkTimer_All.Location = New System.Drawing.Point(8, 512)
        Me.chkTimer_All.Name = "chkTimer_All"
        Me.chkTimer_All.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_All.TabIndex = 105
        '
        'T_lblSave_All
        '
        Me.T_lblSave_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSave_All.LinkColor = System.Drawing.Color.White
        Me.T_lblSave_All.Location = New System.Drawing.Point(360, 520)
        Me.T_lblSave_All.Name = "T_lblSave_All"
        Me.T_lblSave_All.Size = New System.Drawing.Size(40, 16)
        Me.T_lblSave_All.TabIndex = 104
        Me.T_lblSave_All.TabStop = True
        Me.T_lblSave_All.Text = "SAVE"
        Me.T_lblSave_All.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblActive_All
        '
        Me.T_lblActive_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblActive_All.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblActive_All.Location = New System.Drawing.Point(128, 520)
        Me.T_lblActive_All.Name = "T_lblActive_All"
        Me.T_lblActive_All.Size = New System.Drawing.Size(104, 16)
        Me.T_lblActive_All.TabIndex = 100
        Me.T_lblActive_All.TabStop = True
        Me.T_lblActive_All.Text = "ACTIVATE / STOP"
        Me.T_lblActive_All.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblRevert_All
        '
        Me.T_lblRevert_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblRevert_All.LinkColor = System.Drawing.Color.White
        Me.T_lblRevert_All.Location = New System.Drawing.Point(240, 520)
        Me.T_lblRevert_All.Name = "T_lblRevert_All"
        Me.T_lblRevert_All.Size = New System.Drawing.Size(56, 16)
        Me.T_lblRevert_All.TabIndex = 101
        Me.T_lblRevert_All.TabStop = True
        Me.T_lblRevert_All.Text = "REVERT"
        Me.T_lblRevert_All.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblReset_All
        '
        Me.T_lblReset_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblReset_All.LinkColor = System.Drawing.Color.White
        Me.T_lblReset_All.Location = New System.Drawing.Point(304, 520)
        Me.T_lblReset_All.Name = "T_lblReset_All"
        Me.T_lblReset_All.Size = New System.Drawing.Size(48, 16)
        Me.T_lblReset_All.TabIndex = 102
        Me.T_lblReset_All.TabStop = True
        Me.T_lblReset_All.Text = "RESET"
        Me.T_lblReset_All.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblSelectAll
        '
        Me.lblSelectAll.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSelectAll.ForeColor = System.Drawing.Color.White
        Me.lblSelectAll.Location = New System.Drawing.Point(32, 520)
        Me.lblSelectAll.Name = "lblSelectAll"
        Me.lblSelectAll.Size = New System.Drawing.Size(80, 16)
        Me.lblSelectAll.TabIndex = 103
        Me.lblSelectAll.Text = "SELECT ALL"
        '
        'T_gbTimer_1
        '
        Me.T_gbTimer_1.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_1.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblTimerDelay_1, Me.T_lblPost_1, Me.T_lblTimer_1, Me.T_lblRevert_1, Me.T_lblAlert_1, Me.T_lblReset_1, Me.T_lblActive_1, Me.T_optDown_1, Me.T_optUp_1, Me.T_txtSec_1, Me.T_txtMin_1, Me.T_lblHour_1, Me.T_txtHour_1, Me.T_lblMin_1, Me.T_lblSec_1})
        Me.T_gbTimer_1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.T_gbTimer_1.Location = New System.Drawing.Point(32, 8)
        Me.T_gbTimer_1.Name = "T_gbTimer_1"
        Me.T_gbTimer_1.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_1.TabIndex = 88
        Me.T_gbTimer_1.TabStop = False
        '
        'T_lblTimerDelay_1
        '
        Me.T_lblTimerDelay_1.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_lblTimerDelay_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimerDelay_1.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblTimerDelay_1.Location = New System.Drawing.Point(328, 24)
        Me.T_lblTimerDelay_1.Name = "T_lblTimerDelay_1"
        Me.T_lblTimerDelay_1.Size = New System.Drawing.Size(112, 40)
        Me.T_lblTimerDelay_1.TabIndex = 107
        Me.T_lblTimerDelay_1.TabStop = True
        Me.T_lblTimerDelay_1.Text = "Timer Delay (-) :60"
        Me.T_lblTimerDelay_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblTimerDelay_1.Visible = False
        '
        'T_lblPost_1
        '
        Me.T_lblPost_1.BackColor = System.Drawing.Color.Transparent
        Me.T_lblPost_1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_lblPost_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblPost_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_lblPost_1.LinkColor = System.Drawing.Color.Red
        Me.T_lblPost_1.Location = New System.Drawing.Point(352, 24)
        Me.T_lblPost_1.Name = "T_lblPost_1"
        Me.T_lblPost_1.Size = New System.Drawing.Size(88, 40)
        Me.T_lblPost_1.TabIndex = 92
        Me.T_lblPost_1.TabStop = True
        Me.T_lblPost_1.Text = "(+) 00:00:00"
        Me.T_lblPost_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblPost_1.Visible = False
        '
        'T_lblTimer_1
        '
        Me.T_lblTimer_1.ActiveLinkColor = System.Drawing.Color.Gold
        Me.T_lblTimer_1.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimer_1.LinkColor = System.Drawing.SystemColors.Window
        Me.T_lblTimer_1.Location = New System.Drawing.Point(8, 16)
        Me.T_lblTimer_1.Name = "T_lblTimer_1"
        Me.T_lblTimer_1.Size = New System.Drawing.Size(104, 48)
        Me.T_lblTimer_1.TabIndex = 93
        Me.T_lblTimer_1.TabStop = True
        Me.T_lblTimer_1.Text = "TIMER #1"
        Me.T_lblTimer_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_lblRevert_1
        '
        Me.T_lblRevert_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblRevert_1.LinkColor = System.Drawing.Color.White
        Me.T_lblRevert_1.Location = New System.Drawing.Point(376, 32)
        Me.T_lblRevert_1.Name = "T_lblRevert_1"
        Me.T_lblRevert_1.Size = New System.Drawing.Size(64, 16)
        Me.T_lblRevert_1.TabIndex = 39
        Me.T_lblRevert_1.TabStop = True
        Me.T_lblRevert_1.Text = "REVERT"
        Me.T_lblRevert_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblAlert_1
        '
        Me.T_lblAlert_1.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblAlert_1.LinkColor = System.Drawing.Color.Red
        Me.T_lblAlert_1.Location = New System.Drawing.Point(80, 24)
        Me.T_lblAlert_1.Name = "T_lblAlert_1"
        Me.T_lblAlert_1.Size = New System.Drawing.Size(280, 40)
        Me.T_lblAlert_1.TabIndex = 38
        Me.T_lblAlert_1.TabStop = True
        Me.T_lblAlert_1.Text = "COUNTDOWN COMPLETE"
        Me.T_lblAlert_1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblAlert_1.Visible = False
        '
        'T_lblReset_1
        '
        Me.T_lblReset_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblReset_1.LinkColor = System.Drawing.Color.White
        Me.T_lblReset_1.Location = New System.Drawing.Point(384, 48)
        Me.T_lblReset_1.Name = "T_lblReset_1"
        Me.T_lblReset_1.Size = New System.Drawing.Size(48, 16)
        Me.T_lblReset_1.TabIndex = 16
        Me.T_lblReset_1.TabStop = True
        Me.T_lblReset_1.Text = "RESET"
        Me.T_lblReset_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblActive_1
        '
        Me.T_lblActive_1.BackColor = System.Drawing.Color.Transparent
        Me.T_lblActive_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblActive_1.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblActive_1.Location = New System.Drawing.Point(376, 16)
        Me.T_lblActive_1.Name = "T_lblActive_1"
        Me.T_lblActive_1.Size = New System.Drawing.Size(64, 16)
        Me.T_lblActive_1.TabIndex = 15
        Me.T_lblActive_1.TabStop = True
        Me.T_lblActive_1.Text = "ACTIVATE"
        Me.T_lblActive_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_optDown_1
        '
        Me.T_optDown_1.ForeColor = System.Drawing.Color.White
        Me.T_optDown_1.Location = New System.Drawing.Point(328, 48)
        Me.T_optDown_1.Name = "T_optDown_1"
        Me.T_optDown_1.Size = New System.Drawing.Size(48, 16)
        Me.T_optDown_1.TabIndex = 10
        Me.T_optDown_1.Text = "( - )"
        '
        'T_optUp_1
        '
        Me.T_optUp_1.ForeColor = System.Drawing.Color.White
        Me.T_optUp_1.Location = New System.Drawing.Point(328, 24)
        Me.T_optUp_1.Name = "T_optUp_1"
        Me.T_optUp_1.Size = New System.Drawing.Size(48, 16)
        Me.T_optUp_1.TabIndex = 9
        Me.T_optUp_1.Text = "( + )"
        '
        'T_txtSec_1
        '
        Me.T_txtSec_1.BackColor = System.Drawing.SystemColors.Window
        Me.T_txtSec_1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtSec_1.Location = New System.Drawing.Point(256, 24)
        Me.T_txtSec_1.Name = "T_txtSec_1"
        Me.T_txtSec_1.Size = New System.Drawing.Size(64, 44)
        Me.T_txtSec_1.TabIndex = 2
        Me.T_txtSec_1.Text = "0"
        Me.T_txtSec_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_txtMin_1
        '
        Me.T_txtMin_1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtMin_1.Location = New System.Drawing.Point(176, 24)
        Me.T_txtMin_1.Name = "T_txtMin_1"
        Me.T_txtMin_1.Size = New System.Drawing.Size(64, 44)
        Me.T_txtMin_1.TabIndex = 1
        Me.T_txtMin_1.Text = "0"
        Me.T_txtMin_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblHour_1
        '
        Me.T_lblHour_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblHour_1.ForeColor = System.Drawing.Color.White
        Me.T_lblHour_1.Location = New System.Drawing.Point(125, 8)
        Me.T_lblHour_1.Name = "T_lblHour_1"
        Me.T_lblHour_1.Size = New System.Drawing.Size(40, 16)
        Me.T_lblHour_1.TabIndex = 30
        Me.T_lblHour_1.Text = "Hours"
        Me.T_lblHour_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_txtHour_1
        '
        Me.T_txtHour_1.BackColor = System.Drawing.Color.White
        Me.T_txtHour_1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtHour_1.Location = New System.Drawing.Point(120, 24)
        Me.T_txtHour_1.Name = "T_txtHour_1"
        Me.T_txtHour_1.Size = New System.Drawing.Size(48, 44)
        Me.T_txtHour_1.TabIndex = 0
        Me.T_txtHour_1.Text = "0"
        Me.T_txtHour_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblMin_1
        '
        Me.T_lblMin_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblMin_1.ForeColor = System.Drawing.Color.White
        Me.T_lblMin_1.Location = New System.Drawing.Point(184, 8)
        Me.T_lblMin_1.Name = "T_lblMin_1"
        Me.T_lblMin_1.Size = New System.Drawing.Size(48, 16)
        Me.T_lblMin_1.TabIndex = 28
        Me.T_lblMin_1.Text = "Minutes"
        Me.T_lblMin_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblSec_1
        '
        Me.T_lblSec_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSec_1.ForeColor = System.Drawing.Color.White
        Me.T_lblSec_1.Location = New System.Drawing.Point(264, 8)
        Me.T_lblSec_1.Name = "T_lblSec_1"
        Me.T_lblSec_1.Size = New System.Drawing.Size(48, 16)
        Me.T_lblSec_1.TabIndex = 27
        Me.T_lblSec_1.Text = "Seconds"
        '
        'chkTimer_2
        '
        Me.chkTimer_2.Location = New System.Drawing.Point(9, 107)
        Me.chkTimer_2.Name = "chkTimer_2"
        Me.chkTimer_2.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_2.TabIndex = 94
        '
        'chkTimer_1
        '
        Me.chkTimer_1.Location = New System.Drawing.Point(9, 36)
        Me.chkTimer_1.Name = "chkTimer_1"
        Me.chkTimer_1.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_1.TabIndex = 93
        '
        'chkTimer_3
        '
        Me.chkTimer_3.Location = New System.Drawing.Point(9, 180)
        Me.chkTimer_3.Name = "chkTimer_3"
        Me.chkTimer_3.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_3.TabIndex = 95
        '
        'chkTimer_5
        '
        Me.chkTimer_5.Location = New System.Drawing.Point(9, 324)
        Me.chkTimer_5.Name = "chkTimer_5"
        Me.chkTimer_5.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_5.TabIndex = 97
        '
        'chkTimer_4
        '
        Me.chkTimer_4.Location = New System.Drawing.Point(9, 252)
        Me.chkTimer_4.Name = "chkTimer_4"
        Me.chkTimer_4.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_4.TabIndex = 96
        '
        'tabAlarm
        '
        Me.tabAlarm.BackColor = System.Drawing.Color.MidnightBlue
        Me.tabAlarm.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblFree, Me.A_gbAlarm_7, Me.A_gbAlarm_6, Me.A_gbAlarm_5, Me.A_gbAlarm_4, Me.A_gbAlarm_3, Me.A_gbAlarm_2, Me.A_gbAlarm_1})
        Me.tabAlarm.Location = New System.Drawing.Point(4, 25)
        Me.tabAlarm.Name = "tabAlarm"
        Me.tabAlarm.Size = New System.Drawing.Size(496, 539)
        Me.tabAlarm.TabIndex = 1
        Me.tabAlarm.Text = " Alarm Clock "
        '
        'A_lblFree
        '
        Me.A_lblFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblFree.LinkColor = System.Drawing.Color.White
        Me.A_lblFree.Location = New System.Drawing.Point(400, 520)
        Me.A_lblFree.Name = "A_lblFree"
        Me.A_lblFree.Size = New System.Drawing.Size(72, 16)
        Me.A_lblFree.TabIndex = 115
        Me.A_lblFree.TabStop = True
        Me.A_lblFree.Text = "Use Free Ver"
        Me.A_lblFree.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.A_lblFree, "Use Free Version")
        '
        'A_gbAlarm_7
        '
        Me.A_gbAlarm_7.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblPost_7, Me.A_lblAlert_7, Me.A_lblSetGoOff_7, Me.A_lblNotify_7, Me.A_cboAMPM_7, Me.A_lblAlarm_7, Me.A_optOff_7, Me.A_optOn_7, Me.A_txtMin_7, Me.A_lblHour_7, Me.A_txtHour_7, Me.A_lblMin_7})
        Me.A_gbAlarm_7.Location = New System.Drawing.Point(24, 440)
        Me.A_gbAlarm_7.Name = "A_gbAlarm_7"
        Me.A_gbAlarm_7.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_7.TabIndex = 97
        Me.A_gbAlarm_7.TabStop = False
        '
        'A_lblPost_7
        '
        Me.A_lblPost_7.BackColor = System.Drawing.Color.Transparent
        Me.A_lblPost_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_lblPost_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblPost_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A_lblPost_7.LinkColor = System.Drawing.Color.Red
        Me.A_lblPost_7.Location = New System.Drawing.Point(344, 24)
        Me.A_lblPost_7.Name = "A_lblPost_7"
        Me.A_lblPost_7.Size = New System.Drawing.Size(88, 40)
        Me.A_lblPost_7.TabIndex = 94
        Me.A_lblPost_7.TabStop = True
        Me.A_lblPost_7.Text = "(+) 00:00:00"
        Me.A_lblPost_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblPost_7.Visible = False
        '
        'A_lblAlert_7
        '
        Me.A_lblAlert_7.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlert_7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlert_7.LinkColor = System.Drawing.Color.Red
        Me.A_lblAlert_7.Location = New System.Drawing.Point(80, 24)
        Me.A_lblAlert_7.Name = "A_lblAlert_7"
        Me.A_lblAlert_7.Size = New System.Drawing.Size(280, 40)
        Me.A_lblAlert_7.TabIndex = 93
        Me.A_lblAlert_7.TabStop = True
        Me.A_lblAlert_7.Text = "ALARM SOUNDING"
        Me.A_lblAlert_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblAlert_7.Visible = False
        '
        'A_lblSetGoOff_7
        '
        Me.A_lblSetGoOff_7.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_7.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_7.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_7.Name = "A_lblSetGoOff_7"
        Me.A_lblSetGoOff_7.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_7.TabIndex = 92
        Me.A_lblSetGoOff_7.Text = "Set To Go Off"
        Me.A_lblSetGoOff_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_lblNotify_7
        '
        Me.A_lblNotify_7.BackColor = System.Drawing.Color.Transparent
        Me.A_lblNotify_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblNotify_7.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_7.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_7.Location = New System.Drawing.Point(304, 40)
        Me.A_lblNotify_7.Name = "A_lblNotify_7"
        Me.A_lblNotify_7.Size = New System.Drawing.Size(80, 16)
        Me.A_lblNotify_7.TabIndex = 43
        Me.A_lblNotify_7.TabStop = True
        Me.A_lblNotify_7.Text = "MTWRFSSu"
        Me.A_lblNotify_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_cboAMPM_7
        '
        Me.A_cboAMPM_7.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_7.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_7.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_7.Name = "A_cboAMPM_7"
        Me.A_cboAMPM_7.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_7.TabIndex = 41
        '
        'A_lblAlarm_7
        '
        Me.A_lblAlarm_7.ActiveLinkColor = System.Drawing.Color.Gold
        Me.A_lblAlarm_7.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlarm_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlarm_7.ForeColor = System.Drawing.Color.White
        Me.A_lblAlarm_7.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblAlarm_7.Location = New System.Drawing.Point(8, 16)
        Me.A_lblAlarm_7.Name = "A_lblAlarm_7"
        Me.A_lblAlarm_7.Size = New System.Drawing.Size(104, 48)
        Me.A_lblAlarm_7.TabIndex = 40
        Me.A_lblAlarm_7.TabStop = True
        Me.A_lblAlarm_7.Text = "ALARM #7"
        Me.A_lblAlarm_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A_optOff_7
        '
        Me.A_optOff_7.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_7.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_7.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_7.Name = "A_optOff_7"
        Me.A_optOff_7.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_7.TabIndex = 10
        Me.A_optOff_7.Text = "OFF"
        '
        'A_optOn_7
        '
        Me.A_optOn_7.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_7.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_7.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_7.Name = "A_optOn_7"
        Me.A_optOn_7.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_7.TabIndex = 9
        Me.A_optOn_7.Text = "ON"
        '
        'A_txtMin_7
        '
        Me.A_txtMin_7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtMin_7.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_7.Name = "A_txtMin_7"
        Me.A_txtMin_7.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_7.TabIndex = 1
        Me.A_txtMin_7.Text = "0"
        Me.A_txtMin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_lblHour_7
        '
        Me.A_lblHour_7.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_7.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_7.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_7.Name = "A_lblHour_7"
        Me.A_lblHour_7.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_7.TabIndex = 30
        Me.A_lblHour_7.Text = "Hour"
        Me.A_lblHour_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_txtHour_7
        '
        Me.A_txtHour_7.BackColor = System.Drawing.Color.White
        Me.A_txtHour_7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_7.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_7.Name = "A_txtHour_7"
        Me.A_txtHour_7.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_7.TabIndex = 0
        Me.A_txtHour_7.Text = "0"
        Me.A_txtHour_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_lblMin_7
        '
        Me.A_lblMin_7.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_7.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_7.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_7.Name = "A_lblMin_7"
        Me.A_lblMin_7.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_7.TabIndex = 28
        Me.A_lblMin_7.Text = "Minutes"
        Me.A_lblMin_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_gbAlarm_6
        '
        Me.A_gbAlarm_6.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblPost_6, Me.A_lblAlert_6, Me.A_lblSetGoOff_6, Me.A_lblNotify_6, Me.A_cboAMPM_6, Me.A_lblAlarm_6, Me.A_optOff_6, Me.A_optOn_6, Me.A_txtMin_6, Me.A_lblHour_6, Me.A_txtHour_6, Me.A_lblMin_6})
        Me.A_gbAlarm_6.Location = New System.Drawing.Point(24, 368)
        Me.A_gbAlarm_6.Name = "A_gbAlarm_6"
        Me.A_gbAlarm_6.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_6.TabIndex = 96
        Me.A_gbAlarm_6.TabStop = False
        '
        'A_lblPost_6
        '
        Me.A_lblPost_6.BackColor = System.Drawing.Color.Transparent
        Me.A_lblPost_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.A_lblPost_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblPost_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.A_lblPost_6.LinkColor = System.Drawing.Color.Red
        Me.A_lblPost_6.Location = New System.Drawing.Point(344, 24)
        Me.A_lblPost_6.Name = "A_lblPost_6"
        Me.A_lblPost_6.Size = New System.Drawing.Size(88, 40)
        Me.A_lblPost_6.TabIndex = 94
        Me.A_lblPost_6.TabStop = True
        Me.A_lblPost_6.Text = "(+) 00:00:00"
        Me.A_lblPost_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblPost_6.Visible = False
        '
        'A_lblAlert_6
        '
        Me.A_lblAlert_6.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlert_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlert_6.LinkColor = System.Drawing.Color.Red
        Me.A_lblAlert_6.Location = New System.Drawing.Point(80, 24)
        Me.A_lblAlert_6.Name = "A_lblAlert_6"
        Me.A_lblAlert_6.Size = New System.Drawing.Size(280, 40)
        Me.A_lblAlert_6.TabIndex = 93
        Me.A_lblAlert_6.TabStop = True
        Me.A_lblAlert_6.Text = "ALARM SOUNDING"
        Me.A_lblAlert_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.A_lblAlert_6.Visible = False
        '
        'A_lblSetGoOff_6
        '
        Me.A_lblSetGoOff_6.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_6.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_6.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_6.Name = "A_lblSetGoOff_6"
        Me.A_lblSetGoOff_6.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_6.TabIndex = 92
        Me.A_lblSetGoOff_6.Text = "Set To Go Off"
        Me.A_lblSetGoOff_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_lblNotify_6
        '
        Me.A_lblNotify_6.BackColor = System.Drawing.Color.Transparent
        Me.A_lblNotify_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblNotify_6.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_6.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblNotify_6.Location = New System.Drawing.Point(304, 40)
        Me.A_lblNotify_6.Name = "A_lblNotify_6"
        Me.A_lblNotify_6.Size = New System.Drawing.Size(80, 16)
        Me.A_lblNotify_6.TabIndex = 43
        Me.A_lblNotify_6.TabStop = True
        Me.A_lblNotify_6.Text = "MTWRFSSu"
        Me.A_lblNotify_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_cboAMPM_6
        '
        Me.A_cboAMPM_6.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_6.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_6.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_6.Name = "A_cboAMPM_6"
        Me.A_cboAMPM_6.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_6.TabIndex = 41
        '
        'A_lblAlarm_6
        '
        Me.A_lblAlarm_6.ActiveLinkColor = System.Drawing.Color.Gold
        Me.A_lblAlarm_6.BackColor = System.Drawing.Color.Transparent
        Me.A_lblAlarm_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblAlarm_6.ForeColor = System.Drawing.Color.White
        Me.A_lblAlarm_6.LinkColor = System.Drawing.Color.AliceBlue
        Me.A_lblAlarm_6.Location = New System.Drawing.Point(8, 16)
        Me.A_lblAlarm_6.Name = "A_lblAlarm_6"
        Me.A_lblAlarm_6.Size = New System.Drawing.Size(104, 48)
        Me.A_lblAlarm_6.TabIndex = 40
        Me.A_lblAlarm_6.TabStop = True
        Me.A_lblAlarm_6.Text = "ALARM #6"
        Me.A_lblAlarm_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'A_optOff_6
        '
        Me.A_optOff_6.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_6.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_6.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_6.Name = "A_optOff_6"
        Me.A_optOff_6.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_6.TabIndex = 10
        Me.A_optOff_6.Text = "OFF"
        '
        'A_optOn_6
        '
        Me.A_optOn_6.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_6.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_6.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_6.Name = "A_optOn_6"
        Me.A_optOn_6.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_6.TabIndex = 9
        Me.A_optOn_6.Text = "ON"
        '
        'A_txtMin_6
        '
        Me.A_txtMin_6.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
    End Sub
#End Region 
	
End Class
