Option Strict On
Option Explicit On

#Region " Namespace Import "

Imports System.IO
#End Region

#Region " Trial Version Namepace"

#Region " Trial Versioning Module "
' Description: The trial version uses a "Count Up and Count To" algorithm.
'   Regarding the appropriately titled "Count Up and Count To" methodology. 1 of 2 methodologies can be used:
'   When the program is first executed the application and section names are saved to the user registry. In
'   addition Count Up for the system and Count To are stored in the registry in 57 character field. This 57
'   character field is encrypted into a random statement that provides seemingly gobbleygook text.
'       Registry Usage:
'           CountUp (system count: currently stored): <random gobbleygook string>
'           CountTo (maximum allowed count): <random gobbleygook string>
'       Regarding CountUp, the system value is below the CountTo value. For example:
'           CountUp     = 007
'           CountTo     = 024
'           CountLeft   = 17 (this value is never stored, but calculated)
'   The second of the 2 methodologies, or even better a compliment, is to save the count data to a very
'   obscure file. In this instance: C:\WINDOWS\system32\jcountdown.ini. The file consists of the unique
'   scrambled gobbleygook that represents the CountUp and CountTo data. Although the .ini is not deleted
'   by the standard uninstaller, it is plainly visible and can be deleted manually from Windows Explorer.
'       File/Delimiter Usage:
'           DelimiterWithinField (system count: gobblegook counter) = -
'           FieldSeparator = |
'           Field {count: 1-5} = 0|0|007|0|Version 2.0
'               Field 1: Not Used (plug is 0, replaces UpCount in registry)
'               Field 2: Not Used (plug is 0, replaces ToCount in registry)
'               Field 3: UpCount: unique gobbleygook file count, and NOT THE UpCount/ToCount in the Registry
'               Field 4: Not Used (plug is 0, replaces Days of VB in registry)
'               Field 5: Unique header text indicates product (plug is "Version 2.0", Original is "VB 6.0")

Public Module mTrialVersion
    '/// If current count is within this value the application can be used as a trial version.
    '/// Otherwise, if the current count is equal to or exceeds this value, then the trial period
    '/// has ended.
    Private i_NumberOfFreeStartUps As Integer = 34
    '/// MSGBOX message: how many trials remaining?
    Public gi_TrialCount As Integer
    '/// MSGBOX message: how many trials remaining?
    Public gi_TrialCountLeft As Integer
    '/// Indicates when the user has exceeded the number of allowed trial session.
    Public gb_UseTrialVersion As Boolean
    '/// The unique String that separates the segments within each field. Do Not change this value.
    Private Const s_EDDelimiters As String = "-"
    '/// The registry name that saves the trial UpCount status.
    Private Const s_RegUpName As String = "Gedget"
    '/// The registry name that saves the trial ToCount status. Besides the named
    '/// registry save, there is also the trial version file to act as a backup in case the
    '/// registry is deleted on install/reinstall.
    Private Const s_RegToName As String = "Gidget"
    '/// Confirms that the regUP_ registry name has been created.
    Private b_UpCreated As Boolean
    '/// Confirms that the regTO_ registry name has been created.
    Private b_ToCreated As Boolean
    '/// Used to obtain the trial count, within the registry, for the current trial session.
    Private i_CountUp As Integer
    '/// Used to obtain the trial count, within the registry, for the current trial session.
    Private i_CountTo As Integer
    '/// Number of seconds the App should Run.
    Public gi_TrialSeconds As Integer = 120
    '/// Number of application startups for the TIMED version usage.
    '/// Original = 5
    Private i_NumberOfTimedStartUps As Integer = 5
    '/// Location of a file without a recognizable extension to enhance obscurity.
    Private s_SysFileLocation As String = "C:\WINDOWS\system32\jcountdown.ini"
    '/// Data that is writen to the file that's considered part of the trial version code.
    '/// This value is used as a reset to clear the save a file count.
    Private s_SysFileWrite As String = "0|0|0|0|Version 2.0"

#Region " Timed Version Online for the Original VB6.0 Version of JCountdown "
    '/// Called from the Timed version of jcountdown to increment and save the count.
    Public Function UseTimedVersion(Optional ByVal bIncrement As Boolean = True) As Boolean
        '/// Variables
        Dim i_TimedUpCount As Integer

        '/// Init
        i_TimedUpCount = GetTimedUpCount()
        '/// Increment and save count to the system files
        If bIncrement = True Then
            i_TimedUpCount = i_TimedUpCount + 1
        End If
        SaveTimedUpCount(i_TimedUpCount)
        ' With a limit of 5, start-ups 1 to 4 on a fresh file return True and the fifth returns
        ' False. The count is saved before this check, so it keeps rising after expiry.
        If i_TimedUpCount >= i_NumberOfTimedStartUps Then
            Return False
        Else
            Return True
        End If
    End Function

    Private Function GetTimedUpCount() As Integer
        '/// Variables
        Dim s_Buffer As String
        Dim s_UpCount As String
        Dim i_Fields As Double
        Dim i_Col As Double
        Dim s_Field(9) As String
        '/// Create a file to save the count information if the file is not found.
        If File_Exists(s_SysFileLocation) = False Then
            File_Save(s_SysFileLocation, s_SysFileWrite)
        End If
        s_Buffer = CStr(File_Read(s_SysFileLocation))
        '/// Init
        i_Fields = Get_FieldCount(s_Buffer)
        Sequential_Get_Field_String = s_Buffer
        ' The loop stops at field 3, so only slots 1 to 3 of s_Field are filled whatever the field
        ' count.
        For i_Col = 1 To i_Fields
            s_Field(CInt(i_Col)) = Sequential_Get_Field()
            Select Case i_Col
                Case 3
                    s_UpCount = s_Field(CInt(i_Col))
                    Exit For
            End Select
        Next i_Col
        ' Fewer than three fields, a non-numeric value or a negative value is taken as one below
        ' the limit. The next increment then ends the timed use.
        If IsNumeric(s_UpCount) = False Then
            s_UpCount = CStr(i_NumberOfTimedStartUps - 1)
        Else
            If CInt(s_UpCount) < 0 Then
                s_UpCount = CStr(i_NumberOfTimedStartUps - 1)
            End If
        End If
        Return CInt(s_UpCount)
    End Function
    '/// The saved text looks like this:
    '/// 0|0|<count>|0|Version 2.0
    '/// The third pipe delimited field is the count.
    Private Sub SaveTimedUpCount(ByVal iCount As Integer)
        '/// Variables
        Dim s_Data As String

        '/// Init/Assign
        s_Data = "0|0|" + CStr(iCount) + "|0|Version 2.0"
        '/// Save the count to the systme files.
        File_Save(s_SysFileLocation, s_Data)
    End Sub
    '/// Used in the check box on the help screen.
    Public Function ResetTimedVersion() As Object
        Dim s_Data As String

        '/// Reset
        s_Data = "0|0|0|0|Version 2.0"
        File_Save(s_SysFileLocation, s_Data)
    End Function
#End Region

#Region " Trial Version Online for the Original VB6.0 Version of JCountdown "

    '/// Call this function from sub main. Remember the trial count up, and trial
    '/// count to in the registry and return TRUE result if you have not yet reached
    '/// the Count To limit.
    Public Function UseTrialVersion() As Boolean
        '/// Variables
        Dim b_Expired As Boolean

        '/// Init
        b_Expired = True
        '/// Registry validity determination
        '/// If the registry (UpCount) is not valid then the trial cannot be used
        If IsValid_CountUpVer2008("Jalveto", "Countdown_2_0") = False Then
            ' The UpCount check must run first because it sets b_UpCreated and i_CountUp, which
            ' IsValid_CountToVer2008 reads.
            gb_UseTrialVersion = False
            Return gb_UseTrialVersion
            '/// If the registry (ToCount) is not valid then the trial cannot be used
        ElseIf IsValid_CountToVer2008("Jalveto", "Countdown_2_0") = False Then
            gb_UseTrialVersion = False
            Return gb_UseTrialVersion
            '/// If the count to/up is not above 0 the trial cannot be used
        ElseIf i_CountUp <= 0 Or i_CountTo <= 0 Then
            gb_UseTrialVersion = False
            Return gb_UseTrialVersion
            '/// If both registry (TO/UP) names have just been created, then this is the
            '/// first start up, unless the trial file already exists.
        ElseIf b_UpCreated = True And b_ToCreated = True Then
            '/// Look for the trial file.
            If File_Exists(s_SysFileLocation) = True Then
                '/// Gotcha
                gb_UseTrialVersion = False
                Return gb_UseTrialVersion
            Else
                '/// Create a file to save the count information if the file is not found.
                '/// This data simply tracks the number of times the trial version is used and contains non-identifiable
                '/// non-essential data of NO value.
                File_Save(s_SysFileLocation, s_SysFileWrite)
            End If
        Else
            '/// Happy with the data being checked and that the registry, at least at some point
            '/// existed.
            i_CountUp = i_CountUp + 1
        End If
        '/// Tell user how many trails remaining
        gi_TrialCountLeft = i_CountTo - i_CountUp
        ' The first start-up does not increment the count, so with CountTo = CountUp + 34 it shows
        ' 34 left and trial 1. Each later start-up adds one to CountUp, so start-up n shows trial
        ' n with 35 - n left.
        gi_TrialCount = i_NumberOfFreeStartUps - gi_TrialCountLeft + 1

        '/// If you reach your limit then return FALSE result
        If i_CountUp >= i_CountTo Then
            ' This is reached when CountUp equals CountTo, on the 35th start-up. The count is then
            ' not saved, so every later start-up also ends here.
            gb_UseTrialVersion = False
            Return gb_UseTrialVersion
        End If
        '/// Save the countUpVer to the registry.
        Save_CountUpVer2008("Jalveto", "Countdown_2_0", CStr(i_CountUp))
        '/// Save the countToVer2008 to the registry.
        Save_CountToVer2008("Jalveto", "Countdown_2_0", CStr(i_CountTo))

        '/// You're cleared to the program
        gb_UseTrialVersion = True
        Return gb_UseTrialVersion
    End Function

    '/// This alternative sub is provided to clear the registry entries and remove the trial file.
    '/// Call this sub when you debug your code if you want. Or create a user form and put a button
    '/// on it that calls this sub
    '/// Reset method
    Public Sub ResetTrialVersion(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String)
        ' Empty values are read as a first start-up by IsValid_CountUpVer2008. Deleting the file
        ' as well keeps the newly created registry values from being refused.
        SaveSetting(sAPP_NAME, sSEC_NAME, s_RegUpName, String.Empty)
        SaveSetting(sAPP_NAME, sSEC_NAME, s_RegToName, String.Empty)
        File_Delete(s_SysFileLocation)
    End Sub

    Private Function IsValid_CountToVer2008(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String) As Boolean
        '/// Variables
        Dim sCountToVer2008 As String
        Dim sNumbers As String

        '/// Init
        b_ToCreated = False
        sCountToVer2008 = GetSetting(sAPP_NAME, sSEC_NAME, s_RegToName, "")
        '/// first ever start up of the program.
        If sCountToVer2008 = String.Empty Then
            ' An empty ToCount is only accepted together with a freshly created UpCount. If the
            ' UpCount was already stored, the pair is refused.
            If b_UpCreated = False Then
                Return False
            Else
                b_ToCreated = True
                ' ToCount is UpCount plus i_NumberOfFreeStartUps. It is held only in memory here
                ' and reaches the registry at the end of UseTrialVersion.
                sCountToVer2008 = Initalize_CountToVer2008(i_CountUp)
                i_CountTo = CInt(RetrieveToCount(sCountToVer2008))
                Return True
            End If
        Else
            ' A stored ToCount next to a newly created or replaced UpCount does not belong to it,
            ' so the pair is refused.
            If b_UpCreated = True Then
                Return False
            Else
                sNumbers = RetrieveToCount(sCountToVer2008)
                If IsNumeric(sNumbers) = False Then
                    Return False
                Else
                    If Len(sNumbers) <> 3 Then
                        Return False
                    Else
                        '/// Possibly a valid result
                        i_CountTo = CInt(sNumbers)
                        Return True
                    End If
                End If
            End If
        End If
    End Function

    Private Function IsValid_CountUpVer2008(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String) As Boolean
        '/// Variables
        Dim sCountUpVer2008 As String
        Dim sNumbers As String

        '/// Init
        '/// first assume the app has not been run
        b_UpCreated = False
        ' A missing value, or one whose decoded count begins with 0, is replaced by a fresh random
        ' string and flagged as created. Rejecting a leading 0 keeps the count between 100 and
        ' 999. That way CStr always gives the three characters the save and read routines expect.
        ' A new count is also drawn again above 999 - i_NumberOfFreeStartUps, so that its ToCount
        ' keeps three digits too.
        sCountUpVer2008 = GetSetting(sAPP_NAME, sSEC_NAME, s_RegUpName, "")
        '/// If the first digit of the count is 0 then create a new count.
        Do
            If sCountUpVer2008 = String.Empty Then
                sCountUpVer2008 = Initalize_CountUpVer2008()
                b_UpCreated = True
            End If
            sNumbers = RetrieveUpCount(sCountUpVer2008)
            If Left(sNumbers, 1) <> "0" And Not (b_UpCreated And Val(sNumbers) > 999 - i_NumberOfFreeStartUps) Then
                '/// Everything 0K
                Exit Do
            Else
                sCountUpVer2008 = String.Empty
            End If
        Loop
        If IsNumeric(sNumbers) = False Then
            Return False
        Else
            If Len(sNumbers) <> 3 Then
                Return False
            Else
                '/// Possibly a valid result
                i_CountUp = CInt(sNumbers)
                Return True
            End If
        End If
    End Function

    ''' <summary>
    ''' Characters 1, 3 and 5 are the single-character first three segments, read from 5 back to 1.
    ''' So "6-4-5-..." gives "546".
    ''' </summary>
    Private Function RetrieveToCount(ByVal sFromRegistry As String) As String
        '/// Variables
        Dim sChar As String

        '/// The ToCount digits are the 5th, 3rd and 1st characters of the registry string.

        '/// Initialize
        sChar = Mid(sFromRegistry, 5, 1)
        sChar += Mid(sFromRegistry, 3, 1)
        sChar += Mid(sFromRegistry, 1, 1)
        Return sChar
    End Function

    Private Function RetrieveUpCount(ByVal sFromRegistry As String) As String
        '/// Variables
        Dim i_Pos As Integer
        Dim s_Char As String
        Dim i_Count As Integer
        Dim b_PassedFourth As Boolean
        Dim s_String As String

        '/// The UpCount digits are the 4th, 1st and 7th characters of the segment
        '/// that follows the fourth delimiter.

        '/// Initialize
        For i_Pos = 1 To Len(sFromRegistry)
            s_Char = Mid(sFromRegistry, i_Pos, 1)
            If s_Char = s_EDDelimiters Then
                i_Count += 1
                '/// if i_Count is four then true otherwise false.
                If i_Count = 4 Then
                    b_PassedFourth = True
                ElseIf i_Count >= 5 Then
                    Exit For
                End If
            ElseIf b_PassedFourth = True Then
                s_String += s_Char
            End If
        Next
        ' Positions 4, 1 and 7 give the 1st, 2nd and 3rd digits. A segment shorter than 7
        ' characters yields fewer than three characters and fails the length check in
        ' IsValid_CountUpVer2008.
        s_Char = Mid(s_String, 4, 1)
        s_Char += Mid(s_String, 1, 1)
        s_Char += Mid(s_String, 7, 1)
        Return s_Char
    End Function

    Private Function Initalize_CountToVer2008(ByVal iUpCount As Integer) As String
        '/// Variables
        Dim sString As String
        Dim s_Temp As String

        '/// The ToCount is the UpCount plus the number of free start ups.
        '/// Its digits are stored reversed in the first three segments,
        '/// followed by random letters and numbers.
        '/// Initalize
        iUpCount = iUpCount + i_NumberOfFreeStartUps
        s_Temp = CStr(iUpCount)

        ' The sum must have exactly three digits. For an UpCount of 512 the ToCount is 546, stored
        ' as "6-4-5-" followed by random segments.
        sString += Mid(s_Temp, 3, 1)
        sString += "-"
        sString += Mid(s_Temp, 2, 1)
        sString += "-"
        sString += Mid(s_Temp, 1, 1)
        sString += "-"
        sString += ReturnRandomLetters(5)
        sString += "-"
        sString += ReturnRandomNumbers(3)
        sString += ReturnRandomLetters(2)
        sString += "-"
        sString += ReturnRandomLetters(8)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomLetters(1)
        sString += "-"
        sString += ReturnRandomLetters(1)
        sString += "-"
        sString += ReturnRandomLetters(1)
        sString += "-"
        sString += ReturnRandomNumbers(2)
        sString += ReturnRandomLetters(2)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        Return sString
    End Function


    ''' <summary>
    ''' This uses the same layout as Initalize_CountToVer2008 but stores s_Count as given. s_Count
    ''' needs exactly three digits for RetrieveToCount to read it back. The random segments change
    ''' on every save.
    ''' </summary>
    Private Function Save_CountToVer2008(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String, ByVal s_Count As String) As Object
        '/// Variables
        Dim sString As String

        '/// The digits of the count are stored reversed in the first three segments,
        '/// followed by random letters and numbers.
        sString += Mid(s_Count, 3, 1)
        sString += "-"
        sString += Mid(s_Count, 2, 1)
        sString += "-"
        sString += Mid(s_Count, 1, 1)
        sString += "-"
        sString += ReturnRandomLetters(5)
        sString += "-"
        sString += ReturnRandomNumbers(3)
        sString += ReturnRandomLetters(2)
        sString += "-"
        sString += ReturnRandomLetters(8)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomLetters(1)
        sString += "-"
        sString += ReturnRandomLetters(1)
        sString += "-"
        sString += ReturnRandomLetters(1)
        sString += "-"
        sString += ReturnRandomNumbers(2)
        sString += ReturnRandomLetters(2)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        SaveSetting(sAPP_NAME, sSEC_NAME, s_RegToName, sString)
    End Function

    '/// this function returns a random string of numbers and letters
    Private Function Initalize_CountUpVer2008() As String
        '/// Variables
        Dim sString As String

        sString += ReturnRandomNumbers(1)
        sString += ReturnRandomLetters(3)
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += ReturnRandomLetters(1)
        sString += ReturnRandomNumbers(3)
        sString += ReturnRandomLetters(1)
        sString += ReturnRandomNumbers(2)
        sString += "-"
        sString += ReturnRandomNumbers(3)
        sString += "-"
        sString += ReturnRandomNumbers(4)
        sString += "-"
        ' This random 7-digit number is the segment after the fourth delimiter. Its 4th, 1st and
        ' 7th digits form the starting UpCount; for example, 1234567 starts the count at 417.
        sString += ReturnRandomNumbers(7)
        sString += "-"
        sString += ReturnRandomNumbers(2)
        sString += "-"
        sString += ReturnRandomNumbers(4)
        sString += "-"
        sString += ReturnRandomNumbers(2)
        sString += ReturnRandomLetters(11)
        Return sString
    End Function
    Private Function Save_CountUpVer2008(ByVal sAPP_NAME As String, ByVal sSEC_NAME As String, ByVal s_Count As String) As Object
        '/// Variables
        Dim sString As String

        '/// The digits of the count are hidden in the segment that follows the fourth
        '/// delimiter: 2nd digit, 2 random, 1st digit, 2 random, 3rd digit.
        sString += ReturnRandomNumbers(1)
        sString += ReturnRandomLetters(3)
        sString += ReturnRandomNumbers(1)
        sString += "-"
        sString += ReturnRandomNumbers(1)
        sString += ReturnRandomLetters(1)
        sString += ReturnRandomNumbers(3)
        sString += ReturnRandomLetters(1)
        sString += ReturnRandomNumbers(2)
        sString += "-"
        sString += ReturnRandomNumbers(3)
        sString += "-"
        sString += ReturnRandomNumbers(4)
        sString += "-"
        ' The count's digits go into the segment after the fourth delimiter as 2nd digit, two
        ' random, 1st digit, two random, 3rd digit. RetrieveUpCount reads positions 4, 1 and 7 to
        ' get them back in order. For "512" the segment is "1xx5xx2".
        sString += Mid(s_Count, 2, 1)
        sString += ReturnRandomNumbers(2)
        sString += Mid(s_Count, 1, 1)
        sString += ReturnRandomNumbers(2)
        sString += Mid(s_Count, 3, 1)
        sString += "-"
        sString += ReturnRandomNumbers(2)
        sString += "-"
        sString += ReturnRandomNumbers(4)
        sString += "-"
        sString += ReturnRandomNumbers(2)
        sString += ReturnRandomLetters(11)
        SaveSetting(sAPP_NAME, sSEC_NAME, s_RegUpName, sString)
    End Function

    Private Function ReturnRandomNumbers(ByVal iHowMany As Integer) As String
        '/// ReturnRandomNumbers: returns a random number of iHowMany digits like a lottery number

        Dim MinNo As Integer
        Dim MaxNo As Integer
        Dim i As Integer
        Dim sReturn As String

        Do
            '/// set the minimum number and the maximus number
            Select Case iHowMany
                ' For 1 to 9 digits every value in range already has iHowMany digits and never
                ' starts with 0. The length check therefore ends the loop on the first pass.
                Case 1 : MinNo = 1 : MaxNo = 9
                Case 2 : MinNo = 11 : MaxNo = 99
                Case 3 : MinNo = 111 : MaxNo = 999
                Case 4 : MinNo = 1111 : MaxNo = 9999
                Case 5 : MinNo = 11111 : MaxNo = 99999
                Case 6 : MinNo = 111111 : MaxNo = 999999
                Case 7 : MinNo = 1111111 : MaxNo = 9999999
                Case 8 : MinNo = 11111111 : MaxNo = 99999999
                Case 9 : MinNo = 111111111 : MaxNo = 999999999
                Case Else : MinNo = 111111111 : MaxNo = 999999999
            End Select
            '/// Get the random number

            i = RandomNumber(MinNo, MaxNo)
            '/// and check it has the requested number of digits
            sReturn = CStr(i)
        Loop While Len(sReturn) <> iHowMany
        Return CStr(i)
    End Function

    '/// RandomNumber: Returns a random number between two given numbers
    Private Function RandomNumber(ByVal iMinNo As Integer, ByVal iMaxNo As Integer) As Integer
        Dim i_TmpNum As Integer

        Do
            Randomize()
            ' Rnd is in [0, 1), so the raw value runs from iMinNo up to iMaxNo + iMinNo, and
            ' values above iMaxNo are drawn again. For 111 to 999 the raw range is 111 to 1110, so
            ' about one draw in nine is retried.
            i_TmpNum = CInt(Int(((iMaxNo + 1) * Rnd() + iMinNo)))
        Loop While i_TmpNum > iMaxNo OrElse i_TmpNum < iMinNo
        Return i_TmpNum
    End Function

    Private Function ReturnRandomLetters(ByVal iHowMany As Integer) As String
        '/// Return iHowMany random letters to make a random word
        '/// Variables
        Dim i As Integer
        Dim i_Code As Integer
        Dim i_Case As Integer
        Dim s_Letter As String
        Dim sWorking As String

        '/// Initialize
        For i = 1 To iHowMany
Try_Again:
            ' Upper or lower case is picked with equal chance. Codes 65-90 and 97-122 are A-Z and
            ' a-z, so a letter is never the "-" delimiter.
            i_Case = RandomNumber(0, 1)

            If i_Case = 0 Then
                '/// Upper Case
                i_Code = RandomNumber(65, 90)
            Else
                '/// Lower Case
                i_Code = RandomNumber(97, 122)
            End If
            s_Letter = CStr(Chr(i_Code))

            If s_Letter = "-" Then
                GoTo Try_Again
            End If
            '/// Add to the return string
            sWorking = sWorking & s_Letter
        Next i
        Return sWorking
    End Function

    '/// Check whether the file exists
    Private Function File_Exists(ByVal Filename As String) As Boolean
        Return System.IO.File.Exists(Filename)
    End Function

    '/// Save the file value
    Private Function File_Save(ByVal Filename As String, ByVal DataString As String) As Object
        '/// Variables
        Dim fs As FileStream
        Dim sw As StreamWriter

        mFile.Delete(Filename)
        '/// Save the file
        fs = New FileStream(Filename, FileMode.Create)
        sw = New StreamWriter(fs)
        sw.Write(DataString)
        sw.Close()
        fs.Close()
    End Function
    '/// Delete the file.
    Private Function File_Delete(ByVal Filename As String) As Object
        '/// Delete the file
        System.IO.File.Delete(Filename)
    End Function

    '/// Read the file.
    Private Function File_Read(ByVal Filename As String) As Object
        '/// Read the file
        Dim fs As FileStream
        Dim sw As StreamReader
        ' OpenOrCreate creates an empty file if it is missing, so a missing file reads as an empty
        ' string.
        fs = New FileStream(Filename, FileMode.OpenOrCreate)
        sw = New StreamReader(fs)
        File_Read = sw.ReadToEnd
        sw.Close()
        fs.Close()
    End Function
#End Region

End Module
#End Region
#End Region
