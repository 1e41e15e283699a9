''' <summary>
''' Reads the local clock and calendar through Now and returns the parts as text, and converts month
''' names to numbers and back and 12-hour hours to 24-hour ones. US English month names keep
''' SystemMonth and Month_AlphaToNumeric agreeing whatever the machine's culture.
''' </summary>
Module mDateTime

    Public Function SystemYear() As Integer
        Return Now.Year
    End Function

    'True gives the month's name, as cboMonth lists them; False its number
    Public Function SystemMonth(ByVal bName As Boolean) As String
        If bName = True Then Return Month_NumericToAlpha(Now.Month)
        Return CStr(Now.Month)
    End Function

    'month/day/year
    Public Function SystemDate() As String
        Return Now.Month & "/" & Now.Day & "/" & Now.Year
    End Function

    'True gives the hour 0-23, False the hour 1-12
    Public Function SystemTime_Hour(ByVal bMilitary As Boolean) As String
        If bMilitary = True Then Return CStr(Now.Hour)
        ' Mod 12 maps hour 13 to "1", while hours 0 and 12 both give 0 and so show "12".
        If Now.Hour Mod 12 = 0 Then Return "12"
        Return CStr(Now.Hour Mod 12)
    End Function

    Public Function SystemTime_Minute() As String
        Return CStr(Now.Minute)
    End Function

    '"AMPM" gives upper case, "ampm" lower case
    Public Function SystemTime_AMPM(ByVal sForm As String) As String
        Dim sAMPM As String = "am"
        If Now.Hour >= 12 Then sAMPM = "pm"
        If sForm = "AMPM" Then Return UCase(sAMPM)
        Return sAMPM
    End Function

    Public Function DaysInMonth(ByVal iMonth As Integer) As Integer
        Return Date.DaysInMonth(Now.Year, iMonth)
    End Function

    'English weekday name
    Public Function DayName() As String
        Return Now.DayOfWeek.ToString()
    End Function

    Public Function Month_AlphaToNumeric(ByVal sMonth As String) As Integer
        For i As Integer = 1 To 12
            If UCase(Month_NumericToAlpha(i)) = UCase(Trim(sMonth)) Then Return i
        Next
        ' The match ignores case and surrounding spaces, so " march" gives 3; a name that matches
        ' no month gives -1.
        Return -1
    End Function

    Public Function Month_NumericToAlpha(ByVal iMonth As Integer) As String
        Return New Globalization.CultureInfo("en-US").DateTimeFormat.GetMonthName(iMonth)
    End Function

    '12 am is hour 0, 12 pm hour 12
    Public Function Time_StandardToMilitary(ByVal iHour As Integer, ByVal sAMPM As String) As Integer
        ' Mod 12 first makes 12 count as 0, so 3 pm gives 15; any sAMPM other than "pm", in any
        ' case, is treated as am.
        iHour = iHour Mod 12
        If UCase(sAMPM) = "PM" Then iHour = iHour + 12
        Return iHour
    End Function

End Module
