' Runs up to three numbered timers whose controls are found by name, with the timer number
' appended to a fixed prefix. Each tick of a main timer reads hours, minutes and seconds from text
' boxes, steps them up or down, and writes them back. When a count-down reaches zero, the form
' stops that timer, hides its controls, shows the alert link and starts the up timer. The up timer
' plays the configured WAV or falls back to a beep timer, and can start a post timer that shows
' time elapsed since zero. Clicking the alert link undoes all of this, and closing the form copies
' the alarm and timer control values into records and saves them.
Partial Public Class frmMain_Free
    Inherits System.Windows.Forms.Form

#Region " TIMER-ONLY COUNT-DOWN TO ZERO TIME "

    ''' <summary>
    ''' Shared tick logic for main timers 1 to 3; iTimer selects both the control-name suffix and
    ''' the index into the o_T_ timer arrays.
    ''' </summary>
    Private Sub T_Timer_Tick(ByVal sender As Object, ByVal e As System.EventArgs, ByVal iTimer As Integer)

        ' Names are prefix plus number, so iTimer = 2 looks up "T_lblTimer_2"; a control missing
        ' for that number leaves its object reference empty.
        Dim s_lblTimer As String = "T_lblTimer_" & iTimer

        Dim s_txtHour As String = "T_txtHour_" & iTimer
        Dim s_txtMin As String = "T_txtMin_" & iTimer
        Dim s_txtSec As String = "T_txtSec_" & iTimer

        Dim s_optUp As String = "T_optUp_" & iTimer
        Dim s_optDn As String = "T_optDown_" & iTimer

        Dim s_lblRevert As String = "T_lblRevert_" & iTimer
        Dim s_lblReset As String = "T_lblReset_" & iTimer
        Dim s_lblActive As String = "T_lblActive_" & iTimer
        Dim s_lblAlert As String = "T_lblAlert_" & iTimer

        Dim s_lblHour As String = "T_lblHour_" & iTimer
        Dim s_lblMin As String = "T_lblMin_" & iTimer
        Dim s_lblSec As String = "T_lblSec_" & iTimer

        Dim o_lblTimer As Object = FindControl(s_lblTimer)

        Dim o_txtHour As Object = FindControl(s_txtHour)
        Dim o_txtMin As Object = FindControl(s_txtMin)
        Dim o_txtSec As Object = FindControl(s_txtSec)

        Dim o_optUp As Object = FindControl(s_optUp)
        Dim o_optDn As Object = FindControl(s_optDn)

        Dim o_lblRevert As Object = FindControl(s_lblRevert)
        Dim o_lblReset As Object = FindControl(s_lblReset)
        Dim o_lblActive As Object = FindControl(s_lblActive)
        Dim o_lblAlert As Object = FindControl(s_lblAlert)

        Dim o_lblHour As Object = FindControl(s_lblHour)
        Dim o_lblMin As Object = FindControl(s_lblMin)
        Dim o_lblSec As Object = FindControl(s_lblSec)

        ' Called before any o_T_Timer or o_T_TimerUp element is used below, as every method in
        ' this form does.
        SetTimerControlArray()

        ' CInt throws on empty or non-numeric text, so the text boxes must hold whole numbers
        ' before the timer is enabled.
        Dim i_Sec As Integer = CInt(o_txtSec.Text)
        Dim i_Min As Integer = CInt(o_txtMin.Text)
        Dim i_Hour As Integer = CInt(o_txtHour.Text)

        ' Any state other than "down" checked is treated as counting up.
        If o_optDn.Checked = True Then

            ' The zero check tests the value after decrementing, so 0:00:01 raises the alert on
            ' this tick instead of showing 0:00:00 first.
            i_Sec = i_Sec - 1       ' We are counting DOWN

            ' IS IT BEEP TIME? (Does Sec, Min, and Hour = Zero?)
            If i_Sec = 0 AndAlso i_Min = 0 And i_Hour = 0 Then     ' Yes, BEEP-TIME

                ' Stopping the count-down timer prevents further ticks from decrementing past zero
                ' while the alert is shown.
                o_T_Timer(iTimer).Enabled = False
                o_lblActive.Text = "ACTIVATE"

                ' Seconds are written here because Exit Sub below skips the normal write-back at
                ' the end of the method.
                o_txtSec.Text = 0
                o_lblAlert.Visible = True

                ' The up timer takes over the sound handling; its tick routine is also called
                ' directly below so sound starts without waiting one interval.
                o_T_TimerUp(iTimer).Enabled = True

                ' Hides every timer control except the alert link; T_lblAlert_LinkClicked makes
                ' them visible again.
                o_lblTimer.visible = False
                o_txtHour.Visible = False
                o_txtMin.Visible = False
                o_txtSec.Visible = False

                o_optUp.visible = False
                o_optDn.visible = False

                o_lblHour.Visible = False
                o_lblMin.Visible = False
                o_lblSec.Visible = False

                o_lblActive.Visible = False
                o_lblRevert.Visible = False
                o_lblReset.Visible = False
                T_TimerUp_Tick(iTimer)

                Exit Sub

            Else
                ' IF I_SEC = Negative, deduct a MINUTE and start with ONLY SEC = 59 (Neg Count-Down)
                If i_Sec = -1 Then
                    ' Borrow on seconds wrapping: 0:05:00 becomes 0:04:59, and 1:00:00 becomes
                    ' 0:59:59; at 0:00:00 neither branch applies, so only seconds become 59,
                    ' giving 0:00:59.
                    If i_Min >= 1 Then
                        i_Min = i_Min - 1
                    Else
                        If i_Hour >= 1 Then
                            i_Hour = i_Hour - 1
                            i_Min = 59
                        End If
                    End If
                    i_Sec = 59
                End If
            End If

        Else    ' We are counting UP

            ' Carries upward with no hour limit, e.g. 0:59:59 becomes 1:00:00.
            i_Sec = i_Sec + 1

            If i_Sec >= 60 Then
                i_Min = i_Min + 1

                If i_Min >= 60 Then
                    i_Hour = i_Hour + 1
                    i_Min = 0
                End If
                i_Sec = 0
            End If

        End If

        ' Values are written unpadded, so 5 seconds shows as "5".
        o_txtHour.Text = i_Hour
        o_txtMin.Text = i_Min
        o_txtSec.Text = i_Sec

    End Sub

    ''' <summary>
    ''' Each main timer's Tick forwards to the shared routine with its own number.
    ''' </summary>
    Private Sub T_Timer_1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_Timer_1.Tick
        T_Timer_Tick(sender, e, 1)
    End Sub

    Private Sub T_Timer_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_Timer_2.Tick
        T_Timer_Tick(sender, e, 2)
    End Sub

    Private Sub T_Timer_3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_Timer_3.Tick
        T_Timer_Tick(sender, e, 3)
    End Sub

#End Region

#Region " TIMER-ONLY COUNT-UP TO POST TIME "

    ''' <summary>
    ''' Each up timer's Tick forwards its number to the shared sound routine.
    ''' </summary>
    Private Sub T_TimerUp_1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerUp_1.Tick
        T_TimerUp_Tick(1)
    End Sub

    Private Sub T_TimerUp_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerUp_2.Tick
        T_TimerUp_Tick(2)
    End Sub

    Private Sub T_TimerUp_3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerUp_3.Tick
        T_TimerUp_Tick(3)
    End Sub

    ''' <summary>
    ''' Re-checks on every tick whether a usable WAV is configured for this timer, then either plays
    ''' it or switches to beeping.
    ''' </summary>
    Private Sub T_TimerUp_Tick(ByVal iTimer As Integer)

        SetTimerControlArray()

        ' Check for existence of WAV file
        Dim s_Title As String = SS_TPRD(iTimer).Sound
        ' A result of -1 means the preset's sound name has no matching sound record; any other
        ' value is used as an index into SOUD.
        Dim i_SoundNumber As Object = Sound.RecordExists(s_Title, False)
        Dim b_Wav_File_Exists As Boolean = False

        If i_SoundNumber = -1 Then          ' Sound name unassigned

            b_Wav_File_Exists = False

        Else

            ' The sound counts as usable only if its file exists and its path ends in ".WAV"; both
            ' checks must pass.
            If mFile.Exists(SOUD(i_SoundNumber).Location) = False Then       ' Is the WAV FILE there?
                b_Wav_File_Exists = False      ' No, it is not
            Else

                ' IS THIS A WAV FILE ?
                If mString.CheckExtension(SOUD(i_SoundNumber).Location, ".WAV") = False Then
                    b_Wav_File_Exists = False      ' No, it is not
                Else
                    ' PASSED ALL THE CRITERIA, NOW LETS PLAY IT
                    b_Wav_File_Exists = True
                End If
            End If
        End If

        ' Playback starts only when the player for this timer is idle, so ticks during playback do
        ' not restart the sound.
        If b_Wav_File_Exists = True Then
            ' IF EXISTS, ITS ALREADY BEEN TESTED AND PASSED

            Select Case iTimer
                Case 1

                    If T_PlayWave_1.bPlaying = False Then
                        T_TimerWavePlay(iTimer)
                    End If

                Case 2

                    If T_PlayWave_2.bPlaying = False Then
                        T_TimerWavePlay(iTimer)
                    End If

                Case 3

                    If T_PlayWave_3.bPlaying = False Then
                        T_TimerWavePlay(iTimer)
                    End If

            End Select

        Else
            ' OTHERWISE, BEEP THROUGH THE SOUND CARD
            o_T_TimerUp(iTimer).Enabled = False

            ' Without a usable WAV the up timer is switched off and the beep timer takes over,
            ' beeping on each of its ticks until the alert is clicked.
            o_T_TimerBeep(iTimer).Enabled = True

        End If

        ' Post counting starts only when gb_ShowPostCount is set.
        If gb_ShowPostCount = True Then
            o_T_TimerPost(iTimer).Enabled = True
        End If

    End Sub

    ''' <summary>
    ''' Loads and plays the preset's sound file on the player that belongs to this timer number.
    ''' </summary>
    Private Function T_TimerWavePlay(ByVal iTimer As Integer)

        Dim s_Title As String = SS_TPRD(iTimer).Sound
        ' Only called after T_TimerUp_Tick has validated the sound, so the index here is not -1.
        Dim i_SoundNumber As Integer = Sound.RecordExists(s_Title, False)
        Dim s_SoundFilename As String = SOUD(i_SoundNumber).Location

        Select Case iTimer
            Case 1
                T_PlayWave_1.Filename = s_SoundFilename
                ' Playback is stopped before the new file is opened, so a player that is still
                ' busy is reset before it plays again.
                T_PlayWave_1.StopPlay()
                T_PlayWave_1.OpenFile()
                T_PlayWave_1.Play()

            Case 2
                T_PlayWave_2.Filename = s_SoundFilename
                T_PlayWave_2.StopPlay()
                T_PlayWave_2.OpenFile()
                T_PlayWave_2.Play()

            Case 3
                T_PlayWave_3.Filename = s_SoundFilename
                T_PlayWave_3.StopPlay()
                T_PlayWave_3.OpenFile()
                T_PlayWave_3.Play()
        End Select

    End Function

#End Region

#Region " TIMER-ONLY POSTING TIME "

    ''' <summary>
    ''' Each post timer's Tick forwards its number to the shared post routine.
    ''' </summary>
    Private Sub T_TimerPost_1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_1.Tick
        T_TimerPost_Tick(1)
    End Sub

    Private Sub T_TimerPost_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_2.Tick
        T_TimerPost_Tick(2)
    End Sub

    Private Sub T_TimerPost_3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_3.Tick
        T_TimerPost_Tick(3)
    End Sub

    ''' <summary>
    ''' Counts time elapsed since the alert in the per-timer arrays T_i_SecondsPost, T_i_MinutesPost
    ''' and T_i_HoursPost, and shows it in that timer's post label.
    ''' </summary>
    Private Sub T_TimerPost_Tick(ByVal iTimer As Object)

        Dim b_Min, b_Hour As Boolean
        Dim s_Sec, s_Min, s_Hour, s_Post As String
        Dim o_Post As Object

        Dim s_Post_Name As String = "T_lblPost_" & iTimer
        o_Post = FindControl(s_Post_Name)

        SetTimerControlArray()
        b_Min = False
        b_Hour = False

        ' Increment then carry: 59 seconds becomes 60, resets to 0 and adds a minute; 60 minutes
        ' likewise adds an hour.
        T_i_SecondsPost(iTimer) += 1

        ' Post Timing Units
        If T_i_SecondsPost(iTimer) >= 60 Then
            T_i_SecondsPost(iTimer) = 0
            T_i_MinutesPost(iTimer) += 1
            If T_i_MinutesPost(iTimer) >= 60 Then
                T_i_MinutesPost(iTimer) = 0
                T_i_HoursPost(iTimer) += 1
            End If
        End If

        ' Turn display on/off for advanced units 'min:sec'
        If T_i_MinutesPost(iTimer) >= 1 Then
            ' These flags decide which units the label includes; seconds are always shown.
            b_Min = True

        End If

        If T_i_HoursPost(iTimer) >= 1 Then
            b_Hour = True
        End If

        ' Post Timing Units
        If T_i_SecondsPost(iTimer) < 10 Then
            ' Each unit is padded to two digits, e.g. 7 becomes "07".
            s_Sec = "0" & T_i_SecondsPost(iTimer)
        Else
            s_Sec = T_i_SecondsPost(iTimer)
        End If
        If T_i_MinutesPost(iTimer) < 10 Then
            s_Min = "0" & T_i_MinutesPost(iTimer)
        Else
            s_Min = T_i_MinutesPost(iTimer)
        End If
        If T_i_HoursPost(iTimer) < 10 Then
            s_Hour = "0" & T_i_HoursPost(iTimer)
        Else
            s_Hour = T_i_HoursPost(iTimer)
        End If

        ' Builds the text outward from seconds: 7 s gives "(+) :07"; 1 min 7 s gives "(+) 01:07";
        ' 1 h 2 min 7 s gives "(+) 01:02:07".
        s_Post = ":" & s_Sec
        If b_Min = True Or b_Hour = True Then
            s_Post = s_Min & s_Post
        End If
        If b_Hour = True Then
            s_Post = s_Hour & ":" & s_Post
        End If

        s_Post = "(+) " & s_Post

        o_Post.Text = s_Post

        ' Only display after a delay
        If T_i_SecondsPost(iTimer) >= gi_DelayPostCount Then
            ' Only the seconds part is compared with gi_DelayPostCount; once shown, the label
            ' stays visible after seconds wrap to 0 until the alert click hides it.
            o_Post.Visible = True
        End If


    End Sub

#End Region

    ''' <summary>
    ''' One handler serves all three beep timers and sounds the system beep on every tick.
    ''' </summary>
    Private Sub T_TimerBeep_A_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerBeep_2.Tick, T_TimerBeep_1.Tick, T_TimerBeep_3.Tick
        Beep()
    End Sub

    '===============================================================================================================================
    Private Sub T_lblAlert_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblAlert_1.LinkClicked, T_lblAlert_3.LinkClicked, T_lblAlert_2.LinkClicked
        ' Clicks are ignored while gb_MainFormLoad is set; sender is not used, and the timer acted
        ' on is the one in T_gi_TimerNumber.
        If gb_MainFormLoad = True Then : Exit Sub : End If
        T_lblAlert_LinkClicked(T_gi_TimerNumber)
    End Sub

    ''' <summary>
    ''' Dismisses the alert for one timer: stops all alert sound and post counting and restores the
    ''' timer controls hidden at zero.
    ''' </summary>
    Private Sub T_lblAlert_LinkClicked(ByVal iTimer As Integer)

        Dim s_lblAlert As String = "T_lblAlert_" & iTimer
        Dim s_lblTimer As String = "T_lblTimer_" & iTimer
        Dim s_lblHour As String = "T_lblHour_" & iTimer
        Dim s_txtHour As String = "T_txtHour_" & iTimer
        Dim s_lblMin As String = "T_lblMin_" & iTimer
        Dim s_txtMin As String = "T_txtMin_" & iTimer
        Dim s_lblSec As String = "T_lblSec_" & iTimer
        Dim s_txtSec As String = "T_txtSec_" & iTimer
        Dim s_optUp As String = "T_optUp_" & iTimer
        Dim s_optDn As String = "T_optDown_" & iTimer
        Dim s_lblRevert As String = "T_lblRevert_" & iTimer
        Dim s_lblReset As String = "T_lblReset_" & iTimer
        Dim s_lblActive As String = "T_lblActive_" & iTimer
        Dim s_lblPost As String = "T_lblPost_" & iTimer

        Dim o_lblAlert As Object = FindControl(s_lblAlert)
        Dim o_lblTimer As Object = FindControl(s_lblTimer)
        Dim o_lblHour As Object = FindControl(s_lblHour)
        Dim o_txtHour As Object = FindControl(s_txtHour)
        Dim o_lblMin As Object = FindControl(s_lblMin)
        Dim o_txtMin As Object = FindControl(s_txtMin)
        Dim o_lblSec As Object = FindControl(s_lblSec)
        Dim o_txtSec As Object = FindControl(s_txtSec)
        Dim o_optUp As Object = FindControl(s_optUp)
        Dim o_optDn As Object = FindControl(s_optDn)
        Dim o_lblRevert As Object = FindControl(s_lblRevert)
        Dim o_lblReset As Object = FindControl(s_lblReset)
        Dim o_lblActive As Object = FindControl(s_lblActive)
        Dim o_lblPost As Object = FindControl(s_lblPost)

        SetTimerControlArray()

        ' Both sound timers are disabled before the WAV is stopped, so neither a replay nor a beep
        ' can follow the dismissal.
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
        o_optDn.Visible = True
        o_lblActive.Visible = True
        o_lblRevert.Visible = True
        o_lblReset.Visible = True

        ' TRAP FOR WAV FILE
        Select Case iTimer
            Case 1      ' Select WHICH TIMER I'm running for ?
                ' Stops the WAV player that belongs to this timer number.
                T_PlayWave_1.StopPlay()
            Case 2
                T_PlayWave_2.StopPlay()
            Case 3
                T_PlayWave_3.StopPlay()
        End Select

        ' CANCEL THE POSTING TIMER
        o_T_TimerPost(iTimer).Enabled = False

        ' STOP THE POST TIME FROM SHOWING UP
        o_LblPost.Visible = False

        ' RESET POSTING TIME UNIT COUNTERS UNTIL 'RESET' IS NEEDED
        T_i_SecondsPost(iTimer) = 0
        ' Clearing the post counters makes the next alert count its elapsed time from zero.
        T_i_MinutesPost(iTimer) = 0
        T_i_HoursPost(iTimer) = 0

    End Sub

    ''' <summary>
    ''' Stops this timer's count-down and reloads its name, time and direction from the preset
    ''' record in ScreenShot.SS_TPRD.
    ''' </summary>
    Private Sub T_lblRevert_LinkClicked(ByVal iTimer As Integer)

        Dim s_lblTimer As String = "T_lblTimer_" & iTimer

        Dim s_txtHour As String = "T_txtHour_" & iTimer
        Dim s_txtMin As String = "T_txtMin_" & iTimer
        Dim s_txtSec As String = "T_txtSec_" & iTimer

        Dim s_optUp As String = "T_optUp_" & iTimer
        Dim s_optDn As String = "T_optDown_" & iTimer

        Dim s_lblActive As String = "T_lblActive_" & iTimer

        Dim s_lblAlert As String = "T_lblAlert_" & iTimer

        Dim o_lblTimer As Object = FindControl(s_lblTimer)
        Dim o_txtHour As Object = FindControl(s_txtHour)
        Dim o_txtMin As Object = FindControl(s_txtMin)
        Dim o_txtSec As Object = FindControl(s_txtSec)
        Dim o_optUp As Object = FindControl(s_optUp)
        Dim o_optDn As Object = FindControl(s_optDn)
        Dim o_lblActive As Object = FindControl(s_lblActive)

        SetTimerControlArray()

        o_T_Timer(iTimer).Enabled = False
        o_lblActive.Text = "ACTIVATE"

        o_lblTimer.Text = ScreenShot.SS_TPRD(iTimer).Name

        o_txthour.Text = ScreenShot.SS_TPRD(iTimer).Hour
        o_txtmin.Text = ScreenShot.SS_TPRD(iTimer).Minute
        o_txtsec.Text = ScreenShot.SS_TPRD(iTimer).Second

        ' Direction is stored as text compared with "True"; any other value selects count-down.
        If ScreenShot.SS_TPRD(iTimer).IncCnt = "True" Then
            o_optUp.Checked = True
        Else
            o_optDn.Checked = True
        End If

    End Sub

    ''' <summary>
    ''' Same gating and timer selection as the alert handler: skipped during form load, acting on
    ''' T_gi_TimerNumber.
    ''' </summary>
    Private Sub T_lblRevert_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblRevert_1.LinkClicked, T_lblRevert_3.LinkClicked, T_lblRevert_2.LinkClicked
        If gb_MainFormLoad = True Then : Exit Sub : End If
        T_lblRevert_LinkClicked(T_gi_TimerNumber)
    End Sub

    'driver for clicking on red X - drops to frmMain closing event
    '============================================================================================================
    Private Sub frmMain_Free_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles Me.Closing
        ' When b_Dispose is set, closing does not save.
        If b_Dispose = True Then : Exit Sub : End If
        ' Alarm and timer data are saved before the registry data.
        SaveScreenshots()
        SaveRegistryData()
    End Sub

    '============================================================================================================
    Private Function SaveScreenshots()

        ' CLOSE DOWN

        ' Save Alarm Data
        ' Save Timer Presets

        '================================================
        ' SAVE ALL ALARM DATA AT SHUT-DOWN
        '================================================
        Dim i_ItemIndex As Integer
        ' Both loops run from 1 to gi_MaxCountersFreeV, so alarm and timer controls numbered up to
        ' that count are expected to exist.
        Dim i_Max As Integer = gi_MaxCountersFreeV

        For i_ItemIndex = 1 To i_Max
            Dim s_alarmclockhour As String = "A_txtHour_" & i_ItemIndex
            Dim s_alarmclockminute As String = "A_txtMin_" & i_ItemIndex
            Dim s_alarmname As String = "A_lblAlarm_" & i_ItemIndex
            Dim s_alarmampm As String = "A_cboAMPM_" & i_ItemIndex
            Dim s_alarmon As String = "A_optOn_" & i_ItemIndex

            Dim o_alarmclockhour As Object = FindControl(s_alarmclockhour)
            Dim o_alarmclockminute As Object = FindControl(s_alarmclockminute)
            Dim o_alarmname As Object = FindControl(s_alarmname)
            Dim o_alarmampm As Object = FindControl(s_alarmampm)
            Dim o_alarmon As Object = FindControl(s_alarmon)

            ' Control values are copied into SS_ALAD before AlarmClock_SaveData is called, so the
            ' current on-screen values are what gets saved.
            SS_ALAD(i_ItemIndex).Name = o_alarmname.Text
            SS_ALAD(i_ItemIndex).Hour = o_alarmclockhour.Text
            SS_ALAD(i_ItemIndex).Minute = o_alarmclockminute.Text
            SS_ALAD(i_ItemIndex).AMPM = o_alarmampm.Text
            SS_ALAD(i_ItemIndex).AlarmOn = o_alarmon.Checked

        Next

        ' Save Alarm Clock to File at Shut-down
        Call AlarmClock_SaveData()

        '==========================================================================
        ' SAVE ALL TIMER PRESET DATA AT SHUT-DOWN
        '==========================================================================
        For i_ItemIndex = 1 To i_Max
            Dim s_lblTimer As String = "T_lblTimer_" & i_ItemIndex

            Dim s_txtHour As String = "T_txtHour_" & i_ItemIndex
            Dim s_txtMin As String = "T_txtMin_" & i_ItemIndex
            Dim s_txtSec As String = "T_txtSec_" & i_ItemIndex

            Dim s_optUp As String = "T_optUp_" & i_ItemIndex

            Dim o_lblTimer As Object = FindControl(s_lblTimer)

            Dim o_txtHour As Object = FindControl(s_txtHour)
            Dim o_txtMin As Object = FindControl(s_txtMin)
            Dim o_txtSec As Object = FindControl(s_txtSec)

            Dim o_optUp As Object = FindControl(s_optUp)

            ' The text boxes hold the running count, so a timer closed mid-count saves its current
            ' time as the preset.
            SS_TPRD(i_ItemIndex).Name = o_lblTimer.Text

            SS_TPRD(i_ItemIndex).Hour = o_txthour.Text
            SS_TPRD(i_ItemIndex).Minute = o_txtmin.Text
            SS_TPRD(i_ItemIndex).Second = o_txtsec.Text

            ' The checked state is stored in IncCnt, which T_lblRevert_LinkClicked compares with
            ' "True" when it reloads the preset.
            SS_TPRD(i_ItemIndex).IncCnt = o_optUp.Checked

        Next
        ' Save Timer Presets to Files at Shut-down
        Call TimerProfile_SaveData()

    End Function


End Class
