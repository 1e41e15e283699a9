''' <summary>
''' The profile dialogs that frmMain's name links open (frmTimer, frmAlarm, frmDate), the quick
''' rename dialog, and the sounds dialog, each run as a user runs it. A test puts back the slot
''' it changed and deletes the profile or sound it added.
''' </summary>
Public Class ProfileTests

    ''' <summary>
    ''' Each test in this class runs after Startup.Started.
    ''' </summary>
    Public Sub New()
        Startup.Started()
    End Sub

    ''' <summary>Chooses the profile dialogs (cmdProfiles), or the quick dialog (cmdQuick).</summary>
    Private Function UseQuick(ByVal oForm As frmMain, ByVal bQuick As Boolean) As Boolean
        ' The old gb_QuickEdit value is read before the button click changes it; callers pass it
        ' back at the end to restore the mode.
        Dim bWas As Boolean = gb_QuickEdit
        ' The mode is changed by clicking the form's own buttons, so passing the saved flag back
        ' later restores it the same way.
        If bQuick Then oForm.cmdQuick.PerformClick() Else oForm.cmdProfiles.PerformClick()
        Return bWas
    End Function

    <Fact>
    Public Sub A_timer_profile_is_saved_copied_into_the_timer_and_deleted()
        ' Slot 1 is held because Change overwrites it with the new profile.
        Dim oSlot As ScreenShot.ScreenShotTimerProfileData = SS_TPRD(1)
        Using oForm As frmMain = OpenMain()
            Dim bWasQuick As Boolean = UseQuick(oForm, False)
            Focus(oForm.T_lblTimer_1)
            ' "!New Timer!" starts a blank record; Save stores Tea Break at 1:05:30, and Change
            ' copies it into timer slot 1.
            WhenShown(Of frmTimer)(Sub(f)
                                       f.lstTimer.SelectedItem = "!New Timer!"
                                       f.txtName.Text = "Tea Break"
                                       f.txtHour.Text = "1" : f.txtMinute.Text = "5" : f.txtSecond.Text = "30"
                                       ClickLink(f.lblSave)
                                       ClickLink(f.lblChange)
                                   End Sub)
            ClickLink(oForm.T_lblTimer_1)
            ' LoadData rereads the stored profiles, so RecordExists, which gives -1 for a missing
            ' name, checks what was saved rather than what the dialog holds.
            TimerProfile.LoadData()
            Assert.True(TimerProfile.RecordExists("Tea Break") > -1)
            Assert.Equal({"Tea Break", "1", "5", "30"}, {oForm.T_lblTimer_1.Text, oForm.T_txtHour_1.Text, oForm.T_txtMin_1.Text, oForm.T_txtSec_1.Text})
            ' The dialog opens with the profile from slot 1, so Delete removes Tea Break; the
            ' dialog is closed by hand afterwards.
            WhenShown(Of frmTimer)(Sub(f)
                                       ClickLink(f.lblDelete)
                                       f.Close()
                                   End Sub)
            ClickLink(oForm.T_lblTimer_1)
            TimerProfile.LoadData()
            Assert.Equal(-1.0, TimerProfile.RecordExists("Tea Break"))
            ' Clicking the mode button that matches the saved flag puts the mode back the way it
            ' was.
            UseQuick(oForm, bWasQuick)
            oForm.Close()
        End Using
        ' Slot 1 is written back and saved so later tests see its original timer.
        SS_TPRD(1) = oSlot : ScreenShot.TimerProfile_SaveData()
    End Sub

    <Fact>
    Public Sub An_alarm_profile_is_saved_copied_into_the_alarm_and_deleted()
        ' Slot 1 of the alarms is held here and restored at the end of the test.
        Dim oSlot As ScreenShot.ScreenShotAlarmClockData = SS_ALAD(1)
        Using oForm As frmMain = OpenMain()
            Dim bWasQuick As Boolean = UseQuick(oForm, False)
            oForm.TabControl.SelectedTab = oForm.tabAlarm
            WhenShown(Of frmAlarm)(Sub(f)
                                       f.lstAlarm.SelectedItem = "!New Alarm!"
                                       f.txtName.Text = "Gym"
                                       f.txtHour.Text = "9" : f.txtMinute.Text = "40" : f.cboAMPM.Text = "pm"
                                       ' Only Tuesday and Saturday are set and Sunday is never
                                       ' touched, so the "TS" expected on A_lblNotify_1 also
                                       ' depends on Sunday starting unticked.
                                       For Each oDay As CheckBox In {f.chkMonday, f.chkWednesday, f.chkThursday, f.chkFriday}
                                           oDay.Checked = False
                                       Next
                                       f.chkTuesday.Checked = True : f.chkSaturday.Checked = True
                                       ' The colour comes from the button's back colour and is
                                       ' compared with ToArgb, because Color equality also
                                       ' compares names, not just the value.
                                       f.cmdColor.BackColor = ColorTranslator.FromHtml("#336699")
                                       ClickLink(f.lblSave)
                                       ClickLink(f.lblChange)
                                   End Sub)
            ClickLink(oForm.A_lblAlarm_1)
            Assert.Equal({"Gym", "9", "40", "pm", "TS"}, {oForm.A_lblAlarm_1.Text, oForm.A_txtHour_1.Text, oForm.A_txtMin_1.Text, oForm.A_cboAMPM_1.Text, oForm.A_lblNotify_1.Text})
            Assert.Equal(ColorTranslator.FromHtml("#336699").ToArgb(), oForm.A_gbAlarm_1.BackColor.ToArgb())
            ' The alarm profiles are reread so that RecordExists checks the stored data.
            AlarmClock.LoadData()
            Assert.True(AlarmClock.RecordExists("Gym") > -1)
            WhenShown(Of frmAlarm)(Sub(f)
                                       ClickLink(f.lblDelete)
                                       f.Close()
                                   End Sub)
            ClickLink(oForm.A_lblAlarm_1)
            AlarmClock.LoadData()
            Assert.Equal(-1.0, AlarmClock.RecordExists("Gym"))
            UseQuick(oForm, bWasQuick)
            oForm.Close()
        End Using
        SS_ALAD(1) = oSlot : ScreenShot.AlarmClock_SaveData()
    End Sub

    <Fact>
    Public Sub A_reminder_profile_is_saved_copied_into_the_reminder_and_deleted()
        Dim oSlot As ScreenShot.ScreenShotDateAlarmData = SS_DTAD(1)
        ' Next year's date lies after today, so the calendar's minimum date of today still allows
        ' it.
        Dim sYear As String = CStr(Now.Year + 1)
        ' dStart and dMin are filled inside the nested calendar handler and asserted only after
        ' both dialogs have closed.
        Dim dStart, dMin As Date
        Using oForm As frmMain = OpenMain()
            Dim bWasQuick As Boolean = UseQuick(oForm, False)
            oForm.TabControl.SelectedTab = oForm.tabReminder
            Focus(oForm.R_lblReminder_1)
            WhenShown(Of frmDate)(Sub(f)
                                      f.lstDate.SelectedItem = "!New Alarm!"
                                      f.txtDate.Text = "Eye Doctor"
                                      f.cboYear.Text = sYear : f.cboMonth.Text = "March" : f.cboDay.Text = "15"
                                      f.txtHour.Text = "7" : f.txtMinute.Text = "45" : f.cboAMPM.Text = "pm"
                                      ' The calendar opens at the date chosen; any day from today on can be picked.
                                      WhenShown(Of frmDate_Date)(Sub(d)
                                                                     dStart = d.MonthCalendar.SelectionStart
                                                                     dMin = d.MonthCalendar.MinDate
                                                                     ClickLink(d.lblChange)
                                                                 End Sub)
                                      f.cmdCalendar.PerformClick()
                                      ClickLink(f.lblSave)
                                      ClickLink(f.lblChange)
                                  End Sub)
            ClickLink(oForm.R_lblReminder_1)
            ' The calendar opens at the chosen March 15 of next year and cannot go earlier than
            ' today.
            Assert.Equal({New Date(CInt(sYear), 3, 15), Today}, {dStart, dMin})
            ' The labels use month/day/year without leading zeros and a lower-case am/pm, such as
            ' "Date: 3/15/" plus the year and "Time: 7:45 pm".
            Assert.Equal({"Eye Doctor", "Date: 3/15/" & sYear, "Time: 7:45 pm"}, {oForm.R_lblReminder_1.Text, oForm.R_lblDate_1.Text, oForm.R_lblTime_1.Text})
            DateAlarm.LoadData()
            Assert.True(DateAlarm.RecordExists("Eye Doctor") > -1)
            WhenShown(Of frmDate)(Sub(f)
                                      ClickLink(f.lblDelete)
                                      f.Close()
                                  End Sub)
            ClickLink(oForm.R_lblReminder_1)
            DateAlarm.LoadData()
            Assert.Equal(-1.0, DateAlarm.RecordExists("Eye Doctor"))
            UseQuick(oForm, bWasQuick)
            oForm.Close()
        End Using
        ' Slot 1 of the reminders is put back and saved, because Change replaced it.
        SS_DTAD(1) = oSlot : ScreenShot.DateAlarm_SaveData()
    End Sub

    <Fact>
    Public Sub Quick_rename_gives_the_timer_a_new_name_and_sound()
        Dim oSlot As ScreenShot.ScreenShotTimerProfileData = SS_TPRD(1)
        Using oForm As frmMain = OpenMain()
            ' Quick mode makes the name link open frmName_Quick instead of frmTimer.
            Dim bWasQuick As Boolean = UseQuick(oForm, True)
            Focus(oForm.T_lblTimer_1)
            WhenShown(Of frmName_Quick)(Sub(f)
                                            f.txtName.Text = "Eggs"
                                            f.cboSound.SelectedItem = "<Ring>"
                                            ClickLink(f.lblChange)
                                        End Sub)
            ClickLink(oForm.T_lblTimer_1)
            Assert.Equal("Eggs", oForm.T_lblTimer_1.Text)
            ' The slot itself now holds both the new name and the new sound, not just the label.
            Assert.Equal({"Eggs", "<Ring>"}, {SS_TPRD(1).Name, SS_TPRD(1).Sound})
            UseQuick(oForm, bWasQuick)
            oForm.Close()
        End Using
        ' The slot is restored and saved so the new name and sound do not carry into later tests.
        SS_TPRD(1) = oSlot : ScreenShot.TimerProfile_SaveData()
    End Sub

    <Fact>
    Public Sub A_wave_is_added_as_a_sound_played_and_deleted_with_the_warning_for_a_new_file_only()
        ' Two seconds at 8000 one-byte samples per second makes a wave with 16000 data bytes.
        Dim sWave As String = SoundTests.MakeWave("kettle.wav", 2)
        Dim iWarnings As Integer = 0
        Dim bSaved As Boolean = False
        Dim lPlayed As Long = 0
        ' The sound warning is switched on here so that frmSound_Warn can appear for the new file.
        gb_SoundReminder = True
        Using oForm As frmMain = OpenMain()
            WhenShown(Of frmSounds)(Sub(f)
                                        f.lstSound.SelectedItem = "!New Sound!"
                                        ' The warning handler is registered before the file and
                                        ' Save, since either step may raise the warning; it counts
                                        ' each time it is shown and keeps the file.
                                        WhenShown(Of frmSound_Warn)(Sub(w)
                                                                        iWarnings += 1
                                                                        w.cmdKeep.PerformClick()
                                                                    End Sub)
                                        f.txtFile.Text = sWave
                                        f.txtSound.Text = "Kettle"
                                        ClickLink(f.lblSave)
                                        ' UBound is set to 0 before every reread in this test, the
                                        ' same way at the end.
                                        Sound.SOU_DIAG.UBound = 0 : Sound.LoadData()
                                        bSaved = Sound.RecordExists("Kettle") > -1
                                        f.lstSound.SelectedItem = "Kettle"
                                        ' sound.raw is deleted first so its length afterwards
                                        ' counts only this play.
                                        IO.File.Delete(SoundTests.sRaw)
                                        f.cmdPlay.PerformClick()
                                        ' cmdPlay turns enabled again when playback ends, which is
                                        ' what this wait watches for.
                                        WaitFor(Function() f.cmdPlay.Enabled, 10)
                                        ' A missing file counts as 0 bytes played.
                                        lPlayed = If(IO.File.Exists(SoundTests.sRaw), New IO.FileInfo(SoundTests.sRaw).Length, 0)
                                        ClickLink(f.lblDelete)
                                        f.Close()
                                    End Sub)
            ClickLink(oForm.lblSounds)
            oForm.Close()
        End Using
        Assert.True(bSaved)
        ' At least 8000 bytes is one second of this 8-bit mono wave at 8000 samples per second.
        Assert.True(lPlayed >= 8000)
        ' Exactly one warning: it appears for the new file, while selecting and playing the saved
        ' Kettle sound raises no second one.
        Assert.Equal(1, iWarnings)
        Sound.SOU_DIAG.UBound = 0 : Sound.LoadData()
        Assert.Equal(-1.0, Sound.RecordExists("Kettle"))
    End Sub

End Class
