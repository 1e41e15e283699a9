' Keeps the alarm list in memory as the ALAD array of string records, and moves it to and from a
' pipe-delimited text file through mFile. LoadData reads the main or backup file and splits it
' into 17-field records, which are 14 data fields plus filler, counted by ALA_DIAG.UBound. It then
' appends a <Default> alarm when none is present. SaveData writes records LBound to UBound back in
' the same layout. DeleteData and DeleteRecord shrink the list, and DeleteData also decides,
' through ExecuteSave, whether the next SaveData call writes anything.
Imports VB = Microsoft.VisualBasic

Module AlarmClock

#Region " Constants "

    Public Structure AlarmClockProfile
        ' Used primarily as a system log
        Public LoadData, SaveData, DeleteData, DeleteRecord As Double
        Public Buffer As String
    End Structure
    ''' <summary>
    ''' AlarmClockDiagnostics: Defines or Returns Constants pertaining
    ''' to the AlarmClock
    ''' </summary>
    ''' <remarks></remarks>
    Public Structure AlarmClockDiagnostics
        ''' <summary>
        ''' File_01 and FileBackup are the paths handed to mFile, and Buffer holds the whole file
        ''' text while it is parsed or built.
        ''' </summary>
        Public File_01, FileBackup, Buffer As String
        Public Index As Double
        ''' <summary>
        ''' LoadData sets LBound to 1, and UBound is the index of the last used record, so 0 means
        ''' an empty list; both are Doubles converted with CInt where used as indexes.
        ''' </summary>
        Public LBound, UBound As Double
        Public ProgBarLoadData, ProgBarSaveData As String
        Public Const LastDataField As Double = 14
        ''' <summary>
        ''' Each record on disk has 17 fields; SaveData writes fields 15 to 17 empty, and LoadData
        ''' resets its column counter on the 17th.
        ''' </summary>
        Public Const LastFillerField As Double = 17
        Public Const UBoundMax As Double = 99
    End Structure
    Public Structure AlarmClockData
        ''' <summary>
        ''' Every value is text, including flags such as "True"/"False" and "am".
        ''' </summary>
        Public Name, Hour, Minute, AMPM As String
        Public AlarmOn, Monday, Tuesday, Wednesday As String
        Public Thursday, Friday, Saturday, Sunday As String
        Public Sound, BackColor As String
    End Structure
    ' Default alarm values held within the AlarmClock program.
    Public Structure AlarmWithApplication
        Public Name As String
        Public Const cDefaultAlarm As String = "<Default>"
        Public Const cDefaultAlarm_Hour As String = "6"
        Public Const cDefaultAlarm_Minute As String = "00"
        Public Const cDefaultAlarm_AMPM As String = "am"
        Public Const cDefaultAlarm_AlarmOn As String = "False"
        Public Const cDefaultAlarm_Monday As String = "True"
        Public Const cDefaultAlarm_Tuesday As String = "True"
        Public Const cDefaultAlarm_Wednesday As String = "True"
        Public Const cDefaultAlarm_Thursday As String = "True"
        Public Const cDefaultAlarm_Friday As String = "True"
        Public Const cDefaultAlarm_Saturday As String = "False"
        Public Const cDefaultAlarm_Sunday As String = "False"
        Public Const cDefaultAlarm_Sound As String = "<Default>"
        Public Const cDefaultAlarm_Background As String = "<Transparent>"
    End Structure

#End Region

#Region " Declarations "
    Public AlarmC As AlarmClockProfile
    Public ALA_DIAG As AlarmClockDiagnostics
    ''' <summary>
    ''' Loops start at index 1, so slot 0 holds no listed record; LoadData replaces this array with
    ''' a larger one.
    ''' </summary>
    Public ALAD(99) As AlarmClockData
    Public AlarmApp As AlarmWithApplication
    ''' <summary>
    ''' ExecuteSave: Determines if Save is executed within
    ''' the Subroutine.  Set by DeleteData.
    ''' </summary>
    ''' <remarks></remarks>
    Public ExecuteSave As Boolean = True

#End Region

#Region " Routines "
    Public Sub InitializeData(ByVal NewRecord As Boolean, _
        Optional ByVal Index As Integer = 0)
    End Sub
    ' Each load reflects the data last saved (to disk) by the program.
    Public Sub LoadData(Optional ByVal BackupFile As Boolean = False)
        Dim Field As Double
        Dim Col, Fields As Double
        Dim Buffer() As String

        ' Read file data
        If BackupFile Then
            ALA_DIAG.Buffer = mFile.Read(ALA_DIAG.FileBackup)
        Else
            ALA_DIAG.Buffer = mFile.Read(ALA_DIAG.File_01)
        End If

        ' Get number of fields total
        Fields = Get_FieldCount(ALA_DIAG.Buffer)

        ' Then, dimension necessary array to fields/17 + 9999
        ReDim Buffer(CInt(Fields))
        ' With no Preserve, earlier contents are discarded; for example 34 fields (two records)
        ' give ReDim ALAD(CInt(2) + 9999), an upper bound of 10001.
        ReDim ALAD(CInt(Fields / 17) + 9999)

        ALA_DIAG.LBound = 1
        ' Starting at 0 means the first non-empty name advances UBound to 1.
        ALA_DIAG.UBound = 0

        ' Load program data to Array Info from data file
        ' total "Fields" loaded from delimited string
        Sequential_Get_Field_String = ALA_DIAG.Buffer
        For Field = 1 To Fields
            Buffer(Field) = Sequential_Get_Field()
            ' Col runs 1 to 17 within each record and selects which field the value goes to.
            Col += 1
            '
            If Col = 1 And Not Buffer(Field) = String.Empty Then
                ALA_DIAG.UBound += 1
            End If
            '
            With ALAD(ALA_DIAG.UBound)
                Select Case Col
                    Case 1
                        .Name = Buffer(Field)
                    Case 2
                        .Hour = Buffer(Field)
                    Case 3
                        .Minute = Buffer(Field)
                    Case 4
                        .AMPM = Buffer(Field)
                    Case 5
                        .AlarmOn = Buffer(Field)
                    Case 6
                        .Monday = Buffer(Field)
                    Case 7
                        .Tuesday = Buffer(Field)
                    Case 8
                        .Wednesday = Buffer(Field)
                    Case 9
                        .Thursday = Buffer(Field)
                    Case 10
                        .Friday = Buffer(Field)
                    Case 11
                        .Saturday = Buffer(Field)
                    Case 12
                        .Sunday = Buffer(Field)
                    Case 13
                        .Sound = Buffer(Field)
                    Case 14
                        .BackColor = Buffer(Field)
                    ' Columns 15 and 16 fall to Case Else and are dropped; column 17 resets Col so
                    ' the next field is read as the next record's name.
                    Case ALA_DIAG.LastFillerField
                        ' Reached end of record data - at this point
                        ' 14 is the last filled field
                        Col = 0
                    Case Else
                End Select
            End With

        Next

        ' If no data exists, "<default>" must be included in the list
        ' for both compatibility and initial usage (to force an insert)
        If RecordExists(AlarmApp.cDefaultAlarm) = -1 Then
            ' Load default values
            ALA_DIAG.UBound += 1
            With ALAD(ALA_DIAG.UBound)
                .Name = AlarmApp.cDefaultAlarm
                .Hour = AlarmApp.cDefaultAlarm_Hour
                .Minute = AlarmApp.cDefaultAlarm_Minute
                .AMPM = AlarmApp.cDefaultAlarm_AMPM
                .AlarmOn = AlarmApp.cDefaultAlarm_AlarmOn
                .Monday = AlarmApp.cDefaultAlarm_Monday
                .Tuesday = AlarmApp.cDefaultAlarm_Tuesday
                .Wednesday = AlarmApp.cDefaultAlarm_Wednesday
                .Thursday = AlarmApp.cDefaultAlarm_Thursday
                .Friday = AlarmApp.cDefaultAlarm_Friday
                .Saturday = AlarmApp.cDefaultAlarm_Saturday
                .Sunday = AlarmApp.cDefaultAlarm_Sunday
                .Sound = AlarmApp.cDefaultAlarm_Sound
                .BackColor = AlarmApp.cDefaultAlarm_Background
            End With
        End If

    End Sub
    Public Sub SaveData(Optional ByVal BackupFile As Boolean = False)
        Dim Rec As Double
        Dim i As Double
        Dim IDX As Integer

        ' ExecuteSave starts True and only DeleteData changes it; after DeleteData with
        ' SaveNewData False, each SaveData call shows this message and returns until DeleteData
        ' runs again with True.
        If Not ExecuteSave Then
            Call MsgBox("Save not executed from procedure AlarmClock.SaveData." & mNewLine_Tab.NL(2) & _
            "Because" & mNewLine_Tab.Tab(2) & "AlarmClock.DeleteData.SaveNewData = False" & mNewLine_Tab.NL(1) & _
            "Explanation" & mNewLine_Tab.Tab(1) & "AppliALAion assumes you don't want to save over existing data!", MsgBoxStyle.Critical, _
            "DEVELOPER REMINDER")
            Exit Sub
        End If

        ' Safe to Save
        ALA_DIAG.Buffer = String.Empty

        '
        For Rec = ALA_DIAG.LBound To ALA_DIAG.UBound
            IDX = CInt(Rec)
            ' Convert form record to file format (i.e. fields separated with |)
            If Len(ALAD(IDX).Minute) = 1 Then ALAD(IDX).Minute = "0" & ALAD(IDX).Minute
            With ALAD(IDX)
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Name & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Hour & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Minute & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .AMPM & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .AlarmOn & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Monday & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Tuesday & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Wednesday & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Thursday & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Friday & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Saturday & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Sunday & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .Sound & "|"
                ALA_DIAG.Buffer = ALA_DIAG.Buffer & .BackColor
                ' Add additional fields here
                For i = 15 To ALA_DIAG.LastFillerField
                    ALA_DIAG.Buffer = ALA_DIAG.Buffer & "|"
                Next

                ' This pipe separates one record's empty 17th field from the next record's name,
                ' and the last record ends without it; when UBound is 0 the loop does not run and
                ' an empty string is saved.
                If Rec < ALA_DIAG.UBound Then
                    ' If not last record, then add field delimiter
                    ALA_DIAG.Buffer = ALA_DIAG.Buffer & "|"
                End If
            End With

        Next Rec

        If BackupFile Then
            mFile.Save(ALA_DIAG.FileBackup, ALA_DIAG.Buffer)
        Else
            mFile.Save(ALA_DIAG.File_01, ALA_DIAG.Buffer)
        End If

    End Sub
    ''' <summary>
    ''' Empties the in-memory list by setting UBound to 0, while the array contents stay; with
    ''' SaveNewData True it first deletes the chosen file, and with False it keeps the file and
    ''' blocks the next save.
    ''' </summary>
    Public Sub DeleteData(Optional ByVal BackupFile As Boolean = False, _
        Optional ByVal SaveNewData As Boolean = False)

        AlarmC.DeleteData += 1
        ExecuteSave = SaveNewData
        If SaveNewData = True Then
            If BackupFile Then
                mFile.Delete(ALA_DIAG.FileBackup)
            Else
                mFile.Delete(ALA_DIAG.File_01)
            End If
        End If
        ALA_DIAG.UBound = 0
    End Sub
    Public Sub DeleteRecord(ByVal RecordIndex As Double)
        Dim Rec As Double

        ' Move the following records down by one
        If RecordIndex <> ALA_DIAG.UBound Then
            ' Example: with UBound 3 and RecordIndex 1, slot 1 takes slot 2 and slot 2 takes slot
            ' 3, then UBound becomes 2 and slot 3 keeps a stale copy beyond the list; deleting the
            ' last record only decrements.
            For Rec = RecordIndex To ALA_DIAG.UBound - 1
                ALAD(Rec).Name = ALAD(Rec + 1).Name
                ALAD(Rec).Hour = ALAD(Rec + 1).Hour
                ALAD(Rec).Minute = ALAD(Rec + 1).Minute
                ALAD(Rec).AMPM = ALAD(Rec + 1).AMPM
                ALAD(Rec).AlarmOn = ALAD(Rec + 1).AlarmOn
                ALAD(Rec).Monday = ALAD(Rec + 1).Monday
                ALAD(Rec).Tuesday = ALAD(Rec + 1).Tuesday
                ALAD(Rec).Wednesday = ALAD(Rec + 1).Wednesday
                ALAD(Rec).Thursday = ALAD(Rec + 1).Thursday
                ALAD(Rec).Friday = ALAD(Rec + 1).Friday
                ALAD(Rec).Saturday = ALAD(Rec + 1).Saturday
                ALAD(Rec).Sunday = ALAD(Rec + 1).Sunday
                ALAD(Rec).Sound = ALAD(Rec + 1).Sound
                ALAD(Rec).BackColor = ALAD(Rec + 1).BackColor
            Next
        End If
        ALA_DIAG.UBound -= 1
    End Sub
    ' Returns the index of the named record, or -1 if it doesn't exist
    Public Function RecordExists(ByVal s_IndexedRecord As String, _
        Optional ByVal b_UCase As Boolean = False) As Double
        Dim Rec As Double
        Dim RecordName As String

        ' Linear search over 1 to UBound, where the first match wins for duplicate names and a
        ' UBound of 0 returns -1 at once; with b_UCase True both sides are compared in upper case.
        For Rec = 1 To ALA_DIAG.UBound
            RecordName = ALAD(Rec).Name
            If b_UCase = True Then
                RecordName = UCase(RecordName)
                s_IndexedRecord = UCase(s_IndexedRecord)
            End If
            If s_IndexedRecord = RecordName Then
                Return Rec
            End If
        Next
        Return -1
    End Function

#End Region

End Module
