''' <summary>The date, time and colour rules the alarms and reminders rest on.</summary>
Public Class RulesTests

    ''' <summary>
    ''' Each test in this class runs after Startup.Started.
    ''' </summary>
    Public Sub New()
        Startup.Started()
    End Sub

    <Fact>
    Public Sub Clock_hours_convert_between_twelve_and_twenty_four()
        ' Midnight 12 am gives 0, noon 12 PM gives 12, 1 pm gives 13 and 11 AM gives 11; the case
        ' of am and pm makes no difference.
        Assert.Equal(0, Time_StandardToMilitary(12, "am"))
        Assert.Equal(12, Time_StandardToMilitary(12, "PM"))
        Assert.Equal(13, Time_StandardToMilitary(1, "pm"))
        Assert.Equal(11, Time_StandardToMilitary(11, "AM"))
        ' False asks for the 12-hour hour and True for the 24-hour one; converting the first with
        ' the current AM/PM must give the second.
        Dim iHour As Integer = CInt(SystemTime_Hour(False))
        Assert.InRange(iHour, 1, 12)
        Assert.Equal(CInt(SystemTime_Hour(True)), Time_StandardToMilitary(iHour, SystemTime_AMPM("AMPM")))
        Assert.Equal(LCase(SystemTime_AMPM("AMPM")), SystemTime_AMPM("ampm"))
    End Sub

    <Fact>
    Public Sub Dates_read_back_as_the_month_list_and_date_parser_expect()
        Dim oMonths As New ComboBox
        mListbox.PopulateWithMonths(oMonths)
        ' The month list is zero-based from January, so the current month's entry is at Now.Month
        ' - 1.
        Assert.Equal(oMonths.Items(Now.Month - 1), SystemMonth(True))
        Assert.Equal(3, Month_AlphaToNumeric("March"))
        Assert.Equal("December", Month_NumericToAlpha(12))
        Assert.Equal(Now.Day, ReturnDayFromDate(SystemDate()))
        Assert.Equal(Now.Year, ReturnYearFromDate(SystemDate()))
        Assert.Equal(CDate(SystemDate()), Today)
        ' DaysInMonth(2) gives 29 in a leap year and 28 otherwise; adding 1 only in a non-leap
        ' year, such as 28 + 1 for 2023, makes both cases 29.
        Assert.Equal(29, DaysInMonth(2) + If(Date.IsLeapYear(Now.Year), 0, 1))
        ' DayName gives an English day name, which Enum.Parse must match to today's DayOfWeek.
        Assert.Equal(Today.DayOfWeek, [Enum].Parse(GetType(DayOfWeek), DayName()))
    End Sub

    <Fact>
    Public Sub Colours_survive_the_text_they_are_saved_as()
        Dim oColor As Color = Color.FromArgb(18, 52, 86)
        ' A colour written as hex text and read back through AssignColor must compare equal to the
        ' original.
        Assert.True(mColor.Compare(oColor, mColor.AssignColor(mColor.GetHexColor(oColor))))
        Assert.True(mColor.Compare(Color.Black, Color.FromArgb(0, 0, 0)))
        Assert.False(mColor.Compare(Color.Black, Color.DarkGray))
        ' The same hex text is also read correctly as an HTML colour.
        Assert.Equal(oColor.ToArgb(), ColorTranslator.FromHtml(mColor.GetHexColor(oColor)).ToArgb())
    End Sub

    <Fact>
    Public Sub A_reminder_is_due_once_its_moment_is_not_after_the_clock()
        Using oForm As frmMain = NewMain()
            Dim dNow As Date = Now
            Dim dLater As Date = dNow.AddDays(1)
            Dim sAMPM As String = If(dNow.Hour >= 12, "pm", "am")
            ' The 24-hour hour becomes 12-hour form: 0 gives 12 and 13 gives 1.
            Dim iHour As Integer = If(dNow.Hour Mod 12 = 0, 12, dNow.Hour Mod 12)
            ' A reminder is due at the current moment and also a year earlier, but not one day
            ' later.
            Assert.True(CallPrivate(oForm, "AlarmDateAlert", dNow.Month, dNow.Day, dNow.Year, iHour, dNow.Minute, sAMPM))
            Assert.True(CallPrivate(oForm, "AlarmDateAlert", dNow.Month, dNow.Day, dNow.Year - 1, iHour, dNow.Minute, sAMPM))
            Assert.False(CallPrivate(oForm, "AlarmDateAlert", dLater.Month, dLater.Day, dLater.Year, iHour, dNow.Minute, sAMPM))
            Dim sToday As String = DayName()
            Dim sDays() As String = {"Monday", "Tuesday", "Wednesday", "Thursday", "Friday", "Saturday", "Sunday"}
            ' Seven string flags from Monday to Sunday; the alarm is due only when today's flag is
            ' "True", whatever the other flags hold.
            Dim oOnly As Object() = sDays.Select(Function(s) CObj(If(s = sToday, "True", "False"))).ToArray()
            Dim oNot As Object() = sDays.Select(Function(s) CObj(If(s = sToday, "False", "True"))).ToArray()
            Assert.True(CallPrivate(oForm, "AlarmDaysAlert", oOnly))
            Assert.False(CallPrivate(oForm, "AlarmDaysAlert", oNot))
        End Using
    End Sub

End Class
