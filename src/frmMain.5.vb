' Holds the sound players, time counters and timers for three groups of slots, prefixed A, T and
' R. Each group has seven wave players, and its counter and timer arrays take indices 0 through 7.
' All twenty-one players are built from the same sound entry, Sound.SOUD(2), so every slot starts
' with one shared sound. The constructor only lays out the designer controls, and Dispose frees
' the designer components before the base form cleans up.
#Region "Options"
Option Explicit On
Option Strict Off
#End Region

#Region "Imports"
Imports System.Windows.Forms
#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region "Variables"

    ''' <summary>
    ''' A new PLAYWAVE to handle sounds
    ''' </summary>
    ''' <remarks>Holds 7 slots</remarks>
    Private A_PlayWave_1 As New mSound.WaveFile(Sound.SOUD(2).Location)
    ''' <summary>
    ''' Like slot 1, this player is created by a field initializer that runs before
    ''' InitializeComponent, so Sound.SOUD(2) must already be usable when the form is constructed.
    ''' </summary>
    Private A_PlayWave_2 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private A_PlayWave_3 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private A_PlayWave_4 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private A_PlayWave_5 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private A_PlayWave_6 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private A_PlayWave_7 As New mSound.WaveFile(Sound.SOUD(2).Location)
    '
    Private T_PlayWave_1 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private T_PlayWave_2 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private T_PlayWave_3 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private T_PlayWave_4 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private T_PlayWave_5 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private T_PlayWave_6 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private T_PlayWave_7 As New mSound.WaveFile(Sound.SOUD(2).Location)
    '
    Private R_PlayWave_1 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private R_PlayWave_2 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private R_PlayWave_3 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private R_PlayWave_4 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private R_PlayWave_5 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private R_PlayWave_6 As New mSound.WaveFile(Sound.SOUD(2).Location)
    Private R_PlayWave_7 As New mSound.WaveFile(Sound.SOUD(2).Location)
    '
#End Region

#Region "Controls"

#End Region

#Region "Variables"

    ''' <summary>
    ''' VB array bounds are inclusive, so (7) gives eight elements, indices 0 to 7, one more than
    ''' the seven player fields per group.
    ''' </summary>
    Private A_i_SecondsPost(7) As Integer
    Private A_i_MinutesPost(7) As Integer
    Private A_i_HoursPost(7) As Integer
    '
    Private T_i_SecondsPost(7) As Integer
    Private T_i_MinutesPost(7) As Integer
    Private T_i_HoursPost(7) As Integer
    '
    Private A_i_Hour(7) As Integer
    Private A_i_Minute(7) As Integer
    Private A_i_Second(7) As Integer
    Private T_i_Hour(7) As Integer
    Private T_i_Minute(7) As Integer
    Private T_i_Second(7) As Integer
    ''' <summary>
    ''' Only the T group keeps a pre-count of seconds.
    ''' </summary>
    Private T_i_SecondsPre(7) As Integer

#End Region

#Region "OBJECT VARIABLES"

    ''' <summary>
    ''' Declaring (7) makes eight Nothing references, so each Timer must be assigned before its
    ''' Start method or events are used.
    ''' </summary>
    Private o_T_Timer(7) As Timer
    Private o_T_TimerDelay(7) As Timer
    Private o_T_TimerUp(7) As Timer
    Private o_T_TimerPost(7) As Timer
    Private o_T_TimerBeep(7) As Timer

    Private o_A_Timer(7) As Timer
    Private o_A_TimerDelay(7) As Timer
    Private o_A_TimerUp(7) As Timer
    Private o_A_TimerPost(7) As Timer
    Private o_A_TimerBeep(7) As Timer

    ''' <summary>
    ''' Unlike A and T, the R group has no delay or post timers.
    ''' </summary>
    Private o_R_Timer(7) As Timer
    Private o_R_TimerUp(7) As Timer
    Private o_R_TimerBeep(7) As Timer

#End Region

    Public Sub New()
        InitializeComponent()
    End Sub

    ''' <summary>
    ''' Components are disposed only when disposing is True, not during finalization, while
    ''' MyBase.Dispose runs in both cases.
    ''' </summary>
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub

#Region " Windows Form Designer generated code "

    'Required by the Windows Form Designer

#End Region

End Class
