''' <summary>
''' Edits the name and sound of one timer, alarm or reminder slot, chosen by gs_QuickProfileName
''' ("T", "A" or "R") and the matching number in mGlobals, which the caller must set before showing
''' the form. Load fills the sound list, clears the three copy flags and shows the stored name,
''' turning "&lt;Default&gt;" into a numbered caption. The change link writes the values back into
''' the ScreenShot arrays, sets the copy flags and closes. Callers check those flags after
''' ShowDialog returns to tell a save from a cancel.
''' </summary>
Public Class frmName_Quick

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call
    End Sub

#End Region
#Region "Form Code"
    Private Sub lblChange_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblChange.LinkClicked
        Dim strNAME As String
        Dim i As Integer
        strNAME = txtName.Text
        ' If the value is unrecognised, nothing is written, but the flags are still set and the
        ' form closes.
        If gs_QuickProfileName = "T" Then
            'set to globals which will be used after ss-profile code is completed
            i = mGlobals.T_gi_TimerNumber
            ' An empty name is saved as "<Default>"; callers such as A_TofrmNameAndBack turn it
            ' back into the numbered caption.
            If mString.IsEmpty(strNAME) = True Then
                strNAME = "<Default>"
            End If
            ScreenShot.SS_TPRD(i).Name = strNAME
            ScreenShot.SS_TPRD(i).Sound = cboSound.Text
        ElseIf gs_QuickProfileName = "A" Then
            'set to globals which will be used after ss-profile code is completed
            i = mGlobals.A_gi_AlarmNumber
            If mString.IsEmpty(strNAME) = True Then
                strNAME = "<Default>"
            End If
            ScreenShot.SS_ALAD(i).Name = strNAME
            ScreenShot.SS_ALAD(i).Sound = cboSound.Text
        ElseIf gs_QuickProfileName = "R" Then
            'set to globals which will be used after ss-profile code is completed
            i = mGlobals.R_gi_ReminderNumber
            If mString.IsEmpty(strNAME) = True Then
                strNAME = "<Default>"
            End If
            ScreenShot.SS_DTAD(i).Name = strNAME
            ScreenShot.SS_DTAD(i).Sound = cboSound.Text
        End If
        ' All three flags are raised whatever the kind, since each caller reads only its own flag.
        T_gbCopyFromProfiles = True
        A_gbCopyFromProfiles = True
        R_gbCopyFromProfiles = True
        Me.Close()
    End Sub

    Private Sub frmName_Quick_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim i As Integer
        If gs_QuickProfileName = "T" Then
            i = mGlobals.T_gi_TimerNumber
        ElseIf gs_QuickProfileName = "A" Then
            i = mGlobals.A_gi_AlarmNumber
        ElseIf gs_QuickProfileName = "R" Then
            i = mGlobals.R_gi_ReminderNumber
        Else
            ' Exits before the flags are cleared, so they keep whatever values they had before.
            lblChange.Enabled = False
            Exit Sub
        End If

        T_gbCopyFromProfiles = False
        A_gbCopyFromProfiles = False
        R_gbCopyFromProfiles = False

        cboSound_PopulateList()

        If gs_QuickProfileName = "T" Then
            txtName.Text = ScreenShot.SS_TPRD(i).Name
            cboSound.Text = ScreenShot.SS_TPRD(i).Sound
            ' The stored "<Default>" is shown as a numbered caption, for example "TIMER #3" for
            ' timer 3.
            If txtName.Text = "<Default>" Then
                txtName.Text = "TIMER #" & CStr(i)
            End If
        ElseIf gs_QuickProfileName = "A" Then
            txtName.Text = ScreenShot.SS_ALAD(i).Name
            cboSound.Text = ScreenShot.SS_ALAD(i).Sound
            If txtName.Text = "<Default>" Then
                txtName.Text = "ALARM #" & CStr(i)
            End If
        ElseIf gs_QuickProfileName = "R" Then
            txtName.Text = ScreenShot.SS_DTAD(i).Name
            cboSound.Text = ScreenShot.SS_DTAD(i).Sound
            If txtName.Text = "<Default>" Then
                txtName.Text = "REMINDER #" & CStr(i)
            End If
        End If
        Call mTextbox.HighlightText(Me.txtName)
    End Sub

    ''' <summary>
    ''' Declared as a Function with no return type, so it returns Nothing, which no caller uses.
    ''' </summary>
    Private Function cboSound_PopulateList()
        cboSound.Items.Clear()
        Dim N As Short
        ' Starts at 1, so element 0 of Sound.SOUD is never listed.
        For N = 1 To Sound.SOU_DIAG.UBound 'go through all sound diag fields
            cboSound.Items.Add(Sound.SOUD(N).Name)
        Next N
    End Function


    ''' <summary>
    ''' Only resets the fields on screen; nothing is saved until the change link is clicked. The
    ''' beep confirms the reset.
    ''' </summary>
    Private Sub lblDefault_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDefault.LinkClicked
        If gs_QuickProfileName = "T" Then
            txtName.Text = "TIMER #" & CStr(mGlobals.T_gi_TimerNumber)
            cboSound.Text = "<Default>"
        ElseIf gs_QuickProfileName = "A" Then
            txtName.Text = "ALARM #" & CStr(mGlobals.A_gi_AlarmNumber)
            cboSound.Text = "<Default>"
        ElseIf gs_QuickProfileName = "R" Then
            txtName.Text = "REMINDER #" & CStr(mGlobals.R_gi_ReminderNumber)
            cboSound.Text = "<Default>"
        End If
        Beep()
    End Sub
#End Region
End Class
