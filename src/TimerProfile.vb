''' <summary>
''' Keeps timer profiles, each a name, hour, minute, second, IncCnt, sound, start delay and
''' background colour held as strings, in the module-wide array TPRD, live from TPR_DIAG.LBound to
''' TPR_DIAG.UBound. LoadData reads File_08 or the backup, resizes TPRD and rebuilds the range from
''' scratch, seeding three sample profiles when no record was read and adding &lt;Default&gt; if
''' absent. SaveData writes the range back as nine pipe-separated fields per record, and
''' DeleteRecord and RecordExists act on the same range. DeleteData empties the range and sets
''' ExecuteSave, which gates SaveData.
''' </summary>
Module TimerProfile

    ' I V . C O N S T A N T S   A N D   N O N   S T A N D A R D   T Y P E S


    Structure TimerProfileCounter

        Dim LoadData As Double
        Dim SaveData As Double
        Dim DeleteData As Double
        Dim DeleteRecord As Double
        Dim Buffer As String

    End Structure

    Structure TimerProfileData

        Dim Name As String
        Dim Hour As String
        Dim Minute As String
        Dim Second As String
        Dim IncCnt As String
        Dim Sound As String
        Dim StartDelay As String
        Dim BackColor As String

    End Structure

    Structure TimerProfileDiagnostics

        Dim File_01 As String
        ''' <summary>
        ''' File_08 is the default file for loading, saving and deleting; FileBackup takes its place
        ''' when BackupFile is True.
        ''' </summary>
        Dim File_08 As String
        Dim FileBackup As String
        Dim Buffer As String
        Dim Index As Double
        Dim LBound As Double
        Dim UBound As Double

        Dim ProgBarLoadData As String
        Dim ProgBarSaveData As String

        Const LastDataField As Double = 8
        Const LastFillerField As Double = 9
        Const UBoundMax As Double = 99

    End Structure

    Structure TimerWithApplication
        Dim Name As String
        Const cDefaultTimer As String = "<Default>"

        Const cDefaultTimer_Hour As String = "0"

        Const cDefaultTimer_Minute As String = "0"

        Const cDefaultTimer_Second As String = "0"

        Const cDefaultTimer_IncCnt As String = "True"

        Const cDefaultTimer_Sound As String = "<Default>"

        Const cDefaultTimer_StartDelay As String = "0"

        Const cDefaultTimer_Background As String = "<Transparent>"

    End Structure


    ' V . V A R I A B L E S   A N D   O B J E C T S

    Public Counter As TimerProfileCounter

    ''' <summary>
    ''' Declared 0 to 99 but resized by LoadData to fit the file read; records normally start at
    ''' index 1.
    ''' </summary>
    Public TPRD(99) As TimerProfileData
    Public TPR_DIAG As TimerProfileDiagnostics
    Public TimerApp As TimerWithApplication

    ''' <summary>
    ''' DeleteData sets this to its SaveNewData argument; while it is False, SaveData only shows a
    ''' reminder.
    ''' </summary>
    Public ExecuteSave As Boolean = True

    ' VI . S E R V I C E   F U N C T I O N S


    Sub InitializeData(ByVal NewRecord As Boolean, Optional ByVal Index As Integer = 0)

    End Sub

    ''' <summary>
    ''' Rebuilds TPRD from File_08 or the backup, reading fields in cycles of nine, then seeds
    ''' sample profiles and the &lt;Default&gt; profile where needed.
    ''' </summary>
    Sub LoadData(Optional ByVal BackupFile As Boolean = False)

        '!    For sequential reading

        Dim Field_Count As Double
        Dim Field_Index As Double
        Dim Sequential_Field_Count As Double
        Dim Sequential_Field_Array() As String

        ' LOAD THE DATA FILE INTO BUFFER

        If BackupFile = False Then
            TPR_DIAG.Buffer = Read(TPR_DIAG.File_08)
        Else
            TPR_DIAG.Buffer = Read(TPR_DIAG.FileBackup)
        End If


        ' LOAD THE BUFFER INTO MEMORY

        Field_Count = Get_FieldCount(TPR_DIAG.Buffer)
        ReDim Sequential_Field_Array(Field_Count)
        ' ReDim without Preserve discards the records held and leaves ample room; a 27-field file
        ' gives an upper bound of CInt(27 / 9) + 9999 = 10002.
        ReDim TPRD(CInt(Field_Count / 9) + 9999)
        TPR_DIAG.LBound = 1
        ' UBound restarts at 0, so each load replaces the range rather than appending to it.
        TPR_DIAG.UBound = 0

        Sequential_Get_Field_String = TPR_DIAG.Buffer

        For Field_Index = 1 To Field_Count

            Sequential_Field_Array(Field_Index) = Sequential_Get_Field()   ' Get ONE field

            Sequential_Field_Count = Sequential_Field_Count + 1

            ' A non-empty first field starts a new record; an empty one leaves UBound unchanged,
            ' so that group's fields overwrite the record at the current UBound, which is TPRD(0)
            ' before any record is read.
            If Sequential_Field_Count = 1 And Sequential_Field_Array(Field_Index) <> String.Empty Then
                TPR_DIAG.UBound = TPR_DIAG.UBound + 1
            End If

            With TPR_DIAG
                With TPRD(TPR_DIAG.UBound)

                    ' Fields 1 to 8 fill the eight data members in declaration order and field 9
                    ' resets the cycle; Tea, 0, 3, 0, False, <Default>, 0, <Transparent> and an
                    ' empty ninth field make one record.
                    Select Case CDbl(Sequential_Field_Count)
                        Case 1 : .Name = Sequential_Field_Array(Field_Index)
                        Case 2 : .Hour = Sequential_Field_Array(Field_Index)                 ' Added to each element as you add more fields
                        Case 3 : .Minute = Sequential_Field_Array(Field_Index)
                        Case 4 : .Second = Sequential_Field_Array(Field_Index)
                        Case 5 : .IncCnt = Sequential_Field_Array(Field_Index)
                        Case 6 : .Sound = Sequential_Field_Array(Field_Index)
                        Case 7 : .StartDelay = Sequential_Field_Array(Field_Index)
                        Case 8 : .BackColor = Sequential_Field_Array(Field_Index)
                        Case 9
                            Sequential_Field_Count = 0
                    End Select
                End With
            End With
        Next Field_Index

        ' SEED WITH DEFAULT TIMER PROFILES IF RETURNED FILE STARTS WITH DELETED INPUT!

        If TPR_DIAG.UBound = 0 Then
            TPR_DIAG.UBound = TPR_DIAG.UBound + 1
            With TPRD(TPR_DIAG.UBound)
                .Name = "Elapsed Time"
                .Hour = "0"
                .Minute = "0"
                .Second = "0"
                .IncCnt = "True"
                .Sound = "<Default>"
                .StartDelay = "0"
                .BackColor = "<Transparent>"
            End With

            TPR_DIAG.UBound = TPR_DIAG.UBound + 1
            With TPRD(TPR_DIAG.UBound)
                .Name = "Washer Cycle"
                .Hour = "0"
                .Minute = "27"
                .Second = "0"
                .IncCnt = "False"
                .Sound = "<Default>"
                .StartDelay = "0"
                .BackColor = "<Transparent>"
            End With

            TPR_DIAG.UBound = TPR_DIAG.UBound + 1
            With TPRD(TPR_DIAG.UBound)
                .Name = "Studybreak"
                .Hour = "0"
                .Minute = "10"
                .Second = "0"
                .IncCnt = "False"
                .Sound = "<Default>"
                .StartDelay = "0"
                .BackColor = "<Transparent>"
            End With
        End If

        ' REPLACE DELETED TIMER PROFILES

        If TimerProfile.RecordExists("<Default>") = -1 Then
            TPR_DIAG.UBound = TPR_DIAG.UBound + 1
            With TPRD(TPR_DIAG.UBound)
                .Name = "<Default>"
                .Hour = "0"
                .Minute = "0"
                .Second = "0"
                .IncCnt = "True"
                .Sound = "<Default>"
                .StartDelay = "0"
                .BackColor = "<Transparent>"
            End With
        End If

    End Sub

    ''' <summary>
    ''' Writes TPRD from LBound to UBound as one pipe-separated string to File_08 or the backup,
    ''' unless ExecuteSave is False; with UBound below LBound an empty string is saved.
    ''' </summary>
    Sub SaveData(Optional ByVal BackupFile As Boolean = False)

        Dim i As Double
        Dim Filler As Double
        Dim Index As Integer

        If ExecuteSave = False Then
            MsgBox("Save not executed from procedure TimerProfile.SaveData." & NL(2) _
                & "Because" & Tab(2) & "TimerProfile.DeleteData.SaveNewData = False" & NL(1) _
                & "Explanation" & Tab(1) & "AppliTPRion assumes you don't want to save over existing data!", _
                MsgBoxStyle.OkOnly + MsgBoxStyle.Critical, "DEVELOPER REMINDER")
            Return
        End If


        TPR_DIAG.Buffer = String.Empty
        With TPR_DIAG
            For i = .LBound To .UBound
                Index = CInt(i)
                TPR_DIAG.Buffer = TPR_DIAG.Buffer & TPRD(Index).Name & "|"
                TPR_DIAG.Buffer = TPR_DIAG.Buffer & TPRD(Index).Hour & "|"
                TPR_DIAG.Buffer = TPR_DIAG.Buffer & TPRD(Index).Minute & "|"
                TPR_DIAG.Buffer = TPR_DIAG.Buffer & TPRD(Index).Second & "|"
                TPR_DIAG.Buffer = TPR_DIAG.Buffer & TPRD(Index).IncCnt & "|"
                TPR_DIAG.Buffer = TPR_DIAG.Buffer & TPRD(Index).Sound & "|"
                TPR_DIAG.Buffer = TPR_DIAG.Buffer & TPRD(Index).StartDelay & "|"
                TPR_DIAG.Buffer = TPR_DIAG.Buffer & TPRD(Index).BackColor

                ' This loop runs exactly once, adding the empty ninth field so each record matches
                ' the nine-field cycle in LoadData.
                For Filler = CDbl(9) To CDbl(9)
                    TPR_DIAG.Buffer = TPR_DIAG.Buffer & "|"
                Next

                ' One further separator joins records and none follows the last, so a buffer with
                ' records ends "...|<Transparent>|" from the ninth field alone.
                If i < TPR_DIAG.UBound Then
                    TPR_DIAG.Buffer = TPR_DIAG.Buffer & "|"
                End If
            Next
        End With

        If BackupFile = False Then
            Save(TPR_DIAG.File_08, TPR_DIAG.Buffer)
        Else
            Save(TPR_DIAG.FileBackup, TPR_DIAG.Buffer)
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
                Delete(TPR_DIAG.File_08)
            Else
                Delete(TPR_DIAG.FileBackup)
            End If
        End If

        TPR_DIAG.UBound = 0

    End Sub

    ''' <summary>
    ''' Removes a record by copying all eight fields of each later record down one slot, then
    ''' shrinking UBound; with UBound 5, deleting 3 moves 4 to 3 and 5 to 4, leaving UBound 4.
    ''' RecordIndex is expected to lie in 1 to UBound.
    ''' </summary>
    Sub DeleteRecord(ByVal RecordIndex As Double)

        Dim i As Double

        If RecordIndex = TPR_DIAG.UBound Then
            ' LET THE UBOUND SCRATCH THE DELETED ELEMENT
        Else
            With TPR_DIAG
                For i = RecordIndex To .UBound - 1
                    TPRD(i).Name = TPRD(i + 1).Name
                    TPRD(i).Hour = TPRD(i + 1).Hour                 ' Added to each element as you add fields
                    TPRD(i).Minute = TPRD(i + 1).Minute
                    TPRD(i).Second = TPRD(i + 1).Second
                    TPRD(i).IncCnt = TPRD(i + 1).IncCnt
                    TPRD(i).Sound = TPRD(i + 1).Sound
                    TPRD(i).StartDelay = TPRD(i + 1).StartDelay
                    TPRD(i).BackColor = TPRD(i + 1).BackColor
                Next
            End With
        End If

        TPR_DIAG.UBound = TPR_DIAG.UBound - 1

    End Sub

    ''' <summary>
    ''' Returns the index of the first record, from 1 to UBound, whose Name equals s_IndexedRecord,
    ''' or -1 when none does or the range is empty.
    ''' </summary>
    Function RecordExists(ByVal s_IndexedRecord As String, Optional ByVal b_UCase As Boolean = False) As Double

        Const Yes As Boolean = True

        Dim Index As Double
        Dim Record As String

        With TPR_DIAG
            For Index = 1 To .UBound
                Record = TPRD(Index).Name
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
