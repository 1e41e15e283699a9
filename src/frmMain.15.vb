' Event handlers for a set of numbered timers and alarms, each taking a timer index and working on
' that index's controls and state. Most routines build control names by appending the index to a
' fixed prefix, look them up with FindControl, and call SetTimerControlArray before reading any of
' the o_ timer arrays. When a timer's up-tick fires, it plays the configured wave file or falls
' back to a beep timer, and it can start a post counter that counts time since the timer finished.
' The alert link stops all of that and zeroes the post counter. A separate delay tick counts down
' T_i_SecondsPre, disabling the timer's inputs until the count runs out.
Option Explicit On 

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ' this section defines what can be programatically cut and paste to other addressable timers

    Private Sub T_TimerPost_Tick(ByVal iTimer As Object)

        '==========================================================================================================================
        ' This routine runs the  timer to add seconds after post timer has reached zero
        '==========================================================================================================================
        Dim b_ShowMin1 As Boolean = True
        Dim b_ShowHour1 As Boolean
        Dim s_Hours As String
        Dim s_Minutes As String
        Dim s_Seconds As String
        Dim s_Time As String
        Dim o_lblPost As Object
        Dim s_lblPost As String
        ' Control names are a prefix plus the index, so iTimer 3 gives "T_lblPost_3"; iTimer is an
        ' Object here, so the concatenation and the CInt calls below rely on its runtime value.
        s_lblPost = "T_lblPost_" & iTimer
        o_lblPost = FindControl(s_lblPost)
        ' Every routine in this file that reads an o_ timer array calls this first; this one does
        ' too before touching the per-index post counters.
        SetTimerControlArray()
        ' Both display flags start False on each tick and are set only from the current counter
        ' values below, so nothing carries over between ticks.
        b_ShowMin1 = False
        b_ShowHour1 = False
        '==========================================================
        ' adjust time
        '==========================================================
        T_i_SecondsPost(CInt(iTimer)) = T_i_SecondsPost(CInt(iTimer)) + 1
        If T_i_SecondsPost(CInt(iTimer)) >= 60 Then
            T_i_SecondsPost(CInt(iTimer)) = 0
            T_i_MinutesPost(CInt(iTimer)) = T_i_MinutesPost(CInt(iTimer)) + 1
            If T_i_MinutesPost(CInt(iTimer)) >= 60 Then
                T_i_MinutesPost(CInt(iTimer)) = 0
                T_i_HoursPost(CInt(iTimer)) = T_i_HoursPost(CInt(iTimer)) + 1
            End If
        End If
        ' Minutes and hours are shown only once they are nonzero; a zero hour count with nonzero
        ' minutes shows just minutes and seconds.
        If T_i_MinutesPost(CInt(iTimer)) >= 1 Then
            b_ShowMin1 = True
        End If
        If T_i_HoursPost(CInt(iTimer)) >= 1 Then
            b_ShowHour1 = True
        End If
        ' Each field is padded to two digits only when below 10, so an hour count of 100 or more
        ' prints as three digits.
        If T_i_SecondsPost(CInt(iTimer)) < 10 Then s_Seconds = "0" & T_i_SecondsPost(CInt(iTimer)) Else s_Seconds = CStr(T_i_SecondsPost(CInt(iTimer)))
        If T_i_MinutesPost(CInt(iTimer)) < 10 Then s_Minutes = "0" & T_i_MinutesPost(CInt(iTimer)) Else s_Minutes = CStr(T_i_MinutesPost(CInt(iTimer)))
        If T_i_HoursPost(CInt(iTimer)) < 10 Then
            s_Hours = "0" & T_i_HoursPost(CInt(iTimer))
        Else
            s_Hours = CStr(T_i_HoursPost(CInt(iTimer)))
        End If
        'HH:mm:ss
        s_Time = ":" & s_Seconds
        '====================================================
        'ShowMin ? With Min
        '====================================================
        If b_ShowMin1 = True Or b_ShowHour1 = True Then
            s_Time = s_Minutes & s_Time
        End If
        '====================================================
        ' ShowHour ? With Min
        '====================================================
        If b_ShowHour1 = True Then
            s_Time = s_Hours & ":" & s_Time
        End If
        s_Time = "(+) " & s_Time
        '==============================================
        'Update
        '==============================================
        o_lblPost.Text = s_Time
        '===============================================
        ' Make lblPost visible when SecondsPost grows
        'larger then gi_DelayPostcount
        '===============================================
        If T_i_SecondsPost(CInt(iTimer)) >= gi_DelayPostCount Then
            o_lblPost.Visible = True
        End If
    End Sub

    ''' <summary>
    ''' Switches this index's color coordination to counting up, passing the timer label and its
    ''' hour, minute and second boxes to T_ColorCoordinateTimer.
    ''' </summary>
    Private Sub T_optUp_CheckedChanged(ByVal iTimer As Integer)

        '===============================================
        ' When Up option is Checked (ColorTimer)
        '==============================================
        Dim b_Run As Boolean = True
        Dim o_Timer As Object
        Dim o_Hour As Object
        Dim o_Min As Object
        Dim o_Sec As Object
        Dim s_Timer As String
        Dim s_Hour As String
        Dim s_Min As String
        Dim s_Sec As String
        s_Timer = "T_lblTimer_" & iTimer
        s_Hour = "T_txtHour_" & iTimer
        s_Min = "T_txtMin_" & iTimer
        s_Sec = "T_txtSec_" & iTimer
        o_Timer = FindControl(s_Timer)
        o_Hour = FindControl(s_Hour)
        o_Min = FindControl(s_Min)
        o_Sec = FindControl(s_Sec)
        SetTimerControlArray()
        ' b_Run is always True, so the switch applies only while this index's main timer is
        ' enabled; if the timer is stopped, changing the option has no effect here.
        If o_T_Timer(iTimer).Enabled = b_Run Then
            T_ColorCoordinateTimer(TimerCF.Increase, o_Timer, o_Hour, o_Min, o_Sec)
        End If
    End Sub

    ''' <summary>
    ''' Mirror of T_optUp_CheckedChanged, passing TimerCF.Decrease instead of TimerCF.Increase.
    ''' </summary>
    Private Sub T_optDown_CheckedChanged(ByVal iTimer As Integer)

        '========================================================================================================================
        ' When Down option is Checked (ColorTimer)
        '=======================================================================================================================

        Dim b_Run As Boolean = True
        Dim o_Timer As Object
        Dim s_Timer As String
        Dim o_Hour As Object
        Dim o_Min As Object
        Dim o_Sec As Object
        Dim s_Hour As String
        Dim s_Min As String
        Dim s_Sec As String
        s_Timer = "T_lblTimer_" & iTimer
        s_Hour = "T_txtHour_" & iTimer
        s_Min = "T_txtMin_" & iTimer
        s_Sec = "T_txtSec_" & iTimer
        o_Timer = FindControl(s_Timer)
        o_Hour = FindControl(s_Hour)
        o_Min = FindControl(s_Min)
        o_Sec = FindControl(s_Sec)
        SetTimerControlArray()
        If o_T_Timer(iTimer).Enabled = b_Run Then
            T_ColorCoordinateTimer(TimerCF.Decrease, o_Timer, o_Hour, o_Min, o_Sec)
        End If
    End Sub

    ''' <summary>
    ''' Runs on each up-tick of a finished timer. It decides whether the configured sound can be
    ''' played as a wave file, plays it or switches to the beep timer, and may enable the post
    ''' counter.
    ''' </summary>
    Private Sub T_TimerUp_Tick(ByVal iTimer As Integer)
        Dim b_Play As Boolean = True
        Dim CheckResult As Object
        Dim b_Result As Boolean
        Dim s_Record As String
        SetTimerControlArray()
        ' Figure out if records are present and if wav file exists 
        ' to avoid windows alert if file not present 
        s_Record = ScreenShot.SS_TPRD(CInt(iTimer)).Sound
        CheckResult = Sound.RecordExists(s_Record, False)
        b_Result = False
        ' Playback is refused in three cases, checked in order: no record, no file at the recorded
        ' location, or a location without a .WAV extension. The checks run before any play call so
        ' a missing file never reaches the player.
        If CheckResult = -1 Then
            b_Result = False
        ElseIf Not Exists(Sound.SOUD(CInt(CheckResult)).Location) Then
            b_Result = False
        ElseIf Not CheckExtension(Sound.SOUD(CInt(CheckResult)).Location, ".WAV") Then
            b_Result = False
        Else
            b_Result = True
        End If
        If b_Result = True Then
            ' Each index has its own player object, and a play starts only when that player is not
            ' already playing, so repeated ticks do not restart the sound. Indexes outside 1 to 7
            ' play nothing.
            Select Case iTimer
                Case 1
                    If Not T_PlayWave_1.bPlaying Then T_TimerWavePlay(iTimer)
                Case 2
                    If Not T_PlayWave_2.bPlaying Then T_TimerWavePlay(iTimer)
                Case 3
                    If Not T_PlayWave_3.bPlaying Then T_TimerWavePlay(iTimer)
                Case 4
                    If Not T_PlayWave_4.bPlaying Then T_TimerWavePlay(iTimer)
                Case 5
                    If Not T_PlayWave_5.bPlaying Then T_TimerWavePlay(iTimer)
                Case 6
                    If Not T_PlayWave_6.bPlaying Then T_TimerWavePlay(iTimer)
                Case 7
                    If Not T_PlayWave_7.bPlaying Then T_TimerWavePlay(iTimer)
                Case Else
                    'do nothing
            End Select
        Else 'result is not true 
            ' When the sound is unusable, the up timer is turned off and the beep timer takes
            ' over, so the record and file checks are not repeated on later ticks.
            o_T_TimerUp(iTimer).Enabled = False
            o_T_TimerBeep(iTimer).Enabled = True
        End If
        ' This runs in both branches above, so the post counter starts whether the wave played or
        ' the beep took over, as long as gb_ShowPostCount is True.
        If gb_ShowPostCount = b_Play Then
            o_T_TimerPost(iTimer).Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' Dismisses a finished timer. It stops the up and beep timers, swaps the alert link back to
    ''' the editing controls, stops the player, and stops and zeroes the post counter.
    ''' </summary>
    Private Sub T_lblAlert_LinkClicked(ByVal iTimer As Integer)

        Dim o_lblAlert As Object
        Dim o_lblTimer As Object
        Dim o_lblHour As Object
        Dim o_lblMin As Object
        Dim o_lblSec As Object
        Dim o_txtHour As Object
        Dim o_txtMin As Object
        Dim o_txtSec As Object
        Dim o_optUp As Object
        Dim o_optDown As Object
        Dim o_lblRevert As Object
        Dim o_lblReset As Object
        Dim o_lblActive As Object
        Dim o_lblPost As Object
        Dim s_lblAlert As String
        Dim s_lblTimer As String
        Dim s_lblHour As String
        Dim s_lblMin As String
        Dim s_lblSec As String
        Dim s_txtHour As String
        Dim s_txtMin As String
        Dim s_txtSec As String
        Dim s_optUp As String
        Dim s_optDown As String
        Dim s_lblRevert As String
        Dim s_lblReset As String
        Dim s_lblActive As String
        Dim s_lblPost As String

        s_lblAlert = "T_lblAlert_" & iTimer
        s_lblTimer = "T_lblTimer_" & iTimer
        s_lblHour = "T_lblHour_" & iTimer
        s_lblMin = "T_lblMin_" & iTimer
        s_lblSec = "T_lblSec_" & iTimer
        s_txtHour = "T_txtHour_" & iTimer
        s_txtMin = "T_txtMin_" & iTimer
        s_txtSec = "T_txtSec_" & iTimer
        s_optUp = "T_optUp_" & iTimer
        s_optDown = "T_optDown_" & iTimer
        s_lblRevert = "T_lblRevert_" & iTimer
        s_lblReset = "T_lblReset_" & iTimer
        s_lblActive = "T_lblActive_" & iTimer
        s_lblPost = "T_lblPost_" & iTimer

        o_lblAlert = FindControl(s_lblAlert)
        o_lblTimer = FindControl(s_lblTimer)
        o_lblHour = FindControl(s_lblHour)
        o_txtHour = FindControl(s_txtHour)
        o_lblMin = FindControl(s_lblMin)
        o_txtMin = FindControl(s_txtMin)
        o_lblSec = FindControl(s_lblSec)
        o_txtSec = FindControl(s_txtSec)
        o_optUp = FindControl(s_optUp)
        o_optDown = FindControl(s_optDown)
        o_lblRevert = FindControl(s_lblRevert)
        o_lblReset = FindControl(s_lblReset)
        o_lblActive = FindControl(s_lblActive)
        o_lblPost = FindControl(s_lblPost)
        SetTimerControlArray()
        ' Both timers that can produce sound are disabled, so no later tick calls T_TimerWavePlay
        ' again after StopPlay below.
        o_T_TimerUp(iTimer).Enabled = False
        o_T_TimerBeep(iTimer).Enabled = False
        o_lblAlert.Visible = False
        o_lblTimer.Visible = True
        o_lblHour.Visible = True
        o_txtHour.Visible = True
        o_lblMin.Visible = True
        o_txtMin.Visible = True
        o_lblSec.Visible = True
        o_txtSec.Visible = True
        o_optUp.Visible = True
        o_optDown.Visible = True
        o_lblActive.Visible = True
        o_lblRevert.Visible = True
        o_lblReset.Visible = True
        'This disposes the regio state of the player 
        Select Case iTimer
            Case 1
                T_PlayWave_1.StopPlay()
            Case 2
                T_PlayWave_2.StopPlay()
            Case 3
                T_PlayWave_3.StopPlay()
            Case 4
                T_PlayWave_4.StopPlay()
            Case 5
                T_PlayWave_5.StopPlay()
            Case 6
                T_PlayWave_6.StopPlay()
            Case 7
                T_PlayWave_7.StopPlay()
        End Select
        ' The post counters are zeroed here because T_TimerPost_Tick only ever increments them.
        ' Without this, the next post count would continue from the old total.
        o_T_TimerPost(iTimer).Enabled = False
        o_lblPost.Visible = False
        T_i_SecondsPost(CInt(iTimer)) = 0
        T_i_MinutesPost(CInt(iTimer)) = 0
        T_i_HoursPost(CInt(iTimer)) = 0
    End Sub

    ''' <summary>
    ''' Each tick disables the timer label and its input boxes and shows the delay label. It then
    ''' lowers T_i_SecondsPre by one and either displays the remaining count or, once it drops below
    ''' 1, restores the controls and stops itself.
    ''' </summary>
    Private Sub T_TimerDelay_Tick(ByVal iTimer As Integer)

        '==========================================================================================================================
        ' This routine runs the countdown for the delay timer  Also disables all buttons until the countdown reaches zero.
        '==========================================================================================================================

        Dim o_Timer As Object
        Dim o_Hour As Object
        Dim o_Min As Object
        Dim o_Sec As Object
        Dim o_lblRevert As Object
        Dim o_lblReset As Object
        Dim o_lblActive As Object
        Dim s_Timer As String
        Dim s_Hour As String
        Dim s_Min As String
        Dim s_Sec As String
        Dim s_lblRevert As String
        Dim s_lblReset As String
        Dim s_lblActive As String
        Dim o_lblTimerDelay As Object
        Dim s_lblTimerDelay As String
        Dim s_LblText As String
        Dim s_Secs As String
        s_Timer = "T_lblTimer_" & iTimer
        s_Hour = "T_txtHour_" & iTimer
        s_Min = "T_txtMin_" & iTimer
        s_Sec = "T_txtSec_" & iTimer
        s_lblRevert = "T_lblRevert_" & iTimer
        s_lblReset = "T_lblReset_" & iTimer
        s_lblActive = "T_lblActive_" & iTimer
        s_lblTimerDelay = "T_lblTimerDelay_" & iTimer
        o_Timer = FindControl(s_Timer)
        o_Hour = FindControl(s_Hour)
        o_Min = FindControl(s_Min)
        o_Sec = FindControl(s_Sec)
        o_lblRevert = FindControl(s_lblRevert)
        o_lblReset = FindControl(s_lblReset)
        o_lblActive = FindControl(s_lblActive)
        o_lblTimerDelay = FindControl(s_lblTimerDelay)
        SetTimerControlArray()
        s_LblText = "Timer Delay (-) :"
        o_lblTimerDelay.Visible = True
        o_Timer.Enabled = False
        o_Hour.Enabled = False
        o_Min.Enabled = False
        o_Sec.Enabled = False
        ' Trace from 3: the first tick leaves 2 and shows "Timer Delay (-) :02". The second tick
        ' leaves 1, enables the main timer and shows ":01". The third tick leaves 0 and takes the
        ' restore branch.
        T_i_SecondsPre(CInt(iTimer)) -= 1
        ' The restore branch re-enables this index's controls and the four shared "_All" links,
        ' then disables its own timer. It exits before the label text is updated, and the label
        ' ends hidden.
        If T_i_SecondsPre(CInt(iTimer)) < 1 Then
            ' Make all buttons and labels visible again
            o_lblActive.Visible = True
            o_lblRevert.Visible = True
            o_lblReset.Visible = True
            o_lblTimerDelay.Visible = True
            o_Timer.Enabled = True
            o_Hour.Enabled = True
            o_Min.Enabled = True
            o_Sec.Enabled = True
            T_lblActive_All.Enabled = True
            T_lblRevert_All.Enabled = True
            T_lblReset_All.Enabled = True
            T_lblSave_All.Enabled = True
            o_T_TimerDelay(iTimer).Enabled = False
            o_lblTimerDelay.Visible = False
            Exit Sub
        End If
        ' The main timer is enabled while one second of delay still remains, one tick before the
        ' delay timer shuts itself off.
        If T_i_SecondsPre(CInt(iTimer)) = 1 Then
            o_T_Timer(iTimer).Enabled = True
        End If
        ' Only values below 10 get a leading zero, so a delay of 100 or more shows three digits.
        If T_i_SecondsPre(CInt(iTimer)) < 10 Then
            s_Secs = "0" & T_i_SecondsPre(CInt(iTimer))
        Else
            s_Secs = CStr(T_i_SecondsPre(CInt(iTimer)))
        End If
        'Update
        o_lblTimerDelay.Text = s_LblText & s_Secs
    End Sub

    ''' <summary>
    ''' Ends a delay at once. It enables the main timer directly instead of waiting for the
    ''' countdown, restores the same controls and shared "_All" links as the restore branch of
    ''' T_TimerDelay_Tick, and stops the delay timer. T_i_SecondsPre is left at whatever value it
    ''' had.
    ''' </summary>
    Private Sub T_lblTimerDelay_LinkClicked(ByVal iTimer As Integer)

        '==========================================================================================================================
        ' This routine removes the delay timer.  However since this routine only works when done through the click event
        ' there is no need to disable any of the buttons.  The buttons are always available.
        '==========================================================================================================================

        Dim o_lblTimerDelay As Object
        Dim o_lblActive As Object
        Dim o_lblRevert As Object
        Dim o_lblReset As Object
        Dim o_lblTimer As Object
        Dim o_Hour As Object
        Dim o_Min As Object
        Dim o_Sec As Object
        Dim s_lblTimerDelay As String
        Dim s_lblActive As String
        Dim s_lblRevert As String
        Dim s_lblReset As String
        Dim s_lblTimer As String
        Dim s_Hour As String
        Dim s_Min As String
        Dim s_Sec As String
        s_lblTimerDelay = "T_lblTimerDelay_" & iTimer
        s_lblActive = "T_lblActive_" & iTimer
        s_lblRevert = "T_lblRevert_" & iTimer
        s_lblReset = "T_lblReset_" & iTimer
        s_lblTimer = "T_lblTimer_" & iTimer
        s_Hour = "T_txtHour_" & iTimer
        s_Min = "T_txtMin_" & iTimer
        s_Sec = "T_txtSec_" & iTimer
        o_lblTimerDelay = FindControl(s_lblTimerDelay)
        o_lblActive = FindControl(s_lblActive)
        o_lblRevert = FindControl(s_lblRevert)
        o_lblReset = FindControl(s_lblReset)
        o_lblTimer = FindControl(s_lblTimer)
        o_Hour = FindControl(s_Hour)
        o_Min = FindControl(s_Min)
        o_Sec = FindControl(s_Sec)
        SetTimerControlArray()
        o_T_Timer(iTimer).Enabled = True
        o_lblActive.Visible = True
        o_lblRevert.Visible = True
        o_lblReset.Visible = True
        o_lblTimerDelay.Visible = True
        o_lblTimer.Enabled = True
        o_Hour.Enabled = True
        o_Min.Enabled = True
        o_Sec.Enabled = True
        T_lblActive_All.Enabled = True
        T_lblRevert_All.Enabled = True
        T_lblReset_All.Enabled = True
        T_lblSave_All.Enabled = True
        o_T_TimerDelay(iTimer).Enabled = False
        o_lblTimerDelay.Visible = False
    End Sub

    ''' <summary>
    ''' Shows the check state on the timer's group box: dim gray when checked, otherwise the back
    ''' color saved in this index's screen record.
    ''' </summary>
    Private Sub chkTimer_CheckedChanged(ByVal iTimer As Integer)
        Dim o_gbTimer As Object
        Dim o_chkTimer As Object
        Dim s_gbTimer As String
        Dim s_chkTimer As String
        s_gbTimer = "T_gbTimer_" & iTimer
        s_chkTimer = "chkTimer_" & iTimer
        o_gbTimer = FindControl(s_gbTimer)
        o_chkTimer = FindControl(s_chkTimer)
        If o_chkTimer.Checked = True Then
            o_gbTimer.BackColor = Color.DimGray
        Else
            ' The stored value "<Transparent>" means the box takes the selected tab's back color.
            ' Any other value is parsed by ColorTranslator.FromHtml, which accepts forms such as
            ' "#FF0000" or a named color.
            If ScreenShot.SS_TPRD(iTimer).BackColor = "<Transparent>" Then
                o_gbTimer.BackColor = Me.TabControl.SelectedTab.BackColor
            Else
                o_gbTimer.BackColor = ColorTranslator.FromHtml(ScreenShot.SS_TPRD(iTimer).BackColor)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Fills alarm 1's hour, minute and AM/PM fields from the current system time. This handler is
    ''' wired only to alarm 1's label.
    ''' </summary>
    Private Sub A_lblSetGoOff_1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_lblSetGoOff_1.Click
        A_txtHour_1.Text = SystemTime_Hour(False)
        A_txtMin_1.Text = SystemTime_Minute()
        A_cboAMPM_1.Text = SystemTime_AMPM("ampm")
    End Sub

    ''' <summary>
    ''' Same flow as T_TimerUp_Tick, but it reads the alarm screen records in SS_ALAD and drives the
    ''' A_ players and the o_A_ timer arrays.
    ''' </summary>
    Private Sub A_TimerUp_Tick(ByVal iTimer As Integer)
        Dim b_Play As Boolean = True
        Dim CheckResult As Object
        Dim b_Result As Boolean
        Dim s_Record As String
        SetTimerControlArray()
        ' Figure out if records are present and if wav file exists to avoid windows alert if file not present 
        s_Record = ScreenShot.SS_ALAD(CInt(iTimer)).Sound
        CheckResult = Sound.RecordExists(s_Record, False)
        b_Result = False
        ' The same three refusal cases apply: no record, a missing file, or a non-.WAV location.
        ' Each one leads to the beep fallback below.
        If CheckResult = -1 Then
            b_Result = False
        ElseIf Not Exists(Sound.SOUD(CInt(CheckResult)).Location) Then
            b_Result = False
        ElseIf Not CheckExtension(Sound.SOUD(CInt(CheckResult)).Location, ".WAV") Then
            b_Result = False
        Else
            b_Result = True
        End If
        If b_Result = True Then
            ' Each of alarms 1 to 7 has its own player, and a play starts only when that player is
            ' idle. Any other index plays nothing.
            Select Case iTimer
                Case 1
                    If Not A_PlayWave_1.bPlaying Then A_TimerWavePlay(iTimer)
                Case 2
                    If Not A_PlayWave_2.bPlaying Then A_TimerWavePlay(iTimer)
                Case 3
                    If Not A_PlayWave_3.bPlaying Then A_TimerWavePlay(iTimer)
                Case 4
                    If Not A_PlayWave_4.bPlaying Then A_TimerWavePlay(iTimer)
                Case 5
                    If Not A_PlayWave_5.bPlaying Then A_TimerWavePlay(iTimer)
                Case 6
                    If Not A_PlayWave_6.bPlaying Then A_TimerWavePlay(iTimer)
                Case 7
                    If Not A_PlayWave_7.bPlaying Then A_TimerWavePlay(iTimer)
                Case Else
                    'do nothing
            End Select
        Else 'result is not true 
            ' An unusable sound turns off the alarm's up timer and enables its beep timer, so the
            ' checks are not repeated on later ticks.
            o_A_TimerUp(iTimer).Enabled = False
            o_A_TimerBeep(iTimer).Enabled = True
        End If

        ' The alarm's post counter is enabled on every tick while gb_ShowPostCount is True,
        ' regardless of which branch ran above.
        If gb_ShowPostCount = b_Play Then
            o_A_TimerPost(iTimer).Enabled = True
        End If
    End Sub

End Class
