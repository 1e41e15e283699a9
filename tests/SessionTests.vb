''' <summary>
''' The reminders, the window's own links and spinners, the free form with its timed PRO session,
''' and the screenshots saved at close or every 60 seconds.
''' </summary>
Public Class SessionTests

    ''' <summary>
    ''' Each test in this class runs after Startup.Started.
    ''' </summary>
    Public Sub New()
        Startup.Started()
    End Sub

    <Fact>
    Public Sub A_reminder_set_for_now_goes_off_opens_its_page_and_is_dismissed_and_reset()
        Using oForm As frmMain = OpenMain()
            oForm.TabControl.SelectedTab = oForm.tabReminder
            Focus(oForm.R_lblDate_1)
            WhenShown(Of frmDate_Date)(Sub(f)
                                           f.optCombo.Checked = True
                                           ' optCombo chooses the month, day and year boxes
                                           ' instead of the calendar; the date is set to today.
                                           f.cboMonth.Text = SystemMonth(True) : f.cboDay.Text = CStr(Now.Day) : f.cboYear.Text = CStr(Now.Year)
                                           ClickLink(f.lblChange)
                                       End Sub)
            ClickLink(oForm.R_lblDate_1)
            ' The date label shows month/day/year with no leading zeros.
            Assert.Equal("Date: " & Now.Month & "/" & Now.Day & "/" & Now.Year, oForm.R_lblDate_1.Text)
            WhenShown(Of frmDate_Notes)(Sub(f)
                                            f.txtNotes.Text = "bring the card"
                                            ClickLink(f.lblChange)
                                        End Sub)
            ClickLink(oForm.R_lblNotes_1)
            Assert.Equal("bring the card", oForm.R_txtNotes_1.Text)
            ' Now is read once, so the hour, the minute and the expected label all agree even if
            ' the clock reaches the next minute.
            Dim dNow As Date = Now
            WhenShown(Of frmDate_Time)(Sub(f)
                                           ' "%h" gives the 12-hour hour with no leading zero and
                                           ' "mm" gives two digits, so 9:05 pm fills in "9" and
                                           ' "05".
                                           f.txtHour.Text = dNow.ToString("%h") : f.txtMin.Text = dNow.ToString("mm") : f.cboAMPM.Text = If(dNow.Hour < 12, "am", "pm")
                                           ClickLink(f.lblChange)
                                       End Sub)
            ClickLink(oForm.R_lblTime_1)
            Assert.Equal("Time: " & dNow.ToString("%h:mm ") & If(dNow.Hour < 12, "am", "pm"), oForm.R_lblTime_1.Text)
            ' The page is deleted first, so finding it afterwards shows the alert wrote it.
            Dim sPage As String = PROGRAM.HTMLDirectory & "Reminder_1.htm"
            IO.File.Delete(sPage)
            oForm.R_optOn_1.Checked = True
            ' Printed wraps the wait so it captures the browser line printed when the reminder
            ' goes off, with up to 30 seconds allowed.
            Dim sPrinted As String = Printed(Sub() Assert.True(WaitFor(Function() oForm.R_lblAlert_1.Visible, 30)))
            Assert.Contains("Browser: " & sPage, sPrinted)
            Assert.Contains("bring the card", IO.File.ReadAllText(sPage))
            ClickLink(oForm.R_lblAlert_1)
            Assert.True(oForm.R_lblReset_1.Visible)
            ' Dismissing marks the reminder as sounded, and the Reset link appears.
            Assert.Equal("True", SS_DTAD(1).Sounded)
            ' Reset brings back the date, time and notes fields, and the reminder is switched off
            ' before closing.
            ClickLink(oForm.R_lblReset_1)
            Assert.True(oForm.R_lblDate_1.Visible And oForm.R_lblTime_1.Visible And oForm.R_txtNotes_1.Visible)
            oForm.R_optOff_1.Checked = True
            oForm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub About_opens_its_dialog_and_Help_opens_the_PRO_help_page()
        Using oForm As frmMain = OpenMain()
            Dim bShown As Boolean
            ' The handler records that About was shown and closes it at once, so the click can
            ' return.
            WhenShown(Of frmAbout)(Sub(f)
                                       bShown = True
                                       f.Close()
                                   End Sub)
            ClickLink(oForm.lblAbout)
            Assert.True(bShown)
            Assert.Contains("Browser: http://countdown.example/pro2/help.asp", Printed(Sub() ClickLink(oForm.lblHelp)))
            oForm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub Opacity_follows_its_spinner_and_the_counter_count_hides_the_slots_above_it()
        Using oForm As frmMain = OpenMain()
            oForm.cboOpacity.Value = 60
            ' Spinner value 60 means an opacity of 0.6, compared to two decimal places.
            Assert.Equal(0.6, oForm.Opacity, 2)
            ' A count of 3 shows slots 1 to 3 and hides slot 4 and above on every tab; raising it
            ' to 7 shows reminder slot 7.
            oForm.cboTimers.Value = 3
            Assert.Equal({True, False}, {oForm.T_gbTimer_3.Visible, oForm.T_gbTimer_4.Visible})
            oForm.TabControl.SelectedTab = oForm.tabAlarm
            Assert.Equal({True, False}, {oForm.A_gbAlarm_3.Visible, oForm.A_gbAlarm_4.Visible})
            oForm.TabControl.SelectedTab = oForm.tabReminder
            Assert.Equal({True, False, False}, {oForm.R_gbReminder_3.Visible, oForm.R_gbReminder_4.Visible, oForm.R_gbReminder_7.Visible})
            oForm.cboTimers.Value = 7
            Assert.True(oForm.R_gbReminder_7.Visible)
            ' Opacity goes back to full before closing.
            oForm.cboOpacity.Value = 100
            oForm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub The_Use_Free_link_leaves_the_PRO_form_for_the_free_one()
        Using oForm As frmMain = OpenMain()
            ' The link sets gb_FromPROShowFree and disposes the PRO form, which the Using block
            ' then disposes again.
            ClickLink(oForm.A_lblFree)
            Assert.True(gb_FromPROShowFree)
            Assert.True(oForm.IsDisposed)
        End Using
        ' The flag is cleared so later tests open the PRO form as usual.
        gb_FromPROShowFree = False
    End Sub

    <Fact>
    Public Sub The_free_form_counts_down_and_its_PRO_link_starts_a_timed_session_that_closes_itself()
        Dim sCountFile As String = "C:\WINDOWS\system32\jcountdown.ini"
        ' The free form is shown with gb_BeforeMainFormLoad set, and the test waits for
        ' gb_MainFormLoad to turn false before using the form.
        gb_BeforeMainFormLoad = True
        Dim oFree As New frmMain_Free
        oFree.Show()
        Assert.True(WaitFor(Function() Not gb_MainFormLoad))
        Focus(oFree.T_lblActive_1)
        oFree.T_optDown_1.Checked = True
        oFree.T_txtHour_1.Text = "0" : oFree.T_txtMin_1.Text = "0" : oFree.T_txtSec_1.Text = "2"
        ClickLink(oFree.T_lblActive_1)
        Assert.True(WaitFor(Function() oFree.T_lblAlert_1.Visible, 10))
        ClickLink(oFree.T_lblAlert_1)
        Assert.True(oFree.T_txtSec_1.Visible)
        ' The count is the third "|"-separated field of the file, read before the PRO link is
        ' clicked.
        Dim iCount As Integer = CInt(Split(IO.File.ReadAllText(sCountFile), "|")(2))
        ' The trial length is held here and restored in Finally, even if an assert fails.
        Dim iSeconds As Integer = gi_TrialSeconds
        Try
            ' The answerer is set up before the click because the timed-version message appears
            ' during it.
            Dim oStart As List(Of String) = AnswerMessageBox()
            ClickLink(oFree.lblPRO)
            Assert.EndsWith("Timed Version", oStart.Single())
            Assert.True(oFree.IsDisposed And gb_TimedVersion)
            ' Each timed session that is started raises the stored count by one.
            Assert.Equal(iCount + 1, CInt(Split(IO.File.ReadAllText(sCountFile), "|")(2)))
            ' A 3-second trial ends the session well inside the 15-second wait below.
            gi_TrialSeconds = 3
            Using oForm As frmMain = OpenMain()
                ' In a timed session Close does not dispose the form; it stays open until the
                ' trial runs out, shows its message and is then disposed.
                oForm.Close()
                Assert.False(oForm.IsDisposed)
                Dim oOver As List(Of String) = AnswerMessageBox()
                Assert.True(WaitFor(Function() oForm.IsDisposed, 15))
                Assert.EndsWith("Timed Version", oOver.Single())
            End Using
        Finally
            gi_TrialSeconds = iSeconds
            ' The timed flag is cleared so later tests run a normal session.
            gb_TimedVersion = False
        End Try
    End Sub

    <Fact>
    Public Sub What_the_timers_show_is_saved_on_close_or_every_minute_and_restored()
        Dim iSetting As Integer = gi_ScreenShotData
        ' Setting 2 saves only at close, while setting 1, the 60-second option, also saves on each
        ' tick of TimerScreenShot.
        gi_ScreenShotData = 2
        Dim sName As String
        Using oForm As frmMain = OpenMain()
            sName = oForm.T_lblTimer_1.Text
            Focus(oForm.T_lblActive_1)
            oForm.T_lblTimer_1.Text = "Tea"
            oForm.T_txtHour_1.Text = "1" : oForm.T_txtMin_1.Text = "2" : oForm.T_txtSec_1.Text = "3"
            oForm.Close()
        End Using
        ' The slots are reloaded from their file before reopening, so the form shows what was
        ' saved at close.
        ScreenShot.TimerProfile_LoadData()
        Using oForm As frmMain = OpenMain()
            Assert.Equal("Tea 1:2:3", oForm.T_lblTimer_1.Text & " " & oForm.T_txtHour_1.Text & ":" & oForm.T_txtMin_1.Text & ":" & oForm.T_txtSec_1.Text)
            ' The file contents are taken before the tick so any write made by the tick can be
            ' seen.
            Dim sBefore As String = IO.File.ReadAllText(SS_TPR_DIAG.File_01)
            Focus(oForm.T_lblActive_1)
            oForm.T_lblTimer_1.Text = sName
            ' OnTick is raised directly instead of waiting 60 seconds; with setting 2 the file
            ' stays unchanged.
            CallPrivate(oForm.TimerScreenShot, "OnTick", EventArgs.Empty)
            Assert.Equal(sBefore, IO.File.ReadAllText(SS_TPR_DIAG.File_01))
            gi_ScreenShotData = 1
            ' With setting 1 the tick writes the restored name back, so the file now differs.
            CallPrivate(oForm.TimerScreenShot, "OnTick", EventArgs.Empty)
            Assert.NotEqual(sBefore, IO.File.ReadAllText(SS_TPR_DIAG.File_01))
            oForm.Close()
        End Using
        ' The setting held at the start is put back.
        gi_ScreenShotData = iSetting
    End Sub

End Class
