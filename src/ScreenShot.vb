''' <summary>
''' Keeps in-memory copies of three record lists (date reminders, weekly alarms and timer profiles)
''' and moves each one between a pipe-delimited text file and its array. Each kind pairs a structure
''' of string fields with a diagnostics structure holding the file path, the raw file text and the
''' LBound/UBound of the filled slots. Each LoadData hands the whole text to the shared sequential
''' reader by setting Sequential_Get_Field_String, then pulls fields one at a time with
''' Sequential_Get_Field, so nothing else may reset that reader during the loop. Each SaveData
''' writes slots LBound to UBound back in the field order its LoadData expects, padding every record
''' with empty filler fields.
''' </summary>
Module ScreenShot

'****** S C R E E N   S H O T S    (Data Types, Data Arrays, Diagnostics) ******

    'dta = DateAlarm ******************************************************************************************************************************
    Public Structure ScreenShotDateAlarmData
        ''' <summary>
        ''' Field order matches the Select Case in DateAlarm_LoadData and the write order in
        ''' DateAlarm_SaveData. Every value is kept as text, so Boolean defaults assigned later are
        ''' stored as the strings "True" and "False".
        ''' </summary>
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
        Dim HTMLAlert As String 'hmm
        Dim BackColor As String
    End Structure

    ''' <summary>
    ''' Bookkeeping for the reminder list. File_01 is the path read and saved, Buffer holds the
    ''' whole file text, and LBound/UBound bound the filled slots of SS_DTAD, which start at 1.
    ''' </summary>
    Public Structure ScreenShotDateAlarmDiagnostics
        Dim File_01 As String
        Dim FileBackup As String
        Dim Buffer As String
        Dim Index As Double
        Dim LBound As Double
        Dim UBound As Double
        Dim ProgBarLoadData As String
        Dim ProgBarSaveData As String
        ''' <summary>
        ''' A stored reminder is 14 fields: 13 data fields plus one empty filler. LoadData restarts
        ''' its field count after field LastFillerField, and SaveData emits one "|" for each field
        ''' from LastDataField+1 to LastFillerField.
        ''' </summary>
        Const LastDataField As Double = 13
        Const LastFillerField As Double = 14
        Const UBoundMax As Double = 99 'base 0
    End Structure

    ''' <summary>
    ''' Declared 0 to 99, but DateAlarm_LoadData re-dimensions it without Preserve, so after a load
    ''' its size follows the file.
    ''' </summary>
    Public SS_DTAD(99) As ScreenShotDateAlarmData
    Public SS_DTA_DIAG As ScreenShotDateAlarmDiagnostics
    '/dta *****************************************************************************************************************************************

    'ala = AlarmClock *****************************************************************************************************************************
    Public Structure ScreenShotAlarmClockData
        ''' <summary>
        ''' Field order matches AlarmClock_LoadData's Select Case and AlarmClock_SaveData's write
        ''' order; the day fields hold "True"/"False" text.
        ''' </summary>
        Dim Name As String
        Dim Hour As String
        Dim Minute As String
        Dim AMPM As String
        Dim AlarmOn As String
        Dim Monday As String
        Dim Tuesday As String
        Dim Wednesday As String
        Dim Thursday As String
        Dim Friday As String
        Dim Saturday As String
        Dim Sunday As String
        Dim Sound As String
        Dim BackColor As String
    End Structure

    Public Structure ScreenShotAlarmClockDiagnostics
        Dim File_01 As String
        Dim Buffer As String
        Dim Index As Double
        Dim LBound As Double
        Dim UBound As Double
        ''' <summary>
        ''' A stored alarm is 17 fields: 14 data fields and three empty fillers (15 to 17).
        ''' </summary>
        Const LastDataField As Double = 14
        Const LastFillerField As Double = 17
        Const UBoundMax As Double = 99 'base 0
    End Structure

    Public SS_ALAD(99) As ScreenShotAlarmClockData
    Public SS_ALA_DIAG As ScreenShotAlarmClockDiagnostics
    '/ala *****************************************************************************************************************************************

    'tpr = TimerProfile ***************************************************************************************************************************
    Public Structure ScreenShotTimerProfileData
        Dim Name As String
        Dim Hour As String
        Dim Minute As String
        Dim Second As String
        Dim IncCnt As String
        Dim Sound As String
        Dim StartDelay As String
        Dim BackColor As String
    End Structure

    Public Structure ScreenShotTimerProfileDiagnostics
        Dim File_01 As String
        Dim Buffer As String
        Dim Index As Double
        Dim LBound As Double
        Dim UBound As Double
        ''' <summary>
        ''' A stored timer profile is 9 fields: 8 data fields and one empty filler.
        ''' </summary>
        Const LastDataField As Double = 8
        Const LastFillerField As Double = 9
        Const UBoundMax As Double = 99 'base 0
    End Structure

    Public SS_TPRD(99) As ScreenShotTimerProfileData
    ''' <summary>
    ''' Typed as TimerProfile.TimerProfileDiagnostics rather than the
    ''' ScreenShotTimerProfileDiagnostics above. The timer routines here use only its File_01,
    ''' Buffer, LBound and UBound.
    ''' </summary>
    Public SS_TPR_DIAG As TimerProfile.TimerProfileDiagnostics
    '/tpr *****************************************************************************************************************************************

'****** S C R E E N   S H O T S    (Data/Diagnostics Conversions) *********************************************************************************

    'dta = DateAlarm ******************************************************************************************************************************
    Public Sub DateAlarm_LoadData()
        Dim Z As Double
        Dim FieldIdx As Double
        Dim CntField As Double
        Dim TmpBuffer() As String
        Dim RecIdx As Integer

'       Loads data into the reminders array

        SS_DTA_DIAG.Buffer = Read(SS_DTA_DIAG.File_01)
        ' Z is the file's total field count, and TmpBuffer is sized so that indexes 1 to Z are
        ' valid.
        Z = Get_FieldCount(SS_DTA_DIAG.Buffer)
        ReDim TmpBuffer(Z)

        ' Clears every earlier reminder. Capacity is the record count plus 9999 spare slots. For
        ' example, 28 fields / 14 = 2 gives upper bound 10001; CInt rounds, so 20 fields give 1 +
        ' 9999.
        ReDim SS_DTAD(CInt(Z / SS_DTA_DIAG.LastFillerField) + 9999)

        ' Records are stored from slot 1. UBound 0 means an empty list, and SaveData's
        ' LBound-to-UBound loop then writes nothing.
        SS_DTA_DIAG.LBound = 1
        SS_DTA_DIAG.UBound = 0

        ' Primes the shared reader; each Sequential_Get_Field below returns the next field of this
        ' string.
        Sequential_Get_Field_String = SS_DTA_DIAG.Buffer

        With SS_DTA_DIAG

            ' CntField is the position inside the current record and is reset only by the filler
            ' Case. If the total isn't a multiple of 14, the last record keeps only the fields
            ' that were read.
            For FieldIdx = 1 To Z
                TmpBuffer(FieldIdx) = Sequential_Get_Field
                CntField = CntField + 1
                ' A new slot opens only when a record's first field (its name) is non-empty.
                ' Otherwise that record's fields overwrite the current slot, which is slot 0 when
                ' nothing has been read yet.
                If CntField = 1 And TmpBuffer(FieldIdx) <> vbNullString Then .UBound = .UBound + 1 'base 0
                With SS_DTAD(.UBound)
                    Select Case CntField
                        Case 1 : .Name = TmpBuffer(FieldIdx)
                        Case 2 : ._Month = TmpBuffer(FieldIdx)
                        Case 3 : ._Day = TmpBuffer(FieldIdx)
                        Case 4 : ._Year = TmpBuffer(FieldIdx)
                        Case 5 : .AlarmOn = TmpBuffer(FieldIdx)
                        Case 6 : .Hour = TmpBuffer(FieldIdx)
                        Case 7 : .Minute = TmpBuffer(FieldIdx)
                        Case 8 : .AMPM = TmpBuffer(FieldIdx)
                        Case 9 : .Sound = TmpBuffer(FieldIdx)
                        Case 10 : .Sounded = TmpBuffer(FieldIdx)
                        Case 11 : .Notes = TmpBuffer(FieldIdx)
                        Case 12 : .HTMLAlert = TmpBuffer(FieldIdx) 'hmm
                        Case 13 : .BackColor = TmpBuffer(FieldIdx)
                        ' The filler field is read but discarded, and resetting the counter makes
                        ' the next field start a new record.
                        Case 14 : CntField = 0
                    End Select
                End With
            Next FieldIdx
        End With

        ' If slot 1 still has no name (empty file, or an empty first name), gi_MaxCounters default
        ' reminders are appended after the current UBound.
        With SS_DTAD(1)
            If .Name = vbNullString Then
                With SS_DTA_DIAG
                    For RecIdx = 1 To gi_MaxCounters
                        .UBound = .UBound + 1 'base 0
                        With SS_DTAD(.UBound)
                            .Name = "REMINDER #" & RecIdx
                            ._Month = SystemMonth(True) 'MM
                            ' Day is whatever DaysInMonth returns for SystemMonth(False). AlarmOn,
                            ' Sounded and HTMLAlert receive Booleans that are stored as text.
                            ._Day = DaysInMonth(SystemMonth(False))
                            ._Year = SystemYear()
                            .AlarmOn = False
                            .Hour = "6"
                            .Minute = "00"
                            .AMPM = "am"
                            .Sound = "<Default>"
                            .Sounded = False
                            .Notes = "<enter info about reminder>"
                            .HTMLAlert = True
                            .BackColor = "<Transparent>"
                        End With
                    Next RecIdx
                End With
            End If
        End With
    End Sub

    Public Sub DateAlarm_SaveData()
        Dim CntField As Double
        Dim Index As Integer
        Dim Buffer As Double

'       Saves data from the reminders array

        SS_DTA_DIAG.Buffer = vbNullString
        ' Walks slots LBound to UBound in order. When UBound is below LBound, the buffer stays
        ' empty and empty text is saved.
        For CntField = SS_DTA_DIAG.LBound To SS_DTA_DIAG.UBound
            Index = CntField
            ' Changes the array as well as the output: a one-character minute such as "5" becomes
            ' "05".
            If Len(SS_DTAD(Index).Minute) = 1 Then SS_DTAD(Index).Minute = "0" & SS_DTAD(Index).Minute
            ' A placeholder name becomes a numbered one from the slot index, so slot 3 becomes
            ' "REMINDER #3", also in the array.
            If SS_DTAD(Index).Name = "<Default>" Then SS_DTAD(Index).Name = "REMINDER #" & CntField
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).Name & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index)._Month & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index)._Day & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index)._Year & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).AlarmOn & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).Hour & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).Minute & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).AMPM & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).Sound & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).Sounded & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).Notes & "|"
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).HTMLAlert & "|" 'hmm
            SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & SS_DTAD(Index).BackColor
            ' With LastDataField 13 and LastFillerField 14, this runs once and adds the empty 14th
            ' field.
            For Buffer = SS_DTA_DIAG.LastDataField + 1 To SS_DTA_DIAG.LastFillerField
                SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & "|"
            Next Buffer
            ' Adds the record separator except after the last record. Two records give
            ' f1|...|f13||f1|...|f13|, where the final pipe opens the last record's filler.
            If Not CntField >= SS_DTA_DIAG.UBound Then SS_DTA_DIAG.Buffer = SS_DTA_DIAG.Buffer & "|"
        Next CntField

        ' Save receives the whole list as one string for File_01.
        Call Save(SS_DTA_DIAG.File_01, SS_DTA_DIAG.Buffer)
    End Sub
    '/dta *****************************************************************************************************************************************

    'ala = AlarmClock *****************************************************************************************************************************
    Public Sub AlarmClock_LoadData()
        Dim Z As Double
        Dim FieldIdx As Double
        Dim CntField As Double
        Dim TmpBuffer() As String
        Dim RecIdx As Integer
        Dim TmpIdx As Object '---- assume idx is an integer or expect problems with @TmpIdx

'       Loads data into alarms array

        SS_ALA_DIAG.Buffer = Read(SS_ALA_DIAG.File_01)
        Z = Get_FieldCount(SS_ALA_DIAG.Buffer)
        ReDim TmpBuffer(Z)

        ' Same sizing rule as the reminders, with 17 fields per record: 34 fields give CInt(2) +
        ' 9999 = 10001.
        ReDim SS_ALAD(CInt(Z / SS_ALA_DIAG.LastFillerField) + 9999)

        SS_ALA_DIAG.LBound = 1
        SS_ALA_DIAG.UBound = 0

        Sequential_Get_Field_String = SS_ALA_DIAG.Buffer

        With SS_ALA_DIAG
            For FieldIdx = 1 To Z
                TmpBuffer(FieldIdx) = Sequential_Get_Field
                CntField = CntField + 1
                ' As for reminders, only a non-empty name opens a new slot; otherwise fields
                ' overwrite the current slot.
                If CntField = 1 And TmpBuffer(FieldIdx) <> vbNullString Then .UBound = .UBound + 1 'base 0
                With SS_ALAD(.UBound)
                    Select Case CntField
                        Case 1 : .Name = TmpBuffer(FieldIdx)
                        Case 2 : .Hour = TmpBuffer(FieldIdx)
                        Case 3 : .Minute = TmpBuffer(FieldIdx)
                        Case 4 : .AMPM = TmpBuffer(FieldIdx)
                        Case 5 : .AlarmOn = TmpBuffer(FieldIdx)
                        Case 6 : .Monday = TmpBuffer(FieldIdx)
                        Case 7 : .Tuesday = TmpBuffer(FieldIdx)
                        Case 8 : .Wednesday = TmpBuffer(FieldIdx)
                        Case 9 : .Thursday = TmpBuffer(FieldIdx)
                        Case 10 : .Friday = TmpBuffer(FieldIdx)
                        Case 11 : .Saturday = TmpBuffer(FieldIdx)
                        Case 12 : .Sunday = TmpBuffer(FieldIdx)
                        Case 13 : .Sound = TmpBuffer(FieldIdx)
                        Case 14 : .BackColor = TmpBuffer(FieldIdx)
                        ' Fields 15 and 16 match no Case and are dropped, and field 17 resets the
                        ' counter for the next record.
                        Case 17 : CntField = 0
                    End Select
                End With
            Next FieldIdx
        End With

        ' With no name in slot 1, gi_MaxCounters default alarms are appended, set for 6:00 am,
        ' off, Monday to Friday only.
        With SS_ALAD(1)
            If .Name = vbNullString Then
                With SS_ALA_DIAG
                    For RecIdx = 1 To gi_MaxCounters
                        .UBound = .UBound + 1 'base 0
                        With SS_ALAD(.UBound)
                            .Name = "ALARM #" & RecIdx
                            .Hour = "6"
                            .Minute = "00"
                            .AMPM = "am"
                            .AlarmOn = False
                            .Monday = True
                            .Tuesday = True
                            .Wednesday = True
                            .Thursday = True
                            .Friday = True
                            .Saturday = False
                            .Sunday = False
                            .Sound = "<Default>"
                            .BackColor = "<Transparent>"
                        End With
                    Next RecIdx
                End With
            End If
        End With

        ' Each slot 1 to gi_MaxCounters takes its Sound from the AlarmClock module's ALAD entry
        ' when RecordExists returns an index above -1 for that name; otherwise the loaded sound
        ' stays. The bound is gi_MaxCounters, not UBound.
        For RecIdx = 1 To gi_MaxCounters
            TmpIdx = AlarmClock.RecordExists(SS_ALAD(RecIdx).Name, False)
            If TmpIdx > -1 Then
                SS_ALAD(RecIdx).Sound = AlarmClock.ALAD(TmpIdx).Sound
            End If
        Next RecIdx
    End Sub

    Public Sub AlarmClock_SaveData()
        Dim CntField As Double
        Dim Index As Integer
        Dim Buffer As Double

'       Saves data from the alarms array

        SS_ALA_DIAG.Buffer = vbNullString
        For CntField = SS_ALA_DIAG.LBound To SS_ALA_DIAG.UBound
            Index = CntField
            ' Pads a one-character minute in the array, e.g. "7" becomes "07".
            If Len(SS_ALAD(Index).Minute) = 1 Then SS_ALAD(Index).Minute = "0" & SS_ALAD(Index).Minute
            ' A placeholder name becomes "ALARM #" plus the slot index.
            If SS_ALAD(Index).Name = "<Default>" Then SS_ALAD(Index).Name = "ALARM #" & CntField
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Name & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Hour & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Minute & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).AMPM & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).AlarmOn & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Monday & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Tuesday & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Wednesday & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Thursday & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Friday & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Saturday & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Sunday & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).Sound & "|"
            SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & SS_ALAD(Index).BackColor
            ' Appends three pipes, giving the empty filler fields 15, 16 and 17 that LoadData
            ' expects.
            For Buffer = 15 To SS_ALA_DIAG.LastFillerField
                SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & "|"
            Next Buffer
            ' Separator between records, left off after the last one.
            If Not CntField >= SS_ALA_DIAG.UBound Then SS_ALA_DIAG.Buffer = SS_ALA_DIAG.Buffer & "|"
        Next CntField

        Call Save(SS_ALA_DIAG.File_01, SS_ALA_DIAG.Buffer)
    End Sub
    '/ala *****************************************************************************************************************************************

    'tpr = TimerProfile ***************************************************************************************************************************
    Public Sub TimerProfile_LoadData()
        Dim Z As Double
        Dim FieldIdx As Double
        Dim CntField As Double
        Dim TmpBuffer() As String
        Dim RecIdx As Integer
        Dim TmpIdx As Object '---- assume idx is an integer or expect problems with @TmpIdx

'       Loads data into profiles array

        SS_TPR_DIAG.Buffer = Read(SS_TPR_DIAG.File_01)
        Z = Get_FieldCount(SS_TPR_DIAG.Buffer)
        ReDim TmpBuffer(Z)

        ' The divisor 9 is the field count per timer record, so 18 fields give CInt(2) + 9999 =
        ' 10001.
        ReDim SS_TPRD(CInt(Z / 9) + 9999)

        SS_TPR_DIAG.LBound = 1
        SS_TPR_DIAG.UBound = 0

        Sequential_Get_Field_String = SS_TPR_DIAG.Buffer

        With SS_TPR_DIAG
            For FieldIdx = 1 To Z
                TmpBuffer(FieldIdx) = Sequential_Get_Field
                CntField = CntField + 1
                ' Only a non-empty name opens a new slot; otherwise fields overwrite the current
                ' slot.
                If CntField = 1 And TmpBuffer(FieldIdx) <> vbNullString Then .UBound = .UBound + 1 'base 0
                With SS_TPRD(.UBound)
                    Select Case CntField
                        Case 1 : .Name = TmpBuffer(FieldIdx)
                        Case 2 : .Hour = TmpBuffer(FieldIdx)
                        Case 3 : .Minute = TmpBuffer(FieldIdx)
                        Case 4 : .Second = TmpBuffer(FieldIdx)
                        Case 5 : .IncCnt = TmpBuffer(FieldIdx)
                        Case 6 : .Sound = TmpBuffer(FieldIdx)
                        Case 7 : .StartDelay = TmpBuffer(FieldIdx)
                        Case 8 : .BackColor = TmpBuffer(FieldIdx)
                        ' Field 9 is the discarded filler that ends a record.
                        Case 9 : CntField = 0
                    End Select
                End With
            Next FieldIdx
        End With

        ' With no name in slot 1, gi_MaxCounters default timers are appended with zero time and
        ' start delay, and IncCnt set to "True".
        With SS_TPRD(1)
            If .Name = vbNullString Then
                With SS_TPR_DIAG
                    For RecIdx = 1 To gi_MaxCounters
                        .UBound = .UBound + 1 'base 0
                        With SS_TPRD(.UBound)
                            .Name = "TIMER #" & RecIdx
                            .Hour = "0"
                            .Minute = "0"
                            .Second = "0"
                            .IncCnt = True
                            .Sound = "<Default>"
                            .StartDelay = "0"
                            .BackColor = "<Transparent>"
                        End With
                    Next RecIdx
                End With
            End If
        End With

        ' Copies Sound from the TimerProfile module's TPRD entry for each slot 1 to gi_MaxCounters
        ' whose name gives an index above -1 from RecordExists.
        For RecIdx = 1 To gi_MaxCounters
            TmpIdx = TimerProfile.RecordExists(SS_TPRD(RecIdx).Name, False)
            If TmpIdx > -1 Then
                SS_TPRD(RecIdx).Sound = TimerProfile.TPRD(TmpIdx).Sound
            End If
        Next RecIdx
    End Sub

    Public Sub TimerProfile_SaveData()
        Dim CntField As Double
        Dim Index As Integer
        Dim Buffer As Double

'       Saves data from profiles array

        SS_TPR_DIAG.Buffer = vbNullString
        For CntField = SS_TPR_DIAG.LBound To SS_TPR_DIAG.UBound
            Index = CntField
            ' Minutes are written as stored, without the zero padding the other two savers apply;
            ' a placeholder name becomes "TIMER #" plus the slot index.
            If SS_TPRD(Index).Name = "<Default>" Then SS_TPRD(Index).Name = "TIMER #" & CntField
            SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & SS_TPRD(Index).Name & "|"
            SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & SS_TPRD(Index).Hour & "|"
            SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & SS_TPRD(Index).Minute & "|"
            SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & SS_TPRD(Index).Second & "|"
            SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & SS_TPRD(Index).IncCnt & "|"
            SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & SS_TPRD(Index).Sound & "|"
            SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & SS_TPRD(Index).StartDelay & "|"
            SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & SS_TPRD(Index).BackColor
            ' Runs exactly once and adds the empty 9th field.
            For Buffer = 9 To 9
                SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & "|"
            Next Buffer
            ' Separator between records, left off after the last one so the text ends with the
            ' final filler's pipe.
            If Not CntField >= SS_TPR_DIAG.UBound Then SS_TPR_DIAG.Buffer = SS_TPR_DIAG.Buffer & "|"
        Next CntField

        ' Writes the whole timer list to File_01 in one call.
        Call Save(SS_TPR_DIAG.File_01, SS_TPR_DIAG.Buffer)
    End Sub
    '/tpr *****************************************************************************************************************************************

End Module
