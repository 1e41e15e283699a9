' Settings dialog that shows the program's global option values in its controls when it loads.
' Save copies the controls back into those globals, calls SaveRegistryData and closes the form.
' Defaults only resets the controls. Help opens a help page through mBrowser.
Option Strict On
Option Explicit On 

Public Class frmSettings
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

        'Add any initialization after the InitializeComponent() call

    End Sub

#End Region

    Private Sub lblSave_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSave.LinkClicked
        Dim iYES As Boolean = True

        gb_ResetAllTimers = optReset.Checked
        gb_RememberNamesTimesSounds = optRemember.Checked
        gb_ShowPostCount = chkPostCount.Checked
        gb_TopMost = chkTopMost.Checked
        ' CInt raises an exception if the box's text is not numeric.
        gi_DelayPostCount = CInt(cboPostCount.Text)
        gb_CenterWindow = optCenter.Checked
        gb_LastPosition = optLastPosition.Checked
        ' If none of the three screenshot options is checked, gi_ScreenShotData keeps its previous
        ' value.
        If Me.optDoNotSave.Checked = iYES Then
            gi_ScreenShotData = ScreenShotS.DoNotSave
        ElseIf Me.optSave60.Checked = iYES Then
            gi_ScreenShotData = ScreenShotS.Save60Seconds
        ElseIf Me.optRegularSave.Checked = iYES Then
            gi_ScreenShotData = ScreenShotS.SaveUponClose
        End If
        gb_AutoStart = chkAutoStart.Checked

        ' Runs after every global above has been assigned, so it sees the values from this dialog.
        SaveRegistryData()

        Me.Close()
    End Sub

    Private Sub frmSettings_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        optReset.Checked = gb_ResetAllTimers
        optRemember.Checked = gb_RememberNamesTimesSounds
        chkPostCount.Checked = gb_ShowPostCount
        chkTopMost.Checked = gb_TopMost
        cboPostCount.Text = CStr(gi_DelayPostCount)
        optCenter.Checked = gb_CenterWindow
        optLastPosition.Checked = gb_LastPosition
        ' If gi_ScreenShotData matches none of the three cases, no screenshot option is set here
        ' and the controls keep their designer state.
        Select Case gi_ScreenShotData
            Case ScreenShotS.DoNotSave
                optDoNotSave.Checked = True
            Case ScreenShotS.Save60Seconds
                optSave60.Checked = True
            Case ScreenShotS.SaveUponClose
                optRegularSave.Checked = True
        End Select
        chkAutoStart.Checked = gb_AutoStart
    End Sub

    ''' <summary>
    ''' Changes only the controls. Nothing reaches the globals or SaveRegistryData until Save is
    ''' clicked. The beep confirms the reset.
    ''' </summary>
    Private Sub lblDefault_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDefault.LinkClicked
        optRegularSave.Checked = True
        optRemember.Checked = True
        chkPostCount.Checked = True
        cboPostCount.Value = 3
        chkTopMost.Checked = False
        optLastPosition.Checked = True
        chkAutoStart.Checked = True
        Beep()
    End Sub

    Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        mBrowser._Open("http://countdown.example/pro2/help.asp")
    End Sub
End Class
