' Partial form class for the main window, covering its links, dialogs, screenshot saving,
' name-based control lookup, control arrays, tooltips and timer tick routing. The timer, alarm and
' reminder tabs each hold seven numbered sets of controls. FindControl finds them by building
' names such as "T_txtHour_" & i and searching MyControls, and cboTimers.Value sets how many of
' the seven are shown and processed. SaveScreenshots copies the shown controls into the SS_ALAD,
' SS_TPRD and SS_DTAD records and saves each group. With gb_ResetAllTimers set, it first restores
' fields from stored profile records. The numbered Tick handlers pass a fixed index to shared
' routines, and the TextChanged handlers pass T_gi_TimerNumber.
Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Code for Screen Shot"

    'Alarm day notification abbreviates all the days of week
    Private Function AlarmDaysNotification(ByVal s_Mon As String, ByVal s_Tue As String, ByVal s_Wed As String, ByVal s_Thu As String, ByVal s_Fri As String, ByVal s_Sat As String, ByVal s_Sun As String) As String
        ' Builds the day string one letter at a time into the function's own return variable. For
        ' example, Monday, Wednesday and Friday set gives "MWF". Thursday is "R" and Sunday is
        ' "Su" so they differ from Tuesday "T" and Saturday "S". If no flag matches, nothing is
        ' ever assigned and the result stays Nothing.
        Dim bTrue As Boolean = True
        ' Each day flag is a string compared against the Boolean True, so a flag text of "True"
        ' adds that day's letter.
        If s_Mon = bTrue Then AlarmDaysNotification += "M"
        If s_Tue = bTrue Then AlarmDaysNotification += "T"
        If s_Wed = bTrue Then AlarmDaysNotification += "W"
        If s_Thu = bTrue Then AlarmDaysNotification += "R"
        If s_Fri = bTrue Then AlarmDaysNotification += "F"
        If s_Sat = bTrue Then AlarmDaysNotification += "S"
        If s_Sun = bTrue Then AlarmDaysNotification += "Su"
    End Function

    'The current day is compared to the alarm notification to see what day the alarm is scheduled on
    Private Function AlarmDaysAlert(ByVal s_Mon As String, ByVal s_Tue As String, ByVal s_Wed As String, ByVal s_Thu As String, ByVal s_Fri As String, ByVal s_Sat As String, ByVal s_Sun As String) As Boolean
        ' Picks the flag for the current day by its full English name. Any text other than exactly
        ' "False" counts as scheduled, so "" or "True" returns True. A day name that matches no
        ' Case leaves the function at its default of False.
        Dim dtDayName As String = mDateTime.DayName

        Select Case dtDayName
            Case "Monday"
                If s_Mon = "False" Then Return False Else Return True
            Case "Tuesday"
                If s_Tue = "False" Then Return False Else Return True
            Case "Wednesday"
                If s_Wed = "False" Then Return False Else Return True
            Case "Thursday"
                If s_Thu = "False" Then Return False Else Return True
            Case "Friday"
                If s_Fri = "False" Then Return False Else Return True
            Case "Saturday"
                If s_Sat = "False" Then Return False Else Return True
            Case "Sunday"
                If s_Sun = "False" Then Return False Else Return True
        End Select
    End Function

    'cboOpacity
    Private Sub cboOpacity_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboOpacity.ValueChanged
        ' The control value is read as a percent, so 80 gives an Opacity of 0.8.
        Me.Opacity = cboOpacity.Value / 100
    End Sub

    'cboTimers
    Private Sub cboTimers_ValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cboTimers.ValueChanged
        Dim i As Int32
        ' The designer sets Value before the form loads, when no control can be found yet.
        If gb_BeforeMainFormLoad = True Then Exit Sub
        ' Counters 1 to Value are shown on all three tabs and the others are hidden. For example, 3
        ' shows timers, alarms and reminders 1 to 3.
        For i = 1 To gi_MaxCounters
            ' Each set of counters is shown or hidden by whether its index is within the chosen
            ' count. This runs over all gi_MaxCounters sets, so a count that has been lowered
            ' hides the higher sets again.
            FindControl("T_gbTimer_" & i).Visible = (i <= cboTimers.Value)
            FindControl("chkTimer_" & i).Visible = (i <= cboTimers.Value)
            FindControl("A_gbAlarm_" & i).Visible = (i <= cboTimers.Value)
            FindControl("R_gbReminder_" & i).Visible = (i <= cboTimers.Value)
        Next i
    End Sub

    'lblSettings
    Private Sub lblSettings_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblSettings.LinkClicked
        ' Drops TopMost so the settings dialog can sit above this window. gb_LastPosition is read
        ' before the dialog opens, because the dialog may change it.
        Dim bTrue As Boolean = True
        Me.TopMost = False
        Dim bLastPosition As Boolean = gb_LastPosition
        With New frmSettings
            .ShowDialog()
        End With
        ' Restores the topmost state from the setting, which the dialog may have changed.
        Me.TopMost = gb_TopMost

        'This should override LastPosition setting if it selected center
        If bLastPosition = bTrue And gb_CenterWindow = bTrue Then CenterPosition(Me)
        ' Enables the screenshot timer after the dialog closes when the chosen setting is the
        ' 60-second save.
        If gi_ScreenShotData = ScreenShotS.Save60Seconds Then TimerScreenShot.Enabled = True
    End Sub

    'TimerScreenShot
    Private Sub TimerScreenShot_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerScreenShot.Tick
        ' The timer is enabled from the start and is never turned off, so the setting decides here.
        If gi_ScreenShotData = ScreenShotS.Save60Seconds Then SaveScreenshots()
    End Sub

    'cmdQuick
    Private Sub cmdQuick_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdQuick.Click
        ' The timer, alarm and reminder name links open frmName_Quick while this is True.
        gb_QuickEdit = True
        ' Yellow marks the active edit mode. The other mode's button goes back to the system
        ' colour, so only one button is highlighted.
        cmdQuick.BackColor = Color.Yellow
        cmdProfiles.BackColor = SystemColors.Control
    End Sub

    'cmdProfiles
    Private Sub cmdProfiles_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdProfiles.Click
        ' The name links open the profile forms (frmTimer, frmAlarm, frmDate) while this is False.
        gb_QuickEdit = False
        ' Mirrors cmdQuick_Click: this highlights the profile mode and clears the quick-edit
        ' highlight.
        cmdProfiles.BackColor = Color.Yellow
        cmdQuick.BackColor = SystemColors.Control
    End Sub

    'lblSounds
    Private Sub lblSounds_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblSounds.LinkClicked
        ' Dropped while the dialog is open so the main window cannot sit above it.
        Me.TopMost = False
        With New frmSounds
            .ShowDialog()
        End With
        Me.TopMost = gb_TopMost
    End Sub

    'lblAbout
    Private Sub lblAbout_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblAbout.LinkClicked
        ' Same TopMost handling as the other dialogs: the main window is dropped below the modal
        ' About form and restored from gb_TopMost afterwards.
        Me.TopMost = False
        With New frmAbout
            .ShowDialog()
        End With
        Me.TopMost = gb_TopMost
    End Sub

    'lblHelp
    Private Sub lblHelp_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        ' Opens the online help page through the mBrowser helper.
        mBrowser._Open("http://countdown.example/pro2/help.asp")
    End Sub

    'T_lblFree, A_lblFree, R_lblFree
    Private Sub lblFree_LinkClicked(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs) Handles T_lblFree.LinkClicked, A_lblFree.LinkClicked, R_lblFree.LinkClicked
        ' Main opens frmMain_Free once this form has closed.
        gb_FromPROShowFree = True
        ' Closing the form is what lets the caller act on gb_FromPROShowFree.
        Me.Close()
    End Sub

    'Save Screenshot
    Private Function SaveScreenshots()
        ' Snapshots the alarms, timers and reminders in three passes of the same shape. Each pass
        ' copies counters 1 to cboTimers.Value from the controls into the SS_ record array. It
        ' then optionally overwrites fields from a stored profile and saves that group before the
        ' next pass starts. The locals without a type are late-bound Object values, so members
        ' such as .Text and .Checked are resolved at run time on whatever FindControl returns.
        Dim bTrue As Boolean = True
        ' Only the counters currently shown are saved. Hidden sets above this count keep whatever
        ' their SS_ records already hold.
        Dim iEnum_Count As Int32 = cboTimers.Value
        Dim i As Int32
        Dim cName, cHour, cMin, cSec, cUP
        Dim cTabName As String, cTabHour As String, cTabMin As String, cTabSec As String, cTabUP As String
        Dim rName
        Dim rTabName As String
        Dim sALAD_lblNameTabName As String, sALAD_txtHourTabName As String, sALAD_txtMinTabName As String
        Dim sALAD_cmbTimerConfigName As String, sALAD_optOnTabName As String
        Dim sALAD_lblName, sALAD_txtHour, sALAD_txtMin
        Dim sALAD_cmbTimerConfig, sALAD_optOn
        Dim sALAD_lblNameValue

        'Alarm
        For i = 1 To iEnum_Count
            'Control Name (index)
            sALAD_txtHourTabName = "A_txtHour_" & i
            sALAD_txtMinTabName = "A_txtMin_" & i
            sALAD_lblNameTabName = "A_lblAlarm_" & i
            sALAD_cmbTimerConfigName = "A_cboAMPM_" & i
            sALAD_optOnTabName = "A_optOn_" & i

            'Control Object
            sALAD_txtHour = FindControl(sALAD_txtHourTabName)
            ' Each lookup goes through FindControl, so a control name that does not exist shows
            ' the error box and stops there.
            sALAD_txtMin = FindControl(sALAD_txtMinTabName)
            sALAD_lblName = FindControl(sALAD_lblNameTabName)
            sALAD_cmbTimerConfig = FindControl(sALAD_cmbTimerConfigName)
            sALAD_optOn = FindControl(sALAD_optOnTabName)

            'Control Value
            SS_ALAD(i).Name = sALAD_lblName.Text
            SS_ALAD(i).Hour = sALAD_txtHour.Text
            SS_ALAD(i).Minute = sALAD_txtMin.Text
            SS_ALAD(i).AMPM = sALAD_cmbTimerConfig.Text
            SS_ALAD(i).AlarmOn = sALAD_optOn.Checked
        Next

        'Do you want to reset all default timeable objects to their factory values? Used when knowing you can break a setting
        If gb_ResetAllTimers = bTrue Then
            Dim nIndex As Int32
            For i = 1 To iEnum_Count
                ' A name beginning with "ALARM", such as "ALARM 3", is treated as an unnamed slot
                ' and looked up as the "<Default>" record. Any other name is looked up as written.
                sALAD_lblNameValue = SS_ALAD(i).Name
                If Strings.Left(sALAD_lblNameValue, 5) = "ALARM" Then sALAD_lblNameValue = "<Default>"
                ' RecordExists returns the record index, or a value below zero when there is no
                ' match, in which case the slot is left as captured.
                nIndex = AlarmClock.RecordExists(sALAD_lblNameValue, False)

                If nIndex > -1 Then
                    ' Replaces the time, on state, all seven day flags and the sound with the
                    ' stored record's values. The name taken from the label is kept.
                    SS_ALAD(i).Hour = ALAD(nIndex).Hour
                    SS_ALAD(i).Minute = ALAD(nIndex).Minute
                    SS_ALAD(i).AMPM = ALAD(nIndex).AMPM
                    SS_ALAD(i).AlarmOn = ALAD(nIndex).AlarmOn
                    SS_ALAD(i).Monday = ALAD(nIndex).Monday
                    SS_ALAD(i).Tuesday = ALAD(nIndex).Tuesday
                    SS_ALAD(i).Wednesday = ALAD(nIndex).Wednesday
                    SS_ALAD(i).Thursday = ALAD(nIndex).Thursday
                    SS_ALAD(i).Friday = ALAD(nIndex).Friday
                    SS_ALAD(i).Saturday = ALAD(nIndex).Saturday
                    SS_ALAD(i).Sunday = ALAD(nIndex).Sunday
                    SS_ALAD(i).Sound = ALAD(nIndex).Sound
                End If
            Next i
        End If
        ' Writes the alarm records before the timer pass begins.
        AlarmClock_SaveData()
        'End - Alarm

        'Timer
        For i = 1 To iEnum_Count
            'Control Name (index)
            cTabName = "T_lblTimer_" & i
            cTabHour = "T_txtHour_" & i
            cTabMin = "T_txtMin_" & i
            cTabSec = "T_txtSec_" & i
            cTabUP = "T_optUp_" & i

            'Control Object
            cName = FindControl(cTabName)
            cHour = FindControl(cTabHour)
            cMin = FindControl(cTabMin)
            cSec = FindControl(cTabSec)
            cUP = FindControl(cTabUP)

            'Control Value
            SS_TPRD(i).Name = cName.Text
            SS_TPRD(i).Hour = cHour.Text
            SS_TPRD(i).Minute = cMin.Text
            SS_TPRD(i).Second = cSec.Text
            SS_TPRD(i).IncCnt = cUP.Checked
        Next

        'Do you want to reset all default timeable objects to their factory values? Used when knowing you can break a setting
        If gb_ResetAllTimers = bTrue Then
            Dim nIndex As Int32
            Dim cNameValue
            For i = 1 To iEnum_Count
                cNameValue = SS_TPRD(i).Name
                ' As with alarms, a name starting with "TIMER" falls back to the "<Default>"
                ' record.
                If Strings.Left(cNameValue, 5) = "TIMER" Then cNameValue = "<Default>"
                nIndex = TimerProfile.RecordExists(cNameValue, False)

                If nIndex > -1 Then
                    ' Restores the duration, the count direction and the sound. The slot keeps the
                    ' name taken from its label.
                    SS_TPRD(i).Hour = TPRD(nIndex).Hour
                    SS_TPRD(i).Minute = TPRD(nIndex).Minute
                    SS_TPRD(i).Second = TPRD(nIndex).Second
                    SS_TPRD(i).IncCnt = TPRD(nIndex).IncCnt

                    'Set runtime variables to factory defaults
                    SS_TPRD(i).Sound = TPRD(nIndex).Sound
                End If
            Next i
        End If
        ' Saves the timer records before the reminder pass.
        TimerProfile_SaveData()
        'End - Timer

        'Date Alarm (Reminder)
        For i = 1 To iEnum_Count
            'Control Name (index)
            rTabName = "R_optOn_" & i

            'Control Object
            rName = FindControl(rTabName)

            'Control Value
            SS_DTAD(i).AlarmOn = rName.Checked
        Next

        'Do you want to reset all default timeable objects to their factory values? Used when knowing you can break a setting
        If gb_ResetAllTimers = bTrue Then
            Dim nIndex As Int32
            Dim cNameValue
            For i = 1 To iEnum_Count
                ' The lookup name is whatever SS_DTAD already holds for this slot, since this pass
                ' did not read a name from the controls.
                cNameValue = SS_DTAD(i).Name
                ' Reminder names are tested on eight characters, the length of "REMINDER", before
                ' falling back to "<Default>".
                If Strings.Left(cNameValue, 8) = "REMINDER" Then cNameValue = "<Default>"
                nIndex = DateAlarm.RecordExists(cNameValue, False)

                If nIndex > -1 Then
                    ' Unlike the alarm and timer resets, this one also copies Name. A slot that
                    ' matched "<Default>" therefore takes the default record's name, and its date
                    ' and Sounded state are copied too.
                    SS_DTAD(i).AlarmOn = DTAD(nIndex).AlarmOn
                    SS_DTAD(i).AMPM = DTAD(nIndex).AMPM
                    SS_DTAD(i).Hour = DTAD(nIndex).Hour
                    SS_DTAD(i).Minute = DTAD(nIndex).Minute
                    SS_DTAD(i).Name = DTAD(nIndex).Name
                    SS_DTAD(i).Notes = DTAD(nIndex).Notes
                    SS_DTAD(i).Sound = DTAD(nIndex).Sound
                    SS_DTAD(i).Sounded = DTAD(nIndex).Sounded
                    SS_DTAD(i)._Day = DTAD(nIndex)._Day
                    SS_DTAD(i)._Month = DTAD(nIndex)._Month
                    SS_DTAD(i)._Year = DTAD(nIndex)._Year
                End If
            Next i
        End If
        ' Saves the reminder records, the last of the three groups.
        DateAlarm_SaveData()
        'End - Date Alarm (Reminder)

        gi_DisplayCounts = cboTimers.Value  'reset current count after ScreenShot (this allows control.add ability)
    End Function
#End Region

#Region "Class Function/Code to promote like code"
    ''' <summary>
    ''' Uses the function name itself as the loop variable. On a match, Exit Function returns that
    ''' control. If no name matches, a critical message box names the missing control and Stop
    ''' follows. While gb_BeforeMainFormLoad is True no search runs and the result is Nothing.
    ''' </summary>
    Public Function FindControl(ByVal sName As String) As Control
        Dim bTrue As Boolean = True
        If gb_BeforeMainFormLoad <> bTrue Then
            For Each FindControl In MyControls
                If FindControl.Name = sName Then Exit Function
            Next
            MsgBox("Control: " & sName & " not found.", MsgBoxStyle.Critical, "From mControlManipulate, FindControl")
            Stop
        End If
    End Function

    ''' <summary>
    ''' Every name lookup in FindControl goes through this collection, so a control missing from
    ''' m_ControlsCollection.Controls cannot be found by name.
    ''' </summary>
    Public ReadOnly Property MyControls() As Collection
        Get
            Return m_ControlsCollection.Controls
        End Get
    End Property
#End Region

#Region "Class Code to set control array loops"

    ''' <summary>
    ''' Fills slots 1 to 7 of each timer array so that code can reach a tab's timers by counter
    ''' number rather than by field name. Slot 0 is never assigned here.
    ''' </summary>
    Private Sub SetTimerControlArray()
        'Timer
        o_T_Timer(1) = T_Timer_1
        o_T_Timer(2) = T_Timer_2
        o_T_Timer(3) = T_Timer_3
        o_T_Timer(4) = T_Timer_4
        o_T_Timer(5) = T_Timer_5
        o_T_Timer(6) = T_Timer_6
        o_T_Timer(7) = T_Timer_7

        'Timer Delay
        o_T_TimerDelay(1) = T_TimerDelay_1
        o_T_TimerDelay(2) = T_TimerDelay_2
        o_T_TimerDelay(3) = T_TimerDelay_3
        o_T_TimerDelay(4) = T_TimerDelay_4
        o_T_TimerDelay(5) = T_TimerDelay_5
        o_T_TimerDelay(6) = T_TimerDelay_6
        o_T_TimerDelay(7) = T_TimerDelay_7

        'Timer Up
        o_T_TimerUp(1) = T_TimerUp_1
        o_T_TimerUp(2) = T_TimerUp_2
        o_T_TimerUp(3) = T_TimerUp_3
        o_T_TimerUp(4) = T_TimerUp_4
        o_T_TimerUp(5) = T_TimerUp_5
        o_T_TimerUp(6) = T_TimerUp_6
        o_T_TimerUp(7) = T_TimerUp_7

        'Post Timer Command
        o_T_TimerPost(1) = T_TimerPost_1
        o_T_TimerPost(2) = T_TimerPost_2
        o_T_TimerPost(3) = T_TimerPost_3
        o_T_TimerPost(4) = T_TimerPost_4
        o_T_TimerPost(5) = T_TimerPost_5
        o_T_TimerPost(6) = T_TimerPost_6
        o_T_TimerPost(7) = T_TimerPost_7

        'Timer Beep
        o_T_TimerBeep(1) = T_TimerBeep_1
        o_T_TimerBeep(2) = T_TimerBeep_2
        o_T_TimerBeep(3) = T_TimerBeep_3
        o_T_TimerBeep(4) = T_TimerBeep_4
        o_T_TimerBeep(5) = T_TimerBeep_5
        o_T_TimerBeep(6) = T_TimerBeep_6
        o_T_TimerBeep(7) = T_TimerBeep_7
        'End - Timer

        'Alarm
        o_A_Timer(1) = A_Timer_1
        o_A_Timer(2) = A_Timer_2
        o_A_Timer(3) = A_Timer_3
        o_A_Timer(4) = A_Timer_4
        o_A_Timer(5) = A_Timer_5
        o_A_Timer(6) = A_Timer_6
        o_A_Timer(7) = A_Timer_7

        'Timer Delay
        o_A_TimerDelay(1) = A_TimerDelay_1
        o_A_TimerDelay(2) = A_TimerDelay_2
        o_A_TimerDelay(3) = A_TimerDelay_3
        o_A_TimerDelay(4) = A_TimerDelay_4
        o_A_TimerDelay(5) = A_TimerDelay_5
        o_A_TimerDelay(6) = A_TimerDelay_6
        o_A_TimerDelay(7) = A_TimerDelay_7

        'Timer Up
        o_A_TimerUp(1) = A_TimerUp_1
        o_A_TimerUp(2) = A_TimerUp_2
        o_A_TimerUp(3) = A_TimerUp_3
        o_A_TimerUp(4) = A_TimerUp_4
        o_A_TimerUp(5) = A_TimerUp_5
        o_A_TimerUp(6) = A_TimerUp_6
        o_A_TimerUp(7) = A_TimerUp_7

        'Post Timer Command
        o_A_TimerPost(1) = A_TimerPost_1
        o_A_TimerPost(2) = A_TimerPost_2
        o_A_TimerPost(3) = A_TimerPost_3
        o_A_TimerPost(4) = A_TimerPost_4
        o_A_TimerPost(5) = A_TimerPost_5
        o_A_TimerPost(6) = A_TimerPost_6
        o_A_TimerPost(7) = A_TimerPost_7

        'Timer Beep
        o_A_TimerBeep(1) = A_TimerBeep_1
        o_A_TimerBeep(2) = A_TimerBeep_2
        o_A_TimerBeep(3) = A_TimerBeep_3
        o_A_TimerBeep(4) = A_TimerBeep_4
        o_A_TimerBeep(5) = A_TimerBeep_5
        o_A_TimerBeep(6) = A_TimerBeep_6
        o_A_TimerBeep(7) = A_TimerBeep_7
        'End - Alarm

        'Reminder Alarm
        o_R_Timer(1) = R_Timer_1
        o_R_Timer(2) = R_Timer_2
        o_R_Timer(3) = R_Timer_3
        o_R_Timer(4) = R_Timer_4
        o_R_Timer(5) = R_Timer_5
        o_R_Timer(6) = R_Timer_6
        o_R_Timer(7) = R_Timer_7

        'Timer Up
        o_R_TimerUp(1) = R_TimerUp_1
        o_R_TimerUp(2) = R_TimerUp_2
        o_R_TimerUp(3) = R_TimerUp_3
        o_R_TimerUp(4) = R_TimerUp_4
        o_R_TimerUp(5) = R_TimerUp_5
        o_R_TimerUp(6) = R_TimerUp_6
        o_R_TimerUp(7) = R_TimerUp_7

        'Timer Beep
        o_R_TimerBeep(1) = R_TimerBeep_1
        o_R_TimerBeep(2) = R_TimerBeep_2
        o_R_TimerBeep(3) = R_TimerBeep_3
        o_R_TimerBeep(4) = R_TimerBeep_4
        o_R_TimerBeep(5) = R_TimerBeep_5
        o_R_TimerBeep(6) = R_TimerBeep_6
        o_R_TimerBeep(7) = R_TimerBeep_7
        'End - Reminder Alarm
    End Sub

    Private Sub PopulateToolTip()
        Dim bTrue As Boolean = True
        ' Builds the tooltip text for the selected tab from the counters currently shown. The text
        ' is only copied to the window title when the form is minimized.
        Dim iEnum_Count As Int32 = cboTimers.Value
        Dim iIndex, iTextBoxLength As Int32
        Dim sText, sON_OFF As String
        ' The tab caption is trimmed before it is compared with the TabN names, so surrounding
        ' spaces in the caption do not stop a match.
        Dim sTabName As String = ElimLeadAndTrailSpace(TabControl.SelectedTab.Text)
        iTextBoxLength = 12

        gs_ToolTip = String.Empty
        If sTabName = TabN.Timer Then
            ' The header row is followed by one line per timer: the name padded to 12 characters,
            ' hour, minute, second, then "(+)" when counting up or "(-)" when counting down.
            gs_ToolTip = Tab(2) & "Hour" & Tab(1) & "Minute" & Tab(1) & "Second"
            Dim sUP_DOWN As String
            Dim cName, cHour, cMin, cSec, cUp
            Dim sTab_lblName As String, sTab_txtHour As String, sTab_txtMin As String, sTab_txtSec As String, sTab_optUD As String
            For iIndex = 1 To iEnum_Count
                'Control Name (index)
                sTab_lblName = "T_lblTimer_" & iIndex
                sTab_optUD = "T_optUp_" & iIndex
                sTab_txtHour = "T_txtHour_" & iIndex
                sTab_txtMin = "T_txtMin_" & iIndex
                sTab_txtSec = "T_txtSec_" & iIndex

                'Control Object
                cUp = FindControl(sTab_optUD)
                cName = FindControl(sTab_lblName)
                cHour = FindControl(sTab_txtHour)
                cMin = FindControl(sTab_txtMin)
                cSec = FindControl(sTab_txtSec)

                If cUp.Checked = True Then sUP_DOWN = "(+)" Else sUP_DOWN = "(-)"
                sText = FormatWithLength(cName.Text, iTextBoxLength)
                gs_ToolTip += NL(1) & sText & Tab(1) & cHour.Text & Tab(1) & cMin.Text & Tab(1) & cSec.Text & Tab(1) & sUP_DOWN
            Next iIndex
        ElseIf sTabName = TabN.AlarmClock Then
            'Special Tooltip
            Dim sCurTime As String = SystemTime_Hour(False) & ":" & SystemTime_Minute() & " " & SystemTime_AMPM("ampm")
            ' The alarm tooltip starts with the current system time and day name. The Select lists
            ' only counter 1, so higher indices add no line.
            gs_ToolTip = "Current Time " & Tab(1) & sCurTime & ", " & DayName()
            For iIndex = 1 To iEnum_Count
                Select Case iIndex
                    Case 1
                        If A_optOn_1.Checked = bTrue Then sON_OFF = "<on>" Else sON_OFF = "<off>"
                        sText = FormatWithLength(A_lblAlarm_1.Text, iTextBoxLength)
                        gs_ToolTip += NL(1) & sText & Tab(1) & A_txtHour_1.Text & ":" & A_txtMin_1.Text & " " & A_cboAMPM_1.Text & Tab(1) & sON_OFF & A_lblNotify_1.Text
                End Select
            Next iIndex
        ElseIf sTabName = TabN.DayReminder Then

        End If

        ' Only a minimized window shows the summary, in its title text.
        If Me.WindowState = FormWindowState.Minimized Then Me.Text = gs_ToolTip
    End Sub

#End Region

#Region "Fix .NET funky issues"
    'Event(s) currently required for vb.NET design fixes
    Private Sub frmMain_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' Each resize forces the width back to 528 pixels, so only the height can change.
        Me.Width = 528 'do not let user change the frosted glass width by resizing - .net problem
    End Sub

    'On tab change set the window to the same tab color
    Private Sub TabControl_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TabControl.SelectedIndexChanged
        ' Matches the form background to the newly selected tab's colour.
        Me.BackColor = TabControl.SelectedTab.BackColor
    End Sub
#End Region

#Region "Handle Multi-event non-addtl frames array on Main"
    Private Sub T_txtHour_A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_txtHour_1.TextChanged, T_txtHour_2.TextChanged, T_txtHour_3.TextChanged, T_txtHour_4.TextChanged, T_txtHour_5.TextChanged, T_txtHour_6.TextChanged, T_txtHour_7.TextChanged
        Dim bTrue As Boolean = True
        ' Skipped while gb_MainFormLoad is True. The counter passed on is T_gi_TimerNumber rather
        ' than one taken from sender, so that value must already name the edited counter.
        If gb_MainFormLoad = bTrue Then Exit Sub
        T_txtHour_TextChanged(T_gi_TimerNumber)
    End Sub

    Private Sub T_txtMin_A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_txtMin_1.TextChanged, T_txtMin_2.TextChanged, T_txtMin_3.TextChanged, T_txtMin_4.TextChanged, T_txtMin_5.TextChanged, T_txtMin_6.TextChanged, T_txtMin_7.TextChanged
        Dim bTrue As Boolean = True
        If gb_MainFormLoad = bTrue Then Exit Sub
        T_txtMin_TextChanged(T_gi_TimerNumber)
    End Sub

    Private Sub T_txtSec_A_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_txtSec_1.TextChanged, T_txtSec_2.TextChanged, T_txtSec_3.TextChanged, T_txtSec_4.TextChanged, T_txtSec_5.TextChanged, T_txtSec_6.TextChanged, T_txtSec_7.TextChanged
        Dim bTrue As Boolean = True
        If gb_MainFormLoad = bTrue Then Exit Sub
        T_txtSec_TextChanged(T_gi_TimerNumber)
    End Sub

    Private Sub T_lblActive_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblActive_1.LinkClicked, T_lblActive_2.LinkClicked, T_lblActive_3.LinkClicked, T_lblActive_4.LinkClicked, T_lblActive_5.LinkClicked, T_lblActive_6.LinkClicked, T_lblActive_7.LinkClicked
        ' This handler also routes by T_gi_TimerNumber, not by which of the seven links raised the
        ' event.
        T_lblActive_LinkClicked(T_gi_TimerNumber)
    End Sub

    Private Sub T_Timer_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Timer_1.Tick
        ' Each numbered Tick handler passes its own fixed index 1 to 7, so the shared routine
        ' knows which countdown fired.
        T_Timer_Tick(sender, e, 1)
    End Sub

    Private Sub T_Timer_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Timer_2.Tick
        T_Timer_Tick(sender, e, 2)
    End Sub

    Private Sub T_Timer_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Timer_3.Tick
        T_Timer_Tick(sender, e, 3)
    End Sub

    Private Sub T_Timer_4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Timer_4.Tick
        T_Timer_Tick(sender, e, 4)
    End Sub

    Private Sub T_Timer_5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Timer_5.Tick
        T_Timer_Tick(sender, e, 5)
    End Sub

    Private Sub T_Timer_6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Timer_6.Tick
        T_Timer_Tick(sender, e, 6)
    End Sub

    Private Sub T_Timer_7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_Timer_7.Tick
        T_Timer_Tick(sender, e, 7)
    End Sub

    Private Sub T_TimerUp_1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_TimerUp_1.Tick
        ' These count-up ticks pass only the index, without sender or event args.
        T_TimerUp_Tick(1)
    End Sub

    Private Sub T_TimerUp_2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_TimerUp_2.Tick
        T_TimerUp_Tick(2)
    End Sub

    Private Sub T_TimerUp_3_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_TimerUp_3.Tick
        T_TimerUp_Tick(3)
    End Sub

    Private Sub T_TimerUp_4_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_TimerUp_4.Tick
        T_TimerUp_Tick(4)
    End Sub

    Private Sub T_TimerUp_5_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_TimerUp_5.Tick
        T_TimerUp_Tick(5)
    End Sub

    Private Sub T_TimerUp_6_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_TimerUp_6.Tick
        T_TimerUp_Tick(6)
    End Sub

    Private Sub T_TimerUp_7_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_TimerUp_7.Tick
        T_TimerUp_Tick(7)
    End Sub

    Private Sub T_TimerBeep_A_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_TimerBeep_1.Tick, T_TimerBeep_2.Tick, T_TimerBeep_3.Tick, T_TimerBeep_4.Tick, T_TimerBeep_5.Tick, T_TimerBeep_6.Tick, T_TimerBeep_7.Tick
        ' One handler serves all seven beep timers; each tick sounds one beep whichever timer
        ' fired.
        Beep()
    End Sub

#End Region

End Class
