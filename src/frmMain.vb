Option Explicit On

Imports System.Environment
Imports mSound

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    ''' <summary>
    ''' A Button raises Click when clicked, or when Space or Enter is pressed while it has focus.
    ''' Because the field is WithEvents, any method with a Handles cmdQuick.Click clause is wired to
    ''' that event without an explicit AddHandler.
    ''' </summary>
    Friend WithEvents cmdQuick As System.Windows.Forms.Button
    ''' <summary>
    ''' Friend lets other code in the same assembly reach this button directly. If a new Button is
    ''' assigned to a WithEvents field, its Handles-wired handlers leave the old instance and attach
    ''' to the new one, so replacing a control keeps its handlers.
    ''' </summary>
    Friend WithEvents cmdProfiles As System.Windows.Forms.Button
    ''' <summary>
    ''' R_lblFree, A_lblFree and T_lblFree each carry a prefix but no slot number, unlike the
    ''' numbered controls that follow. Code that builds names from a prefix and a slot number will
    ''' not reach these three.
    ''' </summary>
    Friend WithEvents R_lblFree As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A LinkLabel raises LinkClicked when its link area is clicked, and this is separate from the
    ''' ordinary Click event. A handler has to name whichever of the two it expects.
    ''' </summary>
    Friend WithEvents A_lblFree As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblFree As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Like the other Forms timers, this one raises Tick only while Enabled is True and the UI
    ''' thread is pumping messages.
    ''' </summary>
    Friend WithEvents TimedVersion As System.Windows.Forms.Timer
    ''' <summary>
    ''' The trailing number ties a control to its slot. R_lblReset_6, R_txtNotes_6 and
    ''' R_gbReminder_6 all share the suffix _6. Any lookup that joins a prefix, a kind and a number,
    ''' such as "R_lblReset_" &amp; 6, must match these spellings exactly.
    ''' </summary>
    Friend WithEvents R_lblReset_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblReset_7 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Alarm slots 6 and 7 each have all five timer kinds named in the Control Arrays region:
    ''' A_TimerDelay, A_Timer, A_TimerUp, A_TimerPost and A_TimerBeep. Each kind is a separate field
    ''' for each slot.
    ''' </summary>
    Friend WithEvents A_TimerDelay_7 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerDelay_6 As System.Windows.Forms.Timer
    ''' <summary>
    ''' A Forms timer starts disabled unless Enabled is set or Start is called. Stop has the same
    ''' effect as Enabled = False, and enabling the timer again starts a fresh interval instead of
    ''' resuming the one it left.
    ''' </summary>
    Friend WithEvents A_Timer_7 As System.Windows.Forms.Timer
    Friend WithEvents A_Timer_6 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Tick handlers of a Forms timer run on the UI thread. They can set Text on this form's labels
    ''' and text boxes directly, without Invoke.
    ''' </summary>
    Friend WithEvents A_TimerUp_7 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerUp_6 As System.Windows.Forms.Timer
    ''' <summary>
    ''' If a Tick handler runs longer than Interval, the missed ticks do not pile up as a backlog.
    ''' Windows merges pending timer messages, so at most one Tick follows once the message loop is
    ''' free again.
    ''' </summary>
    Friend WithEvents A_TimerPost_7 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerPost_6 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Interval is measured in milliseconds and must be at least 1. Setting 0 or a negative value
    ''' throws ArgumentOutOfRangeException.
    ''' </summary>
    Friend WithEvents A_TimerBeep_7 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerBeep_6 As System.Windows.Forms.Timer
    ''' <summary>
    ''' R_ slots have only Timer, TimerUp and TimerBeep. There is no R_TimerDelay or R_TimerPost, so
    ''' code that walks all three prefixes must not expect five timer kinds for R_.
    ''' </summary>
    Friend WithEvents R_Timer_6 As System.Windows.Forms.Timer
    Friend WithEvents R_Timer_7 As System.Windows.Forms.Timer
    Friend WithEvents R_lblTime_6 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Reminder date and time appear in LinkLabels rather than text boxes, so the user cannot type
    ''' into them. Their Text changes only when code sets it.
    ''' </summary>
    Friend WithEvents R_lblDate_6 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Among the reminder slot's fields, the TextBox R_txtNotes_6 is the one the user types into.
    ''' The date and time beside it are LinkLabels.
    ''' </summary>
    Friend WithEvents R_txtNotes_6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A GroupBox is a container. Setting R_gbReminder_6.Enabled = False disables every control
    ''' placed inside it at once, and they come back when the box is enabled again.
    ''' </summary>
    Friend WithEvents R_gbReminder_6 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A LinkLabel whose Enabled is False shows its link dimmed and raises no LinkClicked. Turning
    ''' this alert link off therefore also stops its handler from running.
    ''' </summary>
    Friend WithEvents R_lblAlert_7 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' When R_optOn_7 and R_optOff_7 share a parent container, checking one clears the other
    ''' automatically. Code only needs to set Checked on one of them, and both buttons raise
    ''' CheckedChanged for that single change.
    ''' </summary>
    Friend WithEvents R_optOn_7 As System.Windows.Forms.RadioButton
    Friend WithEvents R_optOff_7 As System.Windows.Forms.RadioButton
    Friend WithEvents R_lblReminder_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblNotes_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblTime_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblDate_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_txtNotes_7 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' With Visible = False on R_gbReminder_7, its children are hidden as well. Each child keeps
    ''' its own Visible setting, and that setting applies again once the box is shown.
    ''' </summary>
    Friend WithEvents R_gbReminder_7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' A_lblMin_6 and A_lblHour_6 are plain Labels, not LinkLabels, so they raise no LinkClicked.
    ''' The editable hour and minute values are held in the TextBoxes A_txtHour_6 and A_txtMin_6.
    ''' </summary>
    Friend WithEvents A_lblMin_6 As System.Windows.Forms.Label
    ''' <summary>
    ''' A_txtHour_6 holds text, not a number, so using it as an hour needs a conversion. CInt and
    ''' Integer.Parse throw on non-numeric text, while Integer.TryParse returns False instead.
    ''' </summary>
    Friend WithEvents A_txtHour_6 As System.Windows.Forms.TextBox
    Friend WithEvents A_lblHour_6 As System.Windows.Forms.Label
    Friend WithEvents A_txtMin_6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A_optOn_6 and A_optOff_6 follow the same on/off RadioButton pairing as the reminder slots.
    ''' This includes the automatic clearing of the partner button when both sit in one container.
    ''' </summary>
    Friend WithEvents A_optOn_6 As System.Windows.Forms.RadioButton
    Friend WithEvents A_optOff_6 As System.Windows.Forms.RadioButton
    Friend WithEvents A_lblAlarm_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblNotify_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblSetGoOff_6 As System.Windows.Forms.Label
    Friend WithEvents A_lblAlert_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblPost_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_gbAlarm_6 As System.Windows.Forms.GroupBox
    Friend WithEvents A_lblMin_7 As System.Windows.Forms.Label
    Friend WithEvents A_txtHour_7 As System.Windows.Forms.TextBox
    Friend WithEvents A_lblHour_7 As System.Windows.Forms.Label
    Friend WithEvents A_txtMin_7 As System.Windows.Forms.TextBox
    Friend WithEvents A_optOn_7 As System.Windows.Forms.RadioButton
    Friend WithEvents A_optOff_7 As System.Windows.Forms.RadioButton
    Friend WithEvents A_lblAlarm_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblNotify_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblSetGoOff_7 As System.Windows.Forms.Label
    Friend WithEvents A_lblAlert_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblPost_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_gbAlarm_7 As System.Windows.Forms.GroupBox
    ''' <summary>
    ''' chkTimer_6 has no T_ prefix, though its suffix matches T_gbTimer_6. A CheckBox raises
    ''' CheckedChanged whenever Checked changes, whether the user clicks it or code sets the value.
    ''' </summary>
    Friend WithEvents chkTimer_6 As System.Windows.Forms.CheckBox
    Friend WithEvents T_lblSec_6 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_6 As System.Windows.Forms.Label
    Friend WithEvents T_lblHour_6 As System.Windows.Forms.Label
    ''' <summary>
    ''' T_optUp_6 and T_optDown_6 form another two-button RadioButton pair for timer slot 6, and
    ''' they behave the same way as the on/off pairs.
    ''' </summary>
    Friend WithEvents T_optUp_6 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optDown_6 As System.Windows.Forms.RadioButton
    Friend WithEvents T_lblReset_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_gbTimer_6 As System.Windows.Forms.GroupBox
    Friend WithEvents chkTimer_7 As System.Windows.Forms.CheckBox
    Friend WithEvents T_lblSec_7 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_7 As System.Windows.Forms.Label
    Friend WithEvents T_lblHour_7 As System.Windows.Forms.Label
    Friend WithEvents T_optUp_7 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optDown_7 As System.Windows.Forms.RadioButton
    Friend WithEvents T_lblReset_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_gbTimer_7 As System.Windows.Forms.GroupBox
    Friend WithEvents T_lblActive_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblRevert_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblPost_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblPost_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_txtHour_6 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_6 As System.Windows.Forms.TextBox
    ''' <summary>
    ''' A TextBox raises TextChanged for every edit, including each keystroke and each assignment to
    ''' Text from code. A handler on T_txtSec_6 therefore runs several times while a user types a
    ''' two-digit value.
    ''' </summary>
    Friend WithEvents T_txtSec_6 As System.Windows.Forms.TextBox
    Friend WithEvents T_lblAlert_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimer_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimerDelay_6 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_txtHour_7 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_7 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtSec_7 As System.Windows.Forms.TextBox
    Friend WithEvents T_lblAlert_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimer_7 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblTimerDelay_7 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Timer slots have all five kinds (TimerPost, TimerBeep, TimerUp, TimerDelay and Timer)
    ''' declared for slots 2 through 7. Each is a separate Timer with its own Enabled state and
    ''' Interval.
    ''' </summary>
    Friend WithEvents T_TimerPost_7 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerPost_6 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerBeep_7 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerBeep_6 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerUp_7 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerUp_6 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerDelay_7 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerDelay_6 As System.Windows.Forms.Timer
    Friend WithEvents T_Timer_7 As System.Windows.Forms.Timer
    Friend WithEvents T_Timer_6 As System.Windows.Forms.Timer
    ''' <summary>
    ''' Imports mSound at the top makes that module's or namespace's members usable here without
    ''' qualification. Code near lblSounds can call them by their bare names.
    ''' </summary>
    Friend WithEvents lblSounds As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Disabling a Forms timer stops further ticks but does not cancel a Tick handler that is
    ''' already running. Code after Enabled = False inside the same handler still executes.
    ''' </summary>
    Friend WithEvents TimerScreenShot As System.Windows.Forms.Timer
    Friend WithEvents R_lblReset_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblAlert_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_optOn_5 As System.Windows.Forms.RadioButton
    Friend WithEvents R_optOff_5 As System.Windows.Forms.RadioButton
    ''' <summary>
    ''' T_, A_ and R_ fields are interleaved here, and their order has no effect on behaviour. A
    ''' control is tied to its slot by its name suffix, not by where it is declared.
    ''' </summary>
    Friend WithEvents T_lblAlert_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblReset_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblReminder_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblActive_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_txtSec_2 As System.Windows.Forms.TextBox
    Friend WithEvents T_txtMin_2 As System.Windows.Forms.TextBox
    Friend WithEvents R_lblNotes_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_txtHour_2 As System.Windows.Forms.TextBox
    Friend WithEvents T_optDown_4 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optUp_4 As System.Windows.Forms.RadioButton
    Friend WithEvents R_lblTime_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_optDown_3 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optUp_3 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optDown_5 As System.Windows.Forms.RadioButton
    Friend WithEvents R_lblDate_5 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_optUp_5 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optDown_2 As System.Windows.Forms.RadioButton
    Friend WithEvents T_optUp_2 As System.Windows.Forms.RadioButton
    Friend WithEvents R_txtNotes_5 As System.Windows.Forms.TextBox
    Friend WithEvents T_TimerPost_2 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerPost_3 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerPost_4 As System.Windows.Forms.Timer
    Friend WithEvents R_gbReminder_5 As System.Windows.Forms.GroupBox
    Friend WithEvents T_TimerPost_5 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerBeep_2 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerBeep_3 As System.Windows.Forms.Timer
    Friend WithEvents R_lblReset_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_TimerBeep_4 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerBeep_5 As System.Windows.Forms.Timer
    Friend WithEvents T_Timer_2 As System.Windows.Forms.Timer
    Friend WithEvents R_lblAlert_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_Timer_3 As System.Windows.Forms.Timer
    Friend WithEvents T_Timer_4 As System.Windows.Forms.Timer
    Friend WithEvents T_Timer_5 As System.Windows.Forms.Timer
    Friend WithEvents R_optOn_4 As System.Windows.Forms.RadioButton
    Friend WithEvents T_TimerUp_2 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerUp_3 As System.Windows.Forms.Timer
    Friend WithEvents R_optOff_4 As System.Windows.Forms.RadioButton
    Friend WithEvents T_TimerUp_4 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerUp_5 As System.Windows.Forms.Timer
    Friend WithEvents T_gbTimer_2 As System.Windows.Forms.GroupBox
    Friend WithEvents R_lblReminder_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_gbTimer_5 As System.Windows.Forms.GroupBox
    Friend WithEvents T_gbTimer_4 As System.Windows.Forms.GroupBox
    Friend WithEvents T_TimerDelay_2 As System.Windows.Forms.Timer
    Friend WithEvents R_lblNotes_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_TimerDelay_3 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerDelay_4 As System.Windows.Forms.Timer
    Friend WithEvents T_TimerDelay_5 As System.Windows.Forms.Timer
    Friend WithEvents R_lblTime_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblHour_2 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_2 As System.Windows.Forms.Label
    Friend WithEvents T_lblSec_2 As System.Windows.Forms.Label
    Friend WithEvents R_lblDate_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblHour_5 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_5 As System.Windows.Forms.Label
    Friend WithEvents T_lblSec_5 As System.Windows.Forms.Label
    Friend WithEvents R_txtNotes_4 As System.Windows.Forms.TextBox
    Friend WithEvents T_lblHour_4 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_4 As System.Windows.Forms.Label
    Friend WithEvents T_lblSec_4 As System.Windows.Forms.Label
    Friend WithEvents R_gbReminder_4 As System.Windows.Forms.GroupBox
    Friend WithEvents T_lblHour_3 As System.Windows.Forms.Label
    Friend WithEvents T_lblMin_3 As System.Windows.Forms.Label
    Friend WithEvents T_lblSec_3 As System.Windows.Forms.Label
    Friend WithEvents R_lblReset_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents T_lblMin_1 As System.Windows.Forms.Label
    Friend WithEvents A_gbAlarm_1 As System.Windows.Forms.GroupBox
    Friend WithEvents A_gbAlarm_2 As System.Windows.Forms.GroupBox
    Friend WithEvents R_lblAlert_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblNotify_2 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' A ComboBox reports SelectedIndex = -1 when nothing is selected. If its DropDownStyle allows
    ''' typing, its Text can hold a value that matches no item, so reading Text and reading
    ''' SelectedItem can disagree.
    ''' </summary>
    Friend WithEvents A_cboAMPM_2 As System.Windows.Forms.ComboBox
    Friend WithEvents A_lblAlarm_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_optOn_3 As System.Windows.Forms.RadioButton
    Friend WithEvents A_optOff_2 As System.Windows.Forms.RadioButton
    Friend WithEvents A_optOn_2 As System.Windows.Forms.RadioButton
    Friend WithEvents A_txtMin_2 As System.Windows.Forms.TextBox
    Friend WithEvents R_optOff_3 As System.Windows.Forms.RadioButton
    Friend WithEvents A_lblHour_2 As System.Windows.Forms.Label
    Friend WithEvents A_txtHour_2 As System.Windows.Forms.TextBox
    Friend WithEvents A_lblMin_2 As System.Windows.Forms.Label
    Friend WithEvents R_lblReminder_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlert_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblPost_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblPost_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblNotes_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlert_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_gbAlarm_3 As System.Windows.Forms.GroupBox
    Friend WithEvents A_lblPost_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblTime_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblDate_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlert_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_txtNotes_3 As System.Windows.Forms.TextBox
    Friend WithEvents R_gbReminder_3 As System.Windows.Forms.GroupBox
    Friend WithEvents R_lblReset_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblNotify_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblAlert_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_optOn_2 As System.Windows.Forms.RadioButton
    Friend WithEvents R_optOff_2 As System.Windows.Forms.RadioButton
    Friend WithEvents A_cboAMPM_3 As System.Windows.Forms.ComboBox
    Friend WithEvents R_lblReminder_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblNotes_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblTime_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblDate_2 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblAlarm_3 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_txtNotes_2 As System.Windows.Forms.TextBox
    Friend WithEvents R_gbReminder_2 As System.Windows.Forms.GroupBox
    Friend WithEvents R_lblAlert_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_optOff_3 As System.Windows.Forms.RadioButton
    Friend WithEvents R_lblReset_1 As System.Windows.Forms.LinkLabel
    ''' <summary>
    ''' Reminder slots 1 through 5 each declare all three R_ timer kinds: R_TimerBeep, R_TimerUp and
    ''' R_Timer.
    ''' </summary>
    Friend WithEvents R_TimerBeep_5 As System.Windows.Forms.Timer
    Friend WithEvents R_TimerBeep_4 As System.Windows.Forms.Timer
    Friend WithEvents A_optOn_3 As System.Windows.Forms.RadioButton
    Friend WithEvents R_TimerBeep_3 As System.Windows.Forms.Timer
    Friend WithEvents R_TimerBeep_2 As System.Windows.Forms.Timer
    Friend WithEvents R_TimerBeep_1 As System.Windows.Forms.Timer
    Friend WithEvents R_TimerUp_5 As System.Windows.Forms.Timer
    Friend WithEvents A_txtMin_3 As System.Windows.Forms.TextBox
    Friend WithEvents R_TimerUp_4 As System.Windows.Forms.Timer
    Friend WithEvents R_TimerUp_3 As System.Windows.Forms.Timer
    Friend WithEvents R_TimerUp_2 As System.Windows.Forms.Timer
    Friend WithEvents A_lblHour_3 As System.Windows.Forms.Label
    Friend WithEvents R_TimerUp_1 As System.Windows.Forms.Timer
    Friend WithEvents R_Timer_5 As System.Windows.Forms.Timer
    Friend WithEvents R_Timer_4 As System.Windows.Forms.Timer
    Friend WithEvents A_txtHour_3 As System.Windows.Forms.TextBox
    Friend WithEvents R_Timer_3 As System.Windows.Forms.Timer
    Friend WithEvents R_Timer_2 As System.Windows.Forms.Timer
    Friend WithEvents R_Timer_1 As System.Windows.Forms.Timer
    Friend WithEvents R_txtNotes_1 As System.Windows.Forms.TextBox
    Friend WithEvents A_lblMin_3 As System.Windows.Forms.Label
    Friend WithEvents R_gbReminder_1 As System.Windows.Forms.GroupBox
    Friend WithEvents R_optOn_1 As System.Windows.Forms.RadioButton
    Friend WithEvents R_optOff_1 As System.Windows.Forms.RadioButton
    Friend WithEvents A_gbAlarm_4 As System.Windows.Forms.GroupBox
    Friend WithEvents R_lblDate_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblTime_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblNotes_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblPost_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents R_lblReminder_1 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblSetGoOff_2 As System.Windows.Forms.Label
    Friend WithEvents A_lblSetGoOff_3 As System.Windows.Forms.Label
    Friend WithEvents A_lblAlert_4 As System.Windows.Forms.LinkLabel
    Friend WithEvents A_lblSetGoOff_4 As System.Windows.Forms.Label
    Friend WithEvents A_lblSetGoOff_5 As System.Windows.Forms.Label
    Friend WithEvents A_TimerDelay_5 As System.Windows.Forms.Timer
    Friend WithEvents A_TimerDelay_4 As System.Windows.Forms.Timer
    Friend WithEvents A_lblNotify_4 As System.Windows.Forms.LinkLabel
    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

#End Region

    ''' <summary>
    ''' TimerColorFunction is a Structure, so TimerCF holds its own value: it is never Nothing, its
    ''' four Integer fields start at 0, and assigning it to another variable copies all four fields
    ''' instead of sharing them. Dim inside a Structure makes each member Public.
    ''' </summary>
    Structure TimerColorFunction
        ''' <summary>
        ''' Else on its own is a reserved word in Visual Basic, so this member is spelled _Else. It
        ''' is still reached as TimerCF._Else.
        ''' </summary>
        Dim Increase, Decrease, Save, _Else As Integer
    End Structure

    ''' <summary>
    ''' The three String members of TabName start as Nothing until they are assigned. The Integer
    ''' members of TimerColorFunction, by contrast, start at 0.
    ''' </summary>
    Structure TabName
        Dim Timer, AlarmClock, DayReminder As String
    End Structure

    ''' <summary>
    ''' FormText has a single member named AppName, and the class field AppName below has the same
    ''' name. The string is therefore reached as AppName.AppName. Inside frmMain a bare AppName
    ''' means the field, not the structure member.
    ''' </summary>
    Structure FormText
        Dim AppName As String
    End Structure

    ''' <summary>
    ''' A Dim at class level is Private, so TimerCF, TabN and AppName can be used only from inside
    ''' frmMain. Being structures, none of the three needs New before its members are read or
    ''' written.
    ''' </summary>
    Dim TimerCF As TimerColorFunction

    Dim TabN As TabName

    Dim AppName As FormText

    'Control Arrays

#Region " Control Arrays "

    ' T_Timer
    ' T_TimerDelay
    ' T_TimerUp
    ' T_TimerPost
    ' T_TimerBeep

    ' A_Timer
    ' A_TimerDelay
    ' A_TimerUp
    ' A_TimerPost
    ' A_TimerBeep

    'R_Timer
    ' R_TimerUp
    ' R_TimerBeep

#End Region

    ''' <summary>
    ''' Nothing until assigned, like the other class-level object fields.
    ''' </summary>
    Dim m_ControlsCollection As m_ControlManipulation.ControlsCollection

    ''' <summary>
    ''' Starts at 0 and holds up to 2,147,483,647. Counted in seconds that is about 68 years
    ''' (2,147,483,647 / 31,536,000 ≈ 68.1). Past that, an increment throws OverflowException under
    ''' the default integer overflow checks.
    ''' </summary>
    Dim i_TimedSeconds As Integer
    ''' <summary>
    ''' A Boolean field defaults to False until code sets it.
    ''' </summary>
    Dim b_Dispose As Boolean

End Class
