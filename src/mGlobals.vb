' Holds the app's shared state: settings that LoadRegistryData fills and SaveRegistryData writes
' back, edition and form-order flags that Main reads after each dialog closes, and values passed
' between forms. Everything is module-level, so every form and module reads and changes the same
' copy.
Option Strict Off
Option Explicit On 

Module mGlobals

  Public Structure ScreenShotSaveStatus
    Dim DoNotSave As Integer
    Dim Save60Seconds As Integer
    Dim SaveUponClose As Integer
  End Structure

  Public A_gi_AlarmNumber As Integer
  Public T_gi_TimerNumber As Integer
  Public R_gi_ReminderNumber As Integer

  Public gb_ResetAllTimers As Boolean
  Public gb_RememberNamesTimesSounds As Boolean
  Public gb_ShowPostCount As Boolean
  Public gb_TopMost As Boolean
  Public gi_DelayPostCount As Integer
  Public gi_Opacity As Integer
  Public gi_ScreenShotData As Integer
  ''' <summary>
  ''' Fixed counter limits: 7 in general and 3 for the free edition.
  ''' </summary>
  Public gi_MaxCounters As Integer = 7
  Public gi_MaxCountersFreeV As Integer = 3
  Public gi_DisplayCounts As Integer

  Public gb_FromDateForm As Boolean
  Public gb_CenterWindow As Boolean
  Public gb_LastPosition As Boolean
  Public gi_ScreenPositionX As Integer
  Public gi_ScreenPositionY As Integer
  Public gb_SoundReminder As Boolean

  Public gb_QuickEdit As Boolean
  Public gb_AutoStart As Boolean

  Public gs_ToolTip As String

  Public gi_frmDate_Date_Month As Integer
  Public gi_frmDate_Date_Day As Integer
  Public gi_frmDate_Date_Year As Integer

  Public gs_frmDate_Date As String

  Public gs_QuickProfileName As String

  Public ScreenShotS As ScreenShotSaveStatus

  Public A_gbCopyFromProfiles As Boolean
  Public T_gbCopyFromProfiles As Boolean
  Public R_gbCopyFromProfiles As Boolean

  Public gb_FromTimerTabFree As Boolean

  ''' <summary>
  ''' Main reads these after the dialogs close to choose which forms open next; each run they start
  ''' as False.
  ''' </summary>
  Public gb_TimedVersion As Boolean = False
  Public gb_FromPROShowFree As Boolean = False
  Public gb_EngagePROVersion As Boolean = False

  Public gb_MainFormLoad As Boolean = True
  Public gb_BeforeMainFormLoad As Boolean = True

  ''' <summary>
  ''' Returns the primary screen's width and height as text, such as "1920 X 1080".
  ''' </summary>
  Public Function ScreenResolution() As String

    Dim x As Integer
    Dim y As Integer

    x = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Width
    y = System.Windows.Forms.Screen.PrimaryScreen.Bounds.Height

    Return CStr(x) & " X " & CStr(y)


  End Function


End Module
