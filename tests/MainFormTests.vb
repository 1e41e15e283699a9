''' <summary>The PRO main form's timers, alarms and counters, run as a user runs them.</summary>
Public Class MainFormTests

    ''' <summary>
    ''' Each test in this class runs after Startup.Started.
    ''' </summary>
    Public Sub New()
        Startup.Started()
    End Sub

    <Fact>
    Public Sub A_countdown_ends_in_its_alert_which_beeps_until_dismissed()
        Using oForm As frmMain = OpenMain()
            ' Slot 1 must carry the <Default> sound, because the tone checks below expect the
            ' default beep.
            Assert.Equal("<Default>", SS_TPRD(1).Sound)
            Focus(oForm.T_lblActive_1)
            oForm.T_optDown_1.Checked = True
            ' A 0:0:2 countdown reaches its alert well inside the 10-second wait.
            oForm.T_txtHour_1.Text = "0" : oForm.T_txtMin_1.Text = "0" : oForm.T_txtSec_1.Text = "2"
            ClickLink(oForm.T_lblActive_1)
            Assert.Equal("STOP", oForm.T_lblActive_1.Text)
            ' The WaitFor result is asserted, so a timeout fails the test instead of letting it go
            ' on.
            Assert.True(WaitFor(Function() oForm.T_lblAlert_1.Visible, 10))
            Assert.False(oForm.T_txtSec_1.Visible)
            ' The default sound beeps through the sound device again and again.
            Assert.True(SoundTests.PlaysTone(3))
            ' Two tone checks in a row show the beep repeats rather than sounding once; PlaysTone
            ' deletes sound.raw first, so each check needs a fresh write.
            Assert.True(SoundTests.PlaysTone(3))
            ClickLink(oForm.T_lblAlert_1)
            ' PlaysAgain pauses one second and then watches sound.raw for one more; any change
            ' there would mean beeping went on after the dismissal.
            Assert.False(SoundTests.PlaysAgain(1))
            Assert.False(oForm.T_lblAlert_1.Visible)
            Assert.True(oForm.T_txtSec_1.Visible)
            Assert.Equal("ACTIVATE", oForm.T_lblActive_1.Text)
            oForm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub A_count_up_runs_until_stopped_and_reset_clears_it()
        Using oForm As frmMain = OpenMain()
            Focus(oForm.T_lblActive_2)
            oForm.T_optUp_2.Checked = True
            ' Starting at 58 seconds, the count-up rolls into the first minute after about two
            ' seconds, so the minute box reads "1" well within the wait.
            oForm.T_txtHour_2.Text = "0" : oForm.T_txtMin_2.Text = "0" : oForm.T_txtSec_2.Text = "58"
            ClickLink(oForm.T_lblActive_2)
            Assert.True(WaitFor(Function() oForm.T_txtMin_2.Text = "1", 10))
            ' A second click on the same link stops the count; Reset then zeroes all three boxes,
            ' which the assert joins as "0:0:0".
            ClickLink(oForm.T_lblActive_2)
            Assert.Equal("ACTIVATE", oForm.T_lblActive_2.Text)
            ClickLink(oForm.T_lblReset_2)
            Assert.Equal("0:0:0", oForm.T_txtHour_2.Text & ":" & oForm.T_txtMin_2.Text & ":" & oForm.T_txtSec_2.Text)
            oForm.Close()
        End Using
    End Sub

    <Fact>
    Public Sub SAVE_ALL_keeps_the_names_of_the_timers_that_are_not_ticked()
        ' Slots 1 and 2 are held here so they can be written back after the form closes.
        Dim oSlots() As ScreenShot.ScreenShotTimerProfileData = {SS_TPRD(1), SS_TPRD(2)}
        Using oForm As frmMain = OpenMain()
            oForm.chkTimer_1.Checked = True
            oForm.chkTimer_2.Checked = False
            ' The confirmation is a form looked up as "MessageBoxForm"; the handler presses its
            ' button whose text contains "Yes".
            WhenShown(Of Form)(Sub(f) f.Controls.OfType(Of Button).First(Function(b) b.Text.Contains("Yes")).PerformClick(), "MessageBoxForm")
            ClickLink(oForm.T_lblSave_All)
            ' Both labels match the stored names, including timer 2, which was not ticked; the
            ' next assert rules out both names simply being blank.
            Assert.Equal({oForm.T_lblTimer_1.Text, oForm.T_lblTimer_2.Text}, {SS_TPRD(1).Name, SS_TPRD(2).Name})
            Assert.NotEqual("", SS_TPRD(2).Name)
            oForm.chkTimer_1.Checked = False
            oForm.Close()
        End Using
        ' SAVE ALL rewrote the slots, so the held copies are put back and saved for the tests that
        ' follow.
        SS_TPRD(1) = oSlots(0) : SS_TPRD(2) = oSlots(1) : ScreenShot.TimerProfile_SaveData()
    End Sub

    <Fact>
    Public Sub An_alarm_set_from_the_clock_for_today_goes_off_and_is_dismissed()
        Using oForm As frmMain = OpenMain()
            oForm.TabControl.SelectedTab = oForm.tabAlarm
            Focus(oForm.A_lblNotify_1)
            WhenShown(Of frmAlarm_DayNotify)(Sub(f)
                                                 ClickLink(f.lblToday)
                                                 f.Close()
                                             End Sub)
            ClickLink(oForm.A_lblNotify_1)
            ' CallByName reads the SS_ALAD(1) property named after today's weekday, so lblToday
            ' must have set today's flag to "True".
            Assert.Equal("True", CStr(CallByName(ScreenShot.SS_ALAD(1), DayName(), CallType.Get)))
            ' The alarm rings only within its minute: its check runs every 2 seconds.
            WaitFor(Function() Now.Second < 55, 10)
            ' OnClick is raised directly on A_lblSetGoOff_1, and the alarm is switched on only
            ' after that.
            CallPrivate(oForm.A_lblSetGoOff_1, "OnClick", EventArgs.Empty)
            oForm.A_optOn_1.Checked = True
            Assert.True(WaitFor(Function() oForm.A_lblAlert_1.Visible, 10))
            Focus(oForm.A_lblAlert_1)
            ClickLink(oForm.A_lblAlert_1)
            Assert.False(oForm.A_lblAlert_1.Visible)
            Assert.True(oForm.A_txtHour_1.Visible)
            ' The alarm is switched off before closing so it is not left on for later runs.
            oForm.A_optOff_1.Checked = True
            oForm.Close()
        End Using
    End Sub

End Class
