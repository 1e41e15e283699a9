Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "
    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Me.cboTimers = New System.Windows.Forms.NumericUpDown
        Me.lblAbout = New System.Windows.Forms.LinkLabel
        Me.lblHelp = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TabControl = New System.Windows.Forms.TabControl
        Me.tabTimer = New System.Windows.Forms.TabPage
        Me.T_lblFree = New System.Windows.Forms.LinkLabel
        Me.T_gbTimer_7 = New System.Windows.Forms.GroupBox
        Me.T_lblTimerDelay_7 = New System.Windows.Forms.LinkLabel
        Me.T_lblPost_7 = New System.Windows.Forms.LinkLabel
        Me.T_lblTimer_7 = New System.Windows.Forms.LinkLabel
        Me.T_lblRevert_7 = New System.Windows.Forms.LinkLabel
        Me.T_lblAlert_7 = New System.Windows.Forms.LinkLabel
        Me.T_lblReset_7 = New System.Windows.Forms.LinkLabel
        Me.T_lblActive_7 = New System.Windows.Forms.LinkLabel
        Me.T_optDown_7 = New System.Windows.Forms.RadioButton
        Me.T_optUp_7 = New System.Windows.Forms.RadioButton
        Me.T_txtSec_7 = New System.Windows.Forms.TextBox
        Me.T_txtMin_7 = New System.Windows.Forms.TextBox
        Me.T_lblHour_7 = New System.Windows.Forms.Label
        Me.T_txtHour_7 = New System.Windows.Forms.TextBox
        Me.T_lblMin_7 = New System.Windows.Forms.Label
        Me.T_lblSec_7 = New System.Windows.Forms.Label
        Me.chkTimer_7 = New System.Windows.Forms.CheckBox
        Me.T_gbTimer_6 = New System.Windows.Forms.GroupBox
        Me.T_lblTimerDelay_6 = New System.Windows.Forms.LinkLabel
        Me.T_lblPost_6 = New System.Windows.Forms.LinkLabel
        Me.T_lblTimer_6 = New System.Windows.Forms.LinkLabel
        Me.T_lblRevert_6 = New System.Windows.Forms.LinkLabel
        Me.T_lblAlert_6 = New System.Windows.Forms.LinkLabel
        Me.T_lblReset_6 = New System.Windows.Forms.LinkLabel
        Me.T_lblActive_6 = New System.Windows.Forms.LinkLabel
        Me.T_optDown_6 = New System.Windows.Forms.RadioButton
        Me.T_optUp_6 = New System.Windows.Forms.RadioButton
        Me.T_txtSec_6 = New System.Windows.Forms.TextBox
        Me.T_txtMin_6 = New System.Windows.Forms.TextBox
        Me.T_lblHour_6 = New System.Windows.Forms.Label
        Me.T_txtHour_6 = New System.Windows.Forms.TextBox
        Me.T_lblMin_6 = New System.Windows.Forms.Label
        Me.T_lblSec_6 = New System.Windows.Forms.Label
        Me.chkTimer_6 = New System.Windows.Forms.CheckBox
        Me.T_gbTimer_2 = New System.Windows.Forms.GroupBox
        Me.T_lblTimerDelay_2 = New System.Windows.Forms.LinkLabel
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
        Me.T_gbTimer_5 = New System.Windows.Forms.GroupBox
        Me.T_lblTimerDelay_5 = New System.Windows.Forms.LinkLabel
        Me.T_lblPost_5 = New System.Windows.Forms.LinkLabel
        Me.T_lblTimer_5 = New System.Windows.Forms.LinkLabel
        Me.T_lblRevert_5 = New System.Windows.Forms.LinkLabel
        Me.T_lblAlert_5 = New System.Windows.Forms.LinkLabel
        Me.T_lblReset_5 = New System.Windows.Forms.LinkLabel
        Me.T_lblActive_5 = New System.Windows.Forms.LinkLabel
        Me.T_optDown_5 = New System.Windows.Forms.RadioButton
        Me.T_optUp_5 = New System.Windows.Forms.RadioButton
        Me.T_txtSec_5 = New System.Windows.Forms.TextBox
        Me.T_txtMin_5 = New System.Windows.Forms.TextBox
        Me.T_lblHour_5 = New System.Windows.Forms.Label
        Me.T_txtHour_5 = New System.Windows.Forms.TextBox
        Me.T_lblMin_5 = New System.Windows.Forms.Label
        Me.T_lblSec_5 = New System.Windows.Forms.Label
        Me.T_gbTimer_4 = New System.Windows.Forms.GroupBox
        Me.T_lblTimerDelay_4 = New System.Windows.Forms.LinkLabel
        Me.T_lblPost_4 = New System.Windows.Forms.LinkLabel
        Me.T_lblTimer_4 = New System.Windows.Forms.LinkLabel
        Me.T_lblRevert_4 = New System.Windows.Forms.LinkLabel
        Me.T_lblAlert_4 = New System.Windows.Forms.LinkLabel
        Me.T_lblReset_4 = New System.Windows.Forms.LinkLabel
        Me.T_lblActive_4 = New System.Windows.Forms.LinkLabel
        Me.T_optDown_4 = New System.Windows.Forms.RadioButton
        Me.T_optUp_4 = New System.Windows.Forms.RadioButton
        Me.T_txtSec_4 = New System.Windows.Forms.TextBox
        Me.T_txtMin_4 = New System.Windows.Forms.TextBox
        Me.T_lblHour_4 = New System.Windows.Forms.Label
        Me.T_txtHour_4 = New System.Windows.Forms.TextBox
        Me.T_lblMin_4 = New System.Windows.Forms.Label
        Me.T_lblSec_4 = New System.Windows.Forms.Label
        Me.T_gbTimer_3 = New System.Windows.Forms.GroupBox
        Me.T_lblTimerDelay_3 = New System.Windows.Forms.LinkLabel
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
        Me.T_lblTimerDelay_1 = New System.Windows.Forms.LinkLabel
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
        Me.chkTimer_2 = New System.Windows.Forms.CheckBox
        Me.chkTimer_1 = New System.Windows.Forms.CheckBox
        Me.chkTimer_3 = New System.Windows.Forms.CheckBox
        Me.chkTimer_5 = New System.Windows.Forms.CheckBox
        Me.chkTimer_4 = New System.Windows.Forms.CheckBox
        Me.tabAlarm = New System.Windows.Forms.TabPage
        Me.A_lblFree = New System.Windows.Forms.LinkLabel
        Me.A_gbAlarm_7 = New System.Windows.Forms.GroupBox
        Me.A_lblPost_7 = New System.Windows.Forms.LinkLabel
        Me.A_lblAlert_7 = New System.Windows.Forms.LinkLabel
        Me.A_lblSetGoOff_7 = New System.Windows.Forms.Label
        Me.A_lblNotify_7 = New System.Windows.Forms.LinkLabel
        Me.A_cboAMPM_7 = New System.Windows.Forms.ComboBox
        Me.A_lblAlarm_7 = New System.Windows.Forms.LinkLabel
        Me.A_optOff_7 = New System.Windows.Forms.RadioButton
        Me.A_optOn_7 = New System.Windows.Forms.RadioButton
        Me.A_txtMin_7 = New System.Windows.Forms.TextBox
        Me.A_lblHour_7 = New System.Windows.Forms.Label
        Me.A_txtHour_7 = New System.Windows.Forms.TextBox
        Me.A_lblMin_7 = New System.Windows.Forms.Label
        Me.A_gbAlarm_6 = New System.Windows.Forms.GroupBox
        Me.A_lblPost_6 = New System.Windows.Forms.LinkLabel
        Me.A_lblAlert_6 = New System.Windows.Forms.LinkLabel
        Me.A_lblSetGoOff_6 = New System.Windows.Forms.Label
        Me.A_lblNotify_6 = New System.Windows.Forms.LinkLabel
        Me.A_cboAMPM_6 = New System.Windows.Forms.ComboBox
        Me.A_lblAlarm_6 = New System.Windows.Forms.LinkLabel
        Me.A_optOff_6 = New System.Windows.Forms.RadioButton
        Me.A_optOn_6 = New System.Windows.Forms.RadioButton
        Me.A_txtMin_6 = New System.Windows.Forms.TextBox
        Me.A_lblHour_6 = New System.Windows.Forms.Label
        Me.A_txtHour_6 = New System.Windows.Forms.TextBox
        Me.A_lblMin_6 = New System.Windows.Forms.Label
        Me.A_gbAlarm_5 = New System.Windows.Forms.GroupBox
        Me.A_lblPost_5 = New System.Windows.Forms.LinkLabel
        Me.A_lblAlert_5 = New System.Windows.Forms.LinkLabel
        Me.A_lblSetGoOff_5 = New System.Windows.Forms.Label
        Me.A_lblNotify_5 = New System.Windows.Forms.LinkLabel
        Me.A_cboAMPM_5 = New System.Windows.Forms.ComboBox
        Me.A_lblAlarm_5 = New System.Windows.Forms.LinkLabel
        Me.A_optOff_5 = New System.Windows.Forms.RadioButton
        Me.A_optOn_5 = New System.Windows.Forms.RadioButton
        Me.A_txtMin_5 = New System.Windows.Forms.TextBox
        Me.A_lblHour_5 = New System.Windows.Forms.Label
        Me.A_txtHour_5 = New System.Windows.Forms.TextBox
        Me.A_lblMin_5 = New System.Windows.Forms.Label
        Me.A_gbAlarm_4 = New System.Windows.Forms.GroupBox
        Me.A_lblPost_4 = New System.Windows.Forms.LinkLabel
        Me.A_lblAlert_4 = New System.Windows.Forms.LinkLabel
        Me.A_lblSetGoOff_4 = New System.Windows.Forms.Label
        Me.A_lblNotify_4 = New System.Windows.Forms.LinkLabel
        Me.A_cboAMPM_4 = New System.Windows.Forms.ComboBox
        Me.A_lblAlarm_4 = New System.Windows.Forms.LinkLabel
        Me.A_optOff_4 = New System.Windows.Forms.RadioButton
        Me.A_optOn_4 = New System.Windows.Forms.RadioButton
        Me.A_txtMin_4 = New System.Windows.Forms.TextBox
        Me.A_lblHour_4 = New System.Windows.Forms.Label
        Me.A_txtHour_4 = New System.Windows.Forms.TextBox
        Me.A_lblMin_4 = New System.Windows.Forms.Label
        Me.A_gbAlarm_3 = New System.Windows.Forms.GroupBox
        Me.A_lblPost_3 = New System.Windows.Forms.LinkLabel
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
        Me.A_lblPost_2 = New System.Windows.Forms.LinkLabel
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
        Me.A_lblPost_1 = New System.Windows.Forms.LinkLabel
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
        Me.tabReminder = New System.Windows.Forms.TabPage
        Me.R_lblFree = New System.Windows.Forms.LinkLabel
        Me.R_gbReminder_7 = New System.Windows.Forms.GroupBox
        Me.R_txtNotes_7 = New System.Windows.Forms.TextBox
        Me.R_lblDate_7 = New System.Windows.Forms.LinkLabel
        Me.R_lblTime_7 = New System.Windows.Forms.LinkLabel
        Me.R_lblNotes_7 = New System.Windows.Forms.LinkLabel
        Me.R_lblReminder_7 = New System.Windows.Forms.LinkLabel
        Me.R_optOff_7 = New System.Windows.Forms.RadioButton
        Me.R_optOn_7 = New System.Windows.Forms.RadioButton
        Me.R_lblAlert_7 = New System.Windows.Forms.LinkLabel
        Me.R_lblReset_7 = New System.Windows.Forms.LinkLabel
        Me.R_gbReminder_6 = New System.Windows.Forms.GroupBox
        Me.R_txtNotes_6 = New System.Windows.Forms.TextBox
        Me.R_lblDate_6 = New System.Windows.Forms.LinkLabel
        Me.R_lblTime_6 = New System.Windows.Forms.LinkLabel
        Me.R_lblNotes_6 = New System.Windows.Forms.LinkLabel
        Me.R_lblReminder_6 = New System.Windows.Forms.LinkLabel
        Me.R_optOff_6 = New System.Windows.Forms.RadioButton
        Me.R_optOn_6 = New System.Windows.Forms.RadioButton
        Me.R_lblAlert_6 = New System.Windows.Forms.LinkLabel
        Me.R_lblReset_6 = New System.Windows.Forms.LinkLabel
        Me.R_gbReminder_5 = New System.Windows.Forms.GroupBox
        Me.R_txtNotes_5 = New System.Windows.Forms.TextBox
        Me.R_lblDate_5 = New System.Windows.Forms.LinkLabel
        Me.R_lblTime_5 = New System.Windows.Forms.LinkLabel
        Me.R_lblNotes_5 = New System.Windows.Forms.LinkLabel
        Me.R_lblReminder_5 = New System.Windows.Forms.LinkLabel
        Me.R_optOff_5 = New System.Windows.Forms.RadioButton
        Me.R_optOn_5 = New System.Windows.Forms.RadioButton
        Me.R_lblAlert_5 = New System.Windows.Forms.LinkLabel
        Me.R_lblReset_5 = New System.Windows.Forms.LinkLabel
        Me.R_gbReminder_4 = New System.Windows.Forms.GroupBox
        Me.R_txtNotes_4 = New System.Windows.Forms.TextBox
        Me.R_lblDate_4 = New System.Windows.Forms.LinkLabel
        Me.R_lblTime_4 = New System.Windows.Forms.LinkLabel
        Me.R_lblNotes_4 = New System.Windows.Forms.LinkLabel
        Me.R_lblReminder_4 = New System.Windows.Forms.LinkLabel
        Me.R_optOff_4 = New System.Windows.Forms.RadioButton
        Me.R_optOn_4 = New System.Windows.Forms.RadioButton
        Me.R_lblAlert_4 = New System.Windows.Forms.LinkLabel
        Me.R_lblReset_4 = New System.Windows.Forms.LinkLabel
        Me.R_gbReminder_3 = New System.Windows.Forms.GroupBox
        Me.R_txtNotes_3 = New System.Windows.Forms.TextBox
        Me.R_lblDate_3 = New System.Windows.Forms.LinkLabel
        Me.R_lblTime_3 = New System.Windows.Forms.LinkLabel
        Me.R_lblNotes_3 = New System.Windows.Forms.LinkLabel
        Me.R_lblReminder_3 = New System.Windows.Forms.LinkLabel
        Me.R_optOff_3 = New System.Windows.Forms.RadioButton
        Me.R_optOn_3 = New System.Windows.Forms.RadioButton
        Me.R_lblAlert_3 = New System.Windows.Forms.LinkLabel
        Me.R_lblReset_3 = New System.Windows.Forms.LinkLabel
        Me.R_gbReminder_2 = New System.Windows.Forms.GroupBox
        Me.R_txtNotes_2 = New System.Windows.Forms.TextBox
        Me.R_lblDate_2 = New System.Windows.Forms.LinkLabel
        Me.R_lblTime_2 = New System.Windows.Forms.LinkLabel
        Me.R_lblNotes_2 = New System.Windows.Forms.LinkLabel
        Me.R_lblReminder_2 = New System.Windows.Forms.LinkLabel
        Me.R_optOff_2 = New System.Windows.Forms.RadioButton
        Me.R_optOn_2 = New System.Windows.Forms.RadioButton
        Me.R_lblAlert_2 = New System.Windows.Forms.LinkLabel
        Me.R_lblReset_2 = New System.Windows.Forms.LinkLabel
        Me.R_gbReminder_1 = New System.Windows.Forms.GroupBox
        Me.R_txtNotes_1 = New System.Windows.Forms.TextBox
        Me.R_lblDate_1 = New System.Windows.Forms.LinkLabel
        Me.R_lblTime_1 = New System.Windows.Forms.LinkLabel
        Me.R_lblNotes_1 = New System.Windows.Forms.LinkLabel
        Me.R_lblReminder_1 = New System.Windows.Forms.LinkLabel
        Me.R_optOff_1 = New System.Windows.Forms.RadioButton
        Me.R_optOn_1 = New System.Windows.Forms.RadioButton
        Me.R_lblAlert_1 = New System.Windows.Forms.LinkLabel
        Me.R_lblReset_1 = New System.Windows.Forms.LinkLabel
        Me.lblOpacity = New System.Windows.Forms.Label
        Me.cboOpacity = New System.Windows.Forms.NumericUpDown
        Me.A_Timer_1 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_1 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_1 = New System.Windows.Forms.Timer(Me.components)
        Me.tmrSoundPlay = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerPost_1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblSettings = New System.Windows.Forms.LinkLabel
        Me.A_TimerBeep_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Timer_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_1 = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TimerToolTip = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerDelay_1 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_3 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_4 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_5 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_3 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_4 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_5 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Timer_2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Timer_3 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Timer_4 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Timer_5 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_3 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_4 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_5 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerDelay_2 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerDelay_3 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerDelay_4 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerDelay_5 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_4 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_5 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerPost_2 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerPost_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerPost_4 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerPost_5 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_2 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_4 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_5 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_2 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_4 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_5 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_2 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_3 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_4 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_5 = New System.Windows.Forms.Timer(Me.components)
        Me.R_Timer_1 = New System.Windows.Forms.Timer(Me.components)
        Me.R_Timer_2 = New System.Windows.Forms.Timer(Me.components)
        Me.R_Timer_3 = New System.Windows.Forms.Timer(Me.components)
        Me.R_Timer_4 = New System.Windows.Forms.Timer(Me.components)
        Me.R_Timer_5 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerUp_1 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerUp_2 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerUp_3 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerUp_4 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerUp_5 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerBeep_1 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerBeep_2 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerBeep_3 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerBeep_4 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerBeep_5 = New System.Windows.Forms.Timer(Me.components)
        Me.TimerScreenShot = New System.Windows.Forms.Timer(Me.components)
        Me.lblSounds = New System.Windows.Forms.LinkLabel
        Me.T_Timer_6 = New System.Windows.Forms.Timer(Me.components)
        Me.T_Timer_7 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerDelay_6 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerDelay_7 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_6 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerUp_7 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_6 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerBeep_7 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_6 = New System.Windows.Forms.Timer(Me.components)
        Me.T_TimerPost_7 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerBeep_6 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerBeep_7 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerUp_6 = New System.Windows.Forms.Timer(Me.components)
        Me.R_TimerUp_7 = New System.Windows.Forms.Timer(Me.components)
        Me.R_Timer_7 = New System.Windows.Forms.Timer(Me.components)
        Me.R_Timer_6 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_6 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerBeep_7 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerPost_6 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerPost_7 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_6 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerUp_7 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_6 = New System.Windows.Forms.Timer(Me.components)
        Me.A_Timer_7 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_6 = New System.Windows.Forms.Timer(Me.components)
        Me.A_TimerDelay_7 = New System.Windows.Forms.Timer(Me.components)
        Me.TimedVersion = New System.Windows.Forms.Timer(Me.components)
        Me.cmdProfiles = New System.Windows.Forms.Button
        Me.cmdQuick = New System.Windows.Forms.Button
        CType(Me.cboTimers, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl.SuspendLayout()
        Me.tabTimer.SuspendLayout()
        Me.T_gbTimer_7.SuspendLayout()
        Me.T_gbTimer_6.SuspendLayout()
        Me.T_gbTimer_2.SuspendLayout()
        Me.T_gbTimer_5.SuspendLayout()
        Me.T_gbTimer_4.SuspendLayout()
        Me.T_gbTimer_3.SuspendLayout()
        Me.T_gbTimer_1.SuspendLayout()
        Me.tabAlarm.SuspendLayout()
        Me.A_gbAlarm_7.SuspendLayout()
        Me.A_gbAlarm_6.SuspendLayout()
        Me.A_gbAlarm_5.SuspendLayout()
        Me.A_gbAlarm_4.SuspendLayout()
        Me.A_gbAlarm_3.SuspendLayout()
        Me.A_gbAlarm_2.SuspendLayout()
        Me.A_gbAlarm_1.SuspendLayout()
        Me.tabReminder.SuspendLayout()
        Me.R_gbReminder_7.SuspendLayout()
        Me.R_gbReminder_6.SuspendLayout()
        Me.R_gbReminder_5.SuspendLayout()
        Me.R_gbReminder_4.SuspendLayout()
        Me.R_gbReminder_3.SuspendLayout()
        Me.R_gbReminder_2.SuspendLayout()
        Me.R_gbReminder_1.SuspendLayout()
        CType(Me.cboOpacity, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'cboTimers
        '
        Me.cboTimers.Location = New System.Drawing.Point(184, 8)
        Me.cboTimers.Maximum = New Decimal(New Integer() {7, 0, 0, 0})
        Me.cboTimers.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cboTimers.Name = "cboTimers"
        Me.cboTimers.Size = New System.Drawing.Size(36, 20)
        Me.cboTimers.TabIndex = 97
        Me.cboTimers.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cboTimers.Value = New Decimal(New Integer() {7, 0, 0, 0})
        '
        'lblAbout
        '
        Me.lblAbout.LinkColor = System.Drawing.Color.White
        Me.lblAbout.Location = New System.Drawing.Point(8, 8)
        Me.lblAbout.Name = "lblAbout"
        Me.lblAbout.Size = New System.Drawing.Size(48, 16)
        Me.lblAbout.TabIndex = 76
        Me.lblAbout.TabStop = True
        Me.lblAbout.Text = "About"
        Me.lblAbout.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'lblHelp
        '
        Me.lblHelp.LinkColor = System.Drawing.Color.White
        Me.lblHelp.Location = New System.Drawing.Point(64, 8)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(48, 16)
        Me.lblHelp.TabIndex = 94
        Me.lblHelp.TabStop = True
        Me.lblHelp.Text = "Help"
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.White
        Me.Label2.Location = New System.Drawing.Point(224, 10)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(56, 16)
        Me.Label2.TabIndex = 96
        Me.Label2.Text = "Timer(s)"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.White
        Me.Label1.Location = New System.Drawing.Point(136, 10)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(48, 16)
        Me.Label1.TabIndex = 95
        Me.Label1.Text = "Display"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'TabControl
        '
        Me.TabControl.Controls.AddRange(New System.Windows.Forms.Control() {Me.tabTimer, Me.tabAlarm, Me.tabReminder})
        Me.TabControl.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TabControl.Location = New System.Drawing.Point(8, 32)
        Me.TabControl.Name = "TabControl"
        Me.TabControl.SelectedIndex = 0
        Me.TabControl.Size = New System.Drawing.Size(504, 568)
        Me.TabControl.TabIndex = 101
        '
        'tabTimer
        '
        Me.tabTimer.BackColor = System.Drawing.Color.Black
        Me.tabTimer.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblFree, Me.T_gbTimer_7, Me.chkTimer_7, Me.T_gbTimer_6, Me.chkTimer_6, Me.T_gbTimer_2, Me.T_gbTimer_5, Me.T_gbTimer_4, Me.T_gbTimer_3, Me.chkTimer_All, Me.T_lblSave_All, Me.T_lblActive_All, Me.T_lblRevert_All, Me.T_lblReset_All, Me.lblSelectAll, Me.T_gbTimer_1, Me.chkTimer_2, Me.chkTimer_1, Me.chkTimer_3, Me.chkTimer_5, Me.chkTimer_4})
        Me.tabTimer.Location = New System.Drawing.Point(4, 25)
        Me.tabTimer.Name = "tabTimer"
        Me.tabTimer.Size = New System.Drawing.Size(496, 539)
        Me.tabTimer.TabIndex = 0
        Me.tabTimer.Text = "   Timer   "
        Me.tabTimer.Visible = False
        '
        'T_lblFree
        '
        Me.T_lblFree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblFree.LinkColor = System.Drawing.Color.White
        Me.T_lblFree.Location = New System.Drawing.Point(416, 520)
        Me.T_lblFree.Name = "T_lblFree"
        Me.T_lblFree.Size = New System.Drawing.Size(72, 16)
        Me.T_lblFree.TabIndex = 114
        Me.T_lblFree.TabStop = True
        Me.T_lblFree.Text = "Use Free Ver"
        Me.T_lblFree.TextAlign = System.Drawing.ContentAlignment.TopCenter
        Me.ToolTip.SetToolTip(Me.T_lblFree, "Use Free Version")
        '
        'T_gbTimer_7
        '
        Me.T_gbTimer_7.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_7.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblTimerDelay_7, Me.T_lblPost_7, Me.T_lblTimer_7, Me.T_lblRevert_7, Me.T_lblAlert_7, Me.T_lblReset_7, Me.T_lblActive_7, Me.T_optDown_7, Me.T_optUp_7, Me.T_txtSec_7, Me.T_txtMin_7, Me.T_lblHour_7, Me.T_txtHour_7, Me.T_lblMin_7, Me.T_lblSec_7})
        Me.T_gbTimer_7.Location = New System.Drawing.Point(32, 440)
        Me.T_gbTimer_7.Name = "T_gbTimer_7"
        Me.T_gbTimer_7.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_7.TabIndex = 113
        Me.T_gbTimer_7.TabStop = False
        '
        'T_lblTimerDelay_7
        '
        Me.T_lblTimerDelay_7.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_lblTimerDelay_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimerDelay_7.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblTimerDelay_7.Location = New System.Drawing.Point(328, 24)
        Me.T_lblTimerDelay_7.Name = "T_lblTimerDelay_7"
        Me.T_lblTimerDelay_7.Size = New System.Drawing.Size(112, 40)
        Me.T_lblTimerDelay_7.TabIndex = 107
        Me.T_lblTimerDelay_7.TabStop = True
        Me.T_lblTimerDelay_7.Text = "Timer Delay (-) :60"
        Me.T_lblTimerDelay_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblTimerDelay_7.Visible = False
        '
        'T_lblPost_7
        '
        Me.T_lblPost_7.BackColor = System.Drawing.Color.Transparent
        Me.T_lblPost_7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_lblPost_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblPost_7.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_lblPost_7.LinkColor = System.Drawing.Color.Red
        Me.T_lblPost_7.Location = New System.Drawing.Point(352, 24)
        Me.T_lblPost_7.Name = "T_lblPost_7"
        Me.T_lblPost_7.Size = New System.Drawing.Size(88, 40)
        Me.T_lblPost_7.TabIndex = 92
        Me.T_lblPost_7.TabStop = True
        Me.T_lblPost_7.Text = "(+) 00:00:00"
        Me.T_lblPost_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblPost_7.Visible = False
        '
        'T_lblTimer_7
        '
        Me.T_lblTimer_7.ActiveLinkColor = System.Drawing.Color.Gold
        Me.T_lblTimer_7.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimer_7.LinkColor = System.Drawing.SystemColors.Window
        Me.T_lblTimer_7.Location = New System.Drawing.Point(8, 16)
        Me.T_lblTimer_7.Name = "T_lblTimer_7"
        Me.T_lblTimer_7.Size = New System.Drawing.Size(104, 48)
        Me.T_lblTimer_7.TabIndex = 93
        Me.T_lblTimer_7.TabStop = True
        Me.T_lblTimer_7.Text = "TIMER #7"
        Me.T_lblTimer_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_lblRevert_7
        '
        Me.T_lblRevert_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblRevert_7.LinkColor = System.Drawing.Color.White
        Me.T_lblRevert_7.Location = New System.Drawing.Point(376, 32)
        Me.T_lblRevert_7.Name = "T_lblRevert_7"
        Me.T_lblRevert_7.Size = New System.Drawing.Size(64, 16)
        Me.T_lblRevert_7.TabIndex = 39
        Me.T_lblRevert_7.TabStop = True
        Me.T_lblRevert_7.Text = "REVERT"
        Me.T_lblRevert_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblAlert_7
        '
        Me.T_lblAlert_7.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblAlert_7.LinkColor = System.Drawing.Color.Red
        Me.T_lblAlert_7.Location = New System.Drawing.Point(80, 24)
        Me.T_lblAlert_7.Name = "T_lblAlert_7"
        Me.T_lblAlert_7.Size = New System.Drawing.Size(280, 40)
        Me.T_lblAlert_7.TabIndex = 38
        Me.T_lblAlert_7.TabStop = True
        Me.T_lblAlert_7.Text = "COUNTDOWN COMPLETE"
        Me.T_lblAlert_7.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblAlert_7.Visible = False
        '
        'T_lblReset_7
        '
        Me.T_lblReset_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblReset_7.LinkColor = System.Drawing.Color.White
        Me.T_lblReset_7.Location = New System.Drawing.Point(384, 48)
        Me.T_lblReset_7.Name = "T_lblReset_7"
        Me.T_lblReset_7.Size = New System.Drawing.Size(48, 16)
        Me.T_lblReset_7.TabIndex = 16
        Me.T_lblReset_7.TabStop = True
        Me.T_lblReset_7.Text = "RESET"
        Me.T_lblReset_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblActive_7
        '
        Me.T_lblActive_7.BackColor = System.Drawing.Color.Transparent
        Me.T_lblActive_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblActive_7.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblActive_7.Location = New System.Drawing.Point(376, 16)
        Me.T_lblActive_7.Name = "T_lblActive_7"
        Me.T_lblActive_7.Size = New System.Drawing.Size(64, 16)
        Me.T_lblActive_7.TabIndex = 15
        Me.T_lblActive_7.TabStop = True
        Me.T_lblActive_7.Text = "ACTIVATE"
        Me.T_lblActive_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_optDown_7
        '
        Me.T_optDown_7.ForeColor = System.Drawing.Color.White
        Me.T_optDown_7.Location = New System.Drawing.Point(328, 48)
        Me.T_optDown_7.Name = "T_optDown_7"
        Me.T_optDown_7.Size = New System.Drawing.Size(48, 16)
        Me.T_optDown_7.TabIndex = 10
        Me.T_optDown_7.Text = "( - )"
        '
        'T_optUp_7
        '
        Me.T_optUp_7.ForeColor = System.Drawing.Color.White
        Me.T_optUp_7.Location = New System.Drawing.Point(328, 24)
        Me.T_optUp_7.Name = "T_optUp_7"
        Me.T_optUp_7.Size = New System.Drawing.Size(48, 16)
        Me.T_optUp_7.TabIndex = 9
        Me.T_optUp_7.Text = "( + )"
        '
        'T_txtSec_7
        '
        Me.T_txtSec_7.BackColor = System.Drawing.SystemColors.Window
        Me.T_txtSec_7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtSec_7.Location = New System.Drawing.Point(256, 24)
        Me.T_txtSec_7.Name = "T_txtSec_7"
        Me.T_txtSec_7.Size = New System.Drawing.Size(64, 44)
        Me.T_txtSec_7.TabIndex = 2
        Me.T_txtSec_7.Text = "0"
        Me.T_txtSec_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_txtMin_7
        '
        Me.T_txtMin_7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtMin_7.Location = New System.Drawing.Point(176, 24)
        Me.T_txtMin_7.Name = "T_txtMin_7"
        Me.T_txtMin_7.Size = New System.Drawing.Size(64, 44)
        Me.T_txtMin_7.TabIndex = 1
        Me.T_txtMin_7.Text = "0"
        Me.T_txtMin_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblHour_7
        '
        Me.T_lblHour_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblHour_7.ForeColor = System.Drawing.Color.White
        Me.T_lblHour_7.Location = New System.Drawing.Point(125, 8)
        Me.T_lblHour_7.Name = "T_lblHour_7"
        Me.T_lblHour_7.Size = New System.Drawing.Size(40, 16)
        Me.T_lblHour_7.TabIndex = 30
        Me.T_lblHour_7.Text = "Hours"
        Me.T_lblHour_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_txtHour_7
        '
        Me.T_txtHour_7.BackColor = System.Drawing.Color.White
        Me.T_txtHour_7.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_txtHour_7.Location = New System.Drawing.Point(120, 24)
        Me.T_txtHour_7.Name = "T_txtHour_7"
        Me.T_txtHour_7.Size = New System.Drawing.Size(48, 44)
        Me.T_txtHour_7.TabIndex = 0
        Me.T_txtHour_7.Text = "0"
        Me.T_txtHour_7.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'T_lblMin_7
        '
        Me.T_lblMin_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblMin_7.ForeColor = System.Drawing.Color.White
        Me.T_lblMin_7.Location = New System.Drawing.Point(184, 8)
        Me.T_lblMin_7.Name = "T_lblMin_7"
        Me.T_lblMin_7.Size = New System.Drawing.Size(48, 16)
        Me.T_lblMin_7.TabIndex = 28
        Me.T_lblMin_7.Text = "Minutes"
        Me.T_lblMin_7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblSec_7
        '
        Me.T_lblSec_7.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblSec_7.ForeColor = System.Drawing.Color.White
        Me.T_lblSec_7.Location = New System.Drawing.Point(264, 8)
        Me.T_lblSec_7.Name = "T_lblSec_7"
        Me.T_lblSec_7.Size = New System.Drawing.Size(48, 16)
        Me.T_lblSec_7.TabIndex = 27
        Me.T_lblSec_7.Text = "Seconds"
        '
        'chkTimer_7
        '
        Me.chkTimer_7.Location = New System.Drawing.Point(8, 464)
        Me.chkTimer_7.Name = "chkTimer_7"
        Me.chkTimer_7.Size = New System.Drawing.Size(14, 24)
        Me.chkTimer_7.TabIndex = 112
        '
        'T_gbTimer_6
        '
        Me.T_gbTimer_6.BackColor = System.Drawing.Color.Transparent
        Me.T_gbTimer_6.Controls.AddRange(New System.Windows.Forms.Control() {Me.T_lblTimerDelay_6, Me.T_lblPost_6, Me.T_lblTimer_6, Me.T_lblRevert_6, Me.T_lblAlert_6, Me.T_lblReset_6, Me.T_lblActive_6, Me.T_optDown_6, Me.T_optUp_6, Me.T_txtSec_6, Me.T_txtMin_6, Me.T_lblHour_6, Me.T_txtHour_6, Me.T_lblMin_6, Me.T_lblSec_6})
        Me.T_gbTimer_6.Location = New System.Drawing.Point(32, 368)
        Me.T_gbTimer_6.Name = "T_gbTimer_6"
        Me.T_gbTimer_6.Size = New System.Drawing.Size(448, 72)
        Me.T_gbTimer_6.TabIndex = 111
        Me.T_gbTimer_6.TabStop = False
        '
        'T_lblTimerDelay_6
        '
        Me.T_lblTimerDelay_6.ActiveLinkColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(128, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.T_lblTimerDelay_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimerDelay_6.LinkColor = System.Drawing.Color.Yellow
        Me.T_lblTimerDelay_6.Location = New System.Drawing.Point(328, 24)
        Me.T_lblTimerDelay_6.Name = "T_lblTimerDelay_6"
        Me.T_lblTimerDelay_6.Size = New System.Drawing.Size(112, 40)
        Me.T_lblTimerDelay_6.TabIndex = 107
        Me.T_lblTimerDelay_6.TabStop = True
        Me.T_lblTimerDelay_6.Text = "Timer Delay (-) :60"
        Me.T_lblTimerDelay_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblTimerDelay_6.Visible = False
        '
        'T_lblPost_6
        '
        Me.T_lblPost_6.BackColor = System.Drawing.Color.Transparent
        Me.T_lblPost_6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.T_lblPost_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblPost_6.ForeColor = System.Drawing.SystemColors.ControlText
        Me.T_lblPost_6.LinkColor = System.Drawing.Color.Red
        Me.T_lblPost_6.Location = New System.Drawing.Point(352, 24)
        Me.T_lblPost_6.Name = "T_lblPost_6"
        Me.T_lblPost_6.Size = New System.Drawing.Size(88, 40)
        Me.T_lblPost_6.TabIndex = 92
        Me.T_lblPost_6.TabStop = True
        Me.T_lblPost_6.Text = "(+) 00:00:00"
        Me.T_lblPost_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblPost_6.Visible = False
        '
        'T_lblTimer_6
        '
        Me.T_lblTimer_6.ActiveLinkColor = System.Drawing.Color.Gold
        Me.T_lblTimer_6.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblTimer_6.LinkColor = System.Drawing.SystemColors.Window
        Me.T_lblTimer_6.Location = New System.Drawing.Point(8, 16)
        Me.T_lblTimer_6.Name = "T_lblTimer_6"
        Me.T_lblTimer_6.Size = New System.Drawing.Size(104, 48)
        Me.T_lblTimer_6.TabIndex = 93
        Me.T_lblTimer_6.TabStop = True
        Me.T_lblTimer_6.Text = "TIMER #6"
        Me.T_lblTimer_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'T_lblRevert_6
        '
        Me.T_lblRevert_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblRevert_6.LinkColor = System.Drawing.Color.White
        Me.T_lblRevert_6.Location = New System.Drawing.Point(376, 32)
        Me.T_lblRevert_6.Name = "T_lblRevert_6"
        Me.T_lblRevert_6.Size = New System.Drawing.Size(64, 16)
        Me.T_lblRevert_6.TabIndex = 39
        Me.T_lblRevert_6.TabStop = True
        Me.T_lblRevert_6.Text = "REVERT"
        Me.T_lblRevert_6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'T_lblAlert_6
        '
        Me.T_lblAlert_6.Font = New System.Drawing.Font("Arial", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblAlert_6.LinkColor = System.Drawing.Color.Red
        Me.T_lblAlert_6.Location = New System.Drawing.Point(80, 24)
        Me.T_lblAlert_6.Name = "T_lblAlert_6"
        Me.T_lblAlert_6.Size = New System.Drawing.Size(280, 40)
        Me.T_lblAlert_6.TabIndex = 38
        Me.T_lblAlert_6.TabStop = True
        Me.T_lblAlert_6.Text = "COUNTDOWN COMPLETE"
        Me.T_lblAlert_6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.T_lblAlert_6.Visible = False
        '
        'T_lblReset_6
        '
        Me.T_lblReset_6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.T_lblReset_6.LinkColor = System.Drawing.Color.White
        InitializeComponentPart2()
        InitializeComponentPart3()
        InitializeComponentPart4()
        InitializeComponentPart5()
        InitializeComponentPart6()
    End Sub
#End Region

End Class
