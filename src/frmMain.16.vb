' Runs the numbered alarm slots on the main form. Every handler takes a slot index, builds control
' names by appending it to a prefix (slot 3 gives "A_txtHour_3"), finds them with FindControl and
' works on them late-bound as Object, alongside per-slot timer arrays and the SS_ALAD settings.
' Checking On enables o_A_Timer. When its tick sees the entered time on an allowed day, it hides
' the settings, swaps to o_A_TimerUp and runs that tick at once. Clicking the alert stops the up,
' beep and post timers and the sound, then starts o_A_TimerDelay, whose tick re-arms o_A_Timer
' only while On is still checked.
Partial Public Class frmMain
  Inherits System.Windows.Forms.Form

#Region " " '*** Alarm ***

  ''' <summary>
  ''' Fires the alarm for one slot when its days, hour, minute and AM/PM all match the system clock.
  ''' </summary>
  Private Sub A_Timer_Tick(ByVal iTimer As Integer)
    Dim lo_TextHour As Object
    Dim lo_TextMin As Object
    Dim lo_cboAMPM_Value As Object
    Dim lo_lblAlert As Object
    Dim lo_lblAlarm As Object
    Dim lo_lblHour As Object
    Dim lo_lblMin As Object
    Dim lo_lblSetGoOff As Object
    Dim lo_lblNotify As Object
    Dim lo_optOn As Object
    Dim lo_optOff As Object

    Dim s_TextHour As Short
    Dim s_TextMin As Short
    Dim s_cboAMPM As String

    Dim o_TextHour As String
    Dim o_TextMin As String
    Dim o_cboAMPM_Value As String
    Dim o_lblAlert As String
    Dim o_lblAlarm As String
    Dim o_lblHour As String
    Dim o_lblMin As String
    Dim o_lblSetGoOff As String
    Dim o_lblNotify As String
    Dim o_optOn As String
    Dim o_optOff As String

    Dim a As Object
    Dim i_SystemHour As Short
    Dim i_SystemMin As Short
    Dim o_SystemAMPM As String

    o_TextHour = "A_txtHour_" & iTimer
    o_TextMin = "A_txtMin_" & iTimer
    o_cboAMPM_Value = "A_cboAMPM_" & iTimer
    o_lblAlert = "A_lblAlert_" & iTimer
    o_lblAlarm = "A_lblAlarm_" & iTimer
    o_lblHour = "A_lblHour_" & iTimer
    o_lblMin = "A_lblMin_" & iTimer
    o_lblSetGoOff = "A_lblSetGoOff_" & iTimer
    o_lblNotify = "A_lblNotify_" & iTimer
    o_optOn = "A_optOn_" & iTimer
    o_optOff = "A_optOff_" & iTimer

    lo_TextHour = FindControl(o_TextHour)
    lo_TextMin = FindControl(o_TextMin)
    lo_cboAMPM_Value = FindControl(o_cboAMPM_Value)
    lo_lblAlert = FindControl(o_lblAlert)
    lo_lblAlarm = FindControl(o_lblAlarm)
    lo_lblHour = FindControl(o_lblHour)
    lo_lblMin = FindControl(o_lblMin)
    lo_lblSetGoOff = FindControl(o_lblSetGoOff)
    lo_lblNotify = FindControl(o_lblNotify)
    lo_optOn = FindControl(o_optOn)
    lo_optOff = FindControl(o_optOff)

    ' Text is converted implicitly to Short, so "07" compares equal to 7 and the leading zero
    ' added on LostFocus does not matter; non-numeric text cannot convert and raises an
    ' InvalidCastException.
    s_TextHour = lo_TextHour.Text
    s_TextMin = lo_TextMin.Text()
    s_cboAMPM = UCase(lo_cboAMPM_Value.Text)

    ' AM/PM is compared in upper case on both sides, so a box showing "pm" still matches "PM".
    i_SystemHour = SystemTime_Hour(False)
    i_SystemMin = SystemTime_Minute()
    o_SystemAMPM = UCase(SystemTime_AMPM("AMPM"))

    ' The day check runs before the time check, so on an unselected weekday nothing happens even
    ' at the exact set time.
    a = AlarmDaysAlert(SS_ALAD(iTimer).Monday, SS_ALAD(iTimer).Tuesday, SS_ALAD(iTimer).Wednesday, _
                       SS_ALAD(iTimer).Thursday, SS_ALAD(iTimer).Friday, SS_ALAD(iTimer).Saturday, _
                       SS_ALAD(iTimer).Sunday)
    If a = False Then
      '*** Alarm hasn't been selected for this day
      Exit Sub
    End If

    ' The match holds for the whole matching minute, so o_A_Timer is switched off first; otherwise
    ' every tick in that minute would set the alarm off again. It is re-armed later only through
    ' A_TimerDelay_Tick.
    If (s_TextHour = i_SystemHour) And (s_TextMin = i_SystemMin) And (s_cboAMPM = o_SystemAMPM) Then
      ' If timer is enabled, this first tick indicates that the alarm time is reached
      ' Setup "go off" alarm. Next tick should reach delay tick

      o_A_Timer(iTimer).Enabled = False
      ' A_TimerUp_Tick is also called directly below, so the first alert step happens now instead
      ' of one interval later.
      o_A_TimerUp(iTimer).Enabled = True
      lo_lblAlert.Visible = True
      lo_lblAlarm.Visible = False

      ' The same set of controls is made visible again by A_lblAlert_LinkClicked; keep the two
      ' lists in step.
      lo_lblHour.Visible = False
      lo_TextHour.Visible = False
      lo_lblMin.Visible = False
      lo_TextMin.Visible = False
      lo_cboAMPM_Value.Visible = False
      lo_lblSetGoOff.Visible = False
      lo_lblNotify.Visible = False
      lo_optOn.Visible = False
      lo_optOff.Visible = False

      A_TimerUp_Tick(iTimer)
    End If

  End Sub

  ''' <summary>
  ''' Arming means enabling the slot's check timer; yellow marks an armed slot, and
  ''' A_optOff_CheckedChanged undoes both with white.
  ''' </summary>
  Private Sub A_optOn_CheckedChanged(ByVal iTimer As Integer)
    ' Turn "On" a particular alarm time

    Dim lo_lblAlarm As Object
    Dim lo_lblNotify As Object

    Dim lo_TextHour As Object
    Dim lo_TextMin As Object
    Dim lo_cboAMPM_Value As Object

    Dim o_lblAlarm As String
    Dim o_lblNotify As String

    Dim o_TextHour As String
    Dim o_TextMin As String
    Dim o_cboAMPM_Value As String

    o_lblAlarm = "A_lblAlarm_" & iTimer
    o_lblNotify = "A_lblNotify_" & iTimer

    o_TextHour = "A_txtHour_" & iTimer
    o_TextMin = "A_txtMin_" & iTimer
    o_cboAMPM_Value = "A_cboAMPM_" & iTimer

    lo_lblAlarm = FindControl(o_lblAlarm)
    lo_lblNotify = FindControl(o_lblNotify)
    lo_TextHour = FindControl(o_TextHour)
    lo_TextMin = FindControl(o_TextMin)
    lo_cboAMPM_Value = FindControl(o_cboAMPM_Value)

    o_A_Timer(iTimer).Enabled = True
    lo_lblAlarm.LinkColor = Color.Yellow
    lo_lblNotify.LinkColor = Color.Yellow
    lo_TextHour.BackColor = Color.Yellow
    lo_TextMin.BackColor = Color.Yellow
    lo_cboAMPM_Value.BackColor = Color.Yellow
  End Sub

  Private Sub A_optOff_CheckedChanged(ByVal iTimer As Integer)
    ' Turn "Off" a particular alarm time

    Dim lo_lblAlarm As Object
    Dim lo_lblNotify As Object

    Dim lo_TextHour As Object
    Dim lo_TextMin As Object
    Dim lo_cboAMPM_Value As Object


    Dim o_lblAlarm As String
    Dim o_lblNotify As String

    Dim o_TextHour As String
    Dim o_TextMin As String
    Dim o_cboAMPM_Value As String

    o_lblAlarm = "A_lblAlarm_" & iTimer
    o_lblNotify = "A_lblNotify_" & iTimer

    o_TextHour = "A_txtHour_" & iTimer
    o_TextMin = "A_txtMin_" & iTimer
    o_cboAMPM_Value = "A_cboAMPM_" & iTimer

    lo_lblAlarm = FindControl(o_lblAlarm)
    lo_lblNotify = FindControl(o_lblNotify)
    lo_TextHour = FindControl(o_TextHour)
    lo_TextMin = FindControl(o_TextMin)
    lo_cboAMPM_Value = FindControl(o_cboAMPM_Value)

    ' Only the check timer stops here; an alarm that is already sounding is stopped through
    ' A_lblAlert_LinkClicked.
    o_A_Timer(iTimer).Enabled = False
    lo_lblAlarm.LinkColor = Color.White
    lo_lblNotify.LinkColor = Color.White
    lo_TextHour.BackColor = Color.White
    lo_TextMin.BackColor = Color.White
    lo_cboAMPM_Value.BackColor = Color.White

  End Sub

  ''' <summary>
  ''' A single character is zero-padded, so "5" becomes "05"; text of any other length is left as
  ''' typed.
  ''' </summary>
  Private Sub A_txtMin_LostFocus(ByVal iTimer As Integer)
    Dim lo_TextMin As Object
    Dim o_TextMin As String
    Dim s_TextMin As String

    o_TextMin = "A_txtMin_" & iTimer
    lo_TextMin = FindControl(o_TextMin)
    s_TextMin = lo_TextMin.Text

    If Len(s_TextMin) = 1 Then
      s_TextMin = "0" & s_TextMin
      lo_TextMin.Text = s_TextMin
    End If

  End Sub

  Private Sub A_txtMin_TextChanged(ByVal iTimer As Integer)

    ' 04-20-2000 if user types a letter, or something other than a two digit number, reset back
    '              to previous minute digit. This is not an Array procedure!

    If gb_BeforeMainFormLoad = True Then Exit Sub
    ' Validation is skipped while the form is loading, so values filled in by code are not reset.
    If gb_MainFormLoad = True Then Exit Sub

    Dim lo_TextMin As Object
    Dim o_TextMin As String
    Dim s_TextMin As String
    Dim b_ResetMin As Boolean

    o_TextMin = "A_txtMin_" & iTimer
    lo_TextMin = FindControl(o_TextMin)
    b_ResetMin = False

    s_TextMin = lo_TextMin.Text()

    ' Non-numeric text, or a number outside 0 to 59 such as "75", puts back the last accepted
    ' minute held in A_i_Minute.
    If IsNumeric(s_TextMin) = False Then
      ' If user enters something other than a digit, reset back to the
      '  previous minute digit set.
      lo_TextMin.Text = A_i_Minute(iTimer)
      b_ResetMin = True

    ElseIf lo_TextMin.Text > 59 Or lo_TextMin.Text < 0 Then
      '08-18-1999, there was an unusual problem here: If user enters 5, 0-5 etc. Then the
      '  first digit is seen as numeric<0. So the actual first digit is deleted and 1 value entered
      '  and then re-run for the second digit. Final result ia a string of 2 = p_minuteDigit(iminute)
      ' in addition to this the original ALARM minute hour digit is messed up.

      lo_TextMin.Text = A_i_Minute(iTimer)
      b_ResetMin = True
    Else
      ' A_i_Minute keeps the last valid value and is the source for every reset; typing "4" then
      ' "45" stores 4, then 45.
      A_i_Minute(iTimer) = s_TextMin

    End If
    ' The restored text is highlighted only when a reset happened.
    If b_ResetMin = True Then HighlightText(lo_TextMin)
  End Sub

  ''' <summary>
  ''' Copies the slot's current screen values into SS_ALAD, opens an edit dialog, then applies the
  ''' colour and, when requested, the edited values back to the controls.
  ''' </summary>
  Private Sub A_lblAlarm_LinkClicked(ByVal iTimer As Integer)

    Dim lo_TextHour As Object
    Dim lo_TextMin As Object
    Dim lo_cboAMPM_Value As Object
    Dim lo_lblAlarm As Object
    Dim lo_optOn As Object
    Dim lo_optOff As Object
    Dim lo_gbAlarm As Object
    Dim lo_lblNotify As Object

    Dim o_TextHour As String
    Dim o_TextMin As String
    Dim o_cboAMPM_Value As String
    Dim o_lblAlarm As String
    Dim o_optOn As String
    Dim o_optOff As String
    Dim o_gbAlarm As String
    Dim o_lblNotify As String
    Dim s_Text_lblAlarm As String

    o_TextHour = "A_txtHour_" & iTimer
    o_TextMin = "A_txtMin_" & iTimer
    o_cboAMPM_Value = "A_cboAMPM_" & iTimer
    o_lblAlarm = "A_lblAlarm_" & iTimer
    o_optOn = "A_optOn_" & iTimer
    o_optOff = "A_optOff_" & iTimer
    o_gbAlarm = "A_gbAlarm_" & iTimer
    o_lblNotify = "A_lblNotify_" & iTimer

    lo_TextHour = FindControl(o_TextHour)
    lo_TextMin = FindControl(o_TextMin)
    lo_cboAMPM_Value = FindControl(o_cboAMPM_Value)
    lo_lblAlarm = FindControl(o_lblAlarm)
    lo_optOn = FindControl(o_optOn)
    lo_optOff = FindControl(o_optOff)
    lo_gbAlarm = FindControl(o_gbAlarm)
    lo_lblNotify = FindControl(o_lblNotify)

    ' Shared A_gi_AlarmNumber is set to this slot before any dialog is shown.
    A_gi_AlarmNumber = iTimer

    s_Text_lblAlarm = lo_lblAlarm.Text

    ' An unchanged default caption, for example "ALARM #3" on slot 3, is stored as "<Default>"; a
    ' custom caption is stored as it is.
    If s_Text_lblAlarm = "ALARM #" & A_gi_AlarmNumber Then
      s_Text_lblAlarm = "<Default>"
    End If
    SS_ALAD(iTimer).Name = s_Text_lblAlarm

    SS_ALAD(iTimer).Hour = lo_TextHour.Text
    SS_ALAD(iTimer).Minute = lo_TextMin.Text
    SS_ALAD(iTimer).AMPM = lo_cboAMPM_Value.Text

    SS_ALAD(iTimer).AlarmOn = lo_optOn.Checked
    ' The group box stays black while the modal dialog is open, and TopMost is turned off so the
    ' dialog is not covered, then restored from gb_TopMost.
    lo_gbAlarm.BackColor = Color.Black
    Me.TopMost = False

    ' gb_QuickEdit chooses the quick name dialog over the full alarm dialog.
    If gb_QuickEdit = True Then
      gs_QuickProfileName = "A"
      Dim f_Name_Quick As New frmName_Quick
      f_Name_Quick.ShowDialog()
      f_Name_Quick.Dispose()
    Else
      Dim f_A As New frmAlarm
      f_A.ShowDialog()
      f_A.Dispose()
    End If

    Me.TopMost = gb_TopMost

    ' "<Transparent>" maps to MidnightBlue; any other value is read as an HTML colour string, such
    ' as "#FF0000", by ColorTranslator.FromHtml.
    If SS_ALAD(iTimer).BackColor = "<Transparent>" Then
      lo_gbAlarm.BackColor = Color.MidnightBlue
    Else
      lo_gbAlarm.BackColor = ColorTranslator.FromHtml(SS_ALAD(iTimer).BackColor)
    End If

    ' Values are written back to the controls only when A_gbCopyFromProfiles is set; otherwise the
    ' dialog changes only the background colour.
    If A_gbCopyFromProfiles = True Then
      lo_lblAlarm.Text = SS_ALAD(iTimer).Name

      lo_TextHour.Text = SS_ALAD(iTimer).Hour
      lo_TextMin.Text = SS_ALAD(iTimer).Minute
      lo_cboAMPM_Value.Text = SS_ALAD(iTimer).AMPM

      ' AlarmOn is compared with the string "True", matching the Boolean stored from
      ' lo_optOn.Checked above.
      If SS_ALAD(iTimer).AlarmOn = "True" Then
        lo_optOn.Checked = True
      Else
        lo_optOff.Checked = True
      End If

      lo_lblNotify.Text = AlarmDaysNotification(SS_ALAD(iTimer).Monday, _
                                                SS_ALAD(iTimer).Tuesday, SS_ALAD(iTimer).Wednesday, _
                                                SS_ALAD(iTimer).Thursday, SS_ALAD(iTimer).Friday, _
                                                SS_ALAD(iTimer).Saturday, SS_ALAD(iTimer).Sunday)
    End If

  End Sub

  ''' <summary>
  ''' Each tick adds one to the slot's elapsed seconds and carries into minutes and hours. The
  ''' counters live in shared arrays that A_lblAlert_LinkClicked resets.
  ''' </summary>
  Private Sub A_TimerPost_Tick(ByVal iTimer As Integer)
    ' Counts and shows the time elapsed since the alarm went off.

    Dim lo_lblPost As Object
    Dim b_Minute As Boolean
    Dim b_Hour As Boolean
    Dim s_SecondsDigit As String
    Dim s_MinutesDigit As String
    Dim s_HoursDigit As String
    Dim s_Text As String
    Dim o_lblPost As String

    o_lblPost = "A_lblPost_" & iTimer
    lo_lblPost = FindControl(o_lblPost)

    b_Minute = False
    b_Hour = False

    ' Increment seconds, minutes, hours
    A_i_SecondsPost(iTimer) += 1
    ' Carry example: seconds 59 become 60, which resets to 0 and adds a minute; 59 minutes roll
    ' over into an hour the same way.
    If A_i_SecondsPost(iTimer) >= 60 Then
      A_i_SecondsPost(iTimer) = 0
      A_i_MinutesPost(iTimer) += 1
      If A_i_MinutesPost(iTimer) >= 60 Then
        A_i_MinutesPost(iTimer) = 0
        A_i_HoursPost(iTimer) += 1
      End If
    End If

    If A_i_MinutesPost(iTimer) >= 1 Then b_Minute = True
    If A_i_HoursPost(iTimer) >= 1 Then b_Hour = True

    If A_i_SecondsPost(iTimer) < 10 Then
      s_SecondsDigit = "0" & A_i_SecondsPost(iTimer)
    Else
      s_SecondsDigit = A_i_SecondsPost(iTimer)
    End If

    If A_i_MinutesPost(iTimer) < 10 Then
      s_MinutesDigit = "0" & A_i_MinutesPost(iTimer)
    Else
      s_MinutesDigit = A_i_MinutesPost(iTimer)
    End If

    If A_i_HoursPost(iTimer) < 10 Then
      s_HoursDigit = "0" & A_i_HoursPost(iTimer)
    Else
      s_HoursDigit = A_i_HoursPost(iTimer)
    End If

    ' Leading parts appear only once they are non-zero: 5 s gives "(+) :05", 2 min 7 s gives "(+)
    ' 02:07", and 1 h 0 min 3 s gives "(+) 01:00:03".
    s_Text = ":" & s_SecondsDigit
    If b_Minute = True Or b_Hour = True Then s_Text = s_MinutesDigit & s_Text
    If b_Hour = True Then s_Text = s_HoursDigit & ":" & s_Text

    s_Text = "(+) " & s_Text
    lo_lblPost.Text = s_Text

    ' Only the seconds field is compared with gi_DelayPostCount; if it is 5, the label appears on
    ' the fifth tick. Once shown, it stays visible until the alert is dismissed.
    If A_i_SecondsPost(iTimer) >= gi_DelayPostCount Then
      lo_lblPost.Visible = True
    End If


  End Sub

  ''' <summary>
  ''' Runs once per dismissal: it disables itself, then re-arms the slot's check timer only if On is
  ''' still checked.
  ''' </summary>
  Private Sub A_TimerDelay_Tick(ByVal iTimer As Integer)
    ' prevent normal A-Timer from setting off after alert is called.
    Dim lo_optOn As Object
    Dim o_optOn As String

    o_optOn = "A_optOn_" & iTimer
    lo_optOn = FindControl(o_optOn)

    o_A_TimerDelay(iTimer).Enabled = False
    If lo_optOn.Checked = True Then
      o_A_Timer(iTimer).Enabled = True
    Else
      o_A_Timer(iTimer).Enabled = False
    End If


  End Sub

  ''' <summary>
  ''' The order is to stop the alert timers, restore the settings view, stop the sound, clear the
  ''' elapsed counter, and start the delay timer last.
  ''' </summary>
  Private Sub A_lblAlert_LinkClicked(ByVal iTimer As Integer)

    ' Turn off a sounding alarm and show the alarm settings again

    Dim lo_TextHour As Object
    Dim lo_TextMin As Object
    Dim lo_cboAMPM_Value As Object
    Dim lo_lblAlert As Object
    Dim lo_lblAlarm As Object
    Dim lo_lblHour As Object
    Dim lo_lblMin As Object
    Dim lo_lblSetGoOff As Object
    Dim lo_lblNotify As Object
    Dim lo_optOn As Object
    Dim lo_optOff As Object
    Dim lo_lblPost As Object

    Dim o_TextHour As String
    Dim o_TextMin As String
    Dim o_cboAMPM_Value As String
    Dim o_lblAlert As String
    Dim o_lblAlarm As String
    Dim o_lblHour As String
    Dim o_lblMin As String
    Dim o_lblSetGoOff As String
    Dim o_lblNotify As String
    Dim o_optOn As String
    Dim o_optOff As String
    Dim o_lblPost As String

    o_TextHour = "A_txtHour_" & iTimer
    o_TextMin = "A_txtMin_" & iTimer
    o_cboAMPM_Value = "A_cboAMPM_" & iTimer
    o_lblAlert = "A_lblAlert_" & iTimer
    o_lblAlarm = "A_lblAlarm_" & iTimer
    o_lblHour = "A_lblHour_" & iTimer
    o_lblMin = "A_lblMin_" & iTimer
    o_lblSetGoOff = "A_lblSetGoOff_" & iTimer
    o_lblNotify = "A_lblNotify_" & iTimer
    o_optOn = "A_optOn_" & iTimer
    o_optOff = "A_optOff_" & iTimer
    o_lblPost = "A_lblPost_" & iTimer

    lo_TextHour = FindControl(o_TextHour)
    lo_TextMin = FindControl(o_TextMin)
    lo_cboAMPM_Value = FindControl(o_cboAMPM_Value)
    lo_lblAlert = FindControl(o_lblAlert)
    lo_lblAlarm = FindControl(o_lblAlarm)
    lo_lblHour = FindControl(o_lblHour)
    lo_lblMin = FindControl(o_lblMin)
    lo_lblSetGoOff = FindControl(o_lblSetGoOff)
    lo_lblNotify = FindControl(o_lblNotify)
    lo_optOn = FindControl(o_optOn)
    lo_optOff = FindControl(o_optOff)
    lo_lblPost = FindControl(o_lblPost)

    o_A_TimerUp(iTimer).Enabled = False
    o_A_TimerBeep(iTimer).Enabled = False

    lo_lblAlert.Visible = False

    lo_lblAlarm.Visible = True
    lo_lblHour.Visible = True
    lo_TextHour.Visible = True
    lo_lblMin.Visible = True
    lo_TextMin.Visible = True
    lo_cboAMPM_Value.Visible = True
    lo_lblSetGoOff.Visible = True
    lo_lblNotify.Visible = True
    lo_optOn.Visible = True
    lo_optOff.Visible = True

    ' Only slots 1 to 7 have a player; any other index stops no sound.
    Select Case iTimer
      Case 1
        A_PlayWave_1.StopPlay()

      Case 2
        A_PlayWave_2.StopPlay()

      Case 3
        A_PlayWave_3.StopPlay()

      Case 4
        A_PlayWave_4.StopPlay()

      Case 5
        A_PlayWave_5.StopPlay()

      Case 6
        A_PlayWave_6.StopPlay()

      Case 7
        A_PlayWave_7.StopPlay()

    End Select

    ' Counters are zeroed so the next alarm on this slot counts from (+) :01.
    o_A_TimerPost(iTimer).Enabled = False
    lo_lblPost.Visible = False

    A_i_SecondsPost(iTimer) = 0
    A_i_MinutesPost(iTimer) = 0
    A_i_HoursPost(iTimer) = 0

    ' Re-arming goes through A_TimerDelay_Tick instead of enabling o_A_Timer here, so it waits one
    ' delay interval after dismissal.
    o_A_TimerDelay(iTimer).Enabled = True

  End Sub

#End Region

End Class
