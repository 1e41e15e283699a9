' Drives timer renaming and the three alarms on the form. Each alarm's controls are found by
' composed names such as "A_txtHour_2" through FindControl, and shared handlers pick the alarm
' from A_gi_AlarmNumber, which is set when a group box is entered. A_Timer polls the clock and, on
' a matching enabled day, shows the alert and starts A_TimerUp, which plays a wave file or hands
' over to A_TimerBeep. Clicking the alert stops both and arms A_TimerDelay, whose tick re-enables
' A_Timer only when On is checked.
Option Explicit On 
Partial Public Class frmMain_Free
	Inherits System.Windows.Forms.Form


#Region " (3.5) Arrays "
	'===========================================================================
	' F R M     S U B S      ALARM                                       (3.5) ARR
	'===========================================================================
#End Region
#Region " (3.5.1) Subs "

	''' <summary>
	''' Stages the label text in ScreenShot.SS_TPRD(iTimer).Name for the frmName_Quick dialog and
	''' reads it back afterwards. The stock caption travels as "&lt;Default&gt;": for iTimer = 2,
	''' "TIMER #2" goes in as "&lt;Default&gt;" and, if left unchanged, returns as "TIMER #2". The
	''' group box is dark blue while the dialog is open and takes the selected tab's colour again
	''' afterwards.
	''' </summary>
	Private Sub T_TofrmNameAndBack(ByVal iTimer As Integer)
		'===========================================================================
		'  Name for Timer Screen
		'===========================================================================

		Const TRUE_ As Boolean = True
		' Set Controls
		Dim s_T_lblTimer As String = "T_lblTimer_" & CStr(iTimer)
		Dim s_T_gbTimer As String = "T_gbTimer_" & CStr(iTimer)
		Dim o_T_lblTimer As Object = FindControl(s_T_lblTimer)
		Dim o_T_gbTimer As Object = FindControl(s_T_gbTimer)
		' Set Timer Control Arrays
		SetTimerControlArray()
		'----------------------------------------------------------
		' Copy Label Name to ScreenShot Name
		'----------------------------------------------------------
		Dim s_temp As String = o_T_lblTimer.Text
		' Copy to Global Name to Pass
		T_gi_TimerNumber = iTimer
		' If Default, use "<Default>"
		If s_temp = "TIMER #" & CStr(iTimer) Then s_temp = "<Default>"
		ScreenShot.SS_TPRD(iTimer).Name = s_temp
		'----------------------------------------------------------
		' Go to FormName Screen
		'----------------------------------------------------------   
		' Control Background Color
		o_T_gbTimer.BackColor = Color.DarkBlue
		' Copy from Other Profiles
		gb_FromTimerTabFree = True
		' gb_FromTimerTabFree is set only for the lifetime of the dialog and is cleared as soon as
		' the dialog is disposed.
		gs_QuickProfileName = "T"
		' Show Name Screen
		Dim frmD As New frmName_Quick
		frmD.ShowDialog()
		' Forms shown with ShowDialog aren't disposed when they close, so it is released here.
		frmD.Dispose()
		gb_FromTimerTabFree = False
		'----------------------------------------------------------
		' Restore Default Name
		'----------------------------------------------------------
		If ScreenShot.SS_TPRD(iTimer).Name = "<Default>" Then
			ScreenShot.SS_TPRD(iTimer).Name = "TIMER #" & CStr(iTimer)
		End If
		'----------------------------------------------------------
		' Background Color
		'----------------------------------------------------------
		o_T_gbTimer.BackColor = Me.TabControl.SelectedTab.BackColor
		'----------------------------------------------------------
		' Copy Profile to Timer
		'----------------------------------------------------------
		If T_gbCopyFromProfiles = TRUE_ Then
			' Change Label
			o_T_lblTimer.Text = ScreenShot.SS_TPRD(iTimer).Name
			' Start Timer
			If o_T_Timer(iTimer).Enabled = TRUE_ Then
				' The timer is restarted through T_lblActive_LinkClicked only if it was already
				' running and T_gbCopyFromProfiles is set.
				Call T_lblActive_LinkClicked(iTimer)
			End If
		End If

	End Sub 'T_TofrmNameAndBack
	''' <summary>
	''' The sender is ignored; the timer number comes from T_gi_TimerNumber, which must already hold
	''' the clicked timer's number.
	''' </summary>
	Private Sub T_lblTimer_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblTimer_1.LinkClicked, T_lblTimer_2.LinkClicked, T_lblTimer_3.LinkClicked

		T_TofrmNameAndBack(T_gi_TimerNumber)

	End Sub
	''' <summary>
	''' Records the entered alarm's number for the shared LinkClicked, TextChanged and Leave
	''' handlers, which can't otherwise tell the three sets of controls apart.
	''' </summary>
	Private Sub A_gbAlarm_1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_gbAlarm_1.Enter

		A_gi_AlarmNumber = 1

	End Sub
	Private Sub A_gbAlarm_2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_gbAlarm_2.Enter

		A_gi_AlarmNumber = 2

	End Sub
	Private Sub A_lblAlert_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlert_1.LinkClicked, A_lblAlert_2.LinkClicked, A_lblAlert_3.LinkClicked
		' Called from onclick "Alarm Alert when Alarm Set"
		Call A_lblAlert_LinkClicked(A_gi_AlarmNumber)

	End Sub
	Private Sub A_gbAlarm_3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_gbAlarm_3.Enter

		A_gi_AlarmNumber = 3

	End Sub
	''' <summary>
	''' Dismisses a ringing alarm and restores its settings controls. A_Timer is not re-enabled
	''' here; A_TimerDelay is armed instead and its tick decides, since restarting A_Timer at once
	''' could match the same alarm minute again. Only numbers 1 to 3 have a wave player to stop.
	''' </summary>
	Private Sub A_lblAlert_LinkClicked(ByVal iTimer As Integer)
		' Called from onclick "Alarm Alert when Alarm Set"

		' Set Controls

		Dim s_A_txtHour As String = "A_txtHour_" & CStr(iTimer)
		Dim s_A_txtMin As String = "A_txtMin_" & CStr(iTimer)
		Dim s_A_cboAMPM As String = "A_cboAMPM_" & CStr(iTimer)
		Dim s_A_lblAlert As String = "A_lblAlert_" & CStr(iTimer)
		Dim s_A_lblAlarm As String = "A_lblAlarm_" & CStr(iTimer)
		Dim s_A_lblHour As String = "A_lblHour_" & CStr(iTimer)
		Dim s_A_lblMin As String = "A_lblMin_" & CStr(iTimer)
		Dim s_A_lblSetGoOff As String = "A_lblSetGoOff_" & CStr(iTimer)
		Dim s_A_lblNotify As String = "A_lblNotify_" & CStr(iTimer)
		Dim s_A_OptOn As String = "A_optOn_" & CStr(iTimer)
		Dim s_a_optOff As String = "A_optOff_" & CStr(iTimer)

		Dim o_A_txtHour As Object = FindControl(s_A_txtHour)
		Dim o_A_txtMin As Object = FindControl(s_A_txtMin)
		Dim o_A_cboAMPM As Object = FindControl(s_A_cboAMPM)
		Dim o_A_lblAlert As Object = FindControl(s_A_lblAlert)
		Dim o_A_lblAlarm As Object = FindControl(s_A_lblAlarm)
		Dim o_A_lblHour As Object = FindControl(s_A_lblHour)
		Dim o_A_lblMin As Object = FindControl(s_A_lblMin)
		Dim o_A_lblSetGoOff As Object = FindControl(s_A_lblSetGoOff)
		Dim o_A_lblNotify As Object = FindControl(s_A_lblNotify)
		Dim o_A_optOn As Object = FindControl(s_A_OptOn)
		Dim o_A_optOff As Object = FindControl(s_a_optOff)
		'--------------------------------------------------------------------
		' Stop the Alarm
		'--------------------------------------------------------------------
		o_A_TimerUp(iTimer).Enabled = False
		' Both are turned off because either may be running, depending on whether a wave file was
		' playable.
		o_A_TimerBeep(iTimer).Enabled = False
		'--------------------------------------------------------------------
		' Hide the Alert, show the Alarm Settings
		'--------------------------------------------------------------------
		o_A_lblAlert.Visible = False
		o_A_lblAlarm.Visible = True
		o_A_lblHour.Visible = True
		o_A_txtHour.Visible = True
		o_A_lblMin.Visible = True
		o_A_txtMin.Visible = True
		o_A_cboAMPM.Visible = True
		o_A_lblSetGoOff.Visible = True
		o_A_lblNotify.Visible = True
		o_A_optOn.Visible = True
		o_A_optOff.Visible = True
		' Stop Sound for Alarm
		Select Case iTimer
			Case 1
				A_PlayWave_1.StopPlay()
			Case 2
				A_PlayWave_2.StopPlay()
			Case 3
				A_PlayWave_3.StopPlay()
		End Select
		'--------------------------------------------------------------------
		' Start the Timer Again
		'--------------------------------------------------------------------
		o_A_TimerDelay(iTimer).Enabled = True

	End Sub
	''' <summary>
	''' Ignored while the main form loads, so filling the boxes from saved settings runs no
	''' validation.
	''' </summary>
	Private Sub A_txtHour_A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtHour_1.TextChanged, A_txtHour_2.TextChanged, A_txtHour_3.TextChanged

		If gb_MainFormLoad = True Then Exit Sub
		Call A_txtHour_TextChanged(A_gi_AlarmNumber)

	End Sub 'A_txtHour_TextChanged
	Private Sub A_txtHour_TextChanged(ByVal iTimer As Integer)
		If gb_BeforeMainFormLoad = True Then Exit Sub
		If gb_MainFormLoad = True Then Exit Sub

		Dim s_A_txtHour As String = "A_txtHour_" & CStr(iTimer)
		Dim o_A_txtHour As Object = FindControl(s_A_txtHour)
		Dim b_HighlightText As Boolean = False

		' Text that isn't numeric or lies outside 1 to 12 is replaced by the last accepted hour in
		' A_i_Hour and highlighted; e.g. "13" typed over "7" puts "7" back. An empty box isn't
		' numeric, so clearing it restores the old value at once. The reset raises TextChanged
		' again, which then stores the restored value unchanged.
		Dim s_Text As String = o_A_txtHour.Text
		' Check it's numeric, and only has numerals
		If IsNumeric(s_Text) = False Then
			' If not, Reset it
			o_A_txtHour.Text = A_i_Hour(iTimer)
			b_HighlightText = True
		Else
			' Check it's within range. Reset it
			If o_A_txtHour.Text > 12 Or o_A_txtHour.Text < 1 Then
				o_A_txtHour.Text = A_i_Hour(iTimer)
				b_HighlightText = True
			Else
				' Valid entry. Assign it to array, ready to save to registry, when required
				A_i_Hour(iTimer) = s_Text
			End If
		End If

		If b_HighlightText = True Then
			mTextbox.HighlightText(o_A_txtHour)
		End If

	End Sub 'A_txtHour_TextChanged
	Private Sub A_txtMin_A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_1.TextChanged, A_txtMin_2.TextChanged, A_txtMin_3.TextChanged

		If gb_MainFormLoad = True Then Exit Sub
		Call A_txtMin_TextChanged(A_gi_AlarmNumber)

	End Sub 'A_txtMin_TextChanged
	Private Sub A_txtMin_TextChanged(ByVal iTimer As Integer)
		If gb_BeforeMainFormLoad = True Then Exit Sub
		If gb_MainFormLoad = True Then Exit Sub

		Dim s_A_txtMin As String = "A_txtMin_" & CStr(iTimer)
		Dim o_A_txtMin As Object = FindControl(s_A_txtMin)
		Dim b_HighlightText As Boolean = False

		' Same rules as the hour box, with the range 0 to 59 and A_i_Minute; "60" reverts, while
		' "7" is accepted and gets its leading zero only when the box is left.
		Dim s_Text As String = o_A_txtMin.Text
		' Check it's numeric, and only has numerals
		If IsNumeric(s_Text) = False Then
			' If not, Reset it
			o_A_txtMin.Text = A_i_Minute(iTimer)
			b_HighlightText = True
		Else
			' Check it's within range. Reset it
			If o_A_txtMin.Text > 59 Or o_A_txtMin.Text < 0 Then
				o_A_txtMin.Text = A_i_Minute(iTimer)
				b_HighlightText = True
			Else
				' Valid entry. Assign it to array, ready to save to registry, when required
				A_i_Minute(iTimer) = s_Text
			End If
		End If

		If b_HighlightText = True Then
			mTextbox.HighlightText(o_A_txtMin)
		End If

	End Sub 'A_txtMin_TextChanged
	''' <summary>
	''' Pads a one-character minute on Leave, e.g. "5" becomes "05"; the change raises TextChanged,
	''' where "05" passes as 5.
	''' </summary>
	Private Sub A_txtMin_LostFocus(ByVal iTimer As Integer)

		Dim s_A_txtMin As String = "A_txtMin_" & CStr(iTimer)
		Dim o_A_txtMin As Object = FindControl(s_A_txtMin)

		Dim s_Text As String = o_A_txtMin.Text
		If Len(s_Text) = 1 Then
			s_Text = "0" & s_Text
			o_A_txtMin.Text = s_Text
		End If

	End Sub 'A_txtMin_LostFocus
	Private Sub A_txtMin_A_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_txtMin_1.Leave, A_txtMin_2.Leave, A_txtMin_3.Leave

		Call A_txtMin_LostFocus(A_gi_AlarmNumber)

	End Sub
	''' <summary>
	''' Checks alarm iTimer against the clock on each A_Timer tick. Set fields 7, "05" and "pm"
	''' become 7, 5 and "PM" and match a system reading of hour 7, minute 5, "PM"; uppercasing both
	''' sides makes the AM/PM compare case-insensitive. Nothing happens unless today is one of the
	''' alarm's enabled days.
	''' </summary>
	Private Sub A_Timer_Tick(ByVal iTimer As Integer)
		Const TRUE_ As Boolean = True
		Const FALSE_ As Boolean = False

		Dim i_Hour_configFile As Short
		Dim i_Min_configFile As Short
		Dim i_Hour As Short
		Dim i_Min As Short

		Dim s_A_txtHour As String = "A_txtHour_" & CStr(iTimer)
		Dim s_A_txtMin As String = "A_txtMin_" & CStr(iTimer)
		Dim s_A_cboAMPM As String = "A_cboAMPM_" & CStr(iTimer)
		Dim s_A_lblAlert As String = "A_lblAlert_" & CStr(iTimer)
		Dim s_A_lblAlarm As String = "A_lblAlarm_" & CStr(iTimer)
		Dim s_A_lblHour As String = "A_lblHour_" & CStr(iTimer)
		Dim s_A_lblMin As String = "A_lblMin_" & CStr(iTimer)
		Dim s_A_lblSetGoOff As String = "A_lblSetGoOff_" & CStr(iTimer)
		Dim s_A_lblNotify As String = "A_lblNotify_" & CStr(iTimer)
		Dim s_A_OptOn As String = "A_optOn_" & CStr(iTimer)
		Dim s_a_optOff As String = "A_optOff_" & CStr(iTimer)

		Dim o_A_txtHour As Object = FindControl(s_A_txtHour)
		Dim o_A_txtMin As Object = FindControl(s_A_txtMin)
		Dim o_A_cboAMPM As Object = FindControl(s_A_cboAMPM)
		Dim o_A_lblAlert As Object = FindControl(s_A_lblAlert)
		Dim o_A_lblAlarm As Object = FindControl(s_A_lblAlarm)
		Dim o_A_lblHour As Object = FindControl(s_A_lblHour)
		Dim o_A_lblMin As Object = FindControl(s_A_lblMin)
		Dim o_A_lblSetGoOff As Object = FindControl(s_A_lblSetGoOff)
		Dim o_A_lblNotify As Object = FindControl(s_A_lblNotify)
		Dim o_A_optOn As Object = FindControl(s_A_OptOn)
		Dim o_A_optOff As Object = FindControl(s_a_optOff)

		Dim s_A_AMPM As String
		' CInt needs numeric text here; the TextChanged handlers revert anything else.
		i_Hour_configFile = CInt(o_A_txtHour.Text)
		i_Min_configFile = CInt(o_A_txtMin.Text)
		s_A_AMPM = UCase(o_A_cboAMPM.Text)

		i_Hour = CInt(SystemTime_Hour(False))

		i_Min = CInt(SystemTime_Minute())

		Dim s_AMPM As String
		s_AMPM = UCase(SystemTime_AMPM("AMPM"))

		' ------------------------------------------------------------------
		' Included Days To Monitor for Alarm
		' ------------------------------------------------------------------
		Dim o_AlertOn As Object
		o_AlertOn = AlarmDaysAlert(ScreenShot.SS_ALAD(iTimer).Monday, _
			ScreenShot.SS_ALAD(iTimer).Tuesday, ScreenShot.SS_ALAD(iTimer).Wednesday, ScreenShot.SS_ALAD(iTimer).Thursday, _
			ScreenShot.SS_ALAD(iTimer).Friday, ScreenShot.SS_ALAD(iTimer).Saturday, ScreenShot.SS_ALAD(iTimer).Sunday)

		' ------------------------------------------------------------------
		' Exit if Alarm is not set for Today
		' ------------------------------------------------------------------
		If o_AlertOn = FALSE_ Then Exit Sub

		' ------------------------------------------------------------------
		' Check if Alarm Time is Equal to SystemTime()
		' ------------------------------------------------------------------
		If i_Hour_configFile = i_Hour And i_Min_configFile = i_Min _
		 And s_A_AMPM = s_AMPM Then
			' Visibility
			o_A_Timer(iTimer).Enabled = FALSE_
			' A_Timer was just turned off so later ticks in the same minute don't ring again;
			' A_TimerUp repeats the sound from now on, and the settings stay hidden behind the
			' alert link until it is clicked.
			o_A_TimerUp(iTimer).Enabled = TRUE_
			o_A_lblAlert.Visible = TRUE_
			o_A_lblAlarm.Visible = FALSE_
			o_A_lblHour.Visible = FALSE_
			o_A_txtHour.Visible = FALSE_
			o_A_lblMin.Visible = FALSE_
			o_A_txtMin.Visible = FALSE_
			o_A_cboAMPM.Visible = FALSE_
			o_A_lblSetGoOff.Visible = FALSE_
			o_A_lblNotify.Visible = FALSE_
			o_A_optOn.Visible = FALSE_
			' A_TimerUp_Tick is then called directly so the sound starts now rather than after
			' A_TimerUp's first interval.
			o_A_optOff.Visible = FALSE_
			' Start Alarm    
			A_TimerUp_Tick(iTimer)
		End If

	End Sub 'A_Timer_Tick
	''' <summary>
	''' One Beep per tick, so beeping repeats until dismissing the alert disables the timer.
	''' </summary>
	Private Sub A_TimerBeep_A_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_TimerBeep_1.Tick, A_TimerBeep_2.Tick, A_TimerBeep_3.Tick

		Beep()

	End Sub
	''' <summary>
	''' Turns itself off so it fires once per dismissal, then resumes A_Timer polling only if the
	''' alarm's On option is checked.
	''' </summary>
	Private Sub A_TimerDelay_Tick(ByVal iTimer As Integer)

		Dim s_A_OptOn As String = "A_optOn_" & CStr(iTimer)
		Dim o_A_optOn As Object = FindControl(s_A_OptOn)

		'----------------------------------------------------------
		' Turn Off Alarm's Temporary On-Off Timer
		'----------------------------------------------------------
		o_A_TimerDelay(iTimer).Enabled = False
		'----------------------------------------------------------
		' Start Alarm's Set Timer Again
		'----------------------------------------------------------
		If o_A_optOn.Checked = True Then
			o_A_Timer(iTimer).Enabled = True
		Else
			o_A_Timer(iTimer).Enabled = False
		End If

	End Sub 'A_TimerDelay_Tick
	''' <summary>
	''' Runs on A_TimerUp ticks and once when the alarm goes off. A wave plays only if RecordExists
	''' finds the sound (-1 is treated as no sound), the file exists and it ends in .WAV; the ElseIf
	''' order keeps SOUD from being indexed with -1. Otherwise beeping replaces A_TimerUp.
	''' </summary>
	Private Sub A_TimerUp_Tick(ByVal iTimer As Integer)
		' Ring until exit the screen, or time duration elapses
		SetTimerControlArray()
		' Sound Exists in Registry and Hard Drive
		Dim s_Alarm_Sound As String
		Dim i_Sound As Object
		Dim b_Play As Boolean
		s_Alarm_Sound = ScreenShot.SS_ALAD(iTimer).Sound
		i_Sound = Sound.RecordExists(s_Alarm_Sound, False)

		b_Play = False
		' User Selected "<None>"
		If i_Sound = -1 Then
			b_Play = False
			' File Not found
		ElseIf Exists(Sound.SOUD(i_Sound).Location) = False Then
			b_Play = False
			' Not a Wave File
		ElseIf CheckExtension(Sound.SOUD(i_Sound).Location, ".WAV") = False Then
			b_Play = False
		Else
			b_Play = True
		End If
		'----------------------------------------------------------
		' Play Sound
		'----------------------------------------------------------
		If b_Play = True Then
			' Play Wave File
			Select Case iTimer
				Case 1
					' A tick does nothing while the wave still plays; after it ends, the next tick
					' starts it again, so the sound repeats while A_TimerUp runs.
					If A_PlayWave_1.bPlaying = True Then Exit Sub
					A_TimerWavePlay(iTimer)
				Case 2
					If A_PlayWave_2.bPlaying = True Then Exit Sub
					A_TimerWavePlay(iTimer)
				Case 3
					If A_PlayWave_3.bPlaying = True Then Exit Sub
					A_TimerWavePlay(iTimer)
			End Select
		Else
			' Use TimerBeep
			o_A_TimerUp(iTimer).Enabled = False
			o_A_TimerBeep(iTimer).Enabled = True
		End If

	End Sub 'A_TimerUp_Tick

	''' <summary>
	''' Reached only after A_TimerUp_Tick has checked the record and file, so the index looked up
	''' again here is not -1.
	''' </summary>
	Private Function A_TimerWavePlay(ByVal iTimer As Integer)

		' Sound Record
		Dim s_Alarm_Sound As String
		s_Alarm_Sound = ScreenShot.SS_ALAD(iTimer).Sound

		Dim i_Sound As Integer
		i_Sound = Sound.RecordExists(s_Alarm_Sound, False)
		' Get Wave Location
		Dim s_Location As String
		s_Location = Sound.SOUD(i_Sound).Location
		' Play Sound
		Select Case iTimer
			Case 1
				A_PlayWave_1.Filename = s_Location
				' Close Sound
				A_PlayWave_1.StopPlay()
				' Open Sound
				A_PlayWave_1.OpenFile()
				' Play Sound
				A_PlayWave_1.Play()
			Case 2
				A_PlayWave_2.Filename = s_Location
				' Close Sound
				A_PlayWave_2.StopPlay()
				' Open Sound
				A_PlayWave_2.OpenFile()
				' Play Sound
				A_PlayWave_2.Play()
			Case 3
				A_PlayWave_3.Filename = s_Location
				' Close Sound
				A_PlayWave_3.StopPlay()
				' Open Sound
				A_PlayWave_3.OpenFile()
				' Play Sound
				A_PlayWave_3.Play()
		End Select

	End Function

	''' <summary>
	''' Timer handlers pass fixed numbers rather than A_gi_AlarmNumber, since ticks have nothing to
	''' do with which group box has focus.
	''' </summary>
	Private Sub A_Timer_1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_Timer_1.Tick

		A_Timer_Tick(1)

	End Sub 'A_Timer_1_Tick
	Private Sub A_Timer_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_Timer_2.Tick

		A_Timer_Tick(2)

	End Sub 'A_Timer_2_Tick
	Private Sub A_Timer_3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_Timer_3.Tick

		A_Timer_Tick(3)

	End Sub 'A_Timer_3_Tick
	Private Sub A_TimerDelay_1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_TimerDelay_1.Tick

		A_TimerDelay_Tick(1)

	End Sub 'A_TimerDelay_1_Tick
	Private Sub A_TimerDelay_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_TimerDelay_2.Tick

		A_TimerDelay_Tick(2)

	End Sub 'A_TimerDelay_2_Tick
	Private Sub A_TimerDelay_3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_TimerDelay_3.Tick

		A_TimerDelay_Tick(3)

	End Sub 'A_TimerDelay_3_Tick
	Private Sub A_TimerUp_1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_TimerUp_1.Tick

		A_TimerUp_Tick(1)

	End Sub 'A_TimerUp_1_Tick
	Private Sub A_TimerUp_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_TimerUp_2.Tick

		A_TimerUp_Tick(2)

	End Sub 'A_TimerUp_2_Tick
	Private Sub A_TimerUp_3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles A_TimerUp_3.Tick

		A_TimerUp_Tick(3)

	End Sub 'A_TimerUp_3_Tick

#End Region
	''' <summary>
	''' A flag counts as off only when it is exactly "False"; any other text, such as "True" or "",
	''' counts as on. If DayName() returns none of the seven English names, no Case matches and the
	''' function ends with the Boolean default False, so the alarm doesn't ring.
	''' </summary>
	Private Function AlarmDaysAlert(ByVal s_Mon As String, ByVal s_Tue As String, ByVal s_Wed As String, ByVal s_Thu As String, ByVal s_Fri As String, ByVal s_Sat As String, ByVal s_Sun As String) As Boolean

		Dim s_Day As String
		s_Day = DayName()

		Select Case s_Day
			Case "Monday"
				If s_Mon = "False" Then
					Return False
				Else
					Return True
				End If
			Case "Tuesday"
				If s_Tue = "False" Then
					Return False
				Else
					Return True
				End If
			Case "Wednesday"
				If s_Wed = "False" Then
					Return False
				Else
					Return True
				End If
			Case "Thursday"
				If s_Thu = "False" Then
					Return False
				Else
					Return True
				End If
			Case "Friday"
				If s_Fri = "False" Then
					Return False
				Else
					Return True
				End If
			Case "Saturday"
				If s_Sat = "False" Then
					Return False
				Else
					Return True
				End If
			Case "Sunday"
				If s_Sun = "False" Then
					Return False
				Else
					Return True
				End If
		End Select

	End Function
	''' <summary>
	''' Clears TopMost while the modal day dialog is open and restores it from gb_TopMost
	''' afterwards. The summary label is rebuilt from SS_ALAD after the dialog closes, so it shows
	''' the flags as stored at that point.
	''' </summary>
	Private Sub A_lblNotify_LinkClicked(ByVal iTimer As Integer)

		Dim frmD As frmAlarm_DayNotify
		Dim s_A_gbAlarm As String = "A_gbAlarm_" & CStr(iTimer)
		Dim s_A_lblNotify As String = "A_lblNotify_" & CStr(iTimer)
		Dim o_A_lblNotify As Object = FindControl(s_A_lblNotify)
		Dim o_A_gbAlarm As Object = FindControl(s_A_gbAlarm)

		o_A_gbAlarm.BackColor = Color.Black
		Me.TopMost = False

		frmD = New frmAlarm_DayNotify
		frmD.ShowDialog()
		frmD.Dispose()

		Me.TopMost = gb_TopMost
		o_A_gbAlarm.BackColor = Me.TabControl.SelectedTab.BackColor
		o_A_lblNotify.Text = AlarmDaysNotification(ScreenShot.SS_ALAD(iTimer).Monday, _
			ScreenShot.SS_ALAD(iTimer).Tuesday, ScreenShot.SS_ALAD(iTimer).Wednesday, ScreenShot.SS_ALAD(iTimer).Thursday, _
			ScreenShot.SS_ALAD(iTimer).Friday, ScreenShot.SS_ALAD(iTimer).Saturday, ScreenShot.SS_ALAD(iTimer).Sunday)

	End Sub
	Private Sub A_lblNotify_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblNotify_1.LinkClicked, A_lblNotify_2.LinkClicked, A_lblNotify_3.LinkClicked

		Call A_lblNotify_LinkClicked(A_gi_AlarmNumber)

	End Sub
	''' <summary>
	''' Adds a letter for each flag equal to True, Monday to Sunday; Thursday is "R" and Sunday
	''' "Su", so they differ from Tuesday and Saturday. Monday, Wednesday and Sunday on gives
	''' "MWSu". With no day on, s_Data is never assigned and Nothing is returned.
	''' </summary>
	Private Function AlarmDaysNotification(ByVal s_Mon As String, ByVal s_Tue As String, ByVal s_Wed As String, ByVal s_Thu As String, ByVal s_Fri As String, ByVal s_Sat As String, ByVal s_Sun As String) As String
		' OSD notification of Alarm

		Dim b_OnOff As Boolean
		b_OnOff = True

		Dim s_Data As String
		If s_Mon = b_OnOff Then
			s_Data = s_Data & "M"
		End If
		If s_Tue = b_OnOff Then
			s_Data = s_Data & "T"
		End If
		If s_Wed = b_OnOff Then
			s_Data = s_Data & "W"
		End If
		If s_Thu = b_OnOff Then
			s_Data = s_Data & "R"
		End If
		If s_Fri = b_OnOff Then
			s_Data = s_Data & "F"
		End If
		If s_Sat = b_OnOff Then
			s_Data = s_Data & "S"
		End If
		If s_Sun = b_OnOff Then
			s_Data = s_Data & "Su"
		End If

		Return s_Data

	End Function
	''' <summary>
	''' Routes a click on any alarm label to A_TofrmNameAndBack with the number recorded by the last
	''' group-box Enter.
	''' </summary>
	Private Sub A_lblAlarm_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblAlarm_1.LinkClicked, A_lblAlarm_2.LinkClicked, A_lblAlarm_3.LinkClicked

		A_TofrmNameAndBack(A_gi_AlarmNumber)

	End Sub
End Class
