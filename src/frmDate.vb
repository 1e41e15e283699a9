Option Explicit On
Imports System.Drawing.Color
Imports System.IO.File
Imports System.Drawing
Imports System.Data
Imports mDateTime
Imports mFile
Imports mDirectory
Imports mNewLine_Tab
Imports mDisplay
Imports mString
Imports mSound
Imports mInternet_Browsing
Imports Microsoft.Win32.Registry
Imports mTextbox
Imports mListbox
Imports mColor
Imports mCombobox
Imports mGlobals

Public Class frmDate
    Inherits System.Windows.Forms.Form

    Public Sub New()
        MyBase.New()

        ' This call is required by the Windows Form Designer.
        InitializeComponent()

        ' Add any initialization after the InitializeComponent() call

    End Sub

    ''' <summary>
    ''' Sentinel entry added at the end of the list. Typed names that start with "!" or "&lt;" leave
    ''' save disabled, so a saved record cannot take this label or "&lt;Default&gt;".
    ''' </summary>
    Private Const cNewDateAlarm As String = "!New Alarm!"
    Private bRepeatWave As Boolean = False
    ''' <summary>
    ''' One player is reused for every preview, and cmdPlay_Click replaces its Filename before each
    ''' play.
    ''' </summary>
    Private PlayWave As New WaveFile(Sound.SOUD(4).Location)
    ''' <summary>
    ''' These hold the last hour and minute that passed validation. The TextChanged handlers put
    ''' them back when the input is rejected.
    ''' </summary>
    Private i_Hour As Integer = 0
    Private i_Minute As Integer = 0
    Private i_Second As Integer = 0
    ''' <summary>
    ''' True while Load runs, so cboMonth_SelectedIndexChanged does not rebuild the day list while
    ''' the combo boxes are still being filled.
    ''' </summary>
    Private b_FormLoading As Boolean

    ''' <summary>
    ''' The day list is sized for the current month, and the years run from the current year to 25
    ''' years later. Selecting the stored name raises lstDate_SelectedIndexChanged, which fills the
    ''' editors.
    ''' </summary>
    Private Sub frmDate_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i_ReminderNo As Integer = R_gi_ReminderNumber
        b_FormLoading = True
        Text = "Day Reminder #" & i_ReminderNo & " Settings"
        ' Cleared on every open, so the caller sees no copy unless lblChange_LinkClicked sets it
        ' again before closing.
        R_gbCopyFromProfiles = False
        cboMonth_PopulateList()
        PopulateWithNumerics(cboDay, 1, DaysInMonth(SystemMonth(False)), True)
        PopulateWithNumerics(cboYear, SystemYear(), (SystemYear() + 25), True)
        lstDate_PopulateList()
        cboSound_PopulateList()
        cboAMPM.Items.Add("am")
        cboAMPM.Items.Add("pm")
        lstDate.SelectedItem = ScreenShot.SS_DTAD(i_ReminderNo).Name
        ' When the stored name is not in the list, nothing is selected. The reminder's own values
        ' are then loaded straight from its slot, and its name is shown for editing.
        If lstDate.SelectedItem = String.Empty Then
            Call lblSnapShot_Click(sender, e)
            txtDate.Text = ScreenShot.SS_DTAD(i_ReminderNo).Name
        End If
        b_FormLoading = False
    End Sub
    ''' <summary>
    ''' Entries start at index 1, so SOUD(0) is never offered.
    ''' </summary>
    Private Function cboSound_PopulateList()
        cboSound.Items.Clear()
        For i As Short = 1 To Sound.SOU_DIAG.UBound
            cboSound.Items.Add(Sound.SOUD(i).Name)
        Next

    End Function
    ''' <summary>
    ''' Records 1 to UBound are listed in index order, with the new-alarm sentinel always last.
    ''' </summary>
    Private Function lstDate_PopulateList()
        lstDate.Items.Clear()
        For i As Short = 1 To DateAlarm.DTA_DIAG.UBound
            lstDate.Items.Add(DateAlarm.DTAD(i).Name)
        Next
        lstDate.Items.Add(cNewDateAlarm)
    End Function
    Private Function cboMonth_PopulateList()
        cboMonth.Items.Clear()
        PopulateWithMonths(cboMonth)
    End Function

    ''' <summary>
    ''' An empty selection disables every editor and exits. Otherwise the editors are enabled, and a
    ''' stored record with that name is loaded. "&lt;Default&gt;" and the sentinel then get special
    ''' handling: "&lt;Default&gt;" cannot be renamed or deleted. The sentinel resets to defaults
    ''' and disables Save until txtDate_TextChanged sees an acceptable name.
    ''' </summary>
    Private Sub lstDate_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lstDate.SelectedIndexChanged
        Dim s_Name As String = lstDate.SelectedItem
        If s_Name = String.Empty Then
            lblSave.Enabled = False
            lblDelete.Enabled = False
            cboMonth.Enabled = False
            cboDay.Enabled = False
            cboYear.Enabled = False
            optOn.Enabled = False
            optOff.Enabled = False
            txtHour.Enabled = False
            txtMinute.Enabled = False
            cboAMPM.Enabled = False
            cboSound.Enabled = False
            txtDate.Enabled = False
            txtNotes.Enabled = False
            chkHTML.Enabled = False
            lblChange.Enabled = False
            Exit Sub
        End If
        cboMonth.Enabled = True
        cboDay.Enabled = True
        cboYear.Enabled = True
        optOn.Enabled = True
        optOff.Enabled = True
        txtHour.Enabled = True
        txtMinute.Enabled = True
        cboAMPM.Enabled = True
        cboSound.Enabled = True
        txtNotes.Enabled = True
        chkHTML.Enabled = True
        If s_Name = cNewDateAlarm Then
            lblChange.Enabled = False
        Else
            lblChange.Enabled = True
        End If
        ' RecordExists returns -1 when no record has this name. The same index is reused further
        ' down for the name text.
        Dim v_Index As Object
        v_Index = DateAlarm.RecordExists(s_Name, False)
        If v_Index > -1 Then
            cboMonth.Text = DateAlarm.DTAD(v_Index)._Month
            cboDay.Text = DateAlarm.DTAD(v_Index)._Day
            cboYear.Text = DateAlarm.DTAD(v_Index)._Year
            If DateAlarm.DTAD(v_Index).AlarmOn = "True" Then
                optOn.Checked = True
            Else
                optOff.Checked = True
            End If
            txtHour.Text = DateAlarm.DTAD(v_Index).Hour
            txtMinute.Text = DateAlarm.DTAD(v_Index).Minute
            cboAMPM.Text = DateAlarm.DTAD(v_Index).AMPM
            cboSound.Text = DateAlarm.DTAD(v_Index).Sound
            txtNotes.Text = DateAlarm.DTAD(v_Index).Notes
            chkHTML.Checked = DateAlarm.DTAD(v_Index).HTMLAlert
            ' "<Transparent>" is stored for no color and shown as DarkGray. Saving maps DarkGray
            ' back to "<Transparent>".
            If DateAlarm.DTAD(v_Index).BackColor = "<Transparent>" Then
                cmdColor.BackColor = Color.DarkGray
            Else
                cmdColor.BackColor = ColorTranslator.FromHtml(DateAlarm.DTAD(v_Index).BackColor)
            End If
        End If
        Dim b_SaveButton As Boolean = True
        Dim b_DeleteButton As Boolean = True
        Dim b_DateName As Boolean = True
        If s_Name = "<Default>" Then
            b_DateName = False
            b_DeleteButton = False
            txtDate.Text = vbNullString
        ElseIf s_Name = cNewDateAlarm Then
            ' New-alarm defaults: the current month, the last day of that month (for example 30 in
            ' April), the current year, 6:00 am, alarm off, default sound.
            cboMonth.Text = SystemMonth(True)
            cboDay.Text = DaysInMonth(SystemMonth(False))
            cboYear.Text = SystemYear()
            optOff.Checked = True
            txtHour.Text = "6"
            txtMinute.Text = "00"
            cboAMPM.Text = "am"
            cboSound.Text = "<Default>"
            txtNotes.Text = "<enter info about reminder>"
            chkHTML.Checked = "True"
            cmdColor.BackColor = Color.DarkGray
            b_SaveButton = False
            b_DeleteButton = False
            txtDate.Text = vbNullString
        Else
            txtDate.Text = DateAlarm.DTAD(v_Index).Name
        End If
        lblSave.Enabled = b_SaveButton
        lblDelete.Enabled = b_DeleteButton
        txtDate.Enabled = b_DateName
    End Sub
    ''' <summary>
    ''' Accepts whole values from 0 to 59. Anything else puts back i_Minute, which re-raises this
    ''' handler with an accepted value, and highlights the text. Example: typing 75 after 30
    ''' restores "30". A fractional entry such as 5.5 passes the range check, and CInt stores 6.
    ''' </summary>
    Private Sub txtMinute_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinute.TextChanged
        Dim b_HighlightText As Boolean = False
        Dim s_Value As String = txtMinute.Text
        If Not IsNumeric(s_Value) Then
            txtMinute.Text = CStr(i_Minute)
            b_HighlightText = True
        ElseIf CDbl(txtMinute.Text) > 59 Or CDbl(txtMinute.Text) < 0 Then
            txtMinute.Text = CStr(i_Minute)
            b_HighlightText = True
        Else
            i_Minute = CInt(s_Value)
        End If
        If b_HighlightText = True Then
            HighlightText(txtMinute)
        End If
    End Sub
    ''' <summary>
    ''' Same scheme as the minute box, but the hour range is 1 to 12 because am or pm comes from
    ''' cboAMPM.
    ''' </summary>
    Private Sub txtHour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHour.TextChanged
        Dim b_HighlightText As Boolean = False
        Dim s_Value As String = txtHour.Text
        If Not IsNumeric(s_Value) Then
            txtHour.Text = CStr(i_Hour)
            b_HighlightText = True
        ElseIf CDbl(txtHour.Text) > 12 Or CDbl(txtHour.Text) < 1 Then
            txtHour.Text = CStr(i_Hour)
            b_HighlightText = True
        Else
            i_Hour = CInt(s_Value)
        End If
        If b_HighlightText = True Then
            HighlightText(txtHour)
        End If
    End Sub
    ''' <summary>
    ''' Looks up the chosen sound by name. "&lt;Default&gt;" only beeps. A sound that is not found,
    ''' or a file without a .WAV extension, shows an error and returns focus to the sound list.
    ''' Otherwise the file plays, and Play stays disabled until tmrSoundPlay sees playback end.
    ''' </summary>
    Private Sub cmdPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
        Dim s_SoundName As String
        s_SoundName = cboSound.Text
        Dim v_Index As Integer = CInt(Sound.RecordExists(s_SoundName, False))
        Dim s_SoundPath As String
        If v_Index > -1 Then
            If s_SoundName = "<Default>" Then
                Beep()
                Exit Sub
            End If
            s_SoundPath = Sound.SOUD(v_Index).Location
            If Not CheckExtension(s_SoundPath, ".WAV") Then
                MsgBox("Sound must be a wave file! Please go back to Sound settings and update file using .WAV format.", MsgBoxStyle.Critical, "WAV File Error!")
                cboSound.Select()
                Exit Sub
            End If
        Else
            MsgBox("Sound file cannot be located. Please go back to Sound settings and update file location of sound!", MsgBoxStyle.Critical, "Sound Error!")
            Call cboSound.Select()
            Exit Sub
        End If
        PlayWave.Filename = s_SoundPath
        PlayWave.OpenFile()
        PlayWave.Play()
        cmdPlay.Enabled = False
        tmrSoundPlay.Enabled = True
    End Sub
    ''' <summary>
    ''' Polls the player and re-enables Play once bPlaying is no longer True.
    ''' </summary>
    Private Sub tmrSoundPlay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSoundPlay.Tick
        If PlayWave.bPlaying <> True Then
            tmrSoundPlay.Enabled = False
            cmdPlay.Enabled = True
        End If
    End Sub
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        Call PlayWave.StopPlay()
    End Sub
    ''' <summary>
    ''' While any entry other than "&lt;Default&gt;" is selected, Save is disabled for an empty name
    ''' or one that begins with "&lt;" or "!". Those prefixes are kept for the list's special
    ''' entries.
    ''' </summary>
    Private Sub txtDate_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtDate.TextChanged
        Dim s_DateName As String = txtDate.Text
        Dim s_DateComb As String = lstDate.Text
        Dim b_SaveButton As Boolean = True
        If s_DateComb <> "<Default>" Then
            If mString.IsEmpty(s_DateName) = True Then
                b_SaveButton = False
            End If
            If (Strings.Left(s_DateName, 1) = "<") Then
                b_SaveButton = False
            ElseIf (Strings.Left(s_DateName, 1) = "!") Then
                b_SaveButton = False
            End If
        End If
        lblSave.Enabled = b_SaveButton
    End Sub
    ''' <summary>
    ''' Takes the name from txtDate, or from the list selection when the box is empty (as it is for
    ''' "&lt;Default&gt;"). An existing name overwrites its record. A new name is appended at UBound
    ''' + 1.
    ''' </summary>
    Private Sub lblSave_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSave.LinkClicked
        Dim s_DateName As String = txtDate.Text
        Dim v_Index As Object
        If mString.IsEmpty(s_DateName) = True Then
            s_DateName = lstDate.SelectedItem
        End If
        If mString.IsEmpty(s_DateName) = True Then
            MsgBox("Please enter a valid date name!", MsgBoxStyle.Critical, "Error!")
            HighlightText(txtDate)
            Exit Sub
        End If
        v_Index = DateAlarm.RecordExists(s_DateName, False)
        If v_Index = -1 Then
            ' Caps the store at 99 records. For example, UBound 98 grows to 99, and the next new
            ' name is refused.
            If DateAlarm.DTA_DIAG.UBound >= 99 Then
                MsgBox("You have reached the maximum alloted profile space." & NL(2) & _
                "Please delete an existing profile in order to add another one.", MsgBoxStyle.Exclamation, "Profile Space")
                Exit Sub
            End If
            DateAlarm.DTA_DIAG.UBound = DateAlarm.DTA_DIAG.UBound + 1
            v_Index = DateAlarm.DTA_DIAG.UBound
        End If
        DateAlarm.DTAD(v_Index).Name = s_DateName
        DateAlarm.DTAD(v_Index)._Month = cboMonth.Text
        DateAlarm.DTAD(v_Index)._Day = cboDay.Text
        DateAlarm.DTAD(v_Index)._Year = cboYear.Text
        DateAlarm.DTAD(v_Index).AlarmOn = optOn.Checked
        DateAlarm.DTAD(v_Index).Hour = txtHour.Text
        DateAlarm.DTAD(v_Index).Minute = txtMinute.Text
        DateAlarm.DTAD(v_Index).AMPM = cboAMPM.Text
        DateAlarm.DTAD(v_Index).Sound = cboSound.Text
        DateAlarm.DTAD(v_Index).Notes = txtNotes.Text
        DateAlarm.DTAD(v_Index).HTMLAlert = chkHTML.Checked
        ' A DarkGray button is saved as "<Transparent>", so DarkGray itself can never be stored as
        ' a real color.
        If Compare(cmdColor.BackColor, Color.DarkGray) = True Then
            DateAlarm.DTAD(v_Index).BackColor = "<Transparent>"
        Else
            DateAlarm.DTAD(v_Index).BackColor = GetHexColor(cmdColor.BackColor)
        End If
        DateAlarm.SaveData(False)
        Beep()
        ' The list is rebuilt because a new name may have been appended. Reselecting the name
        ' reloads the editors from the saved record.
        lstDate_PopulateList()
        lstDate.SelectedItem = s_DateName
    End Sub
    ''' <summary>
    ''' Copies the editor values into this reminder's screenshot slot. "&lt;Default&gt;" is stored
    ''' under a numbered name, for example "REMINDER #3" for reminder 3. The flag tells the caller
    ''' the slot changed before the form closes.
    ''' </summary>
    Private Sub lblChange_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblChange.LinkClicked
        Dim s_DateName As String = lstDate.Text
        Dim i_ReminderNo As Integer = R_gi_ReminderNumber
        If s_DateName = "<Default>" Then
            s_DateName = "REMINDER #" & i_ReminderNo
        End If
        ScreenShot.SS_DTAD(i_ReminderNo).Name = s_DateName
        ScreenShot.SS_DTAD(i_ReminderNo)._Month = cboMonth.Text
        ScreenShot.SS_DTAD(i_ReminderNo)._Day = cboDay.Text
        ScreenShot.SS_DTAD(i_ReminderNo)._Year = cboYear.Text
        ScreenShot.SS_DTAD(i_ReminderNo).AlarmOn = optOn.Checked
        ScreenShot.SS_DTAD(i_ReminderNo).Hour = txtHour.Text
        ScreenShot.SS_DTAD(i_ReminderNo).Minute = txtMinute.Text
        ScreenShot.SS_DTAD(i_ReminderNo).AMPM = cboAMPM.Text
        ScreenShot.SS_DTAD(i_ReminderNo).Sound = cboSound.Text
        ScreenShot.SS_DTAD(i_ReminderNo).Notes = txtNotes.Text
        ScreenShot.SS_DTAD(i_ReminderNo).HTMLAlert = chkHTML.Checked
        If Compare(cmdColor.BackColor, Color.DarkGray) = True Then
            ScreenShot.SS_DTAD(i_ReminderNo).BackColor = "<Transparent>"
        Else
            ScreenShot.SS_DTAD(i_ReminderNo).BackColor = GetHexColor(cmdColor.BackColor)
        End If
        R_gbCopyFromProfiles = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' Rebuilds the day list for the chosen month, treating SelectedIndex + 1 as the month number.
    ''' It keeps the typed day but clamps it to the month's length, so 31 becomes 30 when April is
    ''' picked.
    ''' </summary>
    Private Sub cboMonth_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cboMonth.SelectedIndexChanged
        If b_FormLoading = True Then
            Exit Sub
        End If
        Dim i_Day As Integer = CInt(cboDay.Text)
        Dim i_Month As Integer = cboMonth.SelectedIndex + 1
        Dim i_DaysInMonth As Integer = CInt(DaysInMonth(cboMonth.SelectedIndex + 1))
        cboDay.Items.Clear()
        PopulateWithNumerics(cboDay, 1, DaysInMonth(i_Month), True)
        If i_Day > i_DaysInMonth Then
            cboDay.Text = CStr(i_DaysInMonth)
        Else
            cboDay.Text = CStr(i_Day)
        End If
    End Sub
    ''' <summary>
    ''' Deselects the list and resets the editors to the new-alarm defaults. The color button is
    ''' left unchanged.
    ''' </summary>
    Private Sub lblClear_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblClear.LinkClicked
        ClearSelection(lstDate)
        cboMonth.Text = SystemMonth(True)
        cboDay.Text = DaysInMonth(SystemMonth(False))
        cboYear.Text = SystemYear()
        optOff.Checked = True
        txtHour.Text = "6"
        txtMinute.Text = "00"
        cboAMPM.Text = "am"
        cboSound.Text = "<Default>"
        txtNotes.Text = "<enter info about reminder>"
        chkHTML.Checked = "True"
        txtDate.Text = vbNullString
    End Sub
    ''' <summary>
    ''' "&lt;Default&gt;" and the sentinel are never deleted. A deleted record is saved at once, the
    ''' list is rebuilt, and "&lt;Default&gt;" is selected, which reloads the editors.
    ''' </summary>
    Private Sub lblDelete_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDelete.LinkClicked
        Dim s_DateName As String = lstDate.Text
        Dim b_Continue As Boolean = True
        If s_DateName = cNewDateAlarm Then
            b_Continue = False
        ElseIf s_DateName = "<Default>" Then
            b_Continue = False
        End If
        If b_Continue = False Then Exit Sub

        Dim v_Index As Object
        v_Index = DateAlarm.RecordExists(s_DateName, False)
        If v_Index > -1 Then
            DateAlarm.DeleteRecord(v_Index)
            DateAlarm.SaveData(False)
            Beep()
            lstDate_PopulateList()
            lstDate.SelectedItem = "<Default>"
        End If
    End Sub
    ''' <summary>
    ''' Pads a single-digit minute, so "5" becomes "05". The reassignment re-raises
    ''' txtMinute_TextChanged, which accepts it.
    ''' </summary>
    Private Sub txtMinute_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMinute.Leave
        Dim s_Minute As String = txtMinute.Text
        If Len(s_Minute) = 1 Then
            s_Minute = "0" & s_Minute
            txtMinute.Text = s_Minute
        End If
    End Sub

    ''' <summary>
    ''' Reloads the editors from this reminder's screenshot slot, using the same color mapping as a
    ''' stored record, then beeps to confirm.
    ''' </summary>
    Private Sub lblSnapShot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSnapShot.Click
        Dim i_ReminderNo As Integer = R_gi_ReminderNumber
        cboMonth.Text = ScreenShot.SS_DTAD(i_ReminderNo)._Month
        cboDay.Text = ScreenShot.SS_DTAD(i_ReminderNo)._Day
        cboYear.Text = ScreenShot.SS_DTAD(i_ReminderNo)._Year
        If ScreenShot.SS_DTAD(i_ReminderNo).AlarmOn = "True" Then
            optOn.Checked = True
        Else
            optOff.Checked = True
        End If
        txtHour.Text = ScreenShot.SS_DTAD(i_ReminderNo).Hour
        txtMinute.Text = ScreenShot.SS_DTAD(i_ReminderNo).Minute
        cboAMPM.Text = ScreenShot.SS_DTAD(i_ReminderNo).AMPM
        cboSound.Text = ScreenShot.SS_DTAD(i_ReminderNo).Sound
        txtNotes.Text = ScreenShot.SS_DTAD(i_ReminderNo).Notes
        chkHTML.Checked = ScreenShot.SS_DTAD(i_ReminderNo).HTMLAlert
        If ScreenShot.SS_DTAD(i_ReminderNo).BackColor = "<Transparent>" Then
            cmdColor.BackColor = Color.DarkGray
        Else
            cmdColor.BackColor = ColorTranslator.FromHtml(ScreenShot.SS_DTAD(i_ReminderNo).BackColor)
        End If

        Beep()
    End Sub

    ''' <summary>
    ''' Passes the current date to frmDate_Date as Month/Day/Year text with gb_FromDateForm set.
    ''' After the modal dialog closes, the month, day and year globals it leaves are read back, with
    ''' the month converted from a number to its name.
    ''' </summary>
    Private Sub cmdCalendar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCalendar.Click
        gb_FromDateForm = True
        Dim s_DateFormat As String = cboMonth.Text & "/" & cboDay.Text & "/" & cboYear.Text
        gs_frmDate_Date = s_DateFormat
        Dim frm As New frmDate_Date
        frm.ShowDialog()
        frm.Dispose()
        cboMonth.Text = Month_NumericToAlpha(gi_frmDate_Date_Month)
        cboDay.Text = gi_frmDate_Date_Day
        cboYear.Text = gi_frmDate_Date_Year
        gb_FromDateForm = False

    End Sub
    ''' <summary>
    ''' If the chosen color cannot be assigned, the error handler asks whether to pick another
    ''' color, and Yes resumes at ColorDialogProc to reopen the dialog. TestBox is set first, so a
    ''' failure there leaves cmdColor unchanged.
    ''' </summary>
    Private Sub cmdColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColor.Click
        On Error GoTo EH
ColorDialogProc:

        ColorDialog.Color = cmdColor.BackColor
        Dim b_Proceed As DialogResult = ColorDialog.ShowDialog()
        If b_Proceed = Windows.Forms.DialogResult.OK Then
            TestBox.BackColor = AssignToAnotherControl(ColorDialog.Color)
            cmdColor.BackColor = ColorDialog.Color
        End If
        Exit Sub
EH:
        Dim I_Ans As MsgBoxResult
        I_Ans = MsgBox("The application was unable to accept the color you assigned. Would you like to pick another color?", MsgBoxStyle.YesNo + MsgBoxStyle.Information, "")
        If I_Ans = MsgBoxResult.Yes Then Resume ColorDialogProc
    End Sub

End Class
