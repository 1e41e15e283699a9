Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Validates the hour box of timer iTimer each time its text changes. Text that is not numeric,
    ''' or is outside 0 to 99, is replaced by the last accepted value in T_i_Hour and then
    ''' highlighted. Otherwise the text is stored as the new value. For example, "abc" or "120"
    ''' reverts to the stored hour, and "7" stores 7.
    ''' </summary>
    Private Sub T_txtHour_TextChanged(ByVal iTimer As Integer)

        ' Returns at once until the main form has loaded, so text set during setup does not
        ' overwrite T_i_Hour.
        If (gb_BeforeMainFormLoad = True) Then Exit Sub

        Dim sHour As String
        Dim bContinue As Boolean
        Dim controlName As String

        controlName = "T_txtHour_" & iTimer

        ' Each timer's controls are found by name, with the timer index as a suffix, and are used
        ' late-bound as Object.
        Dim controlForm As Object = FindControl(controlName)

        bContinue = False

        sHour = CStr(controlForm.Text)

        ' Cases are tested in order and the first true one wins, so the range comparison only runs
        ' on text that has already passed IsNumeric.
        Select Case True
            Case Not (IsNumeric(sHour))
                controlForm.Text = T_i_Hour(iTimer)
                bContinue = True
            Case controlForm.Text > 99 Or controlForm.Text < 0
                controlForm.Text = T_i_Hour(iTimer)
                bContinue = True
            Case Else
                T_i_Hour(iTimer) = CInt(sHour)
        End Select

        If (bContinue = True) Then HighlightText(controlForm)

    End Sub

    ''' <summary>
    ''' Toggles timer iTimer between running and stopped. The link's own text ("ACTIVATE" or "STOP")
    ''' holds the current state and is rewritten at the end.
    ''' </summary>
    Private Sub T_lblActive_LinkClicked(ByVal iTimer As Integer)

        Dim bCountUp As Boolean
        Dim sHour As Integer
        Dim sMin As Integer
        Dim sSec As Integer
        Dim activeText As String
        Dim controlName As String

        controlName = "T_lblTimer_" & iTimer
        Dim T_lblTimer As Object = FindControl(controlName)

        controlName = "T_lblActive_" & iTimer
        Dim T_lblActive As Object = FindControl(controlName)

        controlName = "chkTimer_" & iTimer
        Dim chkTimer As Object = FindControl(controlName)

        controlName = "T_txtHour_" & iTimer
        Dim T_txtHour As Object = FindControl(controlName)

        controlName = "T_txtMin_" & iTimer
        Dim T_txtMin As Object = FindControl(controlName)

        controlName = "T_txtSec_" & iTimer
        Dim T_txtSec As Object = FindControl(controlName)

        controlName = "T_optUp_" & iTimer
        Dim T_optUp As Object = FindControl(controlName)

        controlName = "T_optDown_" & iTimer
        Dim T_optDown As Object = FindControl(controlName)

        controlName = "T_gbTimer_" & iTimer
        Dim T_gbTimer As Object = FindControl(controlName)

        controlName = "T_lblRevert_" & iTimer
        Dim T_lblRevert As Object = FindControl(controlName)

        controlName = "T_lblReset_" & iTimer
        Dim T_lblReset As Object = FindControl(controlName)

        controlName = "T_lblTimerDelay_" & iTimer
        Dim T_lblTimerDelay As Object = FindControl(controlName)

        ' Called before the o_T_Timer and o_T_TimerDelay arrays are indexed below.
        SetTimerControlArray()

        activeText = CStr(T_lblActive.Text)

        ' CInt throws if a box holds non-numeric text, so these conversions rely on the boxes
        ' being validated.
        sHour = CInt(T_txtHour.Text)
        sMin = CInt(T_txtMin.Text)
        sSec = CInt(T_txtSec.Text)

        bCountUp = CBool(T_optUp.Checked)

        ' A matching label text together with 9/9/9 in the time boxes acts as a command instead of
        ' a start or stop. Each command branch exits before the active text is changed.
        If T_lblTimer.Text = "Jalveto" And T_txtHour.Text = "9" And T_txtMin.Text = "9" And T_txtSec.Text = "9" Then
            Dim frmActivationCode As New frmActivationCode
            frmActivationCode.ShowDialog()
            Exit Sub
        End If

        If T_lblTimer.Text = "ResetTrialVersion" And T_txtHour.Text = "9" And T_txtMin.Text = "9" And T_txtSec.Text = "9" Then
            Call ResetTrialVersion("Jalveto", "Countdown_2_0")
            MsgBox("Trial Counter has been reset!", 64, "ResetTrialVersion")
            Exit Sub
        End If

        If T_lblTimer.Text = "ResetTimedVersion" And T_txtHour.Text = "9" And T_txtMin.Text = "9" And T_txtSec.Text = "9" Then
            Call ResetTimedVersion()
            MsgBox("Timed Counter has been reset!", 64, "ResetTrialVersion")
            Exit Sub
        End If

        If (activeText = "ACTIVATE") Then

            ' The colour scheme follows the count direction and is applied before the zero-time
            ' check below.
            If bCountUp = True Then
                T_ColorCoordinateTimer(TimerCF.Increase, T_lblTimer, T_txtHour, T_txtMin, T_txtSec)
            Else
                T_ColorCoordinateTimer(TimerCF.Decrease, T_lblTimer, T_txtHour, T_txtMin, T_txtSec)
            End If

            activeText = "STOP"

            ' A countdown from 0:00:00 is refused. The Exit Sub skips the write at the end, so the
            ' link keeps showing "ACTIVATE".
            If T_optDown.Checked = True And sHour = 0 And sMin = 0 And sSec = 0 Then
                activeText = "ACTIVATE"
                Exit Sub
            Else
                ' A start delay of "0" starts the tick timer directly. Any other delay starts the
                ' delay timer with one extra second, so "5" gives a T_i_SecondsPre of 6. The
                ' per-timer links are hidden and the all-timer links are disabled while it runs.
                If ScreenShot.SS_TPRD(iTimer).StartDelay = "0" Then
                    o_T_Timer(iTimer).Enabled = True
                Else
                    T_i_SecondsPre(iTimer) = CInt(CDbl(ScreenShot.SS_TPRD(iTimer).StartDelay) + 1)
                    o_T_TimerDelay(iTimer).Enabled = True
                    T_lblActive.Visible = False
                    T_lblRevert.Visible = False
                    T_lblReset.Visible = False
                    T_lblTimerDelay.Visible = False
                    T_lblActive_All.Enabled = False
                    T_lblRevert_All.Enabled = False
                    T_lblReset_All.Enabled = False
                    T_lblSave_All.Enabled = False
                    ' Runs one delay tick now instead of waiting for the first timer interval.
                    Call T_TimerDelay_Tick(iTimer)
                End If
            End If


        ElseIf activeText = "STOP" Then

            ' Stopping resets the colours and disables only the main tick timer.
            T_ColorCoordinateTimer(TimerCF._Else, T_lblTimer, T_txtHour, T_txtMin, T_txtSec)
            activeText = "ACTIVATE"
            o_T_Timer(iTimer).Enabled = False

        End If

        T_lblActive.Text = activeText

    End Sub

    ''' <summary>
    ''' Moves timer iTimer's displayed time by one second per tick. It counts down or up depending
    ''' on the direction option. The values are read back from the text boxes on every tick.
    ''' </summary>
    Private Sub T_Timer_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs, ByVal iTimer As Integer)

        Dim sSec, sMin, sHour As Integer
        Dim controlName As String

        controlName = "T_lblTimer_" & iTimer
        Dim T_lblTimer As Object = FindControl(controlName)

        Dim T_txtSec, T_txtMin, T_txtHour, T_optUp, T_optDown As Object
        controlName = "T_txtHour_" & iTimer
        T_txtHour = FindControl(controlName)

        controlName = "T_txtMin_" & iTimer
        T_txtMin = FindControl(controlName)

        controlName = "T_txtSec_" & iTimer
        T_txtSec = FindControl(controlName)

        controlName = "T_optUp_" & iTimer
        T_optUp = FindControl(controlName)

        controlName = "T_optDown_" & iTimer
        T_optDown = FindControl(controlName)

        controlName = "T_lblRevert_" & iTimer
        Dim T_lblRevert As Object = FindControl(controlName)

        controlName = "T_lblReset_" & iTimer
        Dim T_lblReset As Object = FindControl(controlName)

        controlName = "T_lblActive_" & iTimer
        Dim T_lblActive As Object = FindControl(controlName)

        controlName = "T_lblAlert_" & iTimer
        Dim T_lblAlert As Object = FindControl(controlName)

        controlName = "T_lblHour_" & iTimer
        Dim T_lblHour As Object = FindControl(controlName)

        controlName = "T_lblMin_" & iTimer
        Dim T_lblMin As Object = FindControl(controlName)

        controlName = "T_lblSec_" & iTimer
        Dim T_lblSec As Object = FindControl(controlName)

        SetTimerControlArray()

        sSec = CInt(T_txtSec.Text)
        sMin = CInt(T_txtMin.Text)
        sHour = CInt(T_txtHour.Text)

        ' Countdown: the seconds are decremented first, and the result is then checked for the end
        ' or for a borrow.
        If T_optDown.Checked = True Then
            sSec = sSec - 1
            ' The end is detected right after the decrement, so a tick at 0:00:01 finishes here
            ' instead of writing 0:00:00 through the lines below. The main timer is stopped, the
            ' alert is shown, and the time controls are hidden. Control then passes to the alert
            ' timer, which runs one tick immediately.
            If sSec = 0 And sMin = 0 And sHour = 0 Then
                o_T_Timer(iTimer).Enabled = False
                T_lblActive.Text = "ACTIVATE"
                T_txtSec.Text = 0
                T_lblAlert.Visible = True

                o_T_TimerUp(iTimer).Enabled = True

                T_lblTimer.Visible = False
                T_txtHour.Visible = False
                T_txtMin.Visible = False
                T_txtSec.Visible = False
                T_optUp.Visible = False
                T_optDown.Visible = False

                T_lblHour.Visible = False
                T_lblMin.Visible = False
                T_lblSec.Visible = False

                T_lblActive.Visible = False
                T_lblRevert.Visible = False
                T_lblReset.Visible = False

                Call T_TimerUp_Tick(iTimer)
                Exit Sub
            ElseIf sSec = -1 Then
                If sMin >= 1 Then
                    sMin = sMin - 1
                ElseIf sHour >= 1 Then
                    sHour = sHour - 1
                    sMin = 59
                End If
                sSec = 59
            End If
        Else
            ' Count-up carries seconds into minutes and minutes into hours, so 0:59:59 becomes
            ' 1:00:00. This code sets no upper limit on hours.
            sSec = sSec + 1

            If sSec >= 60 Then
                sMin = sMin + 1
                If sMin >= 60 Then
                    sHour = sHour + 1
                    sMin = 0
                End If
                sSec = 0
            End If
        End If


        ' The integers are converted implicitly to text when they are assigned.
        T_txtHour.Text = sHour
        T_txtMin.Text = sMin
        T_txtSec.Text = sSec

    End Sub

    ''' <summary>
    ''' Stops timer iTimer and restores its name, time and direction from the values saved in
    ''' ScreenShot.SS_TPRD(iTimer).
    ''' </summary>
    Private Sub T_lblRevert_LinkClicked(ByVal iTimer As Integer)

        Dim controlName As String

        controlName = "T_lblTimer_" & iTimer
        Dim T_lblTimer As Object = FindControl(controlName)

        Dim T_txtSec, T_txtMin, T_txtHour, T_optUp, T_optDown As Object
        controlName = "T_txtHour_" & iTimer
        T_txtHour = FindControl(controlName)

        controlName = "T_txtMin_" & iTimer
        T_txtMin = FindControl(controlName)

        controlName = "T_txtSec_" & iTimer
        T_txtSec = FindControl(controlName)

        controlName = "T_optUp_" & iTimer
        T_optUp = FindControl(controlName)

        controlName = "T_optDown_" & iTimer
        T_optDown = FindControl(controlName)

        controlName = "T_lblActive_" & iTimer
        Dim o_T_lblActive As Object = FindControl(controlName)

        SetTimerControlArray()

        o_T_Timer(iTimer).Enabled = False
        o_T_lblActive.Text = "ACTIVATE"
        T_lblTimer.Text = ScreenShot.SS_TPRD(iTimer).Name
        T_txtHour.Text = ScreenShot.SS_TPRD(iTimer).Hour
        T_txtMin.Text = ScreenShot.SS_TPRD(iTimer).Minute
        T_txtSec.Text = ScreenShot.SS_TPRD(iTimer).Second

        ' The direction is stored as text, so only the exact string "True" selects counting up.
        If (ScreenShot.SS_TPRD(iTimer).IncCnt = "True") Then
            T_optUp.Checked = True
        Else
            T_optDown.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Stops timer iTimer, sets its time to 0:00:00 and selects counting up, leaving its name
    ''' unchanged.
    ''' </summary>
    Private Sub T_lblReset_LinkClicked(ByVal iTimer As Integer)

        Dim controlName As String

        Dim T_txtSec, T_txtMin, T_txtHour As Object

        controlName = "T_txtHour_" & iTimer
        T_txtHour = FindControl(controlName)

        controlName = "T_txtMin_" & iTimer
        T_txtMin = FindControl(controlName)

        controlName = "T_txtSec_" & iTimer
        T_txtSec = FindControl(controlName)

        controlName = "T_optUp_" & iTimer
        Dim T_optUp As Object = FindControl(controlName)

        controlName = "T_lblActive_" & iTimer
        Dim T_lblActive As Object = FindControl(controlName)

        SetTimerControlArray()

        o_T_Timer(iTimer).Enabled = False
        T_lblActive.Text = "ACTIVATE"

        T_txtHour.Text = "0"
        T_txtMin.Text = "0"
        T_txtSec.Text = "0"
        T_optUp.Checked = True
    End Sub
End Class
