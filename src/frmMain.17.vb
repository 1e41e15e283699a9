Option Explicit On

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code "
#End Region

#Region "Alarm Form Events and Related Procedures"

    'Alarm Sound Control Array

    'Control Array for Date (Calendar) Alarm Type

    Private Function A_TimerWavePlay(ByVal iTimer As Integer)

        Dim iRecord As Integer 'SOUND Record Number
        Dim sLocation As String 'SOUND Sound File Path
        Dim sSound As String 'SOUND Sound File Name

        sSound = SS_ALAD(iTimer).Sound
        iRecord = CInt(Sound.RecordExists(sSound, False))
        sLocation = Sound.SOUD(iRecord).Location

        ' Slots 1 to 7 each map to their own numbered WaveFile field. A number outside 1 to 7
        ' plays nothing.
        Select Case iTimer
            Case 1
                A_PlayWave_1.Filename = sLocation
                A_PlayWave_1.StopPlay()
                A_PlayWave_1.OpenFile()
                A_PlayWave_1.Play()
            Case 2
                A_PlayWave_2.Filename = sLocation
                A_PlayWave_2.StopPlay()
                A_PlayWave_2.OpenFile()
                A_PlayWave_2.Play()
            Case 3
                A_PlayWave_3.Filename = sLocation
                A_PlayWave_3.StopPlay()
                A_PlayWave_3.OpenFile()
                A_PlayWave_3.Play()
            Case 4
                A_PlayWave_4.Filename = sLocation
                A_PlayWave_4.StopPlay()
                A_PlayWave_4.OpenFile()
                A_PlayWave_4.Play()
            Case 5
                A_PlayWave_5.Filename = sLocation
                A_PlayWave_5.StopPlay()
                A_PlayWave_5.OpenFile()
                A_PlayWave_5.Play()
            Case 6
                A_PlayWave_6.Filename = sLocation
                A_PlayWave_6.StopPlay()
                A_PlayWave_6.OpenFile()
                A_PlayWave_6.Play()
            Case 7
                A_PlayWave_7.Filename = sLocation
                A_PlayWave_7.StopPlay()
                A_PlayWave_7.OpenFile()
                A_PlayWave_7.Play()
        End Select

    End Function

    Private Sub A_txtHour_TextChanged(ByVal iTimer As Integer)

        ' Text filled in while the form is loading is not validated.
        If gb_BeforeMainFormLoad = True Then Return
        If gb_MainFormLoad = True Then Return

        Dim sControl As String 'Name of Control
        Dim ctlControl As Object 'Control Object

        sControl = "A_txtHour_" & System.Convert.ToString(iTimer)
        ctlControl = FindControl(sControl)

        Dim fWasError As Boolean = False
        Dim sHour As String
        sHour = CType(ctlControl.Text, String)
        ' Non-numeric text, or an hour outside 1 to 12, puts back the last accepted hour kept in
        ' A_i_Hour. For example, typing 13 over 7 shows 7 again, highlighted.
        If Not IsNumeric(sHour) Then
            ctlControl.Text = A_i_Hour(iTimer)
            fWasError = True
        ElseIf ctlControl.Text > 12 Or ctlControl.Text < 1 Then
            ctlControl.Text = A_i_Hour(iTimer)
            fWasError = True
        Else
            ' Only a valid hour is stored, so A_i_Hour always keeps the last value in the range 1
            ' to 12. It is indexed by slot 1 to 7.
            A_i_Hour(iTimer) = CInt(sHour)
        End If

        If fWasError = True Then
            'Highlight the Text
            HighlightText(ctlControl)
        End If

    End Sub

    Private Sub A_lblNotify_A_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles A_lblNotify_1.LinkClicked, A_lblNotify_2.LinkClicked, A_lblNotify_3.LinkClicked, A_lblNotify_4.LinkClicked, A_lblNotify_5.LinkClicked, A_lblNotify_6.LinkClicked, A_lblNotify_7.LinkClicked

        ' The slot comes from A_gi_AlarmNumber, not from sender. This relies on the Enter handler
        ' of the containing group box having set it.
        A_lblNotify_LinkClicked(A_gi_AlarmNumber)

    End Sub

    Private Sub A_gbAlarm_1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_gbAlarm_1.Enter

        ' Records which alarm panel holds focus, for the shared LinkClicked handler.
        A_gi_AlarmNumber = 1

    End Sub

    Private Sub A_gbAlarm_2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_gbAlarm_2.Enter

        A_gi_AlarmNumber = 2

    End Sub

    Private Sub A_gbAlarm_3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_gbAlarm_3.Enter

        A_gi_AlarmNumber = 3

    End Sub

    Private Sub A_gbAlarm_4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_gbAlarm_4.Enter

        A_gi_AlarmNumber = 4

    End Sub

    Private Sub A_gbAlarm_5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_gbAlarm_5.Enter

        A_gi_AlarmNumber = 5

    End Sub

    Private Sub A_gbAlarm_6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_gbAlarm_6.Enter

        A_gi_AlarmNumber = 6

    End Sub

    Private Sub A_gbAlarm_7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_gbAlarm_7.Enter

        A_gi_AlarmNumber = 7

    End Sub

    Private Sub A_lblNotify_LinkClicked(ByVal iTimer As Integer)

        Dim frmTemp As Form 'Form to Display
        Dim sAlarm As String 'AlarmPanel Groupbox
        Dim sNotify As String 'NOTIFY Characters For Alarm Days Label
        Dim ctlAlarm As Object 'AlarmPanel Groupbox Object
        Dim ctlNotify As Object 'NOTIFY Characters For Alarm Days Label Object

        sAlarm = "A_gbAlarm_" & System.Convert.ToString(iTimer)
        sNotify = "A_lblNotify_" & System.Convert.ToString(iTimer)
        ctlNotify = FindControl(sNotify)
        ctlAlarm = FindControl(sAlarm)

        'Grab the Focus Colour and set to Black
        ctlAlarm.BackColor = Color.Black

        'Display the Form
        TopMost = False
        frmTemp = New frmAlarm_DayNotify
        frmTemp.ShowDialog()
        TopMost = gb_TopMost

        'Set the Focus Colour
        ctlAlarm.BackColor = TabControl.SelectedTab.BackColor

        'Assign Notification SS_ALAD Fields to NOTIFY Characters
        ctlNotify.Text = AlarmDaysNotification( _
            SS_ALAD(iTimer).Monday, _
            SS_ALAD(iTimer).Tuesday, _
            SS_ALAD(iTimer).Wednesday, _
            SS_ALAD(iTimer).Thursday, _
            SS_ALAD(iTimer).Friday, _
            SS_ALAD(iTimer).Saturday, _
            SS_ALAD(iTimer).Sunday)

    End Sub

#End Region

#Region "Reminder Form Events and Related Procedures"

    'Reminder Sound Control Array

    'Control Array for Alarm Timer

    Private Sub R_lblDate_A_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblDate_1.LinkClicked, R_lblDate_2.LinkClicked, R_lblDate_3.LinkClicked, R_lblDate_4.LinkClicked, R_lblDate_5.LinkClicked, R_lblDate_6.LinkClicked, R_lblDate_7.LinkClicked

        ' The slot comes from R_gi_ReminderNumber, not from sender. This relies on the Enter
        ' handler of the containing group box having set it.
        R_lblDate_LinkClicked(R_gi_ReminderNumber)

    End Sub

    Private Sub R_gbReminder_1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_gbReminder_1.Enter

        ' Records which reminder panel holds focus, for the shared LinkClicked handlers.
        R_gi_ReminderNumber = 1

    End Sub

    Private Sub R_gbReminder_2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_gbReminder_2.Enter

        R_gi_ReminderNumber = 2

    End Sub

    Private Sub R_gbReminder_3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_gbReminder_3.Enter

        R_gi_ReminderNumber = 3

    End Sub

    Private Sub R_gbReminder_4_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_gbReminder_4.Enter

        R_gi_ReminderNumber = 4

    End Sub

    Private Sub R_gbReminder_5_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_gbReminder_5.Enter

        R_gi_ReminderNumber = 5

    End Sub

    Private Sub R_gbReminder_6_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_gbReminder_6.Enter

        R_gi_ReminderNumber = 6

    End Sub

    Private Sub R_gbReminder_7_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_gbReminder_7.Enter

        R_gi_ReminderNumber = 7

    End Sub

    Private Sub R_lblDate_LinkClicked(ByVal iTimer As Integer)

        Dim frmTemp As Form 'Form to Display
        Dim sReminder As String 'ReminderPanel Groupbox
        Dim sDate As String 'DATE Month/Day/Year Label
        Dim ctlReminder As Object 'ReminderPanel Groupbox Object
        Dim ctlDate As Object 'DATE Month/Day/Year Label Object

        sReminder = "R_gbReminder_" & System.Convert.ToString(iTimer)
        sDate = "R_lblDate_" & System.Convert.ToString(iTimer)
        ctlDate = FindControl(sDate)
        ctlReminder = FindControl(sReminder)

        'Grab the Focus Colour and set to Silver
        ctlReminder.BackColor = Color.Silver

        'Display the Form
        TopMost = False
        frmTemp = New frmDate_Date
        frmTemp.ShowDialog()
        TopMost = gb_TopMost

        'Set the Focus Colour
        ctlReminder.BackColor = TabControl.SelectedTab.BackColor

        'Assign DATE Month/Day/Year Label Fields to SS_DTAD Month/Day/Year
        ctlDate.Text = "Date: " & SS_DTAD(iTimer)._Month & "/" & SS_DTAD(iTimer)._Day & "/" & SS_DTAD(iTimer)._Year

    End Sub

    Private Sub R_lblTime_A_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblTime_1.LinkClicked, R_lblTime_2.LinkClicked, R_lblTime_3.LinkClicked, R_lblTime_4.LinkClicked, R_lblTime_5.LinkClicked, R_lblTime_6.LinkClicked, R_lblTime_7.LinkClicked

        R_lblTime_LinkClicked(R_gi_ReminderNumber)

    End Sub

    Private Sub R_lblTime_LinkClicked(ByVal iTimer As Integer)

        Dim frmTemp As Form 'Form to Display
        Dim sReminder As String 'ReminderPanel Groupbox
        Dim sTime As String 'TIME Hour/Minute/AMPM Label
        Dim ctlReminder As Object 'ReminderPanel Groupbox Object
        Dim ctlTime As Object 'TIME Hour/Minute/AMPM Label Object

        sReminder = "R_gbReminder_" & System.Convert.ToString(iTimer)
        sTime = "R_lblTime_" & System.Convert.ToString(iTimer)
        ctlTime = FindControl(sTime)
        ctlReminder = FindControl(sReminder)

        'Grab the Focus Colour and set to Silver
        ctlReminder.BackColor = Color.Silver

        'Display the Form
        TopMost = False
        frmTemp = New frmDate_Time
        frmTemp.ShowDialog()
        TopMost = gb_TopMost

        'Set the Focus Colour
        ctlReminder.BackColor = TabControl.SelectedTab.BackColor

        'Assign TIME Hour/Minute/AMPM Label Fields to SS_DTAD Hour/Minute/AMPM
        ctlTime.Text = "Time: " & SS_DTAD(iTimer).Hour & ":" & SS_DTAD(iTimer).Minute & " " & SS_DTAD(iTimer).AMPM

    End Sub

    Private Sub R_lblNotes_A_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblNotes_1.LinkClicked, R_lblNotes_2.LinkClicked, R_lblNotes_3.LinkClicked, R_lblNotes_4.LinkClicked, R_lblNotes_5.LinkClicked, R_lblNotes_6.LinkClicked, R_lblNotes_7.LinkClicked

        R_lblNotes_LinkClicked(R_gi_ReminderNumber)

    End Sub

    Private Sub R_lblNotes_LinkClicked(ByVal iTimer As Integer)

        Dim frmTemp As Form 'Form to Display
        Dim sReminder As String 'ReminderPanel Groupbox
        Dim sNotes As String 'NOTES Label
        Dim ctlReminder As Object 'ReminderPanel Groupbox Object
        Dim ctlNotes As Object 'NOTES Label Object

        sReminder = "R_gbReminder_" & System.Convert.ToString(iTimer)
        sNotes = "R_txtNotes_" & System.Convert.ToString(iTimer)
        ctlNotes = FindControl(sNotes)
        ctlReminder = FindControl(sReminder)

        'Grab the Focus Colour and set to Silver
        ctlReminder.BackColor = Color.Silver

        'Display the Form
        TopMost = False
        frmTemp = New frmDate_Notes
        frmTemp.ShowDialog()
        TopMost = gb_TopMost

        'Set the Focus Colour
        ctlReminder.BackColor = TabControl.SelectedTab.BackColor

        'Assign SS_DTAD Notes to NOTES Label
        ctlNotes.Text = SS_DTAD(iTimer).Notes
    End Sub

    Private Sub R_lblReminder_A_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles R_lblReminder_1.LinkClicked, R_lblReminder_2.LinkClicked, R_lblReminder_3.LinkClicked, R_lblReminder_4.LinkClicked, R_lblReminder_5.LinkClicked, R_lblReminder_6.LinkClicked, R_lblReminder_7.LinkClicked

        R_lblReminder_LinkClicked(R_gi_ReminderNumber)

    End Sub

    Private Sub R_lblReminder_LinkClicked(ByVal iTimer As Integer)

        'iTimer = AlarmNumber from 1 to 7
        Dim sName As String 'NAME Timer Label
        Dim sReminder As String 'ReminderPanel Groupbox
        Dim sDate As String 'DATE Month/Day/Year Label
        Dim sTime As String 'TIME Hour/Minute/AMPM Label
        Dim sNotes As String 'NOTES Label
        Dim sTemp As String
        Dim sOpt1 As String 'ON AlarmPanel/ReminderPanel OptionButton
        Dim sOpt2 As String 'OFF AlarmPanel/ReminderPanel OptionButton
        Dim ctlName As Object 'NAME Timer Label Object
        Dim ctlReminder As Object 'ReminderPanel Groupbox Object
        Dim ctlDate As Object 'DATE Month/Day/Year Label Object
        Dim ctlTime As Object 'TIME Hour/Minute/AMPM Label Object
        Dim ctlNotes As Object 'NOTES Label Object
        Dim ctlOpt1 As Object 'ON AlarmPanel/ReminderPanel OptionButton Object
        Dim ctlOpt2 As Object 'OFF AlarmPanel/ReminderPanel OptionButton Object

        sName = "R_lblReminder_" & System.Convert.ToString(iTimer)
        sOpt1 = "R_optOn_" & System.Convert.ToString(iTimer)
        sOpt2 = "R_optOff_" & System.Convert.ToString(iTimer)
        sReminder = "R_gbReminder_" & System.Convert.ToString(iTimer)
        sDate = "R_lblDate_" & System.Convert.ToString(iTimer)
        sTime = "R_lblTime_" & System.Convert.ToString(iTimer)
        sNotes = "R_txtNotes_" & System.Convert.ToString(iTimer)
        ctlName = FindControl(sName)
        ctlOpt1 = FindControl(sOpt1)
        ctlOpt2 = FindControl(sOpt2)
        ctlReminder = FindControl(sReminder)
        ctlDate = FindControl(sDate)
        ctlTime = FindControl(sTime)
        ctlNotes = FindControl(sNotes)

        R_gi_ReminderNumber = iTimer

        sTemp = CStr(ctlName.Text)
        ' The default caption "REMINDER #n" is stored as "<Default>" so it is not saved as a
        ' custom name.
        If sTemp = "REMINDER #" & R_gi_ReminderNumber Then sTemp = "<Default>"
        SS_DTAD(iTimer).Name = sTemp
        ' AlarmOn is kept as the text "True" or "False", and it is later compared as text.
        SS_DTAD(iTimer).AlarmOn = CStr(ctlOpt1.Checked)

        'Grab the Focus Colour and set to Black
        ctlReminder.BackColor = Color.Black

        'Display the Form
        TopMost = False
        ' Quick edit opens the short name dialog with profile "R". Otherwise the full date dialog
        ' opens.
        If gb_QuickEdit = True Then
            gs_QuickProfileName = "R"
            Dim frmTemp1 As New frmName_Quick
            frmTemp1.ShowDialog()
        Else
            Dim frmTemp1 As New frmDate
            frmTemp1.ShowDialog()
        End If
        TopMost = gb_TopMost

        'Set the Focus Colour
        If SS_DTAD(iTimer).BackColor = "<Transparent>" Then
            ctlReminder.BackColor = Color.DarkGray
        Else
            ctlReminder.BackColor = ColorTranslator.FromHtml(SS_DTAD(iTimer).BackColor)
        End If

        ' When a profile was copied in, the dialog may have replaced the whole record, so every
        ' label and the on/off choice are refreshed from SS_DTAD.
        If R_gbCopyFromProfiles = True Then
            'Change Text if "Copy From Profile" used
            ctlName.Text = SS_DTAD(iTimer).Name
            ' _Month goes through Month_AlphaToNumeric here, so the label shows the month as a
            ' number.
            ctlDate.Text = "Date: " & Month_AlphaToNumeric(SS_DTAD(iTimer)._Month) & "/" & SS_DTAD(iTimer)._Day & "/" & SS_DTAD(iTimer)._Year
            ctlTime.Text = "Time: " & SS_DTAD(iTimer).Hour & ":" & SS_DTAD(iTimer).Minute & " " & SS_DTAD(iTimer).AMPM
            ctlNotes.Text = SS_DTAD(iTimer).Notes
            If SS_DTAD(iTimer).AlarmOn = "True" Then
                ctlOpt1.Checked = True
            Else
                ' Off is shown by checking the Off button, since checking On only clears the other
                ' buttons in its group.
                ctlOpt2.Checked = True
            End If
        End If

    End Sub

    Private Sub R_Timer_Tick(ByVal iTimer As Integer)

        Dim i_ReturnMessage As Object  'AlarmDateAlert
        Dim sName As String 'Label Name to Fill
        Dim sReminder As String 'ReminderPanel Groupbox
        Dim sDate As String 'DATE Month/Day/Year Label
        Dim sTime As String 'TIME Hour/Minute/AMPM Label
        Dim sNotes As String 'NOTES Label
        Dim sOpt1 As String 'ON AlarmPanel/ReminderPanel OptionButton
        Dim sOpt2 As String 'OFF AlarmPanel/ReminderPanel OptionButton
        Dim sResetTimer As String 'TimerPanel Reset Time Label
        Dim sNotify As String 'NOTIFY Characters For Alarm Days Label
        Dim ctlName As Object 'Label Name to Fill Object
        Dim ctlReminder As Object 'ReminderPanel Groupbox Object
        Dim ctlDate As Object 'DATE Month/Day/Year Label Object
        Dim ctlTime As Object 'TIME Hour/Minute/AMPM Label Object
        Dim ctlNotes As Object 'NOTES Label Object
        Dim ctlOpt1 As Object 'ON AlarmPanel/ReminderPanel OptionButton Object
        Dim ctlOpt2 As Object 'OFF AlarmPanel/ReminderPanel OptionButton Object
        Dim ctlResetTimer As Object 'TimerPanel Reset Time Label Object
        Dim ctlNotify As Object 'NOTIFY Characters For Alarm Days Label Object

        'Timer Control Array Used for Alarms
        sName = "R_lblReminder_" & System.Convert.ToString(iTimer)
        sDate = "R_lblDate_" & System.Convert.ToString(iTimer)
        sTime = "R_lblTime_" & System.Convert.ToString(iTimer)
        sNotes = "R_lblNotes_" & System.Convert.ToString(iTimer)
        ' In this method ctlReminder holds the R_txtNotes_ textbox and ctlNotes holds the
        ' R_lblNotes_ link label, unlike in the other reminder methods.
        sReminder = "R_txtNotes_" & System.Convert.ToString(iTimer)
        sOpt1 = "R_optOn_" & System.Convert.ToString(iTimer)
        sOpt2 = "R_optOff_" & System.Convert.ToString(iTimer)
        sResetTimer = "R_lblReset_" & System.Convert.ToString(iTimer)
        sNotify = "R_lblAlert_" & System.Convert.ToString(iTimer)
        ctlName = FindControl(sName)
        ctlDate = FindControl(sDate)
        ctlTime = FindControl(sTime)
        ctlNotes = FindControl(sNotes)
        ctlReminder = FindControl(sReminder)
        ctlOpt1 = FindControl(sOpt1)
        ctlOpt2 = FindControl(sOpt2)
        ctlResetTimer = FindControl(sResetTimer)
        ctlNotify = FindControl(sNotify)

        'Set the Timer Control Array
        SetTimerControlArray()

        'Determine if Reminder Date has Past
        Dim i_Day As Short = CShort(CInt(SS_DTAD(iTimer)._Day))
        Dim i_Year As Short = CShort(CInt(SS_DTAD(iTimer)._Year))
        Dim i_Hour As Short = CShort(CInt(SS_DTAD(iTimer).Hour))
        Dim i_Minute As Short = CShort(CInt(SS_DTAD(iTimer).Minute))
        Dim s_AMPM As String = UCase(SS_DTAD(iTimer).AMPM)
        Dim i_Month As Short
        ' _Month may hold a number or a month name, and both forms are accepted here.
        If IsNumeric(SS_DTAD(iTimer)._Month) = True Then
            i_Month = CShort(SS_DTAD(iTimer)._Month)
        Else
            i_Month = CShort(Month_AlphaToNumeric(SS_DTAD(iTimer)._Month))
        End If
        i_ReturnMessage = AlarmDateAlert(i_Month, i_Day, i_Year, i_Hour, i_Minute, s_AMPM)
        If i_ReturnMessage = True Then
            'Check if Reminder Sounded
            If CBool(SS_DTAD(iTimer).Sounded) = True Then Return
            'Alarm Days
            ctlName.Visible = False
            ctlDate.Visible = False 'DATE Month/Day/Year Label
            ctlTime.Visible = False 'TIME Hour/Minute/AMPM Label
            ctlNotes.Visible = False 'NOTES Label
            ctlReminder.Visible = False 'NOTES Textbox
            ctlOpt1.Visible = False 'ON Alarm Time Radio
            ctlOpt2.Visible = False 'OFF Alarm Time Radio
            ctlResetTimer.Visible = False 'Timer Reset Time Visible
            ctlNotify.Visible = True 'Alert Message

            'Reset Timer
            o_R_Timer(iTimer).Enabled = False
            o_R_TimerUp(iTimer).Enabled = True

            'Create and Open an HTML Alert
            If SS_DTAD(iTimer).HTMLAlert = "True" Then
                R_PrepareNOpenHTMLAlert(iTimer)
            End If

            'Enter to Speed Up Interface Looks
            R_TimerUp_Tick(iTimer)
        End If

    End Sub

#Region "Timer_Tick Events"
    Private Sub R_TimerUp_Tick(ByVal iTimer As Integer)

        'Determines how sound will be played when Alarm goes Off

        Dim iSoundRecord As Object 'SOUND Array Record use for Error Checking
        Dim sSound As String 'SOUND Sound File Name
        Dim bValidSound As Boolean 'Detects if Sound is valid

        'Set the Timer Control Array
        SetTimerControlArray()

        'Determine if Sound is Valid
        sSound = SS_DTAD(iTimer).Sound
        ' A sound is playable only if its record exists (RecordExists gives -1 when it does not),
        ' its file exists and its extension is .WAV.
        iSoundRecord = Sound.RecordExists(sSound, False)
        bValidSound = False
        If iSoundRecord = -1 Then
            bValidSound = False
        ElseIf mFile.Exists(Sound.SOUD(CInt(iSoundRecord)).Location) = False Then
            bValidSound = False
        ElseIf CheckExtension(Sound.SOUD(CInt(iSoundRecord)).Location, ".WAV") = False Then
            bValidSound = False
        Else
            bValidSound = True
        End If

        ' bPlaying is checked so a repeating tick does not restart the wave from the beginning.
        If bValidSound = True Then
            'Play the Sound if it is not Playing
            Select Case iTimer
                Case 1
                    If R_PlayWave_1.bPlaying = False Then
                        R_TimerWavePlay(iTimer)
                    End If
                Case 2
                    If R_PlayWave_2.bPlaying = False Then
                        R_TimerWavePlay(iTimer)
                    End If
                Case 3
                    If R_PlayWave_3.bPlaying = False Then
                        R_TimerWavePlay(iTimer)
                    End If
                Case 4
                    If R_PlayWave_4.bPlaying = False Then
                        R_TimerWavePlay(iTimer)
                    End If
                Case 5
                    If R_PlayWave_5.bPlaying = False Then
                        R_TimerWavePlay(iTimer)
                    End If
                Case 6
                    If R_PlayWave_6.bPlaying = False Then
                        R_TimerWavePlay(iTimer)
                    End If
                Case 7
                    If R_PlayWave_7.bPlaying = False Then
                        R_TimerWavePlay(iTimer)
                    End If
            End Select
        Else
            'Timer is Done so, Shut Down UpTime Timer
            o_R_TimerUp(iTimer).Enabled = False

            'Start Alarm (Beep, Speak, Delay, etc)
            o_R_TimerBeep(iTimer).Enabled = True

        End If

    End Sub

    ''' <summary>
    ''' Callers must first make sure SS_DTAD(iTimer).Sound names an existing record, because the
    ''' result of RecordExists is used directly as an index. R_TimerUp_Tick only calls this after
    ''' that check.
    ''' </summary>
    Private Function R_TimerWavePlay(ByVal iTimer As Integer)

        Dim iRecord As Integer 'SOUND Record Number
        Dim sLocation As String 'SOUND Sound File Path
        Dim sSound As String 'SOUND Sound File Name

        sSound = SS_DTAD(iTimer).Sound
        iRecord = CInt(Sound.RecordExists(sSound, False))
        sLocation = Sound.SOUD(iRecord).Location

        ' Slots 1 to 7 each map to their own numbered WaveFile field. Adding a slot means adding a
        ' field and a Case here.
        Select Case iTimer
            Case 1
                R_PlayWave_1.Filename = sLocation
                ' The current wave is stopped before the new file name is opened, so an earlier
                ' play on the same slot is dropped before reopening.
                R_PlayWave_1.StopPlay()
                R_PlayWave_1.OpenFile()
                R_PlayWave_1.Play()
            Case 2
                R_PlayWave_2.Filename = sLocation
                R_PlayWave_2.StopPlay()
                R_PlayWave_2.OpenFile()
                R_PlayWave_2.Play()
            Case 3
                R_PlayWave_3.Filename = sLocation
                R_PlayWave_3.StopPlay()
                R_PlayWave_3.OpenFile()
                R_PlayWave_3.Play()
            Case 4
                R_PlayWave_4.Filename = sLocation
                R_PlayWave_4.StopPlay()
                R_PlayWave_4.OpenFile()
                R_PlayWave_4.Play()
            Case 5
                R_PlayWave_5.Filename = sLocation
                R_PlayWave_5.StopPlay()
                R_PlayWave_5.OpenFile()
                R_PlayWave_5.Play()
            Case 6
                R_PlayWave_6.Filename = sLocation
                R_PlayWave_6.StopPlay()
                R_PlayWave_6.OpenFile()
                R_PlayWave_6.Play()
            Case 7
                R_PlayWave_7.Filename = sLocation
                R_PlayWave_7.StopPlay()
                R_PlayWave_7.OpenFile()
                R_PlayWave_7.Play()
        End Select

    End Function
#End Region

    ''' <summary>
    ''' Returns True once the reminder's moment is at or before the system clock. It compares year,
    ''' then month, then day, then hour, then minute, and the first field that differs decides. For
    ''' example, a reminder of 2/1 against a system date of 1/31 in the same year returns False on
    ''' the month alone, whatever the day. A reminder of 1/31 of the previous year returns True on
    ''' the year.
    ''' </summary>
    Private Function AlarmDateAlert(ByVal iMonth As Integer, ByVal iDay As Integer, ByVal iYear As Integer, ByVal iHour As Integer, ByVal iMinute As Integer, ByVal sAMPM As String) As Boolean

        'Called from R_Timer_Tick procedure
        'Checks to See if An Alarm has Expired Before System Date/Time
        Dim iTime1 As Integer
        Dim iTime2 As Integer
        Dim iSysDay As Short
        Dim iSysYear As Short
        Dim iSysMonth As Short
        Dim iSysHour As Short
        Dim iSysMinute As Short
        Dim sAMPM2 As String

        iSysYear = CShort(SystemYear())
        iSysMonth = CShort(SystemMonth(False))
        iSysDay = CShort(ReturnDayFromDate(SystemDate()))
        iSysHour = CShort(CInt(SystemTime_Hour(False)))
        iSysMinute = CShort(CInt(SystemTime_Minute()))
        sAMPM2 = UCase(SystemTime_AMPM("AMPM"))

        If iYear > iSysYear Then
            'Above Year, Return False
            Return False
        ElseIf iYear < iSysYear Then
            'Below Year, Return True
            Return True
        End If

        If iMonth > iSysMonth Then
            'Above Month, Return False
            Return False
        ElseIf iMonth < iSysMonth Then
            'Below Month, Return True
            Return True
        End If

        If iDay > iSysDay Then
            'Above Day, Return False
            Return False
        ElseIf iDay < iSysDay Then
            'Below Day, Return True
            Return True
        End If

        ' The hour is compared as Time_StandardToMilitary(iHour, sAMPM) against
        ' SystemTime_Hour(True), so AM/PM takes part only through that call.
        iTime1 = Time_StandardToMilitary(iHour, sAMPM)
        iTime2 = CInt(SystemTime_Hour(True))
        If iTime1 > iTime2 Then
            'Above Hour, Return False
            Return False
        ElseIf iTime1 < iTime2 Then
            'Below Hour, Return True
            Return True
        End If

        ' At this point the date and hour match the clock, so an equal minute counts as due. A
        ' reminder set for 3:05 fires during the 3:05 minute, not after it.
        If iMinute > iSysMinute Then
            'Above Minute, Return False
            Return False
        Else
            'Below iMinute, Return True
            Return True
        End If

    End Function

    Private Sub R_optOn_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_optOn_1.CheckedChanged, R_optOn_2.CheckedChanged, R_optOn_3.CheckedChanged, R_optOn_4.CheckedChanged, R_optOn_5.CheckedChanged, R_optOn_6.CheckedChanged, R_optOn_7.CheckedChanged

        ' Radio buttons set while the form loads do not count as user changes.
        If gb_MainFormLoad = True Then Return

        R_optOn_CheckedChanged(R_gi_ReminderNumber)

    End Sub

    Private Sub R_optOff_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles R_optOff_1.CheckedChanged, R_optOff_2.CheckedChanged, R_optOff_3.CheckedChanged, R_optOff_4.CheckedChanged, R_optOff_5.CheckedChanged, R_optOff_6.CheckedChanged, R_optOff_7.CheckedChanged

        ' Radio buttons set while the form loads do not count as user changes.
        If gb_MainFormLoad = True Then Return

        R_optOff_CheckedChanged(R_gi_ReminderNumber)

    End Sub

    Private Sub R_optOn_CheckedChanged(ByVal iTimer As Integer)

        'Turn "On" a particular reminder: its date and time are checked on every R_Timer tick
        o_R_Timer(iTimer).Enabled = True

    End Sub

    Private Sub R_optOff_CheckedChanged(ByVal iTimer As Integer)

        'Turn "Off" a particular reminder
        o_R_Timer(iTimer).Enabled = False

    End Sub

    Private Sub R_lblAlert_LinkClicked(ByVal iTimer As Integer)

        ' Turn off a sounding reminder and show it as sounded, as frmMain_Load does: only the
        ' reset link and the disabled name

        Dim sName As String 'NAME Reminder Label
        Dim sResetTimer As String 'Reminder Reset Label
        Dim sNotify As String 'Alert Message Label
        Dim ctlName As Object 'NAME Reminder Label Object
        Dim ctlResetTimer As Object 'Reminder Reset Label Object
        Dim ctlNotify As Object 'Alert Message Label Object

        sName = "R_lblReminder_" & System.Convert.ToString(iTimer)
        sResetTimer = "R_lblReset_" & System.Convert.ToString(iTimer)
        sNotify = "R_lblAlert_" & System.Convert.ToString(iTimer)
        ctlName = FindControl(sName)
        ctlResetTimer = FindControl(sResetTimer)
        ctlNotify = FindControl(sNotify)

        o_R_TimerUp(iTimer).Enabled = False
        o_R_TimerBeep(iTimer).Enabled = False

        ctlNotify.Visible = False
        ctlResetTimer.Visible = True
        ctlName.Visible = True
        ctlName.Enabled = False

        ' Only reminders 1 to 7 have a wave. Any other number stops no sound.
        Select Case iTimer
            Case 1
                R_PlayWave_1.StopPlay()
            Case 2
                R_PlayWave_2.StopPlay()
            Case 3
                R_PlayWave_3.StopPlay()
            Case 4
                R_PlayWave_4.StopPlay()
            Case 5
                R_PlayWave_5.StopPlay()
            Case 6
                R_PlayWave_6.StopPlay()
            Case 7
                R_PlayWave_7.StopPlay()
        End Select

        ' Saved with the screenshot, so the next start shows it as sounded too and R_Timer_Tick
        ' does not set it off again.
        SS_DTAD(iTimer).Sounded = "True"

    End Sub

    Private Sub R_lblReset_LinkClicked(ByVal iTimer As Integer)

        ' Show a sounded reminder's date, time, notes and options again

        Dim sName As String 'NAME Reminder Label
        Dim sDate As String 'DATE Month/Day/Year Label
        Dim sTime As String 'TIME Hour/Minute/AMPM Label
        Dim sNotesLabel As String 'NOTES Label
        Dim sNotes As String 'NOTES Textbox
        Dim sOpt1 As String 'ON AlarmPanel/ReminderPanel OptionButton
        Dim sOpt2 As String 'OFF AlarmPanel/ReminderPanel OptionButton
        Dim sResetTimer As String 'Reminder Reset Label
        Dim ctlName As Object 'NAME Reminder Label Object
        Dim ctlDate As Object 'DATE Month/Day/Year Label Object
        Dim ctlTime As Object 'TIME Hour/Minute/AMPM Label Object
        Dim ctlNotesLabel As Object 'NOTES Label Object
        Dim ctlNotes As Object 'NOTES Textbox Object
        Dim ctlOpt1 As Object 'ON AlarmPanel/ReminderPanel OptionButton Object
        Dim ctlOpt2 As Object 'OFF AlarmPanel/ReminderPanel OptionButton Object
        Dim ctlResetTimer As Object 'Reminder Reset Label Object

        sName = "R_lblReminder_" & System.Convert.ToString(iTimer)
        sDate = "R_lblDate_" & System.Convert.ToString(iTimer)
        sTime = "R_lblTime_" & System.Convert.ToString(iTimer)
        sNotesLabel = "R_lblNotes_" & System.Convert.ToString(iTimer)
        sNotes = "R_txtNotes_" & System.Convert.ToString(iTimer)
        sOpt1 = "R_optOn_" & System.Convert.ToString(iTimer)
        sOpt2 = "R_optOff_" & System.Convert.ToString(iTimer)
        sResetTimer = "R_lblReset_" & System.Convert.ToString(iTimer)
        ctlName = FindControl(sName)
        ctlDate = FindControl(sDate)
        ctlTime = FindControl(sTime)
        ctlNotesLabel = FindControl(sNotesLabel)
        ctlNotes = FindControl(sNotes)
        ctlOpt1 = FindControl(sOpt1)
        ctlOpt2 = FindControl(sOpt2)
        ctlResetTimer = FindControl(sResetTimer)

        ' The check stays off: it starts again only when the reminder is switched On.
        SS_DTAD(iTimer).Sounded = "False"

        ctlResetTimer.Visible = False
        ctlDate.Visible = True
        ctlTime.Visible = True
        ctlNotesLabel.Visible = True
        ctlNotes.Visible = True
        ctlOpt1.Visible = True
        ctlOpt2.Visible = True
        ctlName.Enabled = True

    End Sub

    ''' <summary>
    ''' Writes a page with the reminder's name, date, time and notes, as its labels show them, into
    ''' PROGRAM.HTMLDirectory (Reminder_1.htm for reminder 1), and opens it in the browser.
    ''' </summary>
    Private Sub R_PrepareNOpenHTMLAlert(ByVal iTimer As Integer)

        Dim sFile As String 'HTML Alert File
        Dim sName As String 'NAME Reminder Label Text
        Dim sHTML As String 'HTML Alert Page

        sFile = PROGRAM.HTMLDirectory & "Reminder_" & System.Convert.ToString(iTimer) & ".htm"
        sName = System.Net.WebUtility.HtmlEncode(FindControl("R_lblReminder_" & System.Convert.ToString(iTimer)).Text)

        ' Notes are encoded too, so a default such as "<enter info about reminder>" shows as text.
        sHTML = "<html><head><title>" & sName & "</title></head><body>" & _
                "<h1>" & sName & "</h1>" & _
                "<p>" & FindControl("R_lblDate_" & System.Convert.ToString(iTimer)).Text & "</p>" & _
                "<p>" & FindControl("R_lblTime_" & System.Convert.ToString(iTimer)).Text & "</p>" & _
                "<p>" & System.Net.WebUtility.HtmlEncode(FindControl("R_txtNotes_" & System.Convert.ToString(iTimer)).Text) & "</p>" & _
                "</body></html>"

        mFile.Save(sFile, sHTML)
        mBrowser._Open(sFile)

    End Sub

#End Region

End Class
