''' <summary>The settings, about and activation-code dialogs.</summary>
Public Class DialogTests

    ''' <summary>
    ''' Each test in this class runs after Startup.Started, called the same way by every test class
    ''' in this document.
    ''' </summary>
    Public Sub New()
        Startup.Started()
    End Sub

    <Fact>
    Public Sub Settings_save_every_option_and_the_next_start_reads_them_back()
        ' sPrinted is filled inside the second settings handler but checked only after the Using
        ' block has closed the main form, so it is declared outside that block.
        Dim sPrinted As String = ""
        Using oMain As frmMain = OpenMain()
            ' The handler is registered before lblSettings is clicked because the dialog appears
            ' during that click; it sets one value for every option and then saves.
            WhenShown(Of frmSettings)(Sub(f)
                                          f.optSave60.Checked = True
                                          f.chkTopMost.Checked = True
                                          f.optReset.Checked = True
                                          f.cboPostCount.Value = 5
                                          f.optLastPosition.Checked = True
                                          f.chkAutoStart.Checked = False
                                          ClickLink(f.lblSave)
                                      End Sub)
            ClickLink(oMain.lblSettings)
            ' Saving applies top-most and the screenshot timer to the main form that is already
            ' open, with no restart needed.
            Assert.True(oMain.TopMost And oMain.TimerScreenShot.Enabled)
            ' The globals are cleared to values the saved settings do not hold, so the next
            ' asserts can only pass if LoadRegistryData reads them back; for example,
            ' gi_DelayPostCount goes from 0 to the saved 5.
            gb_TopMost = False : gi_DelayPostCount = 0 : gi_ScreenShotData = 0 : gb_ResetAllTimers = False
            LoadRegistryData()
            Assert.Equal({1, 5}, {gi_ScreenShotData, gi_DelayPostCount})
            Assert.Equal({True, True, False, True, False}, {gb_TopMost, gb_ResetAllTimers, gb_RememberNamesTimesSounds, gb_LastPosition, gb_AutoStart})

            WhenShown(Of frmSettings)(Sub(f)
                                          ' This second pass restores the defaults so that later
                                          ' tests start from them; the reload afterwards expects
                                          ' ScreenShotData 2 and DelayPostCount 3.
                                          ClickLink(f.lblDefault)
                                          sPrinted = Printed(Sub() ClickLink(f.lblHelp))
                                          ClickLink(f.lblSave)
                                      End Sub)
            ClickLink(oMain.lblSettings)
            oMain.Close()
        End Using
        Assert.Contains("Browser: http://countdown.example/pro2/help.asp", sPrinted)
        ' The settings are read again after the main form has closed, so the defaults must have
        ' been stored, not just held in memory.
        LoadRegistryData()
        Assert.Equal({2, 3}, {gi_ScreenShotData, gi_DelayPostCount})
        Assert.Equal({False, True, True}, {gb_TopMost, gb_RememberNamesTimesSounds, gb_AutoStart})
        ' Autostart is the user's own Run entry.
        Assert.EndsWith(" -min", CStr(Microsoft.Win32.Registry.CurrentUser.OpenSubKey("SOFTWARE\Microsoft\Windows\CurrentVersion\Run").GetValue(SEC_NAME)))
    End Sub

    <Fact>
    Public Sub About_links_open_their_pages()
        Using oForm As New frmAbout
            oForm.Show()
            Dim sPrinted As String = Printed(Sub()
                                                 ClickLink(oForm.lblPurchase)
                                                 ClickLink(oForm.lblMailTo)
                                             End Sub)
            Assert.Contains("Browser: http://countdown.vendor.example/", sPrinted)
            Assert.Contains("Browser: mailto:support@vendor.example", sPrinted)
        End Using
    End Sub

    <Fact>
    Public Sub The_activation_code_form_opens_and_refuses_an_ID_that_is_not_a_number()
        Using oForm As New frmActivationCode
            oForm.Show()
            ' The answerer is set up before the ID boxes are typed into because the error box
            ' appears while the text changes; Single then demands exactly one box for all three
            ' bad fields.
            Dim oAnswered As List(Of String) = AnswerMessageBox()
            oForm.txtID_1.Text = "abc"
            oForm.txtID_2.Text = "def"
            oForm.txtID_3.Text = "ghi"
            Assert.Contains("Error!", oAnswered.Single())
            Assert.Equal("", oForm.txtActivation.Text)
        End Using
    End Sub

End Class
