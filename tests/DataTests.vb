''' <summary>The data files each profile list is saved to and loaded back from.</summary>
Public Class DataTests

    Public Sub New()
        ' xUnit builds a new instance for each Fact, so the program's startup runs before every
        ' test.
        Startup.Started()
    End Sub

    <Fact>
    Public Sub TimerProfile_saves_and_loads_back_and_deletes()
        ' The data files are kept in the user's own documents folder.
        Assert.StartsWith(Environment.GetFolderPath(Environment.SpecialFolder.Personal), TimerProfile.TPR_DIAG.File_01)
        TimerProfile.LoadData()
        ' New records go one past the current last index, the same way lblSave adds an alarm
        ' profile.
        Dim i As Integer = CInt(TimerProfile.TPR_DIAG.UBound) + 1
        TimerProfile.TPR_DIAG.UBound = i
        With TimerProfile.TPRD(i)
            .Name = "Tea" : .Hour = "1" : .Minute = "2" : .Second = "3" : .IncCnt = "False"
            .Sound = "<Ring>" : .StartDelay = "5" : .BackColor = "#FF0000"
        End With
        TimerProfile.SaveData()
        TimerProfile.LoadData()
        ' After the reload the record is looked up by name instead of trusting the index it was
        ' written at.
        i = CInt(TimerProfile.RecordExists("Tea"))
        Assert.True(i > 0)
        With TimerProfile.TPRD(i)
            ' Joining every field with "|" checks them all in one assertion and shows the whole
            ' record when it fails.
            Assert.Equal("1|2|3|False|<Ring>|5|#FF0000", String.Join("|", .Hour, .Minute, .Second, .IncCnt, .Sound, .StartDelay, .BackColor))
        End With
        ' A timer named after the profile takes the profile's sound when it is loaded.
        Dim oSlot As ScreenShot.ScreenShotTimerProfileData = SS_TPRD(1)
        ' The snapshot takes the profile's name but keeps "<Default>", so reading back "<Ring>"
        ' shows the profile's sound was taken on load.
        SS_TPRD(1).Name = "Tea" : SS_TPRD(1).Sound = "<Default>" : ScreenShot.TimerProfile_SaveData()
        ScreenShot.TimerProfile_LoadData()
        Assert.Equal("<Ring>", SS_TPRD(1).Sound)
        ' Slot 1 is given back oSlot and the snapshot file is saved again before the profile is
        ' removed.
        SS_TPRD(1) = oSlot : ScreenShot.TimerProfile_SaveData()
        ' The built-in "<Default>" profile must still be listed after this round trip.
        Assert.True(TimerProfile.RecordExists("<Default>") > 0)
        TimerProfile.DeleteRecord(i)
        TimerProfile.SaveData()
        TimerProfile.LoadData()
        ' After delete, save and reload, the name is no longer found; the result is compared as
        ' the Double -1.0.
        Assert.Equal(-1.0, TimerProfile.RecordExists("Tea"))
    End Sub

    <Fact>
    Public Sub Sound_saves_and_loads_back_and_restores_the_built_in_sounds()
        ' LoadData adds to the list in memory, which is empty when the program starts.
        Sound.SOU_DIAG.UBound = 0
        Sound.LoadData()
        ' "<Ring>" is removed before saving; the assertion after the reload checks that LoadData
        ' brings the built-in sound back with its ring.wav location.
        Sound.DeleteRecord(Sound.RecordExists("<Ring>"))
        Dim i As Integer = CInt(Sound.SOU_DIAG.UBound) + 1
        Sound.SOU_DIAG.UBound = i
        Sound.SOUD(i).Name = "Chime"
        Sound.SOUD(i).Location = "/tmp/chime.wav"
        Sound.SaveData()
        ' LoadData appends to the list, so the count is set back to 0 before reading the file
        ' again.
        Sound.SOU_DIAG.UBound = 0
        Sound.LoadData()
        Assert.Equal("/tmp/chime.wav", Sound.SOUD(CInt(Sound.RecordExists("Chime"))).Location)
        Assert.EndsWith("SOUNDS\ring.wav", Sound.SOUD(CInt(Sound.RecordExists("<Ring>"))).Location)
        Sound.DeleteRecord(Sound.RecordExists("Chime"))
        Sound.SaveData()
    End Sub

    <Fact>
    Public Sub AlarmClock_saves_and_loads_back_every_field()
        AlarmClock.LoadData()
        Dim i As Integer = CInt(AlarmClock.ALA_DIAG.UBound) + 1
        AlarmClock.ALA_DIAG.UBound = i
        With AlarmClock.ALAD(i)
            .Name = "Work" : .Hour = "7" : .Minute = "15" : .AMPM = "am" : .AlarmOn = "True"
            .Monday = "True" : .Tuesday = "False" : .Wednesday = "True" : .Thursday = "False"
            .Friday = "True" : .Saturday = "False" : .Sunday = "True" : .Sound = "<Tele>" : .BackColor = "#00FF00"
        End With
        AlarmClock.SaveData()
        AlarmClock.LoadData()
        ' The lower-case "work" passed with True is expected to find the record saved as "Work".
        i = CInt(AlarmClock.RecordExists("work", True))
        Assert.True(i > 0)
        With AlarmClock.ALAD(i)
            Assert.Equal("7|15|am|True|True|False|True|False|True|False|True|<Tele>|#00FF00",
                String.Join("|", .Hour, .Minute, .AMPM, .AlarmOn, .Monday, .Tuesday, .Wednesday, .Thursday, .Friday, .Saturday, .Sunday, .Sound, .BackColor))
        End With
        ' An alarm named after the profile takes the profile's sound when it is loaded.
        Dim oSlot As ScreenShot.ScreenShotAlarmClockData = SS_ALAD(1)
        SS_ALAD(1).Name = "Work" : SS_ALAD(1).Sound = "<Default>" : ScreenShot.AlarmClock_SaveData()
        ScreenShot.AlarmClock_LoadData()
        ' As with timer profiles, the "<Default>" sound saved under an alarm named "Work" is
        ' replaced on load by the profile's "<Tele>".
        Assert.Equal("<Tele>", SS_ALAD(1).Sound)
        SS_ALAD(1) = oSlot : ScreenShot.AlarmClock_SaveData()
        AlarmClock.DeleteRecord(i)
        AlarmClock.SaveData()
    End Sub

    <Fact>
    Public Sub DateAlarm_saves_and_loads_back_every_field()
        DateAlarm.LoadData()
        Dim i As Integer = CInt(DateAlarm.DTA_DIAG.UBound) + 1
        DateAlarm.DTA_DIAG.UBound = i
        With DateAlarm.DTAD(i)
            .Name = "Dentist" : ._Month = "March" : ._Day = "4" : ._Year = "2030" : .AlarmOn = "True"
            .Hour = "9" : .Minute = "30" : .AMPM = "pm" : .Sound = "<Default>" : .Sounded = "False"
            .Notes = "bring card" : .HTMLAlert = "True" : .BackColor = "#0000FF"
        End With
        DateAlarm.SaveData()
        DateAlarm.LoadData()
        i = CInt(DateAlarm.RecordExists("Dentist"))
        Assert.True(i > 0)
        With DateAlarm.DTAD(i)
            Assert.Equal("March|4|2030|True|9|30|pm|<Default>|False|bring card|True|#0000FF",
                String.Join("|", ._Month, ._Day, ._Year, .AlarmOn, .Hour, .Minute, .AMPM, .Sound, .Sounded, .Notes, .HTMLAlert, .BackColor))
        End With
        ' The added record is deleted and the file saved, so later runs start without it.
        DateAlarm.DeleteRecord(i)
        DateAlarm.SaveData()
    End Sub

End Class
