' Fills and runs the main form, which shows three sets of numbered slots: alarm clocks, count
' timers and date reminders. Each slot is a group of controls whose names are a prefix plus the
' slot number. On load, the form restores its window settings from mGlobals, then for each slot
' from 1 to gi_MaxCounters finds that slot's controls by their built names and fills them from the
' SS_ALAD, SS_TPRD and SS_DTAD records. Most per-slot event handlers only pass their slot number
' to a shared routine, such as A_Timer_Tick or R_lblReset_LinkClicked, so the behaviour for each
' kind of slot lives in one place. Closing saves screenshots according to gi_ScreenShotData,
' writes opacity and position back into mGlobals, and then calls SaveRegistryData. While the
' TimedVersion timer runs, closing is refused until its own tick stops the timer.
Imports System.Windows.Forms
Imports System
Imports System.Xml.XPath

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    'REQUIRED by the Windows Form Designer
#End Region

    ''' <summary>
    ''' Runs its steps in a fixed order: load flags, window settings, position, tab names, the
    ''' alarm, timer and reminder slot loops, code constants, timed or trial title, visible slot
    ''' count, edit mode, the Free labels, and finally clearing the load flag. The ctl variables are
    ''' typed Object, so calls such as Items, Text, Checked and BackColor are late-bound. A misspelt
    ''' member, or a control FindControl does not return, fails only at run time.
    ''' </summary>
    Private Sub frmMain_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim iTimer As Integer
        Dim iCnt As Integer
        Dim iAlarm As Integer

        Dim sGBAlarmControl As String
        Dim sDateControl As String
        Dim sTimeControl As String
        Dim sNotesControl As String
        Dim sOnControl As String
        Dim sOffControl As String
        Dim sResetControl As String
        Dim sNotesLabelControl As String
        Dim sOutOfRangeControl As String
        Dim sForeColorControl As String
        Dim sNotifyControl As String
        Dim sGBTimerControl As String
        Dim sHourControl As String
        Dim sMinControl As String
        Dim sSecControl As String
        Dim sUpControl As String
        Dim sDownControl As String
        Dim sAlertControl As String
        Dim sNameControl As String
        Dim sAMPMControl As String
        Dim ctlAMPM As Object
        Dim ctlAlert As Object
        Dim ctlGBTimer As Object
        Dim ctlDate As Object
        Dim ctlTime As Object
        Dim ctlNotes As Object
        Dim ctlOn As Object
        Dim ctlOff As Object
        Dim ctlReset As Object
        Dim ctlGBDate As Object
        Dim ctlName As Object
        Dim ctlTimerMin As Object
        Dim ctlTimerHour As Object
        Dim ctlTimerSec As Object
        Dim ctlIncCnt As Object
        Dim ctlDecCnt As Object
        Dim ctlGBAlarm As Object
        Dim ctlNotifyDay As Object
        Dim ctlHour As Object
        Dim ctlMin As Object

        ' gb_MainFormLoad stays True for the whole load and is cleared only on its last line. Any
        ' handler that reads it while the loops below write Text and Checked sees True.
        mGlobals.gb_BeforeMainFormLoad = False
        mGlobals.gb_MainFormLoad = True

        Me.TopMost = mGlobals.gb_TopMost
        ' gi_Opacity is a percentage, so a stored 85 gives Opacity 0.85 and the combo shows "85".
        ' Closing converts it back with CInt(Opacity * 100).
        Me.Opacity = mGlobals.gi_Opacity / 100
        cboOpacity.Text = CStr(mGlobals.gi_Opacity)
        cmdProfiles.BackColor = System.Drawing.SystemColors.Control
        cmdQuick.BackColor = System.Drawing.SystemColors.Control

        ' The controls collection is built from this form before any slot lookup below.
        m_ControlsCollection = New m_ControlManipulation.ControlsCollection(Me)

        ' The form takes the colour of whichever tab is selected at load.
        Me.BackColor = TabControl.SelectedTab.BackColor

        'Main Form Postion
        If mGlobals.gb_CenterWindow = True Then
            CenterPosition(Me)
        Else
            ' The saved position is used only when InBoundsWithScreen accepts it. Otherwise the
            ' form is centred, exactly as when gb_CenterWindow is set.
            If InBoundsWithScreen(mGlobals.gi_ScreenPositionX, mGlobals.gi_ScreenPositionY) = False Then
                CenterPosition(Me)
            Else
                'maintains the postion that the user last positioned the dialog on
                Me.Location = New System.Drawing.Point(mGlobals.gi_ScreenPositionX, mGlobals.gi_ScreenPositionY)
            End If
        End If

        ' TabN holds the tab keys as plain strings, set on every load.
        TabN.Timer = "Timer"
        TabN.AlarmClock = "AlarmClock"
        TabN.DayReminder = "DayReminder"

        'Stored Alarm Clock
        For iAlarm = 1 To mGlobals.gi_MaxCounters
            ' The names must match the designer controls exactly; for slot 3 this builds
            ' "A_txtHour_3", "A_cboAMPM_3" and so on.
            sAlertControl = "A_lblAlarm_" & CStr(iAlarm)
            sHourControl = "A_txtHour_" & CStr(iAlarm)
            sMinControl = "A_txtMin_" & CStr(iAlarm)
            sAMPMControl = "A_cboAMPM_" & CStr(iAlarm)
            sOnControl = "A_optOn_" & CStr(iAlarm)
            sOffControl = "A_optOff_" & CStr(iAlarm)
            sNotifyControl = "A_lblNotify_" & CStr(iAlarm)
            sGBAlarmControl = "A_gbAlarm_" & CStr(iAlarm)

            ctlAlert = FindControl(sAlertControl)
            ctlHour = FindControl(sHourControl)
            ctlMin = FindControl(sMinControl)
            ctlAMPM = FindControl(sAMPMControl)
            ctlOn = FindControl(sOnControl)
            ctlOff = FindControl(sOffControl)
            ctlNotifyDay = FindControl(sNotifyControl)
            ctlGBAlarm = FindControl(sGBAlarmControl)

            ' SetTimerControlArray is called once per slot here and in the reminder loop, but not
            ' in the timer loop.
            SetTimerControlArray()

            ' Both entries are appended on every load before the stored AMPM value is written as
            ' the combo's text.
            ctlAMPM.Items.Add("am")
            ctlAMPM.Items.Add("pm")

            ' Writing Text here raises the slot's TextChanged handlers (A_txtHour_n, A_txtMin_n)
            ' when the value differs, so those routines run during the load.
            ctlAlert.Text = SS_ALAD(iAlarm).Name
            ctlHour.Text = SS_ALAD(iAlarm).Hour
            ctlMin.Text = SS_ALAD(iAlarm).Minute
            ctlAMPM.Text = SS_ALAD(iAlarm).AMPM

            ' AlarmOn is stored as text; only the exact string "True" selects On. Any other value,
            ' including an empty one, selects Off.
            If SS_ALAD(iAlarm).AlarmOn = "True" Then
                ctlOn.Checked = CBool("True")
            Else
                ctlOff.Checked = CBool("True")
            End If

            'back color for groupbox
            If SS_ALAD(iAlarm).BackColor = "<Transparent>" Then
                ' The "<Transparent>" marker maps to MidnightBlue for alarm groups. Any other
                ' string goes to ColorTranslator.FromHtml, so "#FF0000" gives red and a named
                ' colour such as "Red" is accepted too.
                ctlGBAlarm.BackColor = System.Drawing.Color.MidnightBlue
            Else
                ctlGBAlarm.BackColor = System.Drawing.ColorTranslator.FromHtml(SS_ALAD(iAlarm).BackColor)
            End If
            ' The notification text is built from the seven day fields, passed Monday through
            ' Sunday in that order.
            ctlNotifyDay.Text = AlarmDaysNotification(SS_ALAD(iAlarm).Monday, SS_ALAD(iAlarm).Tuesday, SS_ALAD(iAlarm).Wednesday, _
                                                      SS_ALAD(iAlarm).Thursday, SS_ALAD(iAlarm).Friday, SS_ALAD(iAlarm).Saturday, _
                                                      SS_ALAD(iAlarm).Sunday)
        Next iAlarm

        ' Timers
        For iTimer = 1 To mGlobals.gi_MaxCounters
            ' The timer slots use the T_ prefix; slot 2's group box, for example, is
            ' "T_gbTimer_2".
            sNameControl = "T_lblTimer_" & CStr(iTimer)
            sHourControl = "T_txtHour_" & CStr(iTimer)
            sMinControl = "T_txtMin_" & CStr(iTimer)
            sSecControl = "T_txtSec_" & CStr(iTimer)
            sUpControl = "T_optUp_" & CStr(iTimer)
            sDownControl = "T_optDown_" & CStr(iTimer)
            sGBTimerControl = "T_gbTimer_" & CStr(iTimer)
            sForeColorControl = ""

            ctlName = FindControl(sNameControl)
            ctlTimerHour = FindControl(sHourControl)
            ctlTimerMin = FindControl(sMinControl)
            ctlTimerSec = FindControl(sSecControl)
            ctlIncCnt = FindControl(sUpControl)
            ctlDecCnt = FindControl(sDownControl)
            ctlGBTimer = FindControl(sGBTimerControl)

            ' Hour, Minute and Second are copied as stored text, with no padding or range check
            ' here.
            ctlName.Text = SS_TPRD(iTimer).Name
            ctlTimerHour.Text = SS_TPRD(iTimer).Hour
            ctlTimerMin.Text = SS_TPRD(iTimer).Minute
            ctlTimerSec.Text = SS_TPRD(iTimer).Second

            ' Only IncCnt = "True" selects the up-count option; anything else selects down-count.
            If SS_TPRD(iTimer).IncCnt = "True" Then
                ctlIncCnt.Checked = CBool("True")
            Else
                ctlDecCnt.Checked = CBool("True")
            End If

            ' Unlike alarms and reminders, a transparent timer group takes the selected tab's
            ' colour instead of a fixed one.
            If SS_TPRD(iTimer).BackColor = "<Transparent>" Then
                ctlGBTimer.BackColor = TabControl.SelectedTab.BackColor
            Else
                ctlGBTimer.BackColor = System.Drawing.ColorTranslator.FromHtml(SS_TPRD(iTimer).BackColor)
            End If
        Next iTimer

        ' The TimerCF codes 1 to 4 are assigned on each load, after the timer slots are filled and
        ' before the reminder loop.
        TimerCF.Increase = 1
        TimerCF.Decrease = 2
        TimerCF.Save = 3
        TimerCF._Else = 4

        For iCnt = 1 To mGlobals.gi_MaxCounters
            ' The reminder slots use the R_ prefix. Further down, ctlName is reused for the
            ' R_lblReminder label and ctlAlert for the R_lblNotes label.
            sDateControl = "R_lblDate_" & CStr(iCnt)
            sTimeControl = "R_lblTime_" & CStr(iCnt)
            sNotesControl = "R_txtNotes_" & CStr(iCnt)
            sOnControl = "R_optOn_" & CStr(iCnt)
            sOffControl = "R_optOff_" & CStr(iCnt)
            sNotesLabelControl = "R_lblReminder_" & CStr(iCnt)
            sResetControl = "R_lblReset_" & CStr(iCnt)
            sOutOfRangeControl = "R_lblNotes_" & CStr(iCnt)
            sGBAlarmControl = "R_gbReminder_" & CStr(iCnt)

            ctlDate = FindControl(sDateControl)
            ctlTime = FindControl(sTimeControl)
            ctlNotes = FindControl(sNotesControl)
            ctlOn = FindControl(sOnControl)
            ctlOff = FindControl(sOffControl)
            ctlName = FindControl(sNotesLabelControl)
            ctlReset = FindControl(sResetControl)
            ctlAlert = FindControl(sOutOfRangeControl)
            ctlGBDate = FindControl(sGBAlarmControl)

            SetTimerControlArray()

            ctlName.Text = SS_DTAD(iCnt).Name
            ' _Month may be stored as a number or as a month name; a name is first converted with
            ' Month_AlphaToNumeric. The parts are joined as month/day/year exactly as stored, with
            ' no zero padding added.
            If IsNumeric(SS_DTAD(iCnt)._Month) = True Then
                ctlDate.Text = "Date: " & SS_DTAD(iCnt)._Month & "/" & SS_DTAD(iCnt)._Day & "/" & SS_DTAD(iCnt)._Year
            Else
                ctlDate.Text = "Date: " & CStr(mDateTime.Month_AlphaToNumeric(SS_DTAD(iCnt)._Month)) & "/" & SS_DTAD(iCnt)._Day & "/" & SS_DTAD(iCnt)._Year
            End If

            ' The parts are joined as stored, so Hour "7", Minute "05" and AMPM "pm" give "Time:
            ' 7:05 pm".
            ctlTime.Text = "Time: " & SS_DTAD(iCnt).Hour & ":" & SS_DTAD(iCnt).Minute & " " & SS_DTAD(iCnt).AMPM
            ctlNotes.Text = SS_DTAD(iCnt).Notes

            ' A reminder that is on but has not yet sounded is started by calling the same shared
            ' routine the On option uses, with this slot number.
            If SS_DTAD(iCnt).AlarmOn = "True" Then
                ctlOn.Checked = CBool("True")
                If SS_DTAD(iCnt).Sounded = "False" Then
                    R_optOn_CheckedChanged(iCnt)
                End If
            Else
                ctlOff.Checked = CBool("True")
            End If

            ' A reminder that has already sounded is collapsed: only the reset link stays visible,
            ' the date, time, notes, options and notes label are hidden, and the name label is
            ' disabled.
            If SS_DTAD(iCnt).Sounded = "True" Then
                ctlReset.Visible = CBool("True")
                ctlDate.Visible = CBool("False")
                ctlTime.Visible = CBool("False")
                ctlNotes.Visible = CBool("False")
                ctlOn.Visible = CBool("False")
                ctlOff.Visible = CBool("False")
                ctlName.Enabled = CBool("False")
                ctlAlert.Visible = CBool("False")
            End If

            'back color for groupbox
            If SS_DTAD(iCnt).BackColor = "<Transparent>" Then
                ' Transparent reminder groups default to DarkGray.
                ctlGBDate.BackColor = System.Drawing.Color.DarkGray
            Else
                ctlGBDate.BackColor = System.Drawing.ColorTranslator.FromHtml(SS_DTAD(iCnt).BackColor)
            End If
        Next iCnt

        ' These codes 0 to 2 are what frmMain_Closing compares gi_ScreenShotData against.
        ScreenShotS.DoNotSave = 0
        ScreenShotS.Save60Seconds = 1
        ScreenShotS.SaveUponClose = 2

        ' A timed session starts the TimedVersion timer and skips the trial check. Otherwise the
        ' suffix is added only when the trial is in use and the count is above 5, so a count of 6
        ' adds it and 5 does not.
        If mGlobals.gb_TimedVersion = True Then
            TimedVersion.Enabled = True
        Else
            'Trial Version
            If mTrialVersion.gb_UseTrialVersion = True And mTrialVersion.gi_TrialCount > 5 Then
                Me.Text = Me.Text & "  [Trial Version]"
            End If
        End If

        ' The visible slot count is capped at gi_MaxCounters; a stored display count of 9 with a
        ' maximum of 7 shows 7.
        If mGlobals.gi_DisplayCounts > mGlobals.gi_MaxCounters Then
            Me.cboTimers.Value = mGlobals.gi_MaxCounters
        Else
            Me.cboTimers.Value = mGlobals.gi_DisplayCounts
        End If

        ' The initial edit mode is chosen by calling a button's click handler directly, passing on
        ' the load's sender and event arguments.
        If mGlobals.gb_QuickEdit = True Then
            cmdQuick_Click(sender, e)
        Else
            cmdProfiles_Click(sender, e)
        End If

        ' The three Free labels follow gb_EngagePROVersion: they are visible when it is True and
        ' hidden otherwise.
        T_lblFree.Visible = mGlobals.gb_EngagePROVersion
        A_lblFree.Visible = mGlobals.gb_EngagePROVersion
        R_lblFree.Visible = mGlobals.gb_EngagePROVersion

        ' Cleared last, so it covers the direct cmdQuick_Click or cmdProfiles_Click call above as
        ' well.
        mGlobals.gb_MainFormLoad = False
    End Sub

    ''' <summary>
    ''' Stores the window state and settings when the form closes, unless one of the two early exits
    ''' below applies.
    ''' </summary>
    Private Sub frmMain_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' When b_Dispose is True the handler returns at once, so no screenshot, position or
        ' settings are saved.
        If b_Dispose = True Then Exit Sub 'fix bulletin 218
        ' While the timed session runs, the close is cancelled and nothing is saved.
        ' TimedVersion_Tick disables the timer before calling Close, so its own close goes
        ' through.
        If Me.TimedVersion.Enabled = True Then e.Cancel = True : Exit Sub 'TimedVersion Error

        ' Both the 60-second mode (1) and the on-close mode (2) save a screenshot here; mode 0
        ' skips it.
        If mGlobals.gi_ScreenShotData = ScreenShotS.Save60Seconds Or mGlobals.gi_ScreenShotData = ScreenShotS.SaveUponClose Then
            'Save Screen Shot
            SaveScreenshots()
        End If

        'window function
        mGlobals.gi_Opacity = CInt(Me.Opacity * 100)
        ' The position saved here is what the next load restores, provided InBoundsWithScreen
        ' still accepts it.
        mGlobals.gi_ScreenPositionX = Me.Location.X
        mGlobals.gi_ScreenPositionY = Me.Location.Y

        ' Called only after the opacity and position fields in mGlobals have been updated.
        SaveRegistryData()
    End Sub

    ''' <summary>
    ''' Runs only in a timed session. Each tick is one second; at gi_TrialSeconds the session ends
    ''' and the form closes, after which Main opens frmMain_Free.
    ''' </summary>
    Private Sub TimedVersion_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimedVersion.Tick
        ' The counter is compared with >=, so with gi_TrialSeconds at 600 the session ends on the
        ' 600th tick. A counter that is already past the limit also ends it.
        i_TimedSeconds += 1
        If i_TimedSeconds >= gi_TrialSeconds Then
            ' Stopped before closing, because frmMain_Closing refuses to close while it runs.
            TimedVersion.Enabled = False
            MsgBox("The timed session of Countdown PRO is over. The Free version will open now.", MsgBoxStyle.Information, "Timed Version")
            ' Close raises frmMain_Closing; because the timer is already disabled, that handler
            ' continues on to save the settings.
            Me.Close()
        End If
    End Sub

    ''' <summary>
    ''' Each of the seven A_TimerUp handlers only passes its slot number (1 to 7) to A_TimerUp_Tick.
    ''' Only seven slots are wired, so slot numbers above 7 have no handler.
    ''' </summary>
    Private Sub A_TimerUp_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerUp_1.Tick
        A_TimerUp_Tick(1)
    End Sub

    Private Sub A_TimerUp_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerUp_2.Tick
        A_TimerUp_Tick(2)
    End Sub

    Private Sub A_TimerUp_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerUp_3.Tick
        A_TimerUp_Tick(3)
    End Sub

    Private Sub A_TimerUp_4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerUp_4.Tick
        A_TimerUp_Tick(4)
    End Sub

    Private Sub A_TimerUp_5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerUp_5.Tick
        A_TimerUp_Tick(5)
    End Sub

    Private Sub A_TimerUp_6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerUp_6.Tick
        A_TimerUp_Tick(6)
    End Sub

    Private Sub A_TimerUp_7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerUp_7.Tick
        A_TimerUp_Tick(7)
    End Sub

    ''' <summary>
    ''' These seven handlers pass their slot number to A_Timer_Tick, so every alarm timer shares one
    ''' routine.
    ''' </summary>
    Private Sub A_Timer_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Timer_1.Tick
        A_Timer_Tick(1)
    End Sub

    Private Sub A_Timer_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Timer_2.Tick
        A_Timer_Tick(2)
    End Sub

    Private Sub A_Timer_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Timer_3.Tick
        A_Timer_Tick(3)
    End Sub

    Private Sub A_Timer_4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Timer_4.Tick
        A_Timer_Tick(4)
    End Sub

    Private Sub A_Timer_5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Timer_5.Tick
        A_Timer_Tick(5)
    End Sub

    Private Sub A_Timer_6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Timer_6.Tick
        A_Timer_Tick(6)
    End Sub

    Private Sub A_Timer_7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_Timer_7.Tick
        A_Timer_Tick(7)
    End Sub

    ''' <summary>
    ''' CheckedChanged fires when the user changes the option and also when frmMain_Load sets
    ''' Checked, so A_optOn_CheckedChanged can run during the load.
    ''' </summary>
    Private Sub A_optOn_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOn_1.CheckedChanged
        A_optOn_CheckedChanged(1)
    End Sub

    Private Sub A_optOn_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOn_2.CheckedChanged
        A_optOn_CheckedChanged(2)
    End Sub

    Private Sub A_optOn_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOn_3.CheckedChanged
        A_optOn_CheckedChanged(3)
    End Sub

    Private Sub A_optOn_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOn_4.CheckedChanged
        A_optOn_CheckedChanged(4)
    End Sub

    Private Sub A_optOn_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOn_5.CheckedChanged
        A_optOn_CheckedChanged(5)
    End Sub

    Private Sub A_optOn_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOn_6.CheckedChanged
        A_optOn_CheckedChanged(6)
    End Sub

    Private Sub A_optOn_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOn_7.CheckedChanged
        A_optOn_CheckedChanged(7)
    End Sub

    ''' <summary>
    ''' These forward each Off option's change to A_optOff_CheckedChanged with the slot number; they
    ''' also fire when the load sets ctlOff.Checked.
    ''' </summary>
    Private Sub A_optOff_1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOff_1.CheckedChanged
        A_optOff_CheckedChanged(1)
    End Sub

    Private Sub A_optOff_2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOff_2.CheckedChanged
        A_optOff_CheckedChanged(2)
    End Sub

    Private Sub A_optOff_3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOff_3.CheckedChanged
        A_optOff_CheckedChanged(3)
    End Sub

    Private Sub A_optOff_4_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOff_4.CheckedChanged
        A_optOff_CheckedChanged(4)
    End Sub

    Private Sub A_optOff_5_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOff_5.CheckedChanged
        A_optOff_CheckedChanged(5)
    End Sub

    Private Sub A_optOff_6_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOff_6.CheckedChanged
        A_optOff_CheckedChanged(6)
    End Sub

    Private Sub A_optOff_7_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOff_7.CheckedChanged
        A_optOff_CheckedChanged(7)
    End Sub

    ''' <summary>
    ''' Clicking an A_lblAlert link passes its slot number to A_lblAlert_LinkClicked.
    ''' </summary>
    Private Sub A_lblAlert_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlert_1.LinkClicked
        A_lblAlert_LinkClicked(1)
    End Sub

    Private Sub A_lblAlert_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlert_2.LinkClicked
        A_lblAlert_LinkClicked(2)
    End Sub

    Private Sub A_lblAlert_3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlert_3.LinkClicked
        A_lblAlert_LinkClicked(3)
    End Sub

    Private Sub A_lblAlert_4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlert_4.LinkClicked
        A_lblAlert_LinkClicked(4)
    End Sub

    Private Sub A_lblAlert_5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlert_5.LinkClicked
        A_lblAlert_LinkClicked(5)
    End Sub

    Private Sub A_lblAlert_6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlert_6.LinkClicked
        A_lblAlert_LinkClicked(6)
    End Sub

    Private Sub A_lblAlert_7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlert_7.LinkClicked
        A_lblAlert_LinkClicked(7)
    End Sub

    ''' <summary>
    ''' The per-slot delay timers all forward to A_TimerDelay_Tick with their slot number.
    ''' </summary>
    Private Sub A_TimerDelay_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerDelay_1.Tick
        A_TimerDelay_Tick(1)
    End Sub

    Private Sub A_TimerDelay_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerDelay_2.Tick
        A_TimerDelay_Tick(2)
    End Sub

    Private Sub A_TimerDelay_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerDelay_3.Tick
        A_TimerDelay_Tick(3)
    End Sub

    Private Sub A_TimerDelay_4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerDelay_4.Tick
        A_TimerDelay_Tick(4)
    End Sub

    Private Sub A_TimerDelay_5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerDelay_5.Tick
        A_TimerDelay_Tick(5)
    End Sub

    Private Sub A_TimerDelay_6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerDelay_6.Tick
        A_TimerDelay_Tick(6)
    End Sub

    Private Sub A_TimerDelay_7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerDelay_7.Tick
        A_TimerDelay_Tick(7)
    End Sub

    ''' <summary>
    ''' The per-slot post timers all forward to A_TimerPost_Tick with their slot number.
    ''' </summary>
    Private Sub A_TimerPost_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerPost_1.Tick
        A_TimerPost_Tick(1)
    End Sub

    Private Sub A_TimerPost_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerPost_2.Tick
        A_TimerPost_Tick(2)
    End Sub

    Private Sub A_TimerPost_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerPost_3.Tick
        A_TimerPost_Tick(3)
    End Sub

    Private Sub A_TimerPost_4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerPost_4.Tick
        A_TimerPost_Tick(4)
    End Sub

    Private Sub A_TimerPost_5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerPost_5.Tick
        A_TimerPost_Tick(5)
    End Sub

    Private Sub A_TimerPost_6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerPost_6.Tick
        A_TimerPost_Tick(6)
    End Sub

    Private Sub A_TimerPost_7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerPost_7.Tick
        A_TimerPost_Tick(7)
    End Sub

    ''' <summary>
    ''' Clicking an alarm's name link (the A_lblAlarm control that load fills with the slot's Name)
    ''' passes the slot number to A_lblAlarm_LinkClicked.
    ''' </summary>
    Private Sub A_lblAlarm_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlarm_1.LinkClicked
        A_lblAlarm_LinkClicked(1)
    End Sub

    Private Sub A_lblAlarm_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlarm_2.LinkClicked
        A_lblAlarm_LinkClicked(2)
    End Sub

    Private Sub A_lblAlarm_3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlarm_3.LinkClicked
        A_lblAlarm_LinkClicked(3)
    End Sub

    Private Sub A_lblAlarm_4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlarm_4.LinkClicked
        A_lblAlarm_LinkClicked(4)
    End Sub

    Private Sub A_lblAlarm_5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlarm_5.LinkClicked
        A_lblAlarm_LinkClicked(5)
    End Sub

    Private Sub A_lblAlarm_6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlarm_6.LinkClicked
        A_lblAlarm_LinkClicked(6)
    End Sub

    Private Sub A_lblAlarm_7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlarm_7.LinkClicked
        A_lblAlarm_LinkClicked(7)
    End Sub

    ''' <summary>
    ''' One handler serves all seven alarm beep timers. It does not read sender, so every slot beeps
    ''' the same way, once per tick of any enabled beep timer.
    ''' </summary>
    Private Sub A_TimerBeep_A_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_TimerBeep_1.Tick, A_TimerBeep_7.Tick, A_TimerBeep_6.Tick, A_TimerBeep_2.Tick, A_TimerBeep_3.Tick, A_TimerBeep_4.Tick, A_TimerBeep_5.Tick
        Beep()
    End Sub

    ''' <summary>
    ''' Each reminder timer passes its slot number to R_Timer_Tick.
    ''' </summary>
    Private Sub R_Timer_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_Timer_1.Tick
        R_Timer_Tick(1)
    End Sub

    Private Sub R_Timer_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_Timer_2.Tick
        R_Timer_Tick(2)
    End Sub

    Private Sub R_Timer_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_Timer_3.Tick
        R_Timer_Tick(3)
    End Sub

    Private Sub R_Timer_4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_Timer_4.Tick
        R_Timer_Tick(4)
    End Sub

    Private Sub R_Timer_5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_Timer_5.Tick
        R_Timer_Tick(5)
    End Sub

    Private Sub R_Timer_6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_Timer_6.Tick
        R_Timer_Tick(6)
    End Sub

    Private Sub R_Timer_7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_Timer_7.Tick
        R_Timer_Tick(7)
    End Sub

    ''' <summary>
    ''' Each reminder up-timer passes its slot number to R_TimerUp_Tick.
    ''' </summary>
    Private Sub R_TimerUp_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_TimerUp_1.Tick
        R_TimerUp_Tick(1)
    End Sub

    Private Sub R_TimerUp_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_TimerUp_2.Tick
        R_TimerUp_Tick(2)
    End Sub

    Private Sub R_TimerUp_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_TimerUp_3.Tick
        R_TimerUp_Tick(3)
    End Sub

    Private Sub R_TimerUp_4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_TimerUp_4.Tick
        R_TimerUp_Tick(4)
    End Sub

    Private Sub R_TimerUp_5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_TimerUp_5.Tick
        R_TimerUp_Tick(5)
    End Sub

    Private Sub R_TimerUp_6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_TimerUp_6.Tick
        R_TimerUp_Tick(6)
    End Sub

    Private Sub R_TimerUp_7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_TimerUp_7.Tick
        R_TimerUp_Tick(7)
    End Sub

    ''' <summary>
    ''' Like A_TimerBeep_A_Tick: one handler serves all seven reminder beep timers.
    ''' </summary>
    Private Sub R_TimerBeep_A_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_TimerBeep_1.Tick, R_TimerBeep_2.Tick, R_TimerBeep_3.Tick, R_TimerBeep_4.Tick, R_TimerBeep_5.Tick, R_TimerBeep_6.Tick, R_TimerBeep_7.Tick
        Beep()
    End Sub

    ''' <summary>
    ''' Clicking a reminder's alert link passes the slot number to R_lblAlert_LinkClicked.
    ''' </summary>
    Private Sub R_lblAlert_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblAlert_1.LinkClicked
        R_lblAlert_LinkClicked(1)
    End Sub

    Private Sub R_lblAlert_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblAlert_2.LinkClicked
        R_lblAlert_LinkClicked(2)
    End Sub

    Private Sub R_lblAlert_3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblAlert_3.LinkClicked
        R_lblAlert_LinkClicked(3)
    End Sub

    Private Sub R_lblAlert_4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblAlert_4.LinkClicked
        R_lblAlert_LinkClicked(4)
    End Sub

    Private Sub R_lblAlert_5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblAlert_5.LinkClicked
        R_lblAlert_LinkClicked(5)
    End Sub

    Private Sub R_lblAlert_6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblAlert_6.LinkClicked
        R_lblAlert_LinkClicked(6)
    End Sub

    Private Sub R_lblAlert_7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblAlert_7.LinkClicked
        R_lblAlert_LinkClicked(7)
    End Sub

    ''' <summary>
    ''' The reset link is the control that load leaves visible for a sounded reminder. Clicking it
    ''' passes the slot number to R_lblReset_LinkClicked.
    ''' </summary>
    Private Sub R_lblReset_1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblReset_1.LinkClicked
        R_lblReset_LinkClicked(1)
    End Sub

    Private Sub R_lblReset_2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblReset_2.LinkClicked
        R_lblReset_LinkClicked(2)
    End Sub

    Private Sub R_lblReset_3_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblReset_3.LinkClicked
        R_lblReset_LinkClicked(3)
    End Sub

    Private Sub R_lblReset_4_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblReset_4.LinkClicked
        R_lblReset_LinkClicked(4)
    End Sub

    Private Sub R_lblReset_5_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblReset_5.LinkClicked
        R_lblReset_LinkClicked(5)
    End Sub

    Private Sub R_lblReset_6_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblReset_6.LinkClicked
        R_lblReset_LinkClicked(6)
    End Sub

    Private Sub R_lblReset_7_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblReset_7.LinkClicked
        R_lblReset_LinkClicked(7)
    End Sub

#Region " Alarm and Timer production Code "

    ''' <summary>
    ''' TextChanged fires on each keystroke and also when frmMain_Load writes the stored minute, so
    ''' A_txtMin_TextChanged also sees values set during the load.
    ''' </summary>
    Private Sub A_txtMin_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtMin_1.TextChanged
        A_txtMin_TextChanged(1)
    End Sub

    Private Sub A_txtMin_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtMin_2.TextChanged
        A_txtMin_TextChanged(2)
    End Sub

    Private Sub A_txtMin_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtMin_3.TextChanged
        A_txtMin_TextChanged(3)
    End Sub

    Private Sub A_txtMin_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtMin_4.TextChanged
        A_txtMin_TextChanged(4)
    End Sub

    Private Sub A_txtMin_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtMin_5.TextChanged
        A_txtMin_TextChanged(5)
    End Sub

    Private Sub A_txtMin_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtMin_6.TextChanged
        A_txtMin_TextChanged(6)
    End Sub

    Private Sub A_txtMin_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtMin_7.TextChanged
        A_txtMin_TextChanged(7)
    End Sub

    ''' <summary>
    ''' Despite the LostFocus name, these are wired to the Leave event, which fires when focus moves
    ''' from the minute box to another control.
    ''' </summary>
    Private Sub A_txtMin_1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_1.Leave
        A_txtMin_LostFocus(1)
    End Sub

    Private Sub A_txtMin_2_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_2.Leave
        A_txtMin_LostFocus(2)
    End Sub

    Private Sub A_txtMin_3_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_3.Leave
        A_txtMin_LostFocus(3)
    End Sub

    Private Sub A_txtMin_4_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_4.Leave
        A_txtMin_LostFocus(4)
    End Sub

    Private Sub A_txtMin_5_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_5.Leave
        A_txtMin_LostFocus(5)
    End Sub

    Private Sub A_txtMin_6_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_6.Leave
        A_txtMin_LostFocus(6)
    End Sub

    Private Sub A_txtMin_7_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_7.Leave
        A_txtMin_LostFocus(7)
    End Sub

    ''' <summary>
    ''' Like the minute boxes, the hour boxes forward every text change to A_txtHour_TextChanged,
    ''' including the value that frmMain_Load writes from SS_ALAD.Hour.
    ''' </summary>
    Private Sub A_txtHour_1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtHour_1.TextChanged
        A_txtHour_TextChanged(1)
    End Sub

    Private Sub A_txtHour_2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtHour_2.TextChanged
        A_txtHour_TextChanged(2)
    End Sub

    Private Sub A_txtHour_3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtHour_3.TextChanged
        A_txtHour_TextChanged(3)
    End Sub

    Private Sub A_txtHour_4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtHour_4.TextChanged
        A_txtHour_TextChanged(4)
    End Sub

    Private Sub A_txtHour_5_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtHour_5.TextChanged
        A_txtHour_TextChanged(5)
    End Sub

    Private Sub A_txtHour_6_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtHour_6.TextChanged
        A_txtHour_TextChanged(6)
    End Sub

    Private Sub A_txtHour_7_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_txtHour_7.TextChanged
        A_txtHour_TextChanged(7)
    End Sub

#End Region

End Class
