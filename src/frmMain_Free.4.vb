' Declares the form's state for two parallel groups, T_ and A_: hour, minute and second counters,
' slots for WinForms timers and WaveFile players, plus the constructor and the Dispose override.
Option Strict Off
Option Explicit On
Imports Microsoft.Win32.Registry
Imports System
Imports System.Threading
Imports System.Drawing.Imaging
Imports mSound

Partial Public Class frmMain_Free
    Inherits System.Windows.Forms.Form

    'Требуется Форме Windows Forms

    Dim T_i_SecondsPost(5) As Integer
    Dim T_i_MinutesPost(5) As Integer
    Dim T_i_HoursPost(5) As Integer

    ''' <summary>
    ''' Each array declared with (5) has indices 0 through 5, so six slots, and its Integer elements
    ''' start at 0.
    ''' </summary>
    Dim A_i_Hour(5) As Integer
    Dim A_i_Minute(5) As Integer
    Dim A_i_Second(5) As Integer

    Dim T_i_Hour(5) As Integer
    Dim T_i_Minute(5) As Integer
    Dim T_i_Second(5) As Integer

    ''' <summary>
    ''' Timer array elements stay Nothing until something assigns them, so any code that uses a slot
    ''' must fill it first.
    ''' </summary>
    Dim o_T_Timer(5) As System.Windows.Forms.Timer
    Dim o_T_TimerDelay(5) As System.Windows.Forms.Timer
    Dim o_T_TimerUp(5) As System.Windows.Forms.Timer
    Dim o_T_TimerPost(5) As System.Windows.Forms.Timer
    Dim o_T_TimerBeep(5) As System.Windows.Forms.Timer

    Dim o_A_Timer(5) As System.Windows.Forms.Timer
    Dim o_A_TimerDelay(5) As System.Windows.Forms.Timer
    Dim o_A_TimerUp(5) As System.Windows.Forms.Timer
    Dim o_A_TimerBeep(5) As System.Windows.Forms.Timer

    ''' <summary>
    ''' These initializers run after MyBase.New and before InitializeComponent, and all six players
    ''' load the same Sound.SOUD(2).Location.
    ''' </summary>
    Dim A_PlayWave_1 As WaveFile = New WaveFile(Sound.SOUD(2).Location)
    Dim A_PlayWave_2 As WaveFile = New WaveFile(Sound.SOUD(2).Location)
    Dim A_PlayWave_3 As WaveFile = New WaveFile(Sound.SOUD(2).Location)

    Dim T_PlayWave_1 As WaveFile = New WaveFile(Sound.SOUD(2).Location)
    Dim T_PlayWave_2 As WaveFile = New WaveFile(Sound.SOUD(2).Location)
    Dim T_PlayWave_3 As WaveFile = New WaveFile(Sound.SOUD(2).Location)

    Public Sub New()
        MyBase.New()
        InitializeComponent()
    End Sub

    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        ' The components field is disposed only when disposing is True and it is not Nothing,
        ' while the base call always runs.
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

End Class
