' Starts the app: Main blocks a second instance, builds per-user paths, reads settings and an ID
' from the registry, derives an expected key from that ID, picks the pro, trial or free splash and
' main form, and finally saves the first-run date and launch count. All settings go through
' GetSetting and SaveSetting under one app and section name, and LoadRegistryData and
' SaveRegistryData use matching key names. LoadProgramData must run before LoadFileLocations,
' which builds every data file name from PROGRAM.Directory. The field helpers split records on
' REC_DIV, either by index or by consuming a shared string one field at a time.
Imports Microsoft.Win32
Imports System.IO

Module mDefaultMain

  ''' <summary>
  ''' Holds the paths and registry values for one run in the single PROGRAM instance; only
  ''' InitialRun_Date and Counter are written back, by SaveData.
  ''' </summary>
  Public Structure ProgramData

    Const ID As String = "Countdown_2_0"
    Dim Directory As String
    Dim BackupDirectory As String
    Dim Desktop As String
    Dim HTMLDirectory As String
    Dim IDNumber As Double
    Dim SerialKeyNumber As Double
    Dim InitialRun_Date As String
    Dim LastRun_Date As String
    Dim Counter As Double
    '---VALUES TAKEN FROM THE REGISTRY----------------------
  End Structure

  '-----CONSTANTS----------------------------------------------------------------------
  Public Const APP_NAME As String = "Jalveto"
  Public Const SEC_NAME As String = "Countdown_2_0"
  Public Const ApplicationName As String = "Jalveto's Countdown 2.0"
  ''' <summary>
  ''' Field divider used by Sequential_Get_Field, Get_FieldCount and Get_Field.
  ''' </summary>
  Public Const REC_DIV As String = "|"

  '----GLOBAL VARIABLES-----------------------------------------------------------------
  Public Sequential_Get_Field_String As String

  ''' <summary>
  ''' Key derived from the ID at startup; Main compares it with the stored serial.
  ''' </summary>
  Public RunTimeSerialKeyNumber As Double
  Public PROGRAM As ProgramData

  ''' <summary>
  ''' Main sets this to True when the trial count is 5 or less, and the pro main form then opens.
  ''' </summary>
  Public gb_UserChoseToUsePRO As Boolean
  Public gb_UserChoseToUseFree As Boolean

  '----BEGIN OF MAIN PROCEDURE , SUB MAIN-----------------------------------------------
  Sub Main()
    '-----CHECK IF AN EXISTING INSTANCE OF THE APPLICATION IS RUNNING
    Dim b_TrialForm As Boolean


    ' The prefix match also counts this process, so a second copy sees two matches and exits.
    AllowOnlyOneProcess("jcountdown2", ApplicationName)

    '----LOAD PROGRAM DATA-------------------------------------------------
    LoadProgramData()
    ' Must follow LoadProgramData, because every file path here is built from PROGRAM.Directory
    ' and BackupDirectory.
    LoadFileLocations()
    LoadRegistryData()

    ' Stored text is converted to Double; a missing value yields 0, which triggers a new ID below.
    PROGRAM.IDNumber = GetSetting(APP_NAME, SEC_NAME, "Gadget", "0")
    PROGRAM.SerialKeyNumber = GetSetting(APP_NAME, SEC_NAME, "Godget", "0")

    If PROGRAM.IDNumber = 0 Then
      ' Draws a 9-digit ID so that each of the nine digit picks below finds a character, and saves
      ' it so later runs reuse the same ID.
      PROGRAM.IDNumber = RandomNumber(100000000, 999999999)
      SaveSetting(APP_NAME, SEC_NAME, "Gadget", CStr(PROGRAM.IDNumber))
    End If


    '-----------------------------------------------------------------------

    Dim s_Detector(9) As String
    Dim i_counter As Integer

    For i_counter = 1 To 9
      ' Slot 0 stays unused; slots 1 to 9 each hold one digit of the ID as text.
      s_Detector(i_counter) = Mid$(CStr(PROGRAM.IDNumber), i_counter, 1)
    Next

    ' Rearranges the ID digits, repeating some of them, into a new 9-digit number, then halves and
    ' scales it.
    Dim dWrk As Double = CDbl(s_Detector(5) & s_Detector(2) & s_Detector(5) & s_Detector(1) & s_Detector(8) & s_Detector(9) & s_Detector(2) & s_Detector(9) & s_Detector(9))
    dWrk = dWrk / 2
    dWrk = dWrk * 7223.784#
    ' Only the first 9 characters of the scaled value's text are kept as the expected key.
    RunTimeSerialKeyNumber = CDbl(Left(CStr(dWrk), 9))

    '-----------------------------------------------------------------------
    Dim CheckProWhileRunTime As Boolean
    CheckProWhileRunTime = False
    ' An exact match with the stored serial enables the pro edition for this run, and the result
    ' is copied to gb_EngagePROVersion.
    If PROGRAM.SerialKeyNumber = RunTimeSerialKeyNumber Then
      CheckProWhileRunTime = True
    End If

    gb_EngagePROVersion = CheckProWhileRunTime


    If CheckProWhileRunTime = True Then
      '-----LOAD SPLASH FOR PRO VERSION -------------------------------------
      Dim frmS_Pro As New frmSpl_Pro
      frmS_Pro.ShowDialog()
    Else

      '-----DETERMINE IF THE USER IS USING THE TRIAL VERSION
      b_TrialForm = UseTrialVersion()

      'TRIAL COUNT OF 5 OR LESS
      If b_TrialForm = True Then
        ' Within the first five trial counts the trial splash is skipped and the pro main form
        ' opens directly.
        If gi_TrialCount <= 5 Then
          gb_UserChoseToUsePRO = True
          gb_UserChoseToUseFree = False
        Else
          '-----LOAD SPLASH FOR TRIAL VERSION -------------------------------------
          Dim frmS_Trial As New frmSpl_Trial
          frmS_Trial.ShowDialog()
        End If
      Else
        '-----LOAD SPLASH FOR FREE VERSION -------------------------------------
        Dim frmS_Basic As New frmSpl_Basic
        frmS_Basic.ShowDialog()
      End If
    End If

    '-----LOAD DATA----------------------------------------------------------
    LoadData()

    ' ShowDialog blocks, so each later step runs only after this form closes.
    If CheckProWhileRunTime = True Or gb_UserChoseToUsePRO = True Then
      '-----LOAD THE MAIN FORM-----------------------------------------------
      Dim frmM_Pro As New frmMain
      frmM_Pro.ShowDialog()
    Else
      Dim frmM_Standard As New frmMain_Free
      frmM_Standard.ShowDialog()
    End If


    ' After a pro session, the free form also opens when gb_FromPROShowFree is True.
    If CheckProWhileRunTime = True And gb_FromPROShowFree = True Then
      gb_BeforeMainFormLoad = True
      Dim frmM_Standard As New frmMain_Free
      frmM_Standard.ShowDialog()
    End If


    '--LAUNCH THE TRIAL VERSION
    If gb_TimedVersion = True Then
      ' With gb_TimedVersion set, the pro form and then the free form are shown one after the
      ' other, and gb_BeforeMainFormLoad is set before each.
      gb_BeforeMainFormLoad = True
      Dim frmM_Pro As New frmMain
      frmM_Pro.ShowDialog()


      gb_BeforeMainFormLoad = True
      Dim frmM_Standard As New frmMain_Free
      frmM_Standard.ShowDialog()
    End If

    ' Runs once all forms have closed and persists the first-run date and the incremented launch
    ' count.
    SaveData()
    BackupData()

  End Sub


  ''' <summary>
  ''' Loads each feature's data in a fixed order, then the matching screenshot data.
  ''' </summary>
  Public Sub LoadData()
    TimerProfile.LoadData(False)
    Sound.LoadData(False)
    AlarmClock.LoadData(False)
    DateAlarm.LoadData(False)
    ScreenShot.DateAlarm_LoadData()
    ScreenShot.AlarmClock_LoadData()
    ScreenShot.TimerProfile_LoadData()
  End Sub

  ''' <summary>
  ''' Builds per-user data, backup and HTML paths in the user's own documents folder, and creates
  ''' any folder that is missing.
  ''' </summary>
  Public Sub LoadProgramData()

    PROGRAM.Directory = Environment.GetFolderPath(Environment.SpecialFolder.Personal) & "\Jalveto-data\Countdown_2_0\"
    PROGRAM.BackupDirectory = PROGRAM.Directory & "bu\"
    ' The first run's date is used as the default and is kept by SaveData, so later runs read back
    ' that same date.
    PROGRAM.InitialRun_Date = GetSetting(APP_NAME, SEC_NAME, "InitialRun_Date", Date.Today)
    PROGRAM.Desktop = _
                  Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory) & "\"
    PROGRAM.LastRun_Date = Date.Today
    ' Counts launches: the value is read here, incremented by one, and written back by SaveData
    ' when Main ends.
    PROGRAM.Counter = CDbl(GetSetting(APP_NAME, SEC_NAME, "Counter", "0"))
    PROGRAM.Counter = PROGRAM.Counter + 1
    PROGRAM.HTMLDirectory = PROGRAM.Directory & "HTML\"

    '---LOAD PROGRAM DATA AND CREATE DIRECTORY IF NOT EXISTS
    If DirectoryExists(PROGRAM.Directory) = False Then
      CreateDirectory(PROGRAM.Directory)
    End If

    If DirectoryExists(PROGRAM.BackupDirectory) = False Then
      CreateDirectory(PROGRAM.BackupDirectory)
    End If

    If DirectoryExists(PROGRAM.HTMLDirectory) = False Then
      CreateDirectory(PROGRAM.HTMLDirectory)
    End If

  End Sub

  Public Sub LoadFileLocations()
    TimerProfile.TPR_DIAG.File_01 = PROGRAM.Directory & "TPR_DIAG.dat"
    TimerProfile.TPR_DIAG.File_08 = PROGRAM.Directory & "TPR_DIAG_08.dat"
    ' The timer backup path uses the _08 file name, not the File_01 name.
    TimerProfile.TPR_DIAG.FileBackup = PROGRAM.BackupDirectory & "TPR_DIAG_08.dat"

    Sound.SOU_DIAG.File_01 = PROGRAM.Directory & "SOU_DIAG.dat"
    Sound.SOU_DIAG.FileBackup = PROGRAM.BackupDirectory & "SOU_DIAG.dat"

    AlarmClock.ALA_DIAG.File_01 = PROGRAM.Directory & "ALA_DIAG.dat"
    AlarmClock.ALA_DIAG.FileBackup = PROGRAM.BackupDirectory & "ALA_DIAG.dat"

    DateAlarm.DTA_DIAG.File_01 = PROGRAM.Directory & "DTA_DIAG.dat"
    DateAlarm.DTA_DIAG.FileBackup = PROGRAM.BackupDirectory & "DTA_DIAG.dat"

    ScreenShot.SS_DTA_DIAG.File_01 = PROGRAM.Directory & "SS_DTA_DIAG.dat"
    ScreenShot.SS_ALA_DIAG.File_01 = PROGRAM.Directory & "SS_ALA_DIAG.dat"
    ScreenShot.SS_TPR_DIAG.File_01 = PROGRAM.Directory & "SS_TPR_DIAG.dat"

  End Sub

  Public Sub BackupData()

  End Sub

  Public Sub SaveData()

    SaveSetting(APP_NAME, SEC_NAME, "InitialRun_Date", PROGRAM.InitialRun_Date)
    SaveSetting(APP_NAME, SEC_NAME, "Counter", CStr(PROGRAM.Counter))

  End Sub

  Public Function LoadRegistryData()
    ' Each setting falls back to its default when missing; a stored value that CBool or CInt
    ' cannot parse throws.
    gb_ResetAllTimers = CBool(GetSetting(APP_NAME, SEC_NAME, "ResetAllTimers", CStr(False)))
    gb_RememberNamesTimesSounds = CBool(GetSetting(APP_NAME, SEC_NAME, "RememberNamesTimesSounds", CStr(True)))
    gb_ShowPostCount = CBool(GetSetting(APP_NAME, SEC_NAME, "ShowPostCount", CStr(True)))
    gb_TopMost = CBool(GetSetting(APP_NAME, SEC_NAME, "TopMost", CStr(False)))
    ' Defaults include a post-count delay of 3, opacity 100, screenshot mode 2 and 7 display
    ' counts.
    gi_DelayPostCount = CInt(GetSetting(APP_NAME, SEC_NAME, "DelayPostCount", "3"))
    gi_Opacity = CInt(GetSetting(APP_NAME, SEC_NAME, "Opacity", "100"))
    gb_CenterWindow = CBool(GetSetting(APP_NAME, SEC_NAME, "CenterWindow", CStr(True)))
    gb_LastPosition = CBool(GetSetting(APP_NAME, SEC_NAME, "LastPosition", CStr(False)))
    gi_ScreenPositionX = CInt(GetSetting(APP_NAME, SEC_NAME, "ScreenPositionX", "0"))
    gi_ScreenPositionY = CInt(GetSetting(APP_NAME, SEC_NAME, "ScreenPositionY", "0"))
    gi_ScreenShotData = CInt(GetSetting(APP_NAME, SEC_NAME, "ScreenShotData", "2"))

    gi_DisplayCounts = CInt(GetSetting(APP_NAME, SEC_NAME, "DisplayCounts", "7"))

    gb_SoundReminder = CBool(GetSetting(APP_NAME, SEC_NAME, "SoundReminder", CStr(True)))
    gb_QuickEdit = CBool(GetSetting(APP_NAME, SEC_NAME, "QuickEdit", "False"))
    gb_AutoStart = CBool(GetSetting(APP_NAME, SEC_NAME, "AutoStart", "True"))
  End Function

  ''' <summary>
  ''' Writes every setting, then adds or removes the autostart entry under the user's own Run key.
  ''' That entry starts the app with " -min".
  ''' </summary>
  Public Function SaveRegistryData()
    Dim regKey As RegistryKey

    ' Key names match LoadRegistryData one for one, so a renamed key must change in both.
    SaveSetting(APP_NAME, SEC_NAME, "ResetAllTimers", CStr(gb_ResetAllTimers))
    SaveSetting(APP_NAME, SEC_NAME, "RememberNamesTimesSounds", CStr(gb_RememberNamesTimesSounds))
    SaveSetting(APP_NAME, SEC_NAME, "ShowPostCount", CStr(gb_ShowPostCount))
    SaveSetting(APP_NAME, SEC_NAME, "TopMost", CStr(gb_TopMost))
    SaveSetting(APP_NAME, SEC_NAME, "DelayPostCount", CStr(gi_DelayPostCount))
    SaveSetting(APP_NAME, SEC_NAME, "Opacity", CStr(gi_Opacity))
    SaveSetting(APP_NAME, SEC_NAME, "CenterWindow", CStr(gb_CenterWindow))
    SaveSetting(APP_NAME, SEC_NAME, "LastPosition", CStr(gb_LastPosition))
    SaveSetting(APP_NAME, SEC_NAME, "ScreenPositionX", CStr(gi_ScreenPositionX))
    SaveSetting(APP_NAME, SEC_NAME, "ScreenPositionY", CStr(gi_ScreenPositionY))
    SaveSetting(APP_NAME, SEC_NAME, "ScreenShotData", CStr(gi_ScreenShotData))

    SaveSetting(APP_NAME, SEC_NAME, "DisplayCounts", CStr(gi_DisplayCounts))

    SaveSetting(APP_NAME, SEC_NAME, "SoundReminder", CStr(gb_SoundReminder))
    SaveSetting(APP_NAME, SEC_NAME, "QuickEdit", CStr(gb_QuickEdit))
    SaveSetting(APP_NAME, SEC_NAME, "AutoStart", CStr(gb_AutoStart))

    ' CreateSubKey opens the per-user Run key for writing and creates it if it is missing.
    regKey = Registry.CurrentUser.CreateSubKey _
    ("SOFTWARE\Microsoft\Windows\CurrentVersion\Run")
    If gb_AutoStart = True Then
      regKey.SetValue(SEC_NAME, _
         Application.ExecutablePath.ToString & " -min")
    Else
      ' Writing the value first ensures it exists, so DeleteValue does not throw when autostart
      ' was never on.
      regKey.SetValue(SEC_NAME, _
         Application.ExecutablePath.ToString & " -min")
      regKey.DeleteValue(SEC_NAME)
    End If
    regKey.Close()

  End Function

  Public Function GLOBALTESTINGPROC()

  End Function

  '----GENERAL PURPOSE FUNCTIONS BELOW------------------------------------------------------------------

  Public Function Sequential_Get_Field() As String


    Dim dStart As Double
    Dim dLen As Double
    Dim dCounter As Double
    Dim StrBuf_Rt As String

    ' Nothing or whitespace-only input returns vbNullString and leaves the shared string
    ' unchanged.
    If String_IsEmpty(Sequential_Get_Field_String) = True Then
      Return vbNullString
    End If

    dLen = Len(Sequential_Get_Field_String)
    dStart = 1

    If dCounter >= dLen Then
      Return String.Empty
    End If

    ' Collects characters up to the first divider, then removes them and the divider from the
    ' shared string; "a|b|c" returns "a" and leaves "b|c". With no divider left, the whole rest is
    ' returned and the shared string stays as it is.
    For dCounter = dStart To dLen
      If Mid$(Sequential_Get_Field_String, CInt(dCounter), 1) = REC_DIV Then
        Sequential_Get_Field_String = Mid$(Sequential_Get_Field_String, CInt(dCounter + 1))
        Exit For
      Else
        StrBuf_Rt = StrBuf_Rt & Mid$(Sequential_Get_Field_String, CInt(dCounter), 1)
      End If
    Next dCounter
    Return StrBuf_Rt

  End Function

  '-----------------------------------------------------------------------------------------------------
  Public Function Get_FieldCount(ByVal StrBuf As String) As Double

    Dim Length As Double
    Dim Counter As Double
    Dim fld_cnt As Double

    ' Counts dividers plus one, so "a|b|c" gives 3 and "a|" gives 2; an empty string gives 0.
    Length = Len(StrBuf)
    fld_cnt = 1

    If StrBuf = String.Empty Then
      fld_cnt = 0
      Return fld_cnt
    End If

    For Counter = 1 To Length
      If Mid$(StrBuf, CInt(Counter), 1) = REC_DIV Then
        fld_cnt = fld_cnt + 1
      End If
    Next

    Return fld_cnt
  End Function

  '-----------------------------------------------------------------------------------------------------
  Public Function Get_Field(ByVal StrBuf As String, ByVal RecIndx As Double) As String

    Dim Length As Double
    Dim Counter As Double
    Dim RecCount As Double
    Dim rf_cntr As Boolean
    Dim Strt_Cntr As Double

    ' Fields are 1-based: each pass skips to just past the next divider until RecCount reaches
    ' RecIndx, then collects up to the following divider. Get_Field("a|bc|d", 2) returns "bc"; an
    ' empty string, index 0 or an index past the last field returns Nothing.
    Length = Len(StrBuf)
    RecCount = 1
    rf_cntr = False

    Strt_Cntr = 1
    Do
      ' Counter starts at 0, so the first pass always runs unless the string is empty.
      If Counter >= Length Then Exit Do
      If (RecIndx = RecCount) Then
        For Counter = Strt_Cntr To Length
          If Mid$(StrBuf, CInt(Counter), 1) = REC_DIV Then
            Exit For
          Else
            Get_Field = Get_Field & Mid$(StrBuf, CInt(Counter), 1)
          End If
        Next Counter
        rf_cntr = True
      Else
        For Counter = Strt_Cntr To Length
          If Mid$(StrBuf, CInt(Counter), 1) = REC_DIV Then
            RecCount = RecCount + 1
            Strt_Cntr = Counter + 1
            Exit For
          End If
        Next Counter
      End If
      If rf_cntr = True Then
        Exit Do
      End If
    Loop

  End Function

  Public Function FlexGrid_LoadColumnSize(ByVal ObjectName As String, _
                                          ByVal Flexgrid As Object, _
                                          ByVal RecordName As String)

    Dim ColWidth_str As String
    Dim i As Integer
    Dim gi_ColWidth As Integer = 0

    ' Each column has its own key, DATADISPLAY_<ObjectName>_<RecordName>_ColWidth_<i>, and a
    ' column with no saved width gets 600. The grid is late-bound, so it must expose Cols and
    ' ColWidth.
    For i = 0 To Flexgrid.Cols - 1
      ColWidth_str = "DATADISPLAY_" & ObjectName & _
                     "_" & RecordName & _
                     "_ColWidth_" & CStr(i)
      gi_ColWidth = CInt(GetSetting(APP_NAME, _
                                      SEC_NAME, _
                                      ColWidth_str, _
                                      "600" _
                                      ))
      Flexgrid.ColWidth(i) = gi_ColWidth
    Next
  End Function

  Public Function FlexGrid_SaveColumnSize(ByVal ObjectName As String, _
                                          ByVal Flexgrid As Object, _
                                          ByVal RecordName As String)

    Dim ColWidth_str As String
    Dim i As Integer

    ' Writes under the same keys that FlexGrid_LoadColumnSize reads.
    For i = 0 To Flexgrid.Cols - 1
      ColWidth_str = "DATADISPLAY_" & ObjectName & _
                     "_" & RecordName & _
                     "_ColWidth_" & CStr(i)
      SaveSetting(APP_NAME, _
                  SEC_NAME, _
                  ColWidth_str, _
                  CStr(Flexgrid.ColWidth(i)))
    Next
  End Function

  Private Function String_IsEmpty(ByVal StrBuf As String) As Boolean
    ' Nothing compares equal to String.Empty, so it returns True before Trim is reached;
    ' whitespace-only text also counts as empty.
    If StrBuf = String.Empty Then Return True
    StrBuf = StrBuf.Trim
    If Len(StrBuf) = 0 Then Return True
    Return False
  End Function

  Private Function CreateDirectory(ByVal DirectoryName As String)
    System.IO.Directory.CreateDirectory(DirectoryName)
  End Function

  Private Function DirectoryExists(ByVal Directoryname As String) As Boolean
    Return (System.IO.Directory.Exists(Directoryname))
  End Function

  Private Function RandomNumber(ByVal MinimumNo As Double, ByVal MaximumNo As Double) As Integer
    Dim rndNumber As Double

    ' The draw Int((Max+1) × Rnd + Min) can go past the range, so out-of-range values are drawn
    ' again. With 100000000 and 999999999 a draw spans 100000000 to 1099999999, so about one try
    ' in ten is redrawn.
    MaximumNo = MaximumNo + 1
    Do
      ' Randomize reseeds from the system timer on every pass.
      Randomize()
      rndNumber = Int(MaximumNo * Rnd() + MinimumNo)
    Loop While rndNumber > MaximumNo - 1 Or rndNumber < MinimumNo
    Return rndNumber
  End Function

  '-----SECTION FOR .NET 2003 LIMIT APP ONE INSTANCE RUN AT A TIME------------------------------------------
  Private Sub AllowOnlyOneProcess(ByVal sProcessName As String, ByVal sApplicationName As String)

    Dim p As New System.Diagnostics.Process
    Dim myProcess() As System.Diagnostics.Process
    Dim iCounter As Integer
    Dim iCount As Integer
    myProcess = System.Diagnostics.Process.GetProcesses()

    Dim ProcName As String

    For iCounter = 0 To UBound(myProcess)
      ' Only the leading characters are compared, so any process whose name starts with
      ' sProcessName counts.
      ProcName = Left$(myProcess(iCounter).ProcessName, Len(sProcessName))

      If sProcessName = ProcName Then
        iCount = iCount + 1
      End If
    Next iCounter

    ' The limit is more than one because this process is among those counted; End stops the app at
    ' once without returning to Main.
    If iCount > 1 Then
      MsgBox("There is already an existing process of " _
        & sApplicationName & " opened. Only one instance " _
        & "can run at a time." & NL(2) & "Please check your " _
        & "Task Manager to close the existing process if you " _
        & "cannot see the windows for " & sApplicationName _
        & ".", MsgBoxStyle.Critical, "Multiple Processes Detected!")
      End
    End If
  End Sub

  '-----END SECTION FOR .NET 2003 LIMIT APP ONE INSTANCE RUN AT A TIME------------------------------------------
End Module
