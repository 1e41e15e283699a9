''' <summary>
''' Keeps a list of date alarm records in the module-level array DTAD and stores them as one
''' pipe-delimited text file, with an optional backup file. LoadData reads the main or backup file
''' into DTA_DIAG.Buffer and splits it into rows of 14 fields, 13 data fields plus one empty filler
''' field. It fills slots 1 through DTA_DIAG.UBound, then adds sample rows and a "&lt;Default&gt;"
''' row when they are missing. SaveData writes the same slots back in the same layout, but only
''' while ExecuteSave is True, and DeleteData sets that flag. DTA_DIAG.UBound is the record count
''' that every routine here reads or changes, and File_01 and FileBackup must be set before any file
''' routine runs.
''' </summary>
Module DateAlarm
    Public DateA As DateAlarmProfile
    Public DTA_DIAG As DateAlarmDiagnostics
    Public DateAlarmApp As DataAlarmWithApplication
    ''' <summary>
    ''' Slot 0 is never loaded or saved, because DTA_DIAG.LBound is 1. LoadData reallocates this
    ''' array, which discards whatever it held before.
    ''' </summary>
    Public DTAD(99) As DateAlarmData
    ''' <summary>
    ''' SaveData checks this flag and does nothing else while it is False. DeleteData assigns it
    ''' from its SaveNewData argument.
    ''' </summary>
    Public ExecuteSave As Boolean = True

    Public Structure DateAlarmProfile
        Dim LoadData As Double
        Dim SaveData As Double
        Dim DeleteData As Double
        Dim DeleteRecord As Double
        Dim Buffer As String
    End Structure

    Public Structure DateAlarmDiagnostics
        Dim File_01 As String 'FILENAME PER USERNAME AND APPLICATION!
        Dim FileBackup As String
        Dim Buffer As String
        Dim Index As Double
        Dim LBound As Double
        Dim UBound As Double
        ''' <summary>
        ''' These match the record layout: field 13 is BackColor and field 14 is the empty filler
        ''' that closes each row.
        ''' </summary>
        Const LastDataField As Double = 13
        Const LastFillerField As Double = 14
        Const UBoundMax As Double = 99
        Dim ProgBarLoadData As String
        Dim ProgBarSaveData As String
    End Structure

    Public Structure DateAlarmData
        Dim Name As String
        Dim _Month As String
        Dim _Day As String
        Dim _Year As String
        Dim AlarmOn As String
        Dim Hour As String
        Dim Minute As String
        Dim AMPM As String
        Dim Sound As String
        Dim Sounded As String
        Dim Notes As String
        Dim HTMLAlert As String
        Dim BackColor As String
    End Structure
    Public Structure DataAlarmWithApplication
        Dim Name As String
        Const cDefaultAlarm As String = "<Default>"
        Const cDefaultAlarm_Month As String = "<<<<Use Current Month Programmer>"
        Const cDefaultAlarm_Day As String = "<<<<Use Current Month Total Days>"
        Const cDefaultAlarm_Year As String = "<<<<Use Current Year>"
        Const cDefaultAlarm_AlarmOn As String = "False"
        Const cDefaultAlarm_Hour As String = "6"
        Const cDefaultAlarm_Minute As String = "00"
        Const cDefaultAlarm_AMPM As String = "am"
        Const cDefaultAlarm_Sound As String = "<Default>"
        Const cDefaultAlarm_Sounded As String = "False"
        Const cDefaultAlarm_Notes As String = "<enter info about reminder>"
        Const cDefaultAlarm_HTMLAlert As String = "True"
        Const cDefaultAlarm_Background As String = "<Transparent>"
    End Structure

    Public Sub InitializeData(ByVal NewRecord As Boolean, Optional ByVal Index As Integer = Nothing)

    End Sub
    Public Sub LoadData(Optional ByVal BackupFile As Boolean = False)
        If BackupFile = False Then
            DTA_DIAG.Buffer = mFile.Read(DTA_DIAG.File_01)
        Else
            DTA_DIAG.Buffer = mFile.Read(DTA_DIAG.FileBackup)
        End If
        ' The Field array is sized to the field count, and index 0 stays unused because the loop
        ' starts at 1.
        Dim FullOccurrence As Double = Get_FieldCount(DTA_DIAG.Buffer)
        Dim FieldIndex As Double
        Dim Field(FullOccurrence) As String
        ' For example, 28 fields give CInt(28 / 14) + 9999 = 10001 as the upper bound. The array
        ' is rebuilt empty here, so any earlier records are dropped.
        ReDim DTAD(CInt(FullOccurrence / 14) + 9999)
        DTA_DIAG.LBound = 1
        DTA_DIAG.UBound = 0
        ' The loop below calls Sequential_Get_Field once per field, which reads from this string.
        Sequential_Get_Field_String = DTA_DIAG.Buffer
        For x = 1 To FullOccurrence 'Else the Sequential_Get_Field_String "empty" string that ensures we read ALL fields is offset
            Field(x) = Sequential_Get_Field()
            FieldIndex += 1

            ' A new record starts only when a row's Name field is non-empty. If a row has an empty
            ' Name, its fields are written into the current slot, which is slot 0 if no record
            ' came before it.
            If FieldIndex = 1 And Field(x) <> String.Empty Then DTA_DIAG.UBound += 1


            Select Case FieldIndex
                Case 1 : DTAD(DTA_DIAG.UBound).Name = Field(x)
                Case 2 : DTAD(DTA_DIAG.UBound)._Month = Field(x)
                Case 3 : DTAD(DTA_DIAG.UBound)._Day = Field(x)
                Case 4 : DTAD(DTA_DIAG.UBound)._Year = Field(x)
                Case 5 : DTAD(DTA_DIAG.UBound).AlarmOn = Field(x)
                Case 6 : DTAD(DTA_DIAG.UBound).Hour = Field(x)
                Case 7 : DTAD(DTA_DIAG.UBound).Minute = Field(x)
                Case 8 : DTAD(DTA_DIAG.UBound).AMPM = Field(x)
                Case 9 : DTAD(DTA_DIAG.UBound).Sound = Field(x)
                Case 10 : DTAD(DTA_DIAG.UBound).Sounded = Field(x)
                Case 11 : DTAD(DTA_DIAG.UBound).Notes = Field(x)
                Case 12 : DTAD(DTA_DIAG.UBound).HTMLAlert = Field(x)
                Case 13 : DTAD(DTA_DIAG.UBound).BackColor = Field(x)
                Case 14 : FieldIndex = 0 'set back so the next field starts a new row

            End Select
        Next


        ' When nothing was loaded, for example from an empty or missing file, two sample records
        ' are seeded so the list is never empty.
        If DTA_DIAG.UBound = 0 Then
            DTA_DIAG.UBound += 1
            DTAD(DTA_DIAG.UBound).Name = "Birthday"
            DTAD(DTA_DIAG.UBound)._Month = "June"
            DTAD(DTA_DIAG.UBound)._Day = "1"
            DTAD(DTA_DIAG.UBound)._Year = SystemYear()
            DTAD(DTA_DIAG.UBound).AlarmOn = "False"
            DTAD(DTA_DIAG.UBound).Hour = "6"
            DTAD(DTA_DIAG.UBound).Minute = "00"
            DTAD(DTA_DIAG.UBound).AMPM = "am"
            DTAD(DTA_DIAG.UBound).Sound = "<Default>"
            DTAD(DTA_DIAG.UBound).Sounded = "False"
            DTAD(DTA_DIAG.UBound).Notes = "He wants a gift from a technology store."
            DTAD(DTA_DIAG.UBound).HTMLAlert = "True"
            DTAD(DTA_DIAG.UBound).BackColor = "<Transparent>"

            DTA_DIAG.UBound += 1
            DTAD(DTA_DIAG.UBound).Name = "Paper Due"
            DTAD(DTA_DIAG.UBound)._Month = "December"
            DTAD(DTA_DIAG.UBound)._Day = "12"
            DTAD(DTA_DIAG.UBound)._Year = SystemYear()
            DTAD(DTA_DIAG.UBound).AlarmOn = "False"
            DTAD(DTA_DIAG.UBound).Hour = "6"
            DTAD(DTA_DIAG.UBound).Minute = "00"
            DTAD(DTA_DIAG.UBound).AMPM = "am"
            DTAD(DTA_DIAG.UBound).Sound = "<Default>"
            DTAD(DTA_DIAG.UBound).Sounded = "False"
            DTAD(DTA_DIAG.UBound).Notes = "5-7 page essay on Ethics."
            DTAD(DTA_DIAG.UBound).HTMLAlert = "True"
            DTAD(DTA_DIAG.UBound).BackColor = "<Transparent>"
        End If

        ' This match is case-sensitive, because b_UCase defaults to False. The "<Default>" record
        ' is appended after the loaded and seeded rows when no record has exactly that name.
        If RecordExists("<Default>") = -1 Then
            DTA_DIAG.UBound += 1
            DTAD(DTA_DIAG.UBound).Name = "<Default>"
            DTAD(DTA_DIAG.UBound)._Month = SystemMonth(True)
            ' The day is the count that DaysInMonth returns for the month number from
            ' SystemMonth(False).
            DTAD(DTA_DIAG.UBound)._Day = DaysInMonth(SystemMonth(False))
            DTAD(DTA_DIAG.UBound)._Year = SystemYear()
            DTAD(DTA_DIAG.UBound).AlarmOn = "False"
            DTAD(DTA_DIAG.UBound).Hour = "6"
            DTAD(DTA_DIAG.UBound).Minute = "00"
            DTAD(DTA_DIAG.UBound).AMPM = "am"
            DTAD(DTA_DIAG.UBound).Sound = "<Default>"
            DTAD(DTA_DIAG.UBound).Sounded = "False"
            DTAD(DTA_DIAG.UBound).Notes = "<enter info about reminder>"
            DTAD(DTA_DIAG.UBound).HTMLAlert = "True"
            DTAD(DTA_DIAG.UBound).BackColor = "<Transparent>"
        End If
    End Sub
    Public Sub SaveData(Optional ByVal BackupFile As Boolean = False)
        ' This is False after a DeleteData call made without SaveNewData = True. It stays False
        ' until DeleteData is called with True or the flag is reset.
        If ExecuteSave = False Then
            MsgBox("Save not executed from procedure DateAlarm.SaveData." & NL(2) & "Because" & Tab(2) & "DateAlarm.DeleteData.SaveNewData = False" & NL(1) & "Explanation" & Tab(1) & "AppliDTAion assumes you don't want to save over existing data!", 16, "DEVELOPER REMINDER")
            Exit Sub
        End If

        Dim x As Double
        Dim y As Integer
        DTA_DIAG.Buffer = String.Empty

        For x = DTA_DIAG.LBound To DTA_DIAG.UBound
            ' The Double loop counter is copied to an Integer for array indexing.
            y = x
            ' A single-digit minute is padded in the record itself, so "5" is stored and saved as
            ' "05".
            If Len(DTAD(y).Minute) = 1 Then DTAD(y).Minute = "0" & DTAD(y).Minute

            DTA_DIAG.Buffer += DTAD(y).Name & "|"
            DTA_DIAG.Buffer += DTAD(y)._Month & "|"
            DTA_DIAG.Buffer += DTAD(y)._Day & "|"
            DTA_DIAG.Buffer += DTAD(y)._Year & "|"
            DTA_DIAG.Buffer += DTAD(y).AlarmOn & "|"
            DTA_DIAG.Buffer += DTAD(y).Hour & "|"
            DTA_DIAG.Buffer += DTAD(y).Minute & "|"
            DTA_DIAG.Buffer += DTAD(y).AMPM & "|"
            DTA_DIAG.Buffer += DTAD(y).Sound & "|"
            DTA_DIAG.Buffer += DTAD(y).Sounded & "|"
            DTA_DIAG.Buffer += DTAD(y).Notes & "|"
            DTA_DIAG.Buffer += DTAD(y).HTMLAlert & "|"
            DTA_DIAG.Buffer += DTAD(y).BackColor

            ' This loop runs exactly once and appends the empty 14th filler field after BackColor.
            For cnt As Double = 14 To 14 'Resolves down to RFields - last U record
                DTA_DIAG.Buffer += "|"
            Next

            ' A separator goes between rows but not after the last one. With two records the
            ' output is "…|BackColor1||Name2|…|BackColor2|", which LoadData reads back as 2 × 14
            ' fields.
            If x < DTA_DIAG.UBound Then
                DTA_DIAG.Buffer += "|"
            End If
        Next

        If BackupFile = False Then
            mFile.Save(DTA_DIAG.File_01, DTA_DIAG.Buffer)
        Else
            mFile.Save(DTA_DIAG.FileBackup, DTA_DIAG.Buffer)
        End If
    End Sub
    Public Sub DeleteData(Optional ByVal BackupFile As Boolean = False, Optional ByVal SaveNewData As Boolean = False)
        Dim bExecuteSave As Boolean = True
        ' This counts the calls to DeleteData.
        DateA.DeleteData += 1
        ExecuteSave = SaveNewData

        ' A file is deleted only when SaveNewData is True. Either way, ExecuteSave now carries
        ' that value to SaveData.
        If SaveNewData = bExecuteSave Then
            If BackupFile = False Then
                mFile.Delete(DTA_DIAG.File_01)
            Else
                mFile.Delete(DTA_DIAG.FileBackup)
            End If
        End If
        ' Assigning Nothing sets the count to 0. The records stay in the array but fall outside
        ' the 1..UBound range that the other routines use.
        DTA_DIAG.UBound = Nothing
    End Sub
    Public Sub DeleteRecord(ByVal RecordIndex As Double)
        ' Each later record is shifted down one slot, field by field. For example, with UBound 3,
        ' deleting 1 moves record 2 into slot 1 and record 3 into slot 2, and then UBound becomes
        ' 2. When the index is the last record, only the count is reduced.
        If RecordIndex <> DTA_DIAG.UBound Then
            For t As Double = RecordIndex To DTA_DIAG.UBound - 1
                DTAD(t).Name = DTAD(t + 1).Name
                DTAD(t)._Month = DTAD(t + 1)._Month
                DTAD(t)._Day = DTAD(t + 1)._Day
                DTAD(t)._Year = DTAD(t + 1)._Year
                DTAD(t).AlarmOn = DTAD(t + 1).AlarmOn
                DTAD(t).Hour = DTAD(t + 1).Hour
                DTAD(t).Minute = DTAD(t + 1).Minute
                DTAD(t).AMPM = DTAD(t + 1).AMPM
                DTAD(t).Sound = DTAD(t + 1).Sound
                DTAD(t).Sounded = DTAD(t + 1).Sounded
                DTAD(t).Notes = DTAD(t + 1).Notes
                DTAD(t).HTMLAlert = DTAD(t + 1).HTMLAlert
                DTAD(t).BackColor = DTAD(t + 1).BackColor
            Next
        End If
        DTA_DIAG.UBound -= 1

    End Sub
    Public Function RecordExists(ByVal s_IndexedRecord As String, Optional ByVal b_UCase As Boolean = False) As Double
        Dim bUCase As Boolean = True
        ' The search covers slots 1..UBound, so slot 0 is never matched, and a count of 0 returns
        ' -1 at once.
        For t1 As Double = 1 To DTA_DIAG.UBound
            Dim s_Indexed As String = DTAD(t1).Name
            ' Passing True compares both names in upper case, which makes the match
            ' case-insensitive. The default False compares them exactly.
            If b_UCase = bUCase Then
                s_Indexed = UCase(s_Indexed)
                s_IndexedRecord = UCase(s_IndexedRecord)
            End If
            ' This returns the index of the first match. Callers such as LoadData test the result
            ' against -1.
            If s_IndexedRecord = s_Indexed Then Return t1
        Next
        Return -1
    End Function
End Module
