''' <summary>
''' Keeps sound profiles, each a name and a file location, in the module-wide array SOUD, whose live
''' records run from SOU_DIAG.LBound to SOU_DIAG.UBound. LoadData parses a pipe-separated file into
''' that range and then appends any built-in profile it did not find. SaveData writes the range back
''' in the same nine-field layout, and DeleteRecord and RecordExists work on the same range.
''' DeleteData empties the range and sets ExecuteSave, which SaveData checks before it writes.
''' LoadData adds after the current UBound, so reloading without a prior DeleteData keeps the
''' records already held.
''' </summary>
Module [Sound]

    ' I V . C O N S T A N T S   A N D   N O N   S T A N D A R D   T Y P E S


    Structure SoundCounter

        Dim LoadData As Double
        Dim SaveData As Double
        Dim DeleteData As Double
        Dim DeleteRecord As Double
        Dim Buffer As String

    End Structure

    Structure SoundData

        Dim Name As String
        Dim Location As String

    End Structure

    Structure SoundDiagnostics

        Dim File_01 As String
        Dim FileBackup As String
        Dim Buffer As String
        Dim Index As Double
        Dim LBound As Double
        Dim UBound As Double

        Dim ProgBarLoadData As String
        Dim ProgBarSaveData As String

        Const LastDataField As Double = 2
        Const LastFillerField As Double = 9
        Const UBoundMax As Double = 99

    End Structure

    Structure SoundWithApplication

        Dim Name As String
        Const cDefaultSound As String = "<Default>"
        Const cRing As String = "<Ring>"
        Const cTBell As String = "<TBell>"
        Const cTele As String = "<Tele>"
        Const cMachine As String = "<Machine>"
    End Structure


    ' V . V A R I A B L E S   A N D   O B J E C T S


    Public Counter As SoundCounter

    ''' <summary>
    ''' Indexed 0 to 99; normal records start at 1, and SOUD(0) receives any group whose name field
    ''' is empty before a record has been read.
    ''' </summary>
    Public SOUD(99) As SoundData
    Public SOU_DIAG As SoundDiagnostics
    Public SoundApp As SoundWithApplication

    ''' <summary>
    ''' DeleteData sets this to its SaveNewData argument; while it is False, SaveData shows a
    ''' reminder and writes nothing.
    ''' </summary>
    Public ExecuteSave As Boolean = True


    ' V I . S E R V I C E   F U N C T I O N S


    Sub InitializeData(ByVal NewRecord As Boolean, Optional ByVal Index As Integer = 0)

    End Sub

    ''' <summary>
    ''' Reads the main or backup file and fills SOUD from index UBound + 1 onward, taking fields in
    ''' cycles of nine, then appends the missing built-in profiles.
    ''' </summary>
    Sub LoadData(Optional ByVal BackupFile As Boolean = False)

        '!    For sequential reading

        Dim Field_Count As Double
        Dim Field_Index As Double
        Dim Sequential_Field_Count As Double
        Dim Sequential_Field_Array() As String

        ' LOAD THE DATA FILE INTO BUFFER

        If BackupFile = False Then
            SOU_DIAG.Buffer = Read(SOU_DIAG.File_01)
        Else
            SOU_DIAG.Buffer = Read(SOU_DIAG.FileBackup)
        End If

        ' LOAD THE BUFFER INTO MEMORY

        Field_Count = Get_FieldCount(SOU_DIAG.Buffer)
        ReDim Sequential_Field_Array(Field_Count)
        SOU_DIAG.LBound = 1

        ' The whole buffer is placed in Sequential_Get_Field_String before any
        ' Sequential_Get_Field call; the loop then takes one field per call.
        Sequential_Get_Field_String = SOU_DIAG.Buffer

        For Field_Index = 1 To Field_Count

            Sequential_Field_Array(Field_Index) = Sequential_Get_Field()   ' Get ONE field

            Sequential_Field_Count = Sequential_Field_Count + 1

            ' A non-empty first field starts a new record; an empty one leaves UBound unchanged,
            ' so that group's Name and Location overwrite the record at the current UBound.
            If Sequential_Field_Count = 1 And Sequential_Field_Array(Field_Index) <> String.Empty Then
                SOU_DIAG.UBound = SOU_DIAG.UBound + 1
            End If

            With SOU_DIAG
                With SOUD(SOU_DIAG.UBound)

                    ' Field 1 is Name, 2 is Location, 3 to 8 are skipped and 9 resets the cycle;
                    ' "Bell|b.wav" plus seven empty fields gives one record, and the next field is
                    ' read as a new name.
                    Select Case CDbl(Sequential_Field_Count)
                        Case 1 : .Name = Sequential_Field_Array(Field_Index)
                        Case 2 : .Location = Sequential_Field_Array(Field_Index)
                        Case 9
                            Sequential_Field_Count = 0
                    End Select
                End With
            End With
        Next Field_Index

        ' REPLACE DELETED SOUND PROFILES

        If RecordExists("<Default>") = -1 Then
            SOU_DIAG.UBound = SOU_DIAG.UBound + 1
            With SOUD(SOU_DIAG.UBound)
                .Name = "<Default>"
            End With
        End If

        If RecordExists("<Ring>") = -1 Then
            SOU_DIAG.UBound = SOU_DIAG.UBound + 1
            With SOUD(SOU_DIAG.UBound)
                .Name = "<Ring>"
                .Location = PROGRAM.Directory & "SOUNDS\ring.wav"
            End With
        End If

        If RecordExists("<TBell>") = -1 Then
            SOU_DIAG.UBound = SOU_DIAG.UBound + 1
            With SOUD(SOU_DIAG.UBound)
                .Name = "<TBell>"
                .Location = PROGRAM.Directory & "SOUNDS\tbell.wav"
            End With
        End If

        If RecordExists("<Tele>") = -1 Then
            SOU_DIAG.UBound = SOU_DIAG.UBound + 1
            With SOUD(SOU_DIAG.UBound)
                .Name = "<Tele>"
                .Location = PROGRAM.Directory & "SOUNDS\tele.wav"
            End With
        End If

        If RecordExists("<Machine>") = -1 Then
            SOU_DIAG.UBound = SOU_DIAG.UBound + 1
            With SOUD(SOU_DIAG.UBound)
                .Name = "<Machine>"
                .Location = PROGRAM.Directory & "SOUNDS\machine.wav"
            End With
        End If

    End Sub

    ''' <summary>
    ''' Writes SOUD from LBound to UBound as one pipe-separated string to the main or backup file,
    ''' unless ExecuteSave is False.
    ''' </summary>
    Sub SaveData(Optional ByVal BackupFile As Boolean = False)

        Dim i As Double
        Dim Filler As Double
        Dim Index As Integer

        If ExecuteSave = False Then
            MsgBox("Save not executed from procedure Sound.SaveData." & NL(2) _
                    & "Because" & Tab(2) & "Sound.DeleteData.SaveNewData = False" & NL(1) _
                    & "Explanation" & Tab(1) & "AppliSOUion assumes you don't want to save over existing data!", _
                    MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "DEVELOPER REMINDER")
            Return
        End If

        SOU_DIAG.Buffer = String.Empty
        With SOU_DIAG
            For i = .LBound To .UBound
                Index = CInt(i)
                SOU_DIAG.Buffer = SOU_DIAG.Buffer & SOUD(Index).Name & "|"
                SOU_DIAG.Buffer = SOU_DIAG.Buffer & SOUD(Index).Location

                ' Filler runs 3 to 9, adding seven separators, so each record takes nine fields
                ' and lines up with the cycle in LoadData.
                For Filler = CDbl(3) To CDbl(SoundDiagnostics.LastFillerField)
                    SOU_DIAG.Buffer = SOU_DIAG.Buffer & "|"
                Next

                ' One extra separator joins records, none follows the last; records "A","a" and
                ' "B","b" give "A|a||||||||B|b|||||||".
                If i < SOU_DIAG.UBound Then
                    SOU_DIAG.Buffer = SOU_DIAG.Buffer & "|"
                End If
            Next
        End With

        If BackupFile = False Then
            Save(SOU_DIAG.File_01, SOU_DIAG.Buffer)
        Else
            Save(SOU_DIAG.FileBackup, SOU_DIAG.Buffer)
        End If

    End Sub

    ''' <summary>
    ''' Counts the call, sets ExecuteSave to SaveNewData, deletes the chosen file only when
    ''' SaveNewData is True, and zeros UBound so the records in memory fall out of range.
    ''' </summary>
    Sub DeleteData(Optional ByVal BackupFile As Boolean = False, Optional ByVal SaveNewData As Boolean = False)

        Const Yes As Boolean = True

        Counter.DeleteData = Counter.DeleteData + 1

        ExecuteSave = SaveNewData

        If SaveNewData = Yes Then
            If BackupFile = False Then
                Delete(SOU_DIAG.File_01)
            Else
                Delete(SOU_DIAG.FileBackup)
            End If
        End If

        SOU_DIAG.UBound = 0

    End Sub

    ''' <summary>
    ''' Removes a record by copying each later record down one slot and shrinking UBound; with
    ''' UBound 4, deleting 2 moves 3 to 2 and 4 to 3, leaving UBound 3. RecordIndex is expected to
    ''' lie in 1 to UBound.
    ''' </summary>
    Sub DeleteRecord(ByVal RecordIndex As Double)

        Dim i As Double

        If RecordIndex = SOU_DIAG.UBound Then
            ' LET THE UBOUND SCRATCH THE DELETED ELEMENT
        Else
            With SOU_DIAG
                For i = RecordIndex To .UBound - 1
                    SOUD(i).Name = SOUD(i + 1).Name
                    SOUD(i).Location = SOUD(i + 1).Location                 ' Added to each element as you add fields
                Next

            End With
        End If

        SOU_DIAG.UBound = SOU_DIAG.UBound - 1

    End Sub

    ''' <summary>
    ''' Returns the index of the first record, from 1 to UBound, whose Name equals s_IndexedRecord,
    ''' or -1 when none does or the range is empty.
    ''' </summary>
    Function RecordExists(ByVal s_IndexedRecord As String, Optional ByVal b_UCase As Boolean = False) As Double

        Const Yes As Boolean = True

        Dim Index As Double
        Dim Record As String

        With SOU_DIAG
            For Index = 1 To .UBound
                Record = SOUD(Index).Name
                ' With b_UCase both sides are upper-cased, making the match case-insensitive;
                ' s_IndexedRecord is ByVal, so the caller's string is untouched.
                If b_UCase = Yes Then
                    Record = UCase(Record)
                    s_IndexedRecord = UCase(s_IndexedRecord)
                End If
                If s_IndexedRecord = Record Then Return Index
            Next Index
        End With
        Return -1

    End Function

End Module
