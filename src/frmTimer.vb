' Edits the settings of one running timer, chosen by mGlobals.T_gi_TimerNumber, against a list of
' saved timer profiles held in TPRD (indexes 1 to TPR_DIAG.UBound) and a per-timer snapshot held
' in SS_TPRD. Picking a list entry fills the controls from its profile. Save, Delete and Revert
' write to, remove from or reload from the profiles and persist them through
' TimerProfile.SaveData. Change copies the controls into the snapshot, raises
' mGlobals.T_gbCopyFromProfiles and closes the form. Play previews the chosen wave file through
' PlayWave, and tmrSoundPlay polls until playback ends.
Option Explicit On

Partial Public Class frmTimer
    ''' <summary>
    ''' Pseudo entry appended to the end of the list for creating a profile; its leading "!" is one
    ''' of the prefixes txtName_TextChanged refuses, so no saved profile can share this name.
    ''' </summary>
    Private Const cNewTimer As String = "!New Timer!"

    Private bRepeatWave As Boolean = False
    ''' <summary>
    ''' Built when the form is constructed, using the location of sound record 4; cmdPlay_Click
    ''' replaces Filename before every playback.
    ''' </summary>
    Private PlayWave As New mSound.WaveFile(SOUD(4).Location)

    ''' <summary>
    ''' Last accepted value of each time box, written back into the box when an edit is non-numeric
    ''' or out of range.
    ''' </summary>
    Private i_Hour As Integer = 0
    Private i_Minute As Integer = 0
    Private i_Second As Integer = 0

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#Region "Form Events"
    ''' <summary>
    ''' Clears the copy flag first, so it is True on close only if lblChange_LinkClicked ran. When
    ''' no list entry matches the snapshot's name, the snapshot values are loaded instead and its
    ''' name is put in txtName.
    ''' </summary>
    Private Sub frmTimer_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        i = mGlobals.T_gi_TimerNumber

        mGlobals.T_gbCopyFromProfiles = False
        Me.Text = "Timer #" & i & " Settings"

        lstTimer_PopulateList()
        cboSound_PopulateList()

        lstTimer.SelectedItem = SS_TPRD(i).Name
        If lstTimer.SelectedItem = String.Empty Then
            lblSnapShot_Click(sender, e)
            txtName.Text = SS_TPRD(i).Name
        End If
    End Sub

    ''' <summary>
    ''' Any resize is undone by forcing the fixed size back.
    ''' </summary>
    Private Sub frmTimer_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
        Me.Width = 488
        Me.Height = 271
    End Sub
#End Region

#Region "Control Events"
    ''' <summary>
    ''' Drives which controls are usable. An empty selection disables every editing control and
    ''' link. A real entry loads its stored profile, then sets Save, Delete, Revert and Name by
    ''' entry kind: "&lt;Default&gt;" can't be renamed or deleted, and the new-timer entry gets
    ''' zeroed values with only Change left off.
    ''' </summary>
    Private Sub lstTimer_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstTimer.SelectedIndexChanged
        Dim sSelectedItem As String
        Dim vPos As Object
        Dim bSave As Boolean
        Dim bDelete As Boolean
        Dim bName As Boolean
        Dim bRevert As Boolean

        sSelectedItem = CStr(lstTimer.SelectedItem)

        If sSelectedItem = String.Empty Then
            lblDelete.Enabled = False
            lblSave.Enabled = False
            txtName.Enabled = False
            txtHour.Enabled = False
            txtMinute.Enabled = False
            txtSecond.Enabled = False
            optUp.Enabled = False
            optDown.Enabled = False
            cboSound.Enabled = False
            cmdPlay.Enabled = False
            chkStartDelay.Enabled = False
            lblStartDelay.Enabled = False
            cboStartDelay.Enabled = False
            lblStartDelaySecs.Enabled = False
            lblRevert.Enabled = False
            lblChange.Enabled = False

            Exit Sub
        Else
            txtHour.Enabled = True
            txtMinute.Enabled = True
            txtSecond.Enabled = True
            optUp.Enabled = True
            optDown.Enabled = True
            cboSound.Enabled = True
            cmdPlay.Enabled = True
            chkStartDelay.Enabled = True
        End If

        If sSelectedItem = cNewTimer Then
            lblChange.Enabled = False
        Else
            lblChange.Enabled = True
        End If
        vPos = TimerProfile.RecordExists(sSelectedItem, False)

        ' RecordExists returns -1 when no profile has this name, so only stored profiles load
        ' values here.
        If vPos > -1 Then
            txtHour.Text = TPRD(CInt(vPos)).Hour
            txtMinute.Text = TPRD(CInt(vPos)).Minute
            txtSecond.Text = TPRD(CInt(vPos)).Second

            If TPRD(CInt(vPos)).IncCnt = "True" Then
                optUp.Checked = True
            Else
                optDown.Checked = True
            End If

            ' A start delay of "0" means none. Any other stored text is shown in the delay box and
            ' turns the check on.
            If TPRD(CInt(vPos)).StartDelay <> "0" Then
                chkStartDelay.Checked = True
                cboStartDelay.Text = TPRD(CInt(vPos)).StartDelay
            Else
                chkStartDelay.Checked = False
            End If

            ' Black on the colour button stands for "<Transparent>", and lblSave_LinkClicked maps
            ' it back the same way.
            If TPRD(CInt(vPos)).BackColor = "<Transparent>" Then
                cmdColor.BackColor = Color.Black
            Else
                cmdColor.BackColor = ColorTranslator.FromHtml(TPRD(CInt(vPos)).BackColor)
            End If

            cboSound.Text = TPRD(CInt(vPos)).Sound
        End If

        bSave = True
        bDelete = True
        bName = True
        bRevert = True

        If sSelectedItem = "<Default>" Then
            bName = False
            bDelete = False
            txtName.Text = String.Empty
        ElseIf sSelectedItem = cNewTimer Then
            txtHour.Text = "0"
            txtMinute.Text = "0"
            txtSecond.Text = "0"
            bSave = False
            bDelete = False
            bRevert = False
            If CBool("True") = True Then optUp.Checked = True Else optDown.Checked = True
            cboSound.Text = "<Default>"
            chkStartDelay.Checked = False
            cmdColor.BackColor = Color.Black
            txtName.Text = String.Empty
        Else
            txtName.Text = TPRD(CInt(vPos)).Name
        End If

        ' Assigned after txtName.Text has changed, so these states override whatever
        ' txtName_TextChanged just set for Save.
        lblSave.Enabled = bSave
        lblDelete.Enabled = bDelete
        lblRevert.Enabled = bRevert
        txtName.Enabled = bName
    End Sub

    ''' <summary>
    ''' sSound actually holds the selected list text. Unless "&lt;Default&gt;" is selected, Save is
    ''' disabled for an empty name or one starting with "&lt;" or "!", the prefixes of the two
    ''' reserved entries; for example "!x" or "&lt;me&gt;" disables it, while "Tea" keeps it
    ''' enabled.
    ''' </summary>
    Private Sub txtName_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtName.TextChanged
        Dim bSave As Boolean
        Dim sName As String
        Dim sSound As String

        sName = txtName.Text
        sSound = lstTimer.Text

        bSave = True

        If sSound = "<Default>" Then
            'do nothing
        Else
            If mString.IsEmpty(sName) = True Then bSave = False

            If Strings.Left(sName, 1) = "<" Then
                bSave = False
            ElseIf Strings.Left(sName, 1) = "!" Then
                bSave = False
            End If
        End If

        lblSave.Enabled = bSave
    End Sub

    Private Sub lblClear_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblClear.LinkClicked
        mListbox.ClearSelection(lstTimer)

        txtHour.Text = "0"
        txtMinute.Text = "0"
        txtSecond.Text = "0"
        optUp.Checked = True
        cboSound.Text = "<Default>"
        txtName.Text = String.Empty
        chkStartDelay.Checked = False
    End Sub

    ''' <summary>
    ''' "&lt;Default&gt;" just beeps. Any other sound must exist in the sound records and end in
    ''' .WAV, or an error is shown and focus returns to the sound box. After playback starts, Play
    ''' stays disabled until tmrSoundPlay_Tick sees it has stopped.
    ''' </summary>
    Private Sub cmdPlay_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
        Dim sSection As String
        Dim vPos As Integer
        Dim sLocation As String

        sSection = cboSound.Text
        vPos = CInt(Sound.RecordExists(sSection, False))

        If vPos > -1 Then
            If sSection = "<Default>" Then
                Beep()
                Exit Sub
            Else
                sLocation = SOUD(vPos).Location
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

        PlayWave.Filename = sLocation
        PlayWave.OpenFile()
        PlayWave.Play()
        cmdPlay.Enabled = False
        tmrSoundPlay.Enabled = True
    End Sub

#End Region

#Region "Procedural Codes"
    ''' <summary>
    ''' Profiles are listed in index order from 1, with the new-timer entry always last.
    ''' </summary>
    Private Sub lstTimer_PopulateList()
        Dim i As Int16

        lstTimer.Items.Clear()

        For i = 1 To CShort(TPR_DIAG.UBound)
            lstTimer.Items.Add(TPRD(i).Name)
        Next

        lstTimer.Items.Add(cNewTimer)
    End Sub
#End Region

#Region "Control Events"
    ''' <summary>
    ''' The name comes from txtName, falling back to the selected entry when the box is empty, so a
    ''' cleared "&lt;Default&gt;" name saves under "&lt;Default&gt;". An unknown name is appended as
    ''' a new profile; an existing one is overwritten in place. bStartDelay is only ever True here
    ''' and serves as the value compared against.
    ''' </summary>
    Private Sub lblSave_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSave.LinkClicked
        Dim sSection As String
        Dim vPos As Object
        Dim bStartDelay As Boolean = True
        Dim sStartDelay As String

        sSection = txtName.Text

        If mString.IsEmpty(sSection) = bStartDelay Then
            sSection = CStr(lstTimer.SelectedItem)
        End If

        If mString.IsEmpty(sSection) = bStartDelay Then
            MsgBox("Please enter a valid timer name!", MsgBoxStyle.Critical, "Error!")
            mTextbox.HighlightText(txtName)

            Exit Sub
        End If

        If chkStartDelay.Checked = bStartDelay Then _
            sStartDelay = CStr(cboStartDelay.Value) _
        Else _
            sStartDelay = "0"

        vPos = TimerProfile.RecordExists(sSection, False)

        If vPos = -1 Then
            ' Caps the store at 99 profiles: with UBound 98 the save goes to index 99, and the
            ' next new name is refused.
            If TPR_DIAG.UBound >= 99 Then
                MsgBox _
                    ( _
                        "You have reached the maximum alloted profile space." & mNewLine_Tab.NL(2) & _
                        "Please delete an existing profile in order to add another one.", _
                        MsgBoxStyle.Exclamation, "Profile Space" _
                    )
                Exit Sub
            End If

            TPR_DIAG.UBound += 1&
            vPos = TPR_DIAG.UBound
        End If

        TPRD(CInt(vPos)).Name = sSection
        TPRD(CInt(vPos)).Hour = txtHour.Text
        TPRD(CInt(vPos)).Minute = txtMinute.Text
        TPRD(CInt(vPos)).Second = txtSecond.Text
        TPRD(CInt(vPos)).Sound = cboSound.Text

        If optUp.Checked = bStartDelay Then _
            TPRD(CInt(vPos)).IncCnt = "True" _
        Else _
            TPRD(CInt(vPos)).IncCnt = "False"

        TPRD(CInt(vPos)).StartDelay = sStartDelay

        If mColor.Compare(cmdColor.BackColor, Color.Black) = True Then
            TPRD(CInt(vPos)).BackColor = "<Transparent>"
        Else
            TPRD(CInt(vPos)).BackColor = mColor.GetHexColor(cmdColor.BackColor)
        End If

        TimerProfile.SaveData(False)

        Beep()

        ' Rebuilding the list drops the selection, so the saved name is reselected, which reruns
        ' lstTimer_SelectedIndexChanged and refreshes the controls from the stored record.
        lstTimer_PopulateList()

        lstTimer.SelectedItem = sSection
    End Sub

    ''' <summary>
    ''' Loads this timer's snapshot values into the controls without touching the list or the stored
    ''' profiles, then beeps as confirmation.
    ''' </summary>
    Private Sub lblSnapShot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblSnapShot.Click
        Dim i As Integer

        i = mGlobals.T_gi_TimerNumber

        txtHour.Text = SS_TPRD(i).Hour
        txtMinute.Text = SS_TPRD(i).Minute
        txtSecond.Text = SS_TPRD(i).Second

        If SS_TPRD(i).IncCnt = "True" Then
            optUp.Checked = True
        Else
            optDown.Checked = True
        End If

        cboSound.Text = SS_TPRD(i).Sound

        If SS_TPRD(i).StartDelay <> "0" Then
            chkStartDelay.Checked = True
            cboStartDelay.Value = CDec(SS_TPRD(i).StartDelay)
        Else
            chkStartDelay.Checked = False
        End If

        If SS_TPRD(i).BackColor = "<Transparent>" Then
            cmdColor.BackColor = Color.Black
        Else
            cmdColor.BackColor = ColorTranslator.FromHtml(SS_TPRD(i).BackColor)
        End If

        Beep()
    End Sub

    ''' <summary>
    ''' Copies the controls into this timer's snapshot rather than into a profile. The
    ''' "&lt;Default&gt;" entry is stored under the name "TIMER #" plus the timer number. For
    ''' example, timer 3 becomes "TIMER #3".
    ''' </summary>
    Private Sub lblChange_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblChange.LinkClicked
        Dim i As Integer
        Dim sSection As String
        Dim bStartDelay As Boolean = True

        sSection = lstTimer.Text
        i = mGlobals.T_gi_TimerNumber

        If sSection = "<Default>" Then sSection = "TIMER #" & i

        SS_TPRD(i).Name = sSection
        SS_TPRD(i).Hour = txtHour.Text
        SS_TPRD(i).Minute = txtMinute.Text
        SS_TPRD(i).Second = txtSecond.Text
        ' CStr of a Boolean gives "True" or "False", the same text the load paths compare against.
        SS_TPRD(i).IncCnt = CStr(optUp.Checked)
        SS_TPRD(i).Sound = cboSound.Text

        If chkStartDelay.Checked = bStartDelay Then _
            SS_TPRD(i).StartDelay = CStr(cboStartDelay.Value) _
        Else _
            SS_TPRD(i).StartDelay = "0"

        If mColor.Compare(cmdColor.BackColor, Color.Black) = True Then
            SS_TPRD(i).BackColor = "<Transparent>"
        Else
            SS_TPRD(i).BackColor = mColor.GetHexColor(cmdColor.BackColor)
        End If

        ' Set just before closing so the code that opened the form can tell the snapshot was
        ' changed.
        mGlobals.T_gbCopyFromProfiles = True

        Me.Close()
    End Sub

    ''' <summary>
    ''' The delay label, delay box and seconds label follow the check box.
    ''' </summary>
    Private Sub chkStartDelay_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkStartDelay.CheckedChanged
        lblStartDelay.Enabled = chkStartDelay.Checked
        cboStartDelay.Enabled = chkStartDelay.Checked
        lblStartDelaySecs.Enabled = chkStartDelay.Checked
    End Sub

    ''' <summary>
    ''' Restores the controls from the stored profile named in txtName, or from the selected entry
    ''' when the box is empty. "&lt;Default&gt;" is reset to zero, count-up, default sound and
    ''' black; a name with no stored profile changes nothing.
    ''' </summary>
    Private Sub lblRevert_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblRevert.LinkClicked
        Dim bExists As Boolean = True
        Dim sSection As String
        Dim vPos As Object

        sSection = txtName.Text

        If mString.IsEmpty(sSection) = bExists Then
            sSection = CStr(lstTimer.SelectedItem)
        End If

        If mString.IsEmpty(sSection) = bExists Then
            MsgBox("A timer must be currently selected!", MsgBoxStyle.Critical, "Error!")
            mTextbox.HighlightText(txtName)
            Exit Sub
        End If

        vPos = TimerProfile.RecordExists(sSection, False)

        If sSection = "<Default>" Then
            txtHour.Text = "0"
            txtMinute.Text = "0"
            txtSecond.Text = "0"

            If CBool("True") = bExists Then optUp.Checked = True Else optDown.Checked = True
            cboSound.Text = "<Default>"
            chkStartDelay.Checked = False
            cmdColor.BackColor = Color.Black

            Beep()
        ElseIf vPos > -1 Then
            txtHour.Text = TPRD(CInt(vPos)).Hour
            txtMinute.Text = TPRD(CInt(vPos)).Minute
            txtSecond.Text = TPRD(CInt(vPos)).Second

            If TPRD(CInt(vPos)).IncCnt = "True" Then
                optUp.Checked = True
            Else
                optDown.Checked = True
            End If

            If TPRD(CInt(vPos)).StartDelay <> "0" Then
                chkStartDelay.Checked = True
                cboStartDelay.Text = TPRD(CInt(vPos)).StartDelay
            Else
                chkStartDelay.Checked = False
            End If

            If TPRD(CInt(vPos)).BackColor = "<Transparent>" Then
                cmdColor.BackColor = Color.Black
            Else
                cmdColor.BackColor = ColorTranslator.FromHtml(TPRD(CInt(vPos)).BackColor)
            End If

            cboSound.Text = TPRD(CInt(vPos)).Sound
            Beep()
        End If
    End Sub
#End Region

#Region "Color"
    ''' <summary>
    ''' The dialog opens on the button's current colour. If applying the chosen colour raises an
    ''' error, the user may pick again through Resume StartPick; answering No ends the handler and
    ''' leaves the button unchanged.
    ''' </summary>
    Private Sub cmdColor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdColor.Click
        On Error GoTo ErrorHandler

StartPick:
        ColorDialog.Color = cmdColor.BackColor

        If Not ColorDialog.ShowDialog() = DialogResult.Cancel Then
            TestBox.BackColor = mColor.AssignToAnotherControl(ColorDialog.Color)
            cmdColor.BackColor = ColorDialog.Color
        End If

        Exit Sub

ErrorHandler:
        If MsgBox("The application was unable to accept the color you assigned. Would you like to pick another color?", CType(MsgBoxStyle.Information + MsgBoxStyle.YesNo, MsgBoxStyle), "") = MsgBoxResult.Yes Then Resume StartPick
    End Sub

    ''' <summary>
    ''' Applies the button colour to TestBox by way of its hex string and mColor.AssignColor.
    ''' </summary>
    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click
        Dim sColor1 As String
        Dim sColor2 As String
        Dim bBoolean As Boolean

        sColor1 = mColor.GetHexColor(cmdColor.BackColor)
        sColor2 = mColor.GetHexColor(SystemColors.Control)

        bBoolean = CBool(mColor.Compare(cmdColor.BackColor, SystemColors.Control))

        TestBox.BackColor = mColor.AssignColor(sColor1)
    End Sub
#End Region

#Region "Timer"
    ''' <summary>
    ''' Polls PlayWave while a preview plays. Once it reports it has stopped, polling ends and Play
    ''' is usable again.
    ''' </summary>
    Private Sub tmrSoundPlay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSoundPlay.Tick
        Dim bPlaying As Boolean = True

        If PlayWave.bPlaying <> bPlaying Then
            tmrSoundPlay.Enabled = False
            cmdPlay.Enabled = True
        End If
    End Sub
#End Region

#Region "Procedural Codes"
    ''' <summary>
    ''' Stopping playback also lets the next tmrSoundPlay tick re-enable Play.
    ''' </summary>
    Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
        PlayWave.StopPlay()
    End Sub

    ''' <summary>
    ''' Sound names are listed from record 1 to SOU_DIAG.UBound, in index order.
    ''' </summary>
    Private Sub cboSound_PopulateList()
        Dim i As Int16

        cboSound.Items.Clear()

        For i = 1 To CShort(SOU_DIAG.UBound)
            cboSound.Items.Add(SOUD(i).Name)
        Next
    End Sub
#End Region

#Region "Text Boxes"
    ''' <summary>
    ''' Accepts whole hours from 0 to 99. Clearing the box or typing "abc" fails IsNumeric and
    ''' restores i_Hour. Writing that value back fires this handler again with valid text, which
    ''' only stores it again.
    ''' </summary>
    Private Sub txtHour_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtHour.TextChanged
        Dim sText As String
        Dim bHighLight As Boolean = False

        sText = txtHour.Text

        If Not IsNumeric(sText) Then
            txtHour.Text = CStr(i_Hour)
            bHighLight = True
        ElseIf CDbl(txtHour.Text) > 99# Or CDbl(txtHour.Text) < 0# Then
            txtHour.Text = CStr(i_Hour)
            bHighLight = True
        Else
            i_Hour = CInt(sText)
        End If

        If bHighLight = True Then mTextbox.HighlightText(txtHour)
    End Sub

    ''' <summary>
    ''' Same scheme as the hour box, with minutes allowed from 0 to 999.
    ''' </summary>
    Private Sub txtMinute_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtMinute.TextChanged
        Dim sText As String
        Dim bHighLight As Boolean = False

        sText = txtMinute.Text

        If Not IsNumeric(sText) Then
            txtMinute.Text = CStr(i_Minute)
            bHighLight = True
        ElseIf CDbl(txtMinute.Text) > 999# Or CDbl(txtMinute.Text) < 0# Then
            txtMinute.Text = CStr(i_Minute)
            bHighLight = True
        Else
            i_Minute = CInt(sText)
        End If

        If bHighLight = True Then mTextbox.HighlightText(txtMinute)
    End Sub

    ''' <summary>
    ''' Same scheme as the hour box, with seconds allowed from 0 to 999.
    ''' </summary>
    Private Sub txtSecond_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSecond.TextChanged
        Dim sText As String
        Dim bHighLight As Boolean = False

        sText = txtSecond.Text

        If Not IsNumeric(sText) Then
            txtSecond.Text = CStr(i_Second)
            bHighLight = True
        ElseIf CDbl(txtSecond.Text) > 999# Or CDbl(txtSecond.Text) < 0# Then
            txtSecond.Text = CStr(i_Second)
            bHighLight = True
        Else
            i_Second = CInt(sText)
        End If

        If bHighLight = True Then mTextbox.HighlightText(txtSecond)
    End Sub
#End Region

#Region "Delete Codes"
    ''' <summary>
    ''' The two reserved entries can't be deleted. A stored profile is removed and the store saved
    ''' at once. The list is then rebuilt without a selection, and the sound and name boxes are
    ''' reset.
    ''' </summary>
    Private Sub lblDelete_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDelete.LinkClicked
        Dim bDelete As Boolean = True
        Dim sSection As String
        Dim vPos As Object

        sSection = lstTimer.Text

        If sSection = cNewTimer Then
            bDelete = False
        ElseIf sSection = "<Default>" Then
            bDelete = False
        End If

        If bDelete = False Then Exit Sub

        vPos = TimerProfile.RecordExists(sSection, False)

        If vPos > -1 Then
            TimerProfile.DeleteRecord(CDbl(vPos))
            TimerProfile.SaveData(False)

            Beep()

            lstTimer_PopulateList()
            cboSound.Text = "<Default>"
            txtName.Text = String.Empty
            lblDelete.Enabled = False
        End If
    End Sub
#End Region

End Class
