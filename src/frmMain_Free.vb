Imports System.Media
Imports System.Threading
Imports Microsoft.Win32
Imports System.Configuration.ConfigurationSettings
Imports mSound.WaveFile
Imports System.Security.Cryptography
Partial Public Class frmMain_Free
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' This is the designer's container for non-visual components such as the timers.
    ''' </summary>
    Private components As System.ComponentModel.IContainer

    ''' <summary>
    ''' Handles clauses bind to these field names, so renaming a field means renaming it in every
    ''' Handles clause as well.
    ''' </summary>
    Friend WithEvents A_Timer_3 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Every Timer field here is a System.Windows.Forms.Timer. Its Tick event is raised through the
    ''' form's message loop on the UI thread, so handlers may update labels and text boxes directly
    ''' without Invoke. A handler that runs long delays the next tick rather than overlapping it.
    ''' </summary>
    Friend WithEvents A_Timer_2 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerUp_2 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerUp_3 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Interval is measured in milliseconds and must be at least 1, since assigning zero or a
    ''' negative value throws ArgumentOutOfRangeException. Setting Enabled to True does the same as
    ''' calling Start, and setting it to False does the same as calling Stop.
    ''' </summary>
    Friend WithEvents A_TimerBeep_2 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerBeep_3 As System.Windows.Forms.Timer
    Friend WithEvents A_lblMin_3 As System.Windows.Forms.Label
    Friend WithEvents A_TimerDelay_2 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerDelay_3 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Text is always a string, so hour and minute values must be parsed by the code that reads
    ''' them, and an empty or non-numeric entry has to be handled there. TextChanged fires when code
    ''' assigns Text as well as when the user types.
    ''' </summary>
    Friend WithEvents A_txtHour_3 As System.Windows.Forms.TextBox
    Friend WithEvents A_lblSetGoOff_3 As System.Windows.Forms.Label
    Friend WithEvents A_lblSetGoOff_2 As System.Windows.Forms.Label
    Friend WithEvents A_lblHour_3 As System.Windows.Forms.Label
    Friend WithEvents A_txtMin_3 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With AutoCheck left on, checking a RadioButton clears the other RadioButtons that share its
    ''' parent control. An optOn and optOff pair placed in the same container therefore behaves as
    ''' one two-way choice, but only while the pair stays in that container.
    ''' </summary>
    Friend WithEvents A_optOn_3 As System.Windows.Forms.RadioButton
    Friend WithEvents A_optOff_3 As System.Windows.Forms.RadioButton
#End Region

#Region " Public Declarations "

#Region " Main "

    ''' <summary>
    ''' Declared without New, so the field holds Nothing until code assigns it, and any member
    ''' access before that throws NullReferenceException.
    ''' </summary>
    Private m_ControlsCollection As m_ControlManipulation.ControlsCollection

    ''' <summary>
    ''' Like every Boolean field, it starts as False and stays False until code sets it.
    ''' </summary>
    Private b_Dispose As Boolean

    ''' <summary>
    ''' With a WithEvents field, assigning a different Timer moves the Handles-bound handlers from
    ''' the old instance to the new one. Assigning Nothing detaches them, and the old timer keeps
    ''' running if it was still enabled.
    ''' </summary>
    Friend WithEvents A_Timer_1 As System.Windows.Forms.Timer
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerUp_1 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerBeep_1 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerDelay_1 As System.Windows.Forms.Timer
#End Region


#End Region

#Region " Designer Variables "
    ''' <summary>
    ''' Most fields end in _1, _2 or _3, and each suffix matches one of the three group boxes with
    ''' the same prefix. A change made for one index usually has two sibling fields that need the
    ''' same edit.
    ''' </summary>
    Friend WithEvents T_TimerBeep_2 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerPost_2 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerUp_1 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerUp_2 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerPost_1 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerBeep_1 As System.Windows.Forms.Timer
    Friend WithEvents A_lblSetGoOff_1 As System.Windows.Forms.Label
    Friend WithEvents A_optOn_2 As System.Windows.Forms.RadioButton
    Friend WithEvents A_optOff_2 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link area is clicked, and it passes
    ''' LinkLabelLinkClickedEventArgs that tell which link was hit. Handlers for these labels are
    ''' normally attached to that event rather than to Click.
    ''' </summary>
    Friend WithEvents lblPRO As System.Windows.Forms.LinkLabel
    Friend WithEvents A_gbAlarm_2 As System.Windows.Forms.GroupBox
    Friend WithEvents A_gbAlarm_3 As System.Windows.Forms.GroupBox
    Friend WithEvents A_txtHour_2 As System.Windows.Forms.TextBox
    Friend WithEvents A_txtHour_1 As System.Windows.Forms.TextBox
    Friend WithEvents A_txtMin_2 As System.Windows.Forms.TextBox
    Friend WithEvents A_txtMin_1 As System.Windows.Forms.TextBox
    Friend WithEvents A_lblMin_1 As System.Windows.Forms.Label
    Friend WithEvents A_lblMin_2 As System.Windows.Forms.Label
    Friend WithEvents A_lblHour_1 As System.Windows.Forms.Label
    Friend WithEvents A_lblHour_2 As System.Windows.Forms.Label
    ''' <summary>
    ''' SelectedIndex is -1 while nothing is selected, so code that reads SelectedIndex or
    ''' SelectedItem must allow for that empty case. With the DropDown style, Text can also hold a
    ''' typed value that is not in Items.
    ''' </summary>
    Friend WithEvents A_cboAMPM_2 As System.Windows.Forms.ComboBox
    Friend WithEvents A_cboAMPM_1 As System.Windows.Forms.ComboBox
    Friend WithEvents A_cboAMPM_3 As System.Windows.Forms.ComboBox
    Friend WithEvents A_lblNotify_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblNotify_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblNotify_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_gbAlarm_1 As System.Windows.Forms.GroupBox
    Friend WithEvents A_optOn_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A_optOff_1 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' lblSelectAll is a plain Label rather than a LinkLabel, so it has no LinkClicked event, and
    ''' any response to a click has to come from its Click event.
    ''' </summary>
    Friend WithEvents lblSelectAll As System.Windows.Forms.Label
    Friend WithEvents T_optDown_2 As System.Windows.Forms.RadioButton
    Friend WithEvents T_txtHour_2 As System.Windows.Forms.TextBox
    Friend WithEvents T_TimerBeep_3 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerPost_3 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerUp_3 As System.Windows.Forms.Timer
    Friend WithEvents T_optDown_3 As System.Windows.Forms.RadioButton
    Friend WithEvents T_txtHour_3 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtHour_1 As System.Windows.Forms.TextBox
    Friend WithEvents T_optDown_1 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optUp_1 As System.Windows.Forms.RadioButton
    Friend WithEvents T_gbTimer_1 As System.Windows.Forms.GroupBox
    Friend WithEvents T_gbTimer_2 As System.Windows.Forms.GroupBox
    Friend WithEvents T_gbTimer_3 As System.Windows.Forms.GroupBox
    Friend WithEvents T_Timer_1 As System.Windows.Forms.Timer
    Friend WithEvents T_lblTimer_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_Timer_2 As System.Windows.Forms.Timer
    Friend WithEvents T_Timer_3 As System.Windows.Forms.Timer
    Friend WithEvents T_lblActive_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblAlert_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblAlert_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblAlert_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimer_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimer_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblPost_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblPost_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblPost_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_txtSec_1 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtSec_2 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtSec_3 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_1 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_2 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_3 As System.Windows.Forms.TextBox
    Friend WithEvents T_optUp_2 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optUp_3 As System.Windows.Forms.RadioButton
    Friend WithEvents T_lblSec_1 As System.Windows.Forms.Label
    Friend WithEvents T_lblSec_2 As System.Windows.Forms.Label
    Friend WithEvents T_lblSec_3 As System.Windows.Forms.Label
    Friend WithEvents T_lblHour_1 As System.Windows.Forms.Label
    Friend WithEvents T_lblHour_2 As System.Windows.Forms.Label
    Friend WithEvents T_lblHour_3 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_1 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_2 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_3 As System.Windows.Forms.Label
    Friend WithEvents T_lblReset_All As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_All As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_All As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' CheckedChanged fires for user clicks and also when code assigns Checked. A handler that
    ''' copies this box's state to other controls can therefore be re-entered by code that sets the
    ''' box back to match them.
    ''' </summary>
    Friend WithEvents chkTimer_All As System.Windows.Forms.CheckBox
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents lblAbout As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblSave_All As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlarm_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlarm_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlarm_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlert_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlert_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlert_3 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Timers are components, not controls, so they are not children of either TabPage. They keep
    ''' ticking whichever tab is selected, and hiding a page or switching away from it does not stop
    ''' them.
    ''' </summary>
    Friend WithEvents tabTimer As System.Windows.Forms.TabPage
    Friend WithEvents tabAlarm As System.Windows.Forms.TabPage
    ''' <summary>
    ''' Inside this class, the bare name TabControl refers to this field and not to the type.
    ''' Declaring or creating another tab control here needs the full name
    ''' System.Windows.Forms.TabControl.
    ''' </summary>
    Friend WithEvents TabControl As System.Windows.Forms.TabControl
#End Region

End Class
