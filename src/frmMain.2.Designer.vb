Partial Class frmMain
    Inherits System.Windows.Forms.Form

    Friend WithEvents chkTimer_2 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimer_1 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimer_3 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimer_5 As System.Windows.Forms.CheckBox
    Friend WithEvents chkTimer_4 As System.Windows.Forms.CheckBox
    Friend WithEvents T_lblSave_All As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_All As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_All As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_All As System.Windows.Forms.LinkLabel
    Friend WithEvents T_gbTimer_3 As System.Windows.Forms.GroupBox
    Friend WithEvents T_lblTimerDelay_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimer_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblAlert_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_txtSec_3 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_3 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtHour_3 As System.Windows.Forms.TextBox
    Friend WithEvents T_lblPost_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimerDelay_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblPost_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimer_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblAlert_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_txtSec_4 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_4 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtHour_4 As System.Windows.Forms.TextBox
    Friend WithEvents T_lblTimerDelay_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblPost_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimer_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblAlert_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_txtSec_5 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_5 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtHour_5 As System.Windows.Forms.TextBox
    Friend WithEvents T_lblTimerDelay_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblPost_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimer_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_2 As System.Windows.Forms.LinkLabel
End Class
