Option Strict Off
Option Explicit On 
Module mString

    Public Function IsEmpty(ByVal StrBuf As String) As Boolean

        ' Nothing also equals String.Empty in this comparison, so a null string returns True
        ' before Trim is reached.
        If StrBuf = String.Empty Then Return True

        StrBuf = StrBuf.Trim()

        If Len(StrBuf) = 0 Then
            IsEmpty = True
        Else
            IsEmpty = False
        End If

    End Function

    'checks to see if what the users inputs is what you want.
    Public Function CheckExtension(ByVal sText As String, ByVal sExtension As String) As Boolean

        'FORMATING ----------------------
        sExtension = Trim(sExtension)

        'upedr case
        sExtension = UCase(sExtension)

        'if '.' is forgotten
        If Left(sExtension, 1) <> "." Then sExtension = "." & sExtension

        'seperate differnces
        Dim sTempRight As String

        ' Right takes as many characters as the normalized extension, so "report.txt" with "txt"
        ' compares ".TXT" to ".TXT"; text shorter than the extension cannot match.
        sTempRight = Right(sText, Len(sExtension))

        'upper case
        sTempRight = UCase(sTempRight)

        'Does the text end with the extension?
        If sExtension = sTempRight Then
            CheckExtension = True
        Else
            CheckExtension = False
        End If


    End Function

    'eleminate spacings
    Public Function ElimLeadAndTrailSpace(ByVal sText As String) As String

        Dim s_temp As String

        ' Every space is dropped, interior ones too, while tabs are kept; empty or all-space text
        ' returns Nothing because s_temp is never assigned.
        For i As Integer = 1 To Len(sText)
            Dim s_sub As String = Mid(sText, i, 1)
            If s_sub <> " " Then
                s_temp = s_temp & s_sub
            End If
        Next

        ElimLeadAndTrailSpace = s_temp

    End Function

    Public Function FormatWithLength(ByVal sText As String, ByVal iCharLength As Integer) As String

        Dim iTextLength As Integer

        iTextLength = Len(sText)

        ' The result is always iCharLength long: ("ab", 5) gives "ab   " and ("abcdef", 3) gives
        ' "abc".
        If iTextLength >= iCharLength Then
            'cut the string
            FormatWithLength = Left(sText, iCharLength)

        Else
            FormatWithLength = sText
            'add the things I want
            For i As Integer = iTextLength + 1 To iCharLength
                FormatWithLength = FormatWithLength & " "
            Next

        End If

    End Function

    Public Function ReturnMonthFromDate(ByVal sDate As String) As Integer

        Dim sTempMonthChar As String
        Dim sTemp As String

        'go athrough each chatacter
        For i As Integer = 1 To Len(sDate)

            sTempMonthChar = Mid(sDate, i, 1)

            'if it's a slash there is no point in continuing
            If sTempMonthChar = "/" Then

                ' The month is all text before the first slash, so "12/25/2020" gives 12; with no
                ' slash the result is -1, and an empty or non-numeric part makes CInt throw.
                Return CInt(sTemp)

            Else

                'it's the month
                sTemp = sTemp & sTempMonthChar

            End If

        Next

        'if we get here then there was error
        ReturnMonthFromDate = -1

    End Function

    Public Function ReturnDayFromDate(ByVal sDate As String) As Integer

        Dim sTempChar As String
        Dim bDayDetailBegun As Boolean
        Dim iSlashCount As Integer
        Dim sReturn As String

        'go through char by char
        For i As Integer = 1 To Len(sDate)

            sTempChar = Mid(sDate, i, 1)

            If sTempChar = "/" Then

                ' Characters between the first and second slash form the day, so "12/25/2020"
                ' gives 25; without a second slash the result is -1.
                iSlashCount = iSlashCount + 1

                If iSlashCount = 1 And bDayDetailBegun = False Then
                    'Ok, so the first "/" is found.. and we did not read the day.. 
                    'but instead the month, so now the loop needs to start picking up
                    'our target, which is the day

                    bDayDetailBegun = True

                ElseIf iSlashCount = 2 Then

                    'done
                    Return CInt(sReturn)

                End If

            Else

                'it's the date.. doesn't matter whehter month or day
                'But we only want to store the stuff after the first "/" is found

                If bDayDetailBegun = True Then
                    sReturn = sReturn & sTempChar
                End If

            End If

        Next

        Return -1

    End Function

    Public Function ReturnYearFromDate(ByVal sDate As String) As Integer

        Dim sTempChar As String
        Dim bYearDetailBegun As Boolean
        Dim iSlashCount As Integer
        Dim sReturn As String

        'go throug char by char
        For i As Integer = 1 To Len(sDate)

            sTempChar = Mid(sDate, i, 1)

            If sTempChar = "/" Then

                iSlashCount = iSlashCount + 1

                If iSlashCount = 2 And bYearDetailBegun = False Then
                    'We are goint to ignore the first "/" that comes up and begin to 
                    'look for the second one.. cause.. the one after the second "/" is our target

                    bYearDetailBegun = True

                End If

            Else

                'store the information after the second "/" is found
                'this is the year

                If bYearDetailBegun = True Then
                    sReturn = sReturn & sTempChar
                End If


            End If

        Next

        ' Only a second slash starts the year, so "12/25/2020" gives 2020 and text with fewer
        ' slashes returns -1.
        If bYearDetailBegun = False Then

            'Error.. didn't find it or something
            Return -1

        Else

            'found it.. it's the storage string
            Return CInt(sReturn)

        End If

    End Function

End Module
