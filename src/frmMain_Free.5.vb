Option Strict Off
Option Explicit On 
Imports System.Media
Imports System.Threading
Imports Microsoft.Win32

Partial Public Class frmMain_Free
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmMain_Free))
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.tabTimer = New System.Windows.Forms.TabPage
        Me.T_gbTimer_2 = New System.Windows.Forms.GroupBox
        Me.T_lblPost_2 = New System.Windows.Forms.LinkLabel
        Me.T_lblTimer_2 = New System.Windows.Forms.LinkLabel
        Me.T_lblRevert_2 = New System.Windows.Forms.LinkLabel
        Me.T_lblAlert_2 = New System.Windows.Forms.LinkLabel
        Me.T_lblReset_2 = New System.Windows.Forms.LinkLabel
        Me.T_lblActive_2 = New System.Windows.Forms.LinkLabel
        Me.T_optDown_2 = New System.Windows.Forms.RadioButton
        Me.T_optUp_2 = New System.Windows.Forms.RadioButton
        Me.T_txtSec_2 = New System.Windows.Forms.TextBox
        Me.T_txtMin_2 = New System.Windows.Forms.TextBox
        Me.T_lblHour_2 = New System.Windows.Forms.Label
        Me.T_txtHour_2 = New System.Windows.Forms.TextBox
        Me.T_lblMin_2 = New System.Windows.Forms.Label
        Me.T_lblSec_2 = New System.Windows.Forms.Label
        Me.T_gbTimer_3 = New System.Windows.Forms.GroupBox
        Me.T_lblPost_3 = New System.Windows.Forms.LinkLabel
        Me.T_lblTimer_3 = New System.Windows.Forms.LinkLabel
        Me.T_lblRevert_3 = New System.Windows.Forms.LinkLabel
        Me.T_lblAlert_3 = New System.Windows.Forms.LinkLabel
        Me.T_lblReset_3 = New System.Windows.Forms.LinkLabel
        Me.T_lblActive_3 = New System.Windows.Forms.LinkLabel
        Me.T_optDown_3 = New System.Windows.Forms.RadioButton
        Me.T_optUp_3 = New System.Windows.Forms.RadioButton
        Me.T_txtSec_3 = New System.Windows.Forms.TextBox
        Me.T_txtMin_3 = New System.Windows.Forms.TextBox
        Me.T_lblHour_3 = New System.Windows.Forms.Label
        Me.T_txtHour_3 = New System.Windows.Forms.TextBox
        Me.T_lblMin_3 = New System.Windows.Forms.Label
        Me.T_lblSec_3 = New System.Windows.Forms.Label
        Me.chkTimer_All = New System.Windows.Forms.CheckBox
        Me.T_lblSave_All = New System.Windows.Forms.LinkLabel
        Me.T_lblActive_All = New System.Windows.Forms.LinkLabel
        Me.T_lblRevert_All = New System.Windows.Forms.LinkLabel
        Me.T_lblReset_All = New System.Windows.Forms.LinkLabel
        Me.lblSelectAll = New System.Windows.Forms.Label
        Me.T_gbTimer_1 = New System.Windows.Forms.GroupBox
        Me.T_lblPost_1 = New System.Windows.Forms.LinkLabel
        Me.T_lblTimer_1 = New System.Windows.Forms.LinkLabel
        Me.T_lblRevert_1 = New System.Windows.Forms.LinkLabel
        Me.T_lblAlert_1 = New System.Windows.Forms.LinkLabel
        Me.T_lblReset_1 = New System.Windows.Forms.LinkLabel
        Me.T_lblActive_1 = New System.Windows.Forms.LinkLabel
        Me.T_optDown_1 = New System.Windows.Forms.RadioButton
        Me.T_optUp_1 = New System.Windows.Forms.RadioButton
        Me.T_txtSec_1 = New System.Windows.Forms.TextBox
        Me.T_txtMin_1 = New System.Windows.Forms.TextBox
        Me.T_lblHour_1 = New System.Windows.Forms.Label
        Me.T_txtHour_1 = New System.Windows.Forms.TextBox
        Me.T_lblMin_1 = New System.Windows.Forms.Label
        Me.T_lblSec_1 = New System.Windows.Forms.Label
        Me.tabAlarm = New System.Windows.Forms.TabPage
        Me.A_gbAlarm_3 = New System.Windows.Forms.GroupBox
        Me.A_lblAlert_3 = New System.Windows.Forms.LinkLabel
        Me.A_lblSetGoOff_3 = New System.Windows.Forms.Label
        Me.A_lblNotify_3 = New System.Windows.Forms.LinkLabel
        Me.A_cboAMPM_3 = New System.Windows.Forms.ComboBox
        Me.A_lblAlarm_3 = New System.Windows.Forms.LinkLabel
        Me.A_optOff_3 = New System.Windows.Forms.RadioButton
        Me.A_optOn_3 = New System.Windows.Forms.RadioButton
        Me.A_txtMin_3 = New System.Windows.Forms.TextBox
        Me.A_lblHour_3 = New System.Windows.Forms.Label
        Me.A_txtHour_3 = New System.Windows.Forms.TextBox
        Me.A_lblMin_3 = New System.Windows.Forms.Label
        Me.A_gbAlarm_2 = New System.Windows.Forms.GroupBox
        Me.A_lblAlert_2 = New System.Windows.Forms.LinkLabel
        Me.A_lblSetGoOff_2 = New System.Windows.Forms.Label
        Me.A_lblNotify_2 = New System.Windows.Forms.LinkLabel
        Me.A_cboAMPM_2 = New System.Windows.Forms.ComboBox
        Me.A_lblAlarm_2 = New System.Windows.Forms.LinkLabel
        Me.A_optOff_2 = New System.Windows.Forms.RadioButton
        Me.A_optOn_2 = New System.Windows.Forms.RadioButton
        Me.A_txtMin_2 = New System.Windows.Forms.TextBox
        Me.A_lblHour_2 = New System.Windows.Forms.Label
        Me.A_txtHour_2 = New System.Windows.Forms.TextBox
        Me.A_lblMin_2 = New System.Windows.Forms.Label
        Me.A_gbAlarm_1 = New System.Windows.Forms.GroupBox
        Me.A_lblAlert_1 = New System.Windows.Forms.LinkLabel
        Me.A_lblSetGoOff_1 = New System.Windows.Forms.Label
        Me.A_lblNotify_1 = New System.Windows.Forms.LinkLabel
        Me.A_cboAMPM_1 = New System.Windows.Forms.ComboBox
        Me.A_lblAlarm_1 = New System.Windows.Forms.LinkLabel
        Me.A_optOff_1 = New System.Windows.Forms.RadioButton
        Me.A_optOn_1 = New System.Windows.Forms.RadioButton
        Me.A_txtMin_1 = New System.Windows.Forms.TextBox
        Me.A_lblHour_1 = New System.Windows.Forms.Label
        Me.A_txtHour_1 = New System.Windows.Forms.TextBox
        Me.A_lblMin_1 = New System.Windows.Forms.Label
        Me.lblHelp = New System.Windows.Forms.LinkLabel
        Me.lblAbout = New System.Windows.Forms.LinkLabel
        Me.lblPRO = New System.Windows.Forms.LinkLabel
        Me.T_Timer_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Timer_2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Timer_3 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_3 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_3 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_1 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_2 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_1 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_1 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_2 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_2 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_1 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_2 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_3 = New System.Windows.Forms.Timer(Me.components)
        Me.TabControl.SuspendLayout()
        Me.tabTimer.SuspendLayout()
        Me.T_gbTimer_2.SuspendLayout()
        Me.T_gbTimer_3.SuspendLayout()
        Me.T_gbTimer_1.SuspendLayout()
        Me.tabAlarm.SuspendLayout()
        Me.A_gbAlarm_3.SuspendLayout()
        Me.A_gbAlarm_2.SuspendLayout()
        Me.A_gbAlarm_1.SuspendLayout()
        Me.SuspendLayout()
        '
        'TabControl
        '
        Me.TabControl.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabTimer, Me.tabAlarm})
        Me.TabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(16, 8)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(488, 264)
        Me.TabControl.TabIndex = 102
        '
        'tabTimer
        '
        Me.tabTimer.BackColor = System.Drawing.Color.Black
        Me.tabTimer.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_gbTimer_2, Me.T_gbTimer_3, Me.chkTimer_All, Me.T_lblSave_All, Me.T_lblActive_All, Me.T_lblRevert_All, Me.T_lblReset_All, Me.lblSelectAll, Me.T_gbTimer_1})
        Me.tabTimer.Location = New System.Drawing.Point(4, 25)
        Me.tabTimer.Name = "tabTimer"
        Me.tabTimer.Size = New System.Drawing.Size(480, 235)
        Me.tabTimer.TabIndex = 0
        Me.tabTimer.Text = "   Timer   "
        '
        'T_gbTimer_2
        '
        Me.T_gbTimer_2.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_2.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblPost_2, Me.T_lblTimer_2, Me.T_lblRevert_2, Me.T_lblAlert_2, Me.T_lblReset_2, Me.T_lblActive_2, Me.T_optDown_2, Me.T_optUp_2, Me.T_txtSec_2, Me.T_txtMin_2, Me.T_lblHour_2, Me.T_txtHour_2, Me.T_lblMin_2, Me.T_lblSec_2})
        Me.T_gbTimer_2.Location = New System.Drawing.Point(16, 80)
        Me.T_gbTimer_2.Name = "T_gbTimer_2"
        Me.T_gbTimer_2.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_2.TabIndex = 109
        Me.T_gbTimer_2.TabStop = False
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
        'T_gbTimer_3
        '
        Me.T_gbTimer_3.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_3.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblPost_3, Me.T_lblTimer_3, Me.T_lblRevert_3, Me.T_lblAlert_3, Me.T_lblReset_3, Me.T_lblActive_3, Me.T_optDown_3, Me.T_optUp_3, Me.T_txtSec_3, Me.T_txtMin_3, Me.T_lblHour_3, Me.T_txtHour_3, Me.T_lblMin_3, Me.T_lblSec_3})
        Me.T_gbTimer_3.Location = New System.Drawing.Point(16, 152)
        Me.T_gbTimer_3.Name = "T_gbTimer_3"
        Me.T_gbTimer_3.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_3.TabIndex = 106
        Me.T_gbTimer_3.TabStop = False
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
        Me.chkTimer_All.Location = New System.Drawing.Point(8, 372)
        Me.chkTimer_All.Name = "chkTimer_All"
        Me.chkTimer_All.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_All.TabIndex = 105
        '
        'T_lblSave_All
        '
        Me.T_lblSave_All.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSave_All.LinkColor = System.Drawing.Color.White
        Me.T_lblSave_All.Location = New System.Drawing.Point(360, 376)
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
        Me.T_lblActive_All.Location = New System.Drawing.Point(128, 376)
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
        Me.T_lblRevert_All.Location = New System.Drawing.Point(240, 376)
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
        Me.T_lblReset_All.Location = New System.Drawing.Point(304, 376)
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
        Me.lblSelectAll.Location = New System.Drawing.Point(32, 376)
        Me.lblSelectAll.Name = "lblSelectAll"
        Me.lblSelectAll.Size = New System.Drawing.Size(80, 16)
        Me.lblSelectAll.TabIndex = 103
        Me.lblSelectAll.Text = "SELECT ALL"
        '
        'T_gbTimer_1
        '
        Me.T_gbTimer_1.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_1.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblPost_1, Me.T_lblTimer_1, Me.T_lblRevert_1, Me.T_lblAlert_1, Me.T_lblReset_1, Me.T_lblActive_1, Me.T_optDown_1, Me.T_optUp_1, Me.T_txtSec_1, Me.T_txtMin_1, Me.T_lblHour_1, Me.T_txtHour_1, Me.T_lblMin_1, Me.T_lblSec_1})
        Me.T_gbTimer_1.Location = New System.Drawing.Point(16, 8)
        Me.T_gbTimer_1.Name = "T_gbTimer_1"
        Me.T_gbTimer_1.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_1.TabIndex = 88
        Me.T_gbTimer_1.TabStop = False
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
        'tabAlarm
        '
        Me.tabAlarm.BackColor = System.Drawing.Color.MidnightBlue
        Me.tabAlarm.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_gbAlarm_3, Me.A_gbAlarm_2, Me.A_gbAlarm_1})
        Me.tabAlarm.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.tabAlarm.Location = New System.Drawing.Point(4, 25)
        Me.tabAlarm.Name = "tabAlarm"
        Me.tabAlarm.Size = New System.Drawing.Size(480, 235)
        Me.tabAlarm.TabIndex = 1
        Me.tabAlarm.Text = " Alarm Clock "
        Me.tabAlarm.Visible = False
        '
        'A_gbAlarm_3
        '
        Me.A_gbAlarm_3.BackColor = System.Drawing.Color.MidnightBlue
        Me.A_gbAlarm_3.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblAlert_3, Me.A_lblSetGoOff_3, Me.A_lblNotify_3, Me.A_cboAMPM_3, Me.A_lblAlarm_3, Me.A_optOff_3, Me.A_optOn_3, Me.A_txtMin_3, Me.A_lblHour_3, Me.A_txtHour_3, Me.A_lblMin_3})
        Me.A_gbAlarm_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_gbAlarm_3.Location = New System.Drawing.Point(16, 152)
        Me.A_gbAlarm_3.Name = "A_gbAlarm_3"
        Me.A_gbAlarm_3.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_3.TabIndex = 93
        Me.A_gbAlarm_3.TabStop = False
        '
        'A_lblAlert_3
        '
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
        '
        'A_lblSetGoOff_3
        '
        Me.A_lblSetGoOff_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_3.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_3.Name = "A_lblSetGoOff_3"
        Me.A_lblSetGoOff_3.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_3.TabIndex = 92
        Me.A_lblSetGoOff_3.Text = "Set To Go Off"
        Me.A_lblSetGoOff_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_lblNotify_3
        '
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
        '
        'A_cboAMPM_3
        '
        Me.A_cboAMPM_3.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_3.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_3.ItemHeight = 27
        Me.A_cboAMPM_3.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_3.Name = "A_cboAMPM_3"
        Me.A_cboAMPM_3.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_3.TabIndex = 41
        '
        'A_lblAlarm_3
        '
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
        '
        'A_optOff_3
        '
        Me.A_optOff_3.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_3.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_3.Name = "A_optOff_3"
        Me.A_optOff_3.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_3.TabIndex = 10
        Me.A_optOff_3.Text = "OFF"
        '
        'A_optOn_3
        '
        Me.A_optOn_3.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_3.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_3.Name = "A_optOn_3"
        Me.A_optOn_3.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_3.TabIndex = 9
        Me.A_optOn_3.Text = "ON"
        '
        'A_txtMin_3
        '
        Me.A_txtMin_3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtMin_3.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_3.Name = "A_txtMin_3"
        Me.A_txtMin_3.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_3.TabIndex = 1
        Me.A_txtMin_3.Text = "0"
        Me.A_txtMin_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_lblHour_3
        '
        Me.A_lblHour_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_3.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_3.Name = "A_lblHour_3"
        Me.A_lblHour_3.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_3.TabIndex = 30
        Me.A_lblHour_3.Text = "Hour"
        Me.A_lblHour_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_txtHour_3
        '
        Me.A_txtHour_3.BackColor = System.Drawing.Color.White
        Me.A_txtHour_3.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_3.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_3.Name = "A_txtHour_3"
        Me.A_txtHour_3.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_3.TabIndex = 0
        Me.A_txtHour_3.Text = "0"
        Me.A_txtHour_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_lblMin_3
        '
        Me.A_lblMin_3.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_3.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_3.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_3.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_3.Name = "A_lblMin_3"
        Me.A_lblMin_3.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_3.TabIndex = 28
        Me.A_lblMin_3.Text = "Minutes"
        Me.A_lblMin_3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_gbAlarm_2
        '
        Me.A_gbAlarm_2.BackColor = System.Drawing.Color.MidnightBlue
        Me.A_gbAlarm_2.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblAlert_2, Me.A_lblSetGoOff_2, Me.A_lblNotify_2, Me.A_cboAMPM_2, Me.A_lblAlarm_2, Me.A_optOff_2, Me.A_optOn_2, Me.A_txtMin_2, Me.A_lblHour_2, Me.A_txtHour_2, Me.A_lblMin_2})
        Me.A_gbAlarm_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_gbAlarm_2.Location = New System.Drawing.Point(16, 80)
        Me.A_gbAlarm_2.Name = "A_gbAlarm_2"
        Me.A_gbAlarm_2.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_2.TabIndex = 92
        Me.A_gbAlarm_2.TabStop = False
        '
        'A_lblAlert_2
        '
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
        '
        'A_lblSetGoOff_2
        '
        Me.A_lblSetGoOff_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_2.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_2.Name = "A_lblSetGoOff_2"
        Me.A_lblSetGoOff_2.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_2.TabIndex = 92
        Me.A_lblSetGoOff_2.Text = "Set To Go Off"
        Me.A_lblSetGoOff_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_lblNotify_2
        '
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
        '
        'A_cboAMPM_2
        '
        Me.A_cboAMPM_2.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_2.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_2.ItemHeight = 27
        Me.A_cboAMPM_2.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_2.Name = "A_cboAMPM_2"
        Me.A_cboAMPM_2.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_2.TabIndex = 41
        '
        'A_lblAlarm_2
        '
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
        '
        'A_optOff_2
        '
        Me.A_optOff_2.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_2.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_2.Name = "A_optOff_2"
        Me.A_optOff_2.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_2.TabIndex = 10
        Me.A_optOff_2.Text = "OFF"
        '
        'A_optOn_2
        '
        Me.A_optOn_2.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_2.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_2.Name = "A_optOn_2"
        Me.A_optOn_2.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_2.TabIndex = 9
        Me.A_optOn_2.Text = "ON"
        '
        'A_txtMin_2
        '
        Me.A_txtMin_2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtMin_2.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_2.Name = "A_txtMin_2"
        Me.A_txtMin_2.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_2.TabIndex = 1
        Me.A_txtMin_2.Text = "0"
        Me.A_txtMin_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_lblHour_2
        '
        Me.A_lblHour_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_2.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_2.Name = "A_lblHour_2"
        Me.A_lblHour_2.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_2.TabIndex = 30
        Me.A_lblHour_2.Text = "Hour"
        Me.A_lblHour_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_txtHour_2
        '
        Me.A_txtHour_2.BackColor = System.Drawing.Color.White
        Me.A_txtHour_2.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_2.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_2.Name = "A_txtHour_2"
        Me.A_txtHour_2.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_2.TabIndex = 0
        Me.A_txtHour_2.Text = "0"
        Me.A_txtHour_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_lblMin_2
        '
        Me.A_lblMin_2.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_2.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_2.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_2.Name = "A_lblMin_2"
        Me.A_lblMin_2.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_2.TabIndex = 28
        Me.A_lblMin_2.Text = "Minutes"
        Me.A_lblMin_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_gbAlarm_1
        '
        Me.A_gbAlarm_1.BackColor = System.Drawing.Color.MidnightBlue
        Me.A_gbAlarm_1.Controls.AddRange(New System.Windows.Forms.Control() {Me.A_lblAlert_1, Me.A_lblSetGoOff_1, Me.A_lblNotify_1, Me.A_cboAMPM_1, Me.A_lblAlarm_1, Me.A_optOff_1, Me.A_optOn_1, Me.A_txtMin_1, Me.A_lblHour_1, Me.A_txtHour_1, Me.A_lblMin_1})
        Me.A_gbAlarm_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_gbAlarm_1.Location = New System.Drawing.Point(16, 8)
        Me.A_gbAlarm_1.Name = "A_gbAlarm_1"
        Me.A_gbAlarm_1.Size = New System.Drawing.Size(448, 72)
        Me.A_gbAlarm_1.TabIndex = 89
        Me.A_gbAlarm_1.TabStop = False
        '
        'A_lblAlert_1
        '
        Me.A_lblAlert_1.BackColor = System.Drawing.Color.Transparent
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
        '
        'A_lblSetGoOff_1
        '
        Me.A_lblSetGoOff_1.BackColor = System.Drawing.Color.Transparent
        Me.A_lblSetGoOff_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblSetGoOff_1.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblSetGoOff_1.Location = New System.Drawing.Point(304, 24)
        Me.A_lblSetGoOff_1.Name = "A_lblSetGoOff_1"
        Me.A_lblSetGoOff_1.Size = New System.Drawing.Size(80, 16)
        Me.A_lblSetGoOff_1.TabIndex = 92
        Me.A_lblSetGoOff_1.Text = "Set To Go Off"
        Me.A_lblSetGoOff_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_lblNotify_1
        '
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
        '
        'A_cboAMPM_1
        '
        Me.A_cboAMPM_1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.A_cboAMPM_1.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_cboAMPM_1.ItemHeight = 27
        Me.A_cboAMPM_1.Location = New System.Drawing.Point(248, 28)
        Me.A_cboAMPM_1.Name = "A_cboAMPM_1"
        Me.A_cboAMPM_1.Size = New System.Drawing.Size(58, 35)
        Me.A_cboAMPM_1.TabIndex = 41
        '
        'A_lblAlarm_1
        '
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
        '
        'A_optOff_1
        '
        Me.A_optOff_1.BackColor = System.Drawing.Color.Transparent
        Me.A_optOff_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOff_1.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOff_1.Location = New System.Drawing.Point(392, 48)
        Me.A_optOff_1.Name = "A_optOff_1"
        Me.A_optOff_1.Size = New System.Drawing.Size(48, 16)
        Me.A_optOff_1.TabIndex = 10
        Me.A_optOff_1.Text = "OFF"
        '
        'A_optOn_1
        '
        Me.A_optOn_1.BackColor = System.Drawing.Color.Transparent
        Me.A_optOn_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_optOn_1.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_optOn_1.Location = New System.Drawing.Point(392, 24)
        Me.A_optOn_1.Name = "A_optOn_1"
        Me.A_optOn_1.Size = New System.Drawing.Size(48, 16)
        Me.A_optOn_1.TabIndex = 9
        Me.A_optOn_1.Text = "ON"
        '
        'A_txtMin_1
        '
        Me.A_txtMin_1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtMin_1.Location = New System.Drawing.Point(176, 24)
        Me.A_txtMin_1.Name = "A_txtMin_1"
        Me.A_txtMin_1.Size = New System.Drawing.Size(64, 44)
        Me.A_txtMin_1.TabIndex = 1
        Me.A_txtMin_1.Text = "0"
        Me.A_txtMin_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_lblHour_1
        '
        Me.A_lblHour_1.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_1.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblHour_1.Location = New System.Drawing.Point(125, 8)
        Me.A_lblHour_1.Name = "A_lblHour_1"
        Me.A_lblHour_1.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_1.TabIndex = 30
        Me.A_lblHour_1.Text = "Hour"
        Me.A_lblHour_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_txtHour_1
        '
        Me.A_txtHour_1.BackColor = System.Drawing.Color.White
        Me.A_txtHour_1.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_txtHour_1.Location = New System.Drawing.Point(120, 24)
        Me.A_txtHour_1.Name = "A_txtHour_1"
        Me.A_txtHour_1.Size = New System.Drawing.Size(48, 44)
        Me.A_txtHour_1.TabIndex = 0
        Me.A_txtHour_1.Text = "0"
        Me.A_txtHour_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'A_lblMin_1
        '
        Me.A_lblMin_1.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_1.ForeColor = System.Drawing.Color.AliceBlue
        Me.A_lblMin_1.Location = New System.Drawing.Point(184, 8)
        Me.A_lblMin_1.Name = "A_lblMin_1"
        Me.A_lblMin_1.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_1.TabIndex = 28
        Me.A_lblMin_1.Text = "Minutes"
        Me.A_lblMin_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblHelp
        '
        Me.lblHelp.LinkColor = System.Drawing.Color.Blue
        Me.lblHelp.Location = New System.Drawing.Point(448, 272)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(48, 16)
        Me.lblHelp.TabIndex = 104
        Me.lblHelp.TabStop = True
        Me.lblHelp.Text = "Help"
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblAbout
        '
        Me.lblAbout.LinkColor = System.Drawing.Color.Blue
        Me.lblAbout.Location = New System.Drawing.Point(400, 272)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(48, 16)
        Me.lblAbout.TabIndex = 103
        Me.lblAbout.TabStop = True
        Me.lblAbout.Text = "About"
        Me.lblAbout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblPRO
        '
        Me.lblPRO.LinkColor = System.Drawing.Color.Blue
        Me.lblPRO.Location = New System.Drawing.Point(448, 8)
        Me.lblPRO.Name = "lblPRO"
        Me.lblPRO.Size = New System.Drawing.Size(64, 16)
        Me.lblPRO.TabIndex = 105
        Me.lblPRO.TabStop = True
        Me.lblPRO.Text = "View PRO"
        Me.lblPRO.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'T_Timer_1
        '
        Me.T_Timer_1.Interval = 1000
        '
        'T_Timer_2
        '
        Me.T_Timer_2.Interval = 1000
        '
        'T_Timer_3
        '
        Me.T_Timer_3.Interval = 1000
        '
        'T_TimerUp_1
        '
        Me.T_TimerUp_1.Interval = 5000
        '
        'T_TimerUp_2
        '
        Me.T_TimerUp_2.Interval = 5000
        '
        'T_TimerUp_3
        '
        Me.T_TimerUp_3.Interval = 5000
        '
        'T_TimerBeep_1
        '
        Me.T_TimerBeep_1.Interval = 200
        '
        'T_TimerBeep_2
        '
        Me.T_TimerBeep_2.Interval = 200
        '
        'T_TimerBeep_3
        '
        Me.T_TimerBeep_3.Interval = 200
        '
        'T_TimerPost_1
        '
        Me.T_TimerPost_1.Interval = 1000
        '
        'T_TimerPost_2
        '
        Me.T_TimerPost_2.Interval = 1000
        '
        'Timer1
        '
        Me.Timer1.Interval = 200
        '
        'T_TimerPost_3
        '
        Me.T_TimerPost_3.Interval = 1000
        '
        'A_Timer_3
        '
        Me.A_Timer_3.Interval = 2000
        '
        'A_TimerDelay_1
        '
        Me.A_TimerDelay_1.Interval = 60000
        '
        'A_TimerBeep_3
        '
        Me.A_TimerBeep_3.Interval = 200
        '
        'A_TimerDelay_2
        '
        Me.A_TimerDelay_2.Interval = 60000
        '
        'A_Timer_1
        '
        Me.A_Timer_1.Interval = 2000
        '
        'A_TimerUp_1
        '
        Me.A_TimerUp_1.Interval = 5000
        '
        'A_TimerUp_2
        '
        Me.A_TimerUp_2.Interval = 5000
        '
        'A_Timer_2
        '
        Me.A_Timer_2.Interval = 2000
        '
        'A_TimerUp_3
        '
        Me.A_TimerUp_3.Interval = 5000
        '
        'A_TimerBeep_1
        '
        Me.A_TimerBeep_1.Interval = 200
        '
        'A_TimerBeep_2
        '
        Me.A_TimerBeep_2.Interval = 200
        '
        'A_TimerDelay_3
        '
        Me.A_TimerDelay_3.Interval = 60000
        '
        'frmMain_Free
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(520, 289)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblPRO, Me.lblHelp, Me.lblAbout, Me.TabControl})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmMain_Free"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Jalveto's Countdown 2.0"
        Me.TabControl.ResumeLayout(False)
        Me.tabTimer.ResumeLayout(False)
        Me.T_gbTimer_2.ResumeLayout(False)
        Me.T_gbTimer_3.ResumeLayout(False)
        Me.T_gbTimer_1.ResumeLayout(False)
        Me.tabAlarm.ResumeLayout(False)
        Me.A_gbAlarm_3.ResumeLayout(False)
        Me.A_gbAlarm_2.ResumeLayout(False)
        Me.A_gbAlarm_1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

#End Region

End Class
