Partial Class frmMain
	Inherits System.Windows.Forms.Form

	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Timer1 As System.Windows.Forms.Timer
	Friend WithEvents tmrSoundPlay As System.Windows.Forms.Timer
	Friend WithEvents A_lblHour_1 As System.Windows.Forms.Label
    Friend WithEvents A_lblMin_1 As System.Windows.Forms.Label
    Friend WithEvents cboTimers As System.Windows.Forms.NumericUpDown
    Friend WithEvents lblAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSelectAll As System.Windows.Forms.Label
    Friend WithEvents lblOpacity As System.Windows.Forms.Label
    Friend WithEvents cboOpacity As System.Windows.Forms.NumericUpDown
    Friend WithEvents A_lblNotify_1 As System.Windows.Forms.LinkLabel


    Friend WithEvents A_cboAMPM_1 As System.Windows.Forms.ComboBox
    Friend WithEvents A_lblAlarm_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_optOff_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A_optOn_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A_txtMin_1 As System.Windows.Forms.TextBox
    Friend WithEvents A_txtHour_1 As System.Windows.Forms.TextBox
    Friend WithEvents A_lblSetGoOff_1 As System.Windows.Forms.Label
    Friend WithEvents A_Timer_1 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerUp_1 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerDelay_1 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerPost_1 As System.Windows.Forms.Timer
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents A_TimerBeep_1 As System.Windows.Forms.Timer
    Friend WithEvents lblSettings As System.Windows.Forms.LinkLabel
    Friend WithEvents T_gbTimer_1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_lblRevert_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblAlert_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_optDown_1 As System.Windows.Forms.RadioButton
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
    Friend WithEvents T_optUp_1 As System.Windows.Forms.RadioButton
    Friend WithEvents T_txtSec_1 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_1 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtHour_1 As System.Windows.Forms.TextBox
    Friend WithEvents T_Timer_1 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerUp_1 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerBeep_1 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerPost_1 As System.Windows.Forms.Timer
    Friend WithEvents T_lblPost_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblHour_1 As System.Windows.Forms.Label
    Friend WithEvents T_lblSec_1 As System.Windows.Forms.Label
    Friend WithEvents T_lblTimer_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TimerToolTip As System.Windows.Forms.Timer
    Friend WithEvents T_TimerDelay_1 As System.Windows.Forms.Timer
    Friend WithEvents T_lblTimerDelay_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents tabTimer As System.Windows.Forms.TabPage
    Friend WithEvents tabAlarm As System.Windows.Forms.TabPage
    Friend WithEvents tabReminder As System.Windows.Forms.TabPage
    Friend WithEvents chkTimer_All As System.Windows.Forms.CheckBox
End Class
