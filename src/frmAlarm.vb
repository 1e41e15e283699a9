' Edits the settings of one alarm, whose number is read from mGlobals.A_gi_AlarmNumber. The form
' lists the stored profiles and loads the selected one into the controls. From there it can save
' the controls into a profile record and write the data out, delete a record, or copy the controls
' into the alarm's snapshot and close. ShowAlarm is the one path from stored text to controls, and
' Save and Change read the controls back as text in the same formats, so "True"/"False" flags and
' colours make the round trip. A wave preview plays on a background thread, and a timer polls its
' flag to turn Play back on.
Option Explicit On

Partial Public Class frmAlarm
    Private Const cNewAlarm As String = "!New Alarm!"

    ''' <summary>
    ''' The file named here is replaced by cmdPlay_Click before every play. One instance is kept so
    ''' that Stop and the timer act on the player that is sounding.
    ''' </summary>
    Private PlayWave As New mSound.WaveFile(SOUD(4).Location)

    ''' <summary>
    ''' These are the last accepted hour and minute, put back when a box gets rejected text. Both
    ''' start at 0.
    ''' </summary>
    Private i_Hour As Integer = 0
    Private i_Minute As Integer = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Form Events"
    ''' <summary>
    ''' Populates the lists, then selects the profile named by the alarm's snapshot. If no list
    ''' entry has that name, the selection stays empty, so the snapshot values and name are loaded
    ''' into the form instead.
    ''' </summary>
    Private Sub frmAlarm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        i = mGlobals.A_gi_AlarmNumber

        ' The flag is cleared at every load, so closing without Change leaves it False.
        mGlobals.A_gbCopyFromProfiles = False
        Me.Text = "Alarm #" & i & " Settings"

        lstAlarm_PopulateList()
        cboSound_PopulateList()
        cboAMPM.Items.Add("am")
        cboAMPM.Items.Add("pm")

        ' Setting SelectedItem to a listed name raises SelectedIndexChanged, which loads that
        ' profile and sets the links.
        lstAlarm.SelectedItem = SS_ALAD(i).Name
        ' An unlisted name leaves SelectedItem as Nothing, and VB's = treats Nothing as equal to
        ' String.Empty, so this branch runs.
        If lstAlarm.SelectedItem = String.Empty Then
            lblSnapShot_Click(sender, e)
            txtName.Text = SS_ALAD(i).Name
        End If
    End Sub
#End Region

#Region "Control Events"
    ''' <summary>
    ''' An empty selection disables editing and exits early. Otherwise the stored profile is loaded,
    ''' then the Save, Delete and Name controls are enabled according to which kind of entry is
    ''' selected.
    ''' </summary>
    Private Sub lstAlarm_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstAlarm.SelectedIndexChanged
        Dim sSelectedItem As String
        Dim vPos As Object
        Dim bSave As Boolean
        Dim bDelete As Boolean
        Dim bName As Boolean

        ' CStr of Nothing stays Nothing, which the following comparison with String.Empty counts
        ' as empty.
        sSelectedItem = CStr(lstAlarm.SelectedItem)

        If sSelectedItem = String.Empty Then
            lblDelete.Enabled = False
            lblSave.Enabled = False
            txtName.Enabled = False
            lblChange.Enabled = False
            SetEditing(False)

            Exit Sub
        Else
            SetEditing(True)
        End If

        ' The new-alarm entry has no stored profile, so Change is not offered for it.
        If sSelectedItem = cNewAlarm Then
            lblChange.Enabled = False
        Else
            lblChange.Enabled = True
        End If
        ' The returned position is -1 when no record has this name.
        vPos = AlarmClock.RecordExists(sSelectedItem, False)

        If vPos > -1 Then
            With ALAD(CInt(vPos))
                ShowAlarm(.Hour, .Minute, .AMPM, .AlarmOn, .Monday, .Tuesday, .Wednesday, .Thursday, _
                          .Friday, .Saturday, .Sunday, .Sound, .BackColor)
            End With
        End If

        bSave = True
        bDelete = True
        bName = True

        ' "<Default>" can be saved but can be neither renamed nor deleted. Its name box stays
        ' empty, and Save then falls back to the list entry.
        If sSelectedItem = "<Default>" Then
            bName = False
            bDelete = False
            txtName.Text = String.Empty
        ElseIf sSelectedItem = cNewAlarm Then
            ShowDefaultAlarm()
            bSave = False
            bDelete = False
            txtName.Text = String.Empty
        Else
            ' The name box takes the stored name, so Save without an edit overwrites this same
            ' record.
            txtName.Text = ALAD(CInt(vPos)).Name
        End If

        lblSave.Enabled = bSave
        lblDelete.Enabled = bDelete
        txtName.Enabled = bName
    End Sub

    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Dim bSave As Boolean
        Dim sName As String

        sName = txtName.Text

        bSave = True

        ' With "<Default>" selected the name box is disabled, so Save stays enabled for it.
        If lstAlarm.Text = "<Default>" Then
            'do nothing
        Else
            If mString.IsEmpty(sName) = True Then bSave = False

            ' Leading "<" and "!" are kept for "<Default>" and the "!New Alarm!" entry, so a saved
            ' profile can never look like either one.
            If Strings.Left(sName, 1) = "<" Then
                bSave = False
            ElseIf Strings.Left(sName, 1) = "!" Then
                bSave = False
            End If
        End If

        lblSave.Enabled = bSave
    End Sub

    Private Sub lblClear_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblClear.LinkClicked
        mListbox.ClearSelection(lstAlarm)

        ' After the selection is cleared, the controls show the defaults and the name is blanked.
        ShowDefaultAlarm()
        txtName.Text = String.Empty
    End Sub

    Private Sub cmdPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
        Dim sSection As String
        Dim vPos As Integer
        Dim sLocation As String

        sSection = cboSound.Text
        vPos = CInt(Sound.RecordExists(sSection, False))

        If vPos > -1 Then
            ' A sound named "<Default>" is previewed as the beep and not from a file.
            If sSection = "<Default>" Then
                Beep()
                Exit Sub
            Else
                sLocation = SOUD(vPos).Location
                ' Only wave files are previewed, because WaveFile plays through SoundPlayer.
                If Not mString.CheckExtension(sLocation, ".WAV") Then
                    MsgBox("Sound must be a wave file! Please go back to Sound settings and update file using .WAV format.", MsgBoxStyle.Critical, "WAV File Error!")
                    cboSound.Select()
                    Exit Sub
                End If
            End If
        Else
            MsgBox("Sound file cannot be located. Please go back to Sound settings and update file location of sound!", MsgBoxStyle.Critical, "Sound Error!")
            cboSound.Select()
            Exit Sub
        End If

        ' The player is rebuilt on the chosen file each time, so a changed sound location takes
        ' effect.
        PlayWave.Filename = sLocation
        PlayWave.OpenFile()
        PlayWave.Play()
        ' Play stays off until tmrSoundPlay sees that bPlaying has gone False.
        cmdPlay.Enabled = False
        tmrSoundPlay.Enabled = True
    End Sub

    Private Sub lblSave_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSave.LinkClicked
        Dim sSection As String
        Dim vPos As Object

        sSection = txtName.Text

        ' An empty name falls back to the selected entry, which is how "<Default>" is saved under
        ' its own name.
        If mString.IsEmpty(sSection) = True Then
            sSection = CStr(lstAlarm.SelectedItem)
        End If

        If mString.IsEmpty(sSection) = True Then
            MsgBox("Please enter a valid alarm name!", MsgBoxStyle.Critical, "Error!")
            mTextbox.HighlightText(txtName)

            Exit Sub
        End If

        vPos = AlarmClock.RecordExists(sSection, False)

        ' An unknown name becomes a new record at the end of the list, and a known name overwrites
        ' its record.
        If vPos = -1 Then
            ' Records use indexes 1 to UBound. With UBound at 98, a new record goes to 99, and any
            ' later new name is refused here.
            If ALA_DIAG.UBound >= 99 Then
                MsgBox _
                    ( _
                        "You have reached the maximum alloted profile space." & mNewLine_Tab.NL(2) & _
                        "Please delete an existing profile in order to add another one.", _
                        MsgBoxStyle.Exclamation, "Profile Space" _
                    )
                Exit Sub
            End If

            ALA_DIAG.UBound += 1
            vPos = ALA_DIAG.UBound
        End If

        With ALAD(CInt(vPos))
            .Name = sSection
            .Hour = txtHour.Text
            .Minute = txtMinute.Text
            .AMPM = cboAMPM.Text
            ' CStr of a Boolean gives "True" or "False", the text that ShowAlarm tests for.
            .AlarmOn = CStr(optOn.Checked)
            .Monday = CStr(chkMonday.Checked)
            .Tuesday = CStr(chkTuesday.Checked)
            .Wednesday = CStr(chkWednesday.Checked)
            .Thursday = CStr(chkThursday.Checked)
            .Friday = CStr(chkFriday.Checked)
            .Saturday = CStr(chkSaturday.Checked)
            .Sunday = CStr(chkSunday.Checked)
            .Sound = cboSound.Text
            .BackColor = GetBackColor()
        End With

        ' The change is written out before the list is rebuilt from the records.
        AlarmClock.SaveData(False)

        Beep()

        lstAlarm_PopulateList()

        ' Reselecting raises SelectedIndexChanged, which reloads the saved record and sets the
        ' links for it.
        lstAlarm.SelectedItem = sSection
    End Sub

    ''' <summary>
    ''' Copies the alarm's current settings into the form without changing any stored profile.
    ''' </summary>
    Private Sub lblSnapShot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSnapShot.Click
        Dim i As Integer

        i = mGlobals.A_gi_AlarmNumber

        With SS_ALAD(i)
            ShowAlarm(.Hour, .Minute, .AMPM, .AlarmOn, .Monday, .Tuesday, .Wednesday, .Thursday, _
                      .Friday, .Saturday, .Sunday, .Sound, .BackColor)
        End With

        ' The beep confirms that the snapshot was loaded.
        Beep()
    End Sub

    ''' <summary>
    ''' Applies the form to the alarm's snapshot, not to a profile. The name comes from the list,
    ''' not the name box. "&lt;Default&gt;" becomes "ALARM #n", e.g. "ALARM #3" for alarm 3.
    ''' </summary>
    Private Sub lblChange_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblChange.LinkClicked
        Dim i As Integer
        Dim sSection As String

        ' The name comes from the selected list entry, so an edit in the name box is not used
        ' here.
        sSection = lstAlarm.Text
        i = mGlobals.A_gi_AlarmNumber

        If sSection = "<Default>" Then sSection = "ALARM #" & i

        With SS_ALAD(i)
            .Name = sSection
            .Hour = txtHour.Text
            .Minute = txtMinute.Text
            .AMPM = cboAMPM.Text
            .AlarmOn = CStr(optOn.Checked)
            .Monday = CStr(chkMonday.Checked)
            .Tuesday = CStr(chkTuesday.Checked)
            .Wednesday = CStr(chkWednesday.Checked)
            .Thursday = CStr(chkThursday.Checked)
            .Friday = CStr(chkFriday.Checked)
            .Saturday = CStr(chkSaturday.Checked)
            .Sunday = CStr(chkSunday.Checked)
            .Sound = cboSound.Text
            .BackColor = GetBackColor()
        End With

        ' This is the only place that sets the flag, and it runs after the snapshot has been
        ' written.
        mGlobals.A_gbCopyFromProfiles = True

        Me.Close()
    End Sub
#End Region

#Region "Color"
    Private Sub cmdColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColor.Click
        ' Any error in a pick jumps to ErrorHandler. A Yes answer there resumes at StartPick for
        ' another try, and No ends the handler.
        On Error GoTo ErrorHandler

StartPick:
        ' The dialog opens on the colour already shown.
        ColorDialog.Color = cmdColor.BackColor

        If Not ColorDialog.ShowDialog() = DialogResult.Cancel Then
            ' TestBox previews the choice. An exception from this assignment is what reaches
            ' ErrorHandler.
            TestBox.BackColor = mColor.AssignToAnotherControl(ColorDialog.Color)
            cmdColor.BackColor = ColorDialog.Color
        End If

        Exit Sub

ErrorHandler:
        If MsgBox("The application was unable to accept the color you assigned. Would you like to pick another color?", CType(MsgBoxStyle.Information + MsgBoxStyle.YesNo, MsgBoxStyle), "") = MsgBoxResult.Yes Then Resume StartPick
    End Sub

    ''' <summary>
    ''' MidnightBlue on the button means "&lt;Transparent&gt;", the colour frmMain draws an alarm
    ''' without one, so a true MidnightBlue background cannot be stored.
    ''' </summary>
    Private Function GetBackColor() As String
        If mColor.Compare(cmdColor.BackColor, Color.MidnightBlue) = True Then
            Return AlarmApp.cDefaultAlarm_Background
        Else
            ' This stored text is parsed back by ColorTranslator.FromHtml in ShowAlarm.
            Return mColor.GetHexColor(cmdColor.BackColor)
        End If
    End Function
#End Region

#Region "Timer"
    Private Sub tmrSoundPlay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSoundPlay.Tick
        ' The flag turns False when the playing thread reaches the end of the wave or when
        ' StopPlay runs.
        If PlayWave.bPlaying <> True Then
            tmrSoundPlay.Enabled = False
            cmdPlay.Enabled = True
        End If
    End Sub
#End Region

#Region "Procedural Codes"
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        ' StopPlay also clears bPlaying, so the next tick turns Play back on.
        PlayWave.StopPlay()
    End Sub

    ''' <summary>
    ''' Profile records start at index 1. The new-alarm sentinel is always added last.
    ''' </summary>
    Private Sub lstAlarm_PopulateList()
        Dim i As Int16

        lstAlarm.Items.Clear()

        ' With UBound at 0 the loop does nothing, and the list then holds only the new-alarm
        ' entry.
        For i = 1 To CShort(ALA_DIAG.UBound)
            lstAlarm.Items.Add(ALAD(i).Name)
        Next

        lstAlarm.Items.Add(cNewAlarm)
    End Sub

    Private Sub cboSound_PopulateList()
        Dim i As Int16

        cboSound.Items.Clear()

        ' No sentinel is added here, so only sounds held as records can be chosen.
        For i = 1 To CShort(SOU_DIAG.UBound)
            cboSound.Items.Add(SOUD(i).Name)
        Next
    End Sub

    ''' <summary>
    ''' Turns the profile's value controls on or off together; the name box and the links are set
    ''' by the caller.
    ''' </summary>
    Private Sub SetEditing(ByVal bEnabled As Boolean)
        txtHour.Enabled = bEnabled
        txtMinute.Enabled = bEnabled
        cboAMPM.Enabled = bEnabled
        optOn.Enabled = bEnabled
        optOff.Enabled = bEnabled
        chkMonday.Enabled = bEnabled
        chkTuesday.Enabled = bEnabled
        chkWednesday.Enabled = bEnabled
        chkThursday.Enabled = bEnabled
        chkFriday.Enabled = bEnabled
        chkSaturday.Enabled = bEnabled
        chkSunday.Enabled = bEnabled
        cboSound.Enabled = bEnabled
        cmdPlay.Enabled = bEnabled
    End Sub

    ''' <summary>
    ''' Fills the form from one alarm's stored text. The on/off and day flags are "True" or
    ''' "False"; "&lt;Transparent&gt;" is shown as MidnightBlue.
    ''' </summary>
    Private Sub ShowAlarm(ByVal sHour As String, ByVal sMinute As String, ByVal sAMPM As String, _
                          ByVal sAlarmOn As String, ByVal sMonday As String, ByVal sTuesday As String, _
                          ByVal sWednesday As String, ByVal sThursday As String, ByVal sFriday As String, _
                          ByVal sSaturday As String, ByVal sSunday As String, ByVal sSound As String, _
                          ByVal sBackColor As String)
        txtHour.Text = sHour
        txtMinute.Text = sMinute
        cboAMPM.Text = sAMPM

        ' Any text other than "True", an empty one included, selects Off.
        If sAlarmOn = "True" Then
            optOn.Checked = True
        Else
            optOff.Checked = True
        End If

        chkMonday.Checked = (sMonday = "True")
        chkTuesday.Checked = (sTuesday = "True")
        chkWednesday.Checked = (sWednesday = "True")
        chkThursday.Checked = (sThursday = "True")
        chkFriday.Checked = (sFriday = "True")
        chkSaturday.Checked = (sSaturday = "True")
        chkSunday.Checked = (sSunday = "True")

        cboSound.Text = sSound

        ' The background text is compared with the default marker first, because that marker is
        ' not a colour FromHtml could read.
        If sBackColor = AlarmApp.cDefaultAlarm_Background Then
            cmdColor.BackColor = Color.MidnightBlue
        Else
            cmdColor.BackColor = ColorTranslator.FromHtml(sBackColor)
        End If
    End Sub

    ''' <summary>
    ''' A new alarm, and Clear, start from the defaults held in AlarmClock.
    ''' </summary>
    Private Sub ShowDefaultAlarm()
        ShowAlarm(AlarmApp.cDefaultAlarm_Hour, AlarmApp.cDefaultAlarm_Minute, AlarmApp.cDefaultAlarm_AMPM, _
                  AlarmApp.cDefaultAlarm_AlarmOn, AlarmApp.cDefaultAlarm_Monday, AlarmApp.cDefaultAlarm_Tuesday, _
                  AlarmApp.cDefaultAlarm_Wednesday, AlarmApp.cDefaultAlarm_Thursday, AlarmApp.cDefaultAlarm_Friday, _
                  AlarmApp.cDefaultAlarm_Saturday, AlarmApp.cDefaultAlarm_Sunday, AlarmApp.cDefaultAlarm_Sound, _
                  AlarmApp.cDefaultAlarm_Background)
    End Sub
#End Region

#Region "Text Boxes"
    ''' <summary>
    ''' Rejected input puts back the last accepted value, which raises TextChanged again with valid
    ''' text. An empty box counts as non-numeric, so it can never stay empty. Hours accept 1 to 12.
    ''' </summary>
    Private Sub txtHour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHour.TextChanged
        Dim sText As String
        Dim bHighLight As Boolean = False

        sText = txtHour.Text

        If Not IsNumeric(sText) Then
            txtHour.Text = CStr(i_Hour)
            bHighLight = True
        ElseIf CDbl(txtHour.Text) > 12# Or CDbl(txtHour.Text) < 1# Then
            txtHour.Text = CStr(i_Hour)
            bHighLight = True
        Else
            i_Hour = CInt(sText)
        End If

        If bHighLight = True Then mTextbox.HighlightText(txtHour)
    End Sub

    ''' <summary>
    ''' Minutes accept 0 to 59, with the same revert-on-reject rule as hours.
    ''' </summary>
    Private Sub txtMinute_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinute.TextChanged
        Dim sText As String
        Dim bHighLight As Boolean = False

        sText = txtMinute.Text

        If Not IsNumeric(sText) Then
            txtMinute.Text = CStr(i_Minute)
            bHighLight = True
        ElseIf CDbl(txtMinute.Text) > 59# Or CDbl(txtMinute.Text) < 0# Then
            txtMinute.Text = CStr(i_Minute)
            bHighLight = True
        Else
            i_Minute = CInt(sText)
        End If

        If bHighLight = True Then mTextbox.HighlightText(txtMinute)
    End Sub

    Private Sub txtMinute_Leave(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtMinute.Leave
        ' A minute "5" becomes "05". That raises TextChanged again, and the padded text passes as
        ' 5.
        If Len(txtMinute.Text) = 1 Then txtMinute.Text = "0" & txtMinute.Text
    End Sub
#End Region

#Region "Delete Codes"
    Private Sub lblDelete_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDelete.LinkClicked
        Dim bDelete As Boolean = True
        Dim sSection As String
        Dim vPos As Object

        sSection = lstAlarm.Text

        ' Both reserved entries are refused here as well, whatever state the link is in.
        If sSection = cNewAlarm Then
            bDelete = False
        ElseIf sSection = "<Default>" Then
            bDelete = False
        End If

        If bDelete = False Then Exit Sub

        vPos = AlarmClock.RecordExists(sSection, False)

        If vPos > -1 Then
            ' DeleteRecord takes the position as a Double.
            AlarmClock.DeleteRecord(CDbl(vPos))
            AlarmClock.SaveData(False)

            Beep()

            ' The rebuilt list has no selection, so the sound box is reset and Delete is turned
            ' off by hand.
            lstAlarm_PopulateList()
            cboSound.Text = "<Default>"
            txtName.Text = String.Empty
            lblDelete.Enabled = False
        End If
    End Sub
#End Region

End Class
