''' <summary>
''' Main as the program starts it: the trial gate picks the window. The tests run in name order,
''' each one a later start of the same fresh HOME.
''' </summary>
<TestCaseOrderer("Tests.ByName", "Tests")>
Public Class StartTests

    ''' <summary>
    ''' xUnit builds a new instance for each test, so this runs before every test, but Started
    ''' returns at once after its first call, so the setup and its first trial count happen once per
    ''' run.
    ''' </summary>
    Public Sub New()
        Startup.Started()
    End Sub

    <Fact>
    Public Sub Start0_the_trial_gate_starts_at_one_on_a_fresh_home_and_counts_each_start()
        ' Started counted one start on the fresh HOME, so each later test sees a higher count.
        Assert.Equal(1, Startup.FirstTrialCount)
        Dim iBefore As Integer = gi_TrialCount
        Assert.True(UseTrialVersion())
        Assert.Equal(iBefore + 1, gi_TrialCount)
        ' The remaining count is checked as 35 minus the count, so a count of 2 leaves 33.
        Assert.Equal(35 - gi_TrialCount, gi_TrialCountLeft)
        Assert.False(gb_EngagePROVersion)
    End Sub

    <Fact>
    Public Sub Start1_an_early_trial_start_opens_the_PRO_form_and_saves_the_counter()
        Dim bShown As Boolean
        ' The watcher is set up before RunMain because Main blocks while the form is open; closing
        ' the form lets Main return.
        WhenShown(Of frmMain)(Sub(f)
                                  bShown = True
                                  f.Close()
                              End Sub)
        RunMain()
        Assert.True(bShown)
        ' Start0 left the count at 2, and this start must still fall below the sixth, which is the
        ' start that shows the splash.
        Assert.InRange(gi_TrialCount, 2, 5)
        ' The counter must be saved to the settings, so that the next start reads it back.
        Assert.Equal(CStr(PROGRAM.Counter), GetSetting(APP_NAME, SEC_NAME, "Counter"))
    End Sub

    <Fact>
    Public Sub Start2_the_sixth_start_shows_the_trial_splash_which_judges_a_serial_and_opens_the_PRO_form()
        Do While gi_TrialCount < 5
            UseTrialVersion()
        Loop
        Dim sPrinted As String = "", bInvalid As Boolean, bPRO As Boolean, oHidden As New List(Of String)
        WhenShown(Of frmSpl_Trial)(Sub(f)
                                       sPrinted = Printed(Sub() ClickLink(f.lblPurchase))
                                       ' The ID and the serial entry show inside the window, over the panel.
                                       For Each c As Control In {f.lblIDTitle, f.lblIDNumber, f.txtSerial_1, f.txtSerial_2, f.txtSerial_3, f.lblEnter}
                                           ' A control fails if it is hidden, lies outside the
                                           ' client area, or is covered by another control 2
                                           ' pixels inside its corner.
                                           If Not (c.Visible AndAlso f.ClientRectangle.Contains(c.Bounds) AndAlso f.GetChildAtPoint(c.Location + New Size(2, 2), GetChildAtPointSkip.Invisible) Is c) Then oHidden.Add(c.Name)
                                       Next
                                       ' The x in the third part must make the serial invalid.
                                       f.txtSerial_1.Text = "123" : f.txtSerial_2.Text = "456" : f.txtSerial_3.Text = "78x"
                                       ClickLink(f.lblEnter)
                                       bInvalid = f.lblSerialInvalid.Visible And Not f.lblSerialValid.Visible And f.ClientRectangle.Contains(f.lblSerialInvalid.Bounds)
                                       ClickLink(f.lblTry)
                                   End Sub)
        WhenShown(Of frmMain)(Sub(f)
                                  bPRO = True
                                  f.Close()
                              End Sub)
        RunMain()
        Assert.Equal(6, gi_TrialCount)
        Assert.Contains("order.asp?ID=" & Mid(CStr(PROGRAM.IDNumber), 1, 3) & "-", sPrinted)
        Assert.Empty(oHidden)
        Assert.True(bInvalid)
        Assert.True(bPRO)
    End Sub

    <Fact>
    Public Sub Start3_after_the_trial_the_free_splash_opens_the_free_form()
        ' UseTrialVersion returns False once the trial is used up.
        Do While UseTrialVersion()
        Loop
        Dim bInvalid As Boolean, bFree As Boolean
        WhenShown(Of frmSpl_Basic)(Sub(f)
                                       Printed(Sub() ClickLink(f.lblPurchase))
                                       f.txtSerial_1.Text = "000" : f.txtSerial_2.Text = "000" : f.txtSerial_3.Text = "000"
                                       ClickLink(f.lblEnter)
                                       bInvalid = f.lblSerialInvalid.Visible
                                       ClickLink(f.lblBasic)
                                   End Sub)
        WhenShown(Of frmMain_Free)(Sub(f)
                                       bFree = True
                                       f.Close()
                                   End Sub)
        RunMain()
        Assert.True(bInvalid)
        Assert.True(bFree)
        Assert.False(gb_EngagePROVersion)
    End Sub

    <Fact>
    Public Sub The_PRO_splash_fades_out_and_closes_itself()
        Using oSplash As New frmSpl_Pro
            oSplash.ShowDialog()
            ' ShowDialog returns only after the splash closes itself, and its opacity shows that
            ' the fade ran to the end.
            Assert.True(oSplash.Opacity <= 0)
        End Using
    End Sub

End Class
