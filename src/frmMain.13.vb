#Region " Option Statements "

Option Explicit On 

#End Region

#Region " Imports Statements "

Imports System
Imports System.Math
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Windows.Forms
Imports System.Windows.Forms.Form
Imports SHDocVw

#End Region

Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

#Region " Controls "

#End Region

#Region " Web "

#Region " Wave Sound Play - State Machine "

#Region " Procedures "

    '--
    '-- Play (AudioStop), (AudioPlay) for both SP_AlertWavwFilePath, and T_TimerWavFilePath, depending on
    '-- what was passed 
    '--

#Region " Play SP_AlertWavFilePath "

    '--
    '-- Play (AudioStop), (AudioPlay) for both SP_AlertWavwFilePath, and T_TimerWavFilePath, depending on
    '-- what was passed 
    '--

    '--
    '-- Play (AudioStop), (AudioPlay) T_TimerWavFilePath, depending on
    '-- what was passed 
    '--
    Private Function T_TimerWavePlay(ByVal iTimer As Integer)
        Dim iRecordNumber As Integer
        Dim sLocation As String
        ' The sound name comes from this timer's ScreenShot slot, not from a form control.
        Dim sSoundName As String = ScreenShot.SS_TPRD(iTimer).Sound

        ' The value returned for the sound name is used directly as an index into Sound.SOUD.
        iRecordNumber = CInt(Sound.RecordExists(sSoundName, False))
        sLocation = Sound.SOUD(iRecordNumber).Location

        ' The filename must be set before OpenFile so the new file is opened. StopPlay first stops
        ' only this timer's own sound. A timer number outside 1 to 7 plays nothing.
        Select Case iTimer
            Case 1
                '-- Set the filename
                T_PlayWave_1.Filename = sLocation
                '-- Stop the wave if playing
                T_PlayWave_1.StopPlay()
                '-- Open the wave file
                T_PlayWave_1.OpenFile()
                '-- Play the wave file
                T_PlayWave_1.Play()
            Case 2
                '-- Set the filename
                T_PlayWave_2.Filename = sLocation
                '-- Stop the wave if playing
                T_PlayWave_2.StopPlay()
                '-- Open the wave file
                T_PlayWave_2.OpenFile()
                '-- Play the wave file
                T_PlayWave_2.Play()
            Case 3
                '-- Set the filename
                T_PlayWave_3.Filename = sLocation
                '-- Stop the wave if playing
                T_PlayWave_3.StopPlay()
                '-- Open the wave file
                T_PlayWave_3.OpenFile()
                '-- Play the wave file
                T_PlayWave_3.Play()
            Case 4
                '-- Set the filename
                T_PlayWave_4.Filename = sLocation
                '-- Stop the wave if playing
                T_PlayWave_4.StopPlay()
                '-- Open the wave file
                T_PlayWave_4.OpenFile()
                '-- Play the wave file
                T_PlayWave_4.Play()
            Case 5
                '-- Set the filename
                T_PlayWave_5.Filename = sLocation
                '-- Stop the wave if playing
                T_PlayWave_5.StopPlay()
                '-- Open the wave file
                T_PlayWave_5.OpenFile()
                '-- Play the wave file
                T_PlayWave_5.Play()
            Case 6
                '-- Set the filename
                T_PlayWave_6.Filename = sLocation
                '-- Stop the wave if playing
                T_PlayWave_6.StopPlay()
                '-- Open the wave file
                T_PlayWave_6.OpenFile()
                '-- Play the wave file
                T_PlayWave_6.Play()
            Case 7
                '-- Set the filename
                T_PlayWave_7.Filename = sLocation
                '-- Stop the wave if playing
                T_PlayWave_7.StopPlay()
                '-- Open the wave file
                T_PlayWave_7.OpenFile()
                '-- Play the wave file
                T_PlayWave_7.Play()
        End Select

    End Function

#End Region

#End Region

#Region " Partial Timer Procedures - State Machine "

#Region " Timer Control Colors "

    ''' <summary>
    ''' The parameters are late-bound Objects. o_Label must have LinkColor, and the other three must
    ''' have BackColor.
    ''' </summary>
    Private Sub T_ColorCoordinateTimer(ByVal i_TimerCF_ As Integer, ByVal o_Label As Object, _
     ByVal o_Hour As Object, ByVal o_Min As Object, ByVal o_Sec As Object)
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        '' Procedure : Color Coordinate the Timer Color Code Explanation
        ''                The Alert label displays the timer setting.
        ''                The Hour field is for timers that run less than once
        ''                during the day. Checking the Hour field allows the
        ''                timer to coordinate with the hour field rather than
        ''                the minute field.
        ''                The Minute field coordinates the timer normally for
        ''                times of the day.
        ''                The Second field coordinates the seconds of the day.
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        ''                       0 1 2 Hour
        ''                       4 5 6 Minute
        ''                       8 9 0 Second
        '' Modified : 04/05/2003
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''

        '' Local Variables
        Dim O_BackColor_1 As Color, O_BackColor_2 As Color
        ''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''''
        Select Case i_TimerCF_
            Case TimerCF.Increase
                O_BackColor_1 = LawnGreen
                O_BackColor_2 = LawnGreen
            Case TimerCF.Decrease
                O_BackColor_1 = Red
                O_BackColor_2 = Red
            Case TimerCF.Save
                O_BackColor_1 = Gold
                O_BackColor_2 = Gold
            Case TimerCF._Else
                O_BackColor_1 = White
                O_BackColor_2 = White
            ' Any value not matched above gets the same white as TimerCF._Else.
            Case Else
                O_BackColor_1 = White
                O_BackColor_2 = White
        End Select

        '' Timer Alert
        o_Label.LinkColor = O_BackColor_1

        '' Background
        o_Hour.BackColor = O_BackColor_2
        o_Min.BackColor = O_BackColor_2
        o_Sec.BackColor = O_BackColor_2

    End Sub

#End Region

#Region " Timer Post Processing "

    ''' <summary>
    ''' Each tick handler only forwards its fixed timer number to the shared T_TimerPost_Tick.
    ''' </summary>
    Private Sub T_TimerPost_1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_1.Tick
        T_TimerPost_Tick(1)

    End Sub
    Private Sub T_TimerPost_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_2.Tick
        T_TimerPost_Tick(2)

    End Sub
    Private Sub T_TimerPost_3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_3.Tick
        T_TimerPost_Tick(3)

    End Sub
    Private Sub T_TimerPost_4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_4.Tick
        T_TimerPost_Tick(4)

    End Sub
    Private Sub T_TimerPost_5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_5.Tick
        T_TimerPost_Tick(5)

    End Sub
    Private Sub T_TimerPost_6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_6.Tick
        T_TimerPost_Tick(6)

    End Sub
    Private Sub T_TimerPost_7_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerPost_7.Tick
        T_TimerPost_Tick(7)

    End Sub

#End Region

#Region " Alert "

    Private Sub T_lblAlert_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
     T_lblAlert_1.LinkClicked, T_lblAlert_2.LinkClicked, _
     T_lblAlert_3.LinkClicked, T_lblAlert_4.LinkClicked, _
     T_lblAlert_5.LinkClicked, T_lblAlert_6.LinkClicked, _
     T_lblAlert_7.LinkClicked
        ' Link clicks are ignored while gb_MainFormLoad is True. The handler uses T_gi_TimerNumber
        ' and ignores sender, so the number must already match the clicked group.
        If gb_MainFormLoad = True Then Exit Sub
        ''|| Call (T_lblAlert_LinkClicked)
        T_lblAlert_LinkClicked(T_gi_TimerNumber)

    End Sub

#End Region

#Region " Revert "

    Private Sub T_lblRevert_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
     T_lblRevert_1.LinkClicked, T_lblRevert_2.LinkClicked, _
     T_lblRevert_3.LinkClicked, T_lblRevert_4.LinkClicked, _
     T_lblRevert_5.LinkClicked, T_lblRevert_6.LinkClicked, _
     T_lblRevert_7.LinkClicked
        If gb_MainFormLoad = True Then Exit Sub
        ''|| Call (T_lblRevert_LinkClicked)
        T_lblRevert_LinkClicked(T_gi_TimerNumber)

    End Sub

#End Region

#Region " Reset "

    Private Sub T_lblReset_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
     T_lblReset_1.LinkClicked, T_lblReset_2.LinkClicked, _
     T_lblReset_3.LinkClicked, T_lblReset_4.LinkClicked, _
     T_lblReset_5.LinkClicked, T_lblReset_6.LinkClicked, _
     T_lblReset_7.LinkClicked
        If gb_MainFormLoad = True Then Exit Sub
        ''|| Call (T_lblReset_LinkClicked)
        T_lblReset_LinkClicked(T_gi_TimerNumber)

    End Sub


#End Region

#Region " Up/Down "

    ''' <summary>
    ''' A RadioButton raises CheckedChanged both when it is checked and when it is unchecked. One
    ''' Up/Down switch therefore runs both this handler and the Down handler.
    ''' </summary>
    Private Sub T_optUp_A_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     T_optUp_1.CheckedChanged, T_optUp_2.CheckedChanged, _
     T_optUp_3.CheckedChanged, T_optUp_4.CheckedChanged, _
     T_optUp_5.CheckedChanged, T_optUp_6.CheckedChanged, _
     T_optUp_7.CheckedChanged
        If gb_MainFormLoad = True Then Exit Sub
        T_optUp_CheckedChanged(T_gi_TimerNumber)

    End Sub

    Private Sub T_optDown_A_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles _
     T_optDown_1.CheckedChanged, T_optDown_2.CheckedChanged, _
     T_optDown_3.CheckedChanged, T_optDown_4.CheckedChanged, _
     T_optDown_5.CheckedChanged, T_optDown_6.CheckedChanged, _
     T_optDown_7.CheckedChanged
        If gb_MainFormLoad = True Then Exit Sub

        T_optDown_CheckedChanged(T_gi_TimerNumber)
    End Sub

#End Region

#Region " To frmTimer / Back "

    Private Sub T_lblTimer_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
     T_lblTimer_1.LinkClicked, T_lblTimer_2.LinkClicked, _
     T_lblTimer_3.LinkClicked, T_lblTimer_4.LinkClicked, _
     T_lblTimer_5.LinkClicked, T_lblTimer_6.LinkClicked, _
     T_lblTimer_7.LinkClicked
        ' sender and e are passed on unchanged. The timer number still comes from
        ' T_gi_TimerNumber.
        If gb_MainFormLoad = True Then Exit Sub

        T_TofrmTimerAndBack(sender, e, T_gi_TimerNumber)

    End Sub

    ''' <summary>
    ''' The alert link tooltips are rebuilt on every tick of this timer.
    ''' </summary>
    Private Sub TimerToolTip_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerToolTip.Tick

        '' Update the ToolTip Text for the Alert Link
        '' Populate the CF_TOOLTIP fields
        PopulateToolTip()

    End Sub

#End Region

#Region " TimerDelay "

    ''' <summary>
    ''' Each delay tick handler forwards its fixed timer number to T_TimerDelay_Tick.
    ''' </summary>
    Private Sub T_TimerDelay_1_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerDelay_1.Tick
        T_TimerDelay_Tick(1)

    End Sub
    Private Sub T_TimerDelay_2_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerDelay_2.Tick
        T_TimerDelay_Tick(2)

    End Sub
    Private Sub T_TimerDelay_3_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerDelay_3.Tick
        T_TimerDelay_Tick(3)

    End Sub
    Private Sub T_TimerDelay_4_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerDelay_4.Tick
        T_TimerDelay_Tick(4)

    End Sub
    Private Sub T_TimerDelay_5_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerDelay_5.Tick
        T_TimerDelay_Tick(5)

    End Sub
    Private Sub T_TimerDelay_6_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerDelay_6.Tick
        T_TimerDelay_Tick(6)

    End Sub
    Private Sub T_TimerDelay_7_Tick(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_TimerDelay_7.Tick
        T_TimerDelay_Tick(7)

    End Sub

    Private Sub T_lblTimerDelay_A_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles _
     T_lblTimerDelay_1.LinkClicked, T_lblTimerDelay_2.LinkClicked, _
     T_lblTimerDelay_3.LinkClicked, T_lblTimerDelay_4.LinkClicked, _
     T_lblTimerDelay_5.LinkClicked, T_lblTimerDelay_6.LinkClicked, _
     T_lblTimerDelay_7.LinkClicked
        If gb_MainFormLoad = True Then Exit Sub

        T_lblTimerDelay_LinkClicked(T_gi_TimerNumber)

    End Sub

#End Region

#Region " Checked/Active "

    ''' <summary>
    ''' Unlike the link handlers, these pass a fixed timer number and are not skipped during main
    ''' form load.
    ''' </summary>
    Private Sub chkTimer_1_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTimer_1.CheckedChanged
        chkTimer_CheckedChanged(1)

    End Sub
    Private Sub chkTimer_2_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTimer_2.CheckedChanged
        chkTimer_CheckedChanged(2)

    End Sub
    Private Sub chkTimer_3_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTimer_3.CheckedChanged
        chkTimer_CheckedChanged(3)

    End Sub
    Private Sub chkTimer_4_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTimer_4.CheckedChanged
        chkTimer_CheckedChanged(4)

    End Sub
    Private Sub chkTimer_5_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTimer_5.CheckedChanged
        chkTimer_CheckedChanged(5)

    End Sub
    Private Sub chkTimer_6_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTimer_6.CheckedChanged
        chkTimer_CheckedChanged(6)

    End Sub
    Private Sub chkTimer_7_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles chkTimer_7.CheckedChanged
        chkTimer_CheckedChanged(7)

    End Sub

#End Region

#End Region

#Region " Partial Timer Functions "

#Region " All Timers "

    Private Sub T_lblActive_All_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblActive_All.LinkClicked
        Dim bGo As Boolean = True

        '-- Set the timers
        If chkTimer_1.Checked = bGo Then T_gi_TimerNumber = 1 : T_lblActive_LinkClicked(1)
        If chkTimer_2.Checked = bGo Then T_gi_TimerNumber = 2 : T_lblActive_LinkClicked(2)
        If chkTimer_3.Checked = bGo Then T_gi_TimerNumber = 3 : T_lblActive_LinkClicked(3)
        If chkTimer_4.Checked = bGo Then T_gi_TimerNumber = 4 : T_lblActive_LinkClicked(4)
        If chkTimer_5.Checked = bGo Then T_gi_TimerNumber = 5 : T_lblActive_LinkClicked(5)
        If chkTimer_6.Checked = bGo Then T_gi_TimerNumber = 6 : T_lblActive_LinkClicked(6)
        If chkTimer_7.Checked = bGo Then T_gi_TimerNumber = 7 : T_lblActive_LinkClicked(7)

    End Sub

    Private Sub T_lblRevert_All_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblRevert_All.LinkClicked
        Dim bGo As Boolean = True

        '-- Revert the timers
        If chkTimer_1.Checked = bGo Then T_lblRevert_LinkClicked(1)
        If chkTimer_2.Checked = bGo Then T_lblRevert_LinkClicked(2)
        If chkTimer_3.Checked = bGo Then T_lblRevert_LinkClicked(3)
        If chkTimer_4.Checked = bGo Then T_lblRevert_LinkClicked(4)
        If chkTimer_5.Checked = bGo Then T_lblRevert_LinkClicked(5)
        If chkTimer_6.Checked = bGo Then T_lblRevert_LinkClicked(6)
        If chkTimer_7.Checked = bGo Then T_lblRevert_LinkClicked(7)

    End Sub

    Private Sub T_lblReset_All_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblReset_All.LinkClicked
        Dim bGo As Boolean = True

        '-- Reset the timers
        If chkTimer_1.Checked = bGo Then T_gi_TimerNumber = 1 : T_lblReset_LinkClicked(1)
        If chkTimer_2.Checked = bGo Then T_gi_TimerNumber = 2 : T_lblReset_LinkClicked(2)
        If chkTimer_3.Checked = bGo Then T_gi_TimerNumber = 3 : T_lblReset_LinkClicked(3)
        If chkTimer_4.Checked = bGo Then T_gi_TimerNumber = 4 : T_lblReset_LinkClicked(4)
        If chkTimer_5.Checked = bGo Then T_gi_TimerNumber = 5 : T_lblReset_LinkClicked(5)
        If chkTimer_6.Checked = bGo Then T_gi_TimerNumber = 6 : T_lblReset_LinkClicked(6)
        If chkTimer_7.Checked = bGo Then T_gi_TimerNumber = 7 : T_lblReset_LinkClicked(7)

    End Sub

#End Region

#Region " ChkTimers "

    Private Sub chkTimer_All_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkTimer_All.CheckedChanged
        '' Change all of the timer checkboxes
        chkTimer_1.Checked = chkTimer_All.Checked
        chkTimer_2.Checked = chkTimer_All.Checked
        chkTimer_3.Checked = chkTimer_All.Checked
        chkTimer_4.Checked = chkTimer_All.Checked
        chkTimer_5.Checked = chkTimer_All.Checked
        chkTimer_6.Checked = chkTimer_All.Checked
        chkTimer_7.Checked = chkTimer_All.Checked

    End Sub

    Private Sub lblSelectAll_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles lblSelectAll.Click
        '' The label ticks or clears the box it labels, as a click on the box would
        chkTimer_All.Checked = Not chkTimer_All.Checked

    End Sub

#End Region

#Region " Save "

    Private Sub T_lblSave_All_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblSave_All.LinkClicked
        Dim bGo As Boolean = True
        ' The upper bound 7 gives indices 0 to 7. Index 0 is unused so timer numbers index the
        ' array directly.
        Dim bTimerEnabled(7) As Boolean

        '' Save the currently enabled timers
        bTimerEnabled(1) = T_Timer_1.Enabled
        bTimerEnabled(2) = T_Timer_2.Enabled
        bTimerEnabled(3) = T_Timer_3.Enabled
        bTimerEnabled(4) = T_Timer_4.Enabled
        bTimerEnabled(5) = T_Timer_5.Enabled
        bTimerEnabled(6) = T_Timer_6.Enabled
        bTimerEnabled(7) = T_Timer_7.Enabled

        '' Stop the timer
        T_Timer_1.Enabled = False
        T_Timer_2.Enabled = False
        T_Timer_3.Enabled = False
        T_Timer_4.Enabled = False
        T_Timer_5.Enabled = False
        T_Timer_6.Enabled = False
        T_Timer_7.Enabled = False

        '' Notify the user this is going to happen - ask if this is what they want.
        Dim MsgBox_ As String = CStr(MsgBox("Would you like to update ALL of the selected profiles with these new timer settings?", _
         vbYesNo Or vbQuestion, "Update Profile Timers"))
        If MsgBox_ = vbYes Then

            ''-----------------------------------------------
            ''-- Site Profile Timer Change all at once
            ''-----------------------------------------------
            Dim NumberOfProfiles As Integer = CInt(cboTimers.Value)

            For J As Integer = 1 To NumberOfProfiles

                ''-----------------------------------
                '' Declare User Defined Variables
                '' - Get and Set the Timer Settings
                Dim sBasicTimerInfo As Object
                Dim sTimerName1 As String = "T_lblTimer_" & CStr(J)
                Dim sTimerAlert1 As String = "chkTimer_" & CStr(J)
                Dim sTimerHour1 As String = "T_txtHour_" & CStr(J)
                Dim sTimerMin1 As String = "T_txtMin_" & CStr(J)
                Dim sTimerSec1 As String = "T_txtSec_" & CStr(J)
                Dim sTimerUp1 As String = "T_optUp_" & CStr(J)

                ''--------------------
                '' Declare Variables
                '' - Timer Settings
                Dim bIsChecked As Boolean
                Dim sTimerProfileName As String = String.Empty

                ''- Create the Object references
                '' - Timer Settings
                Dim oT_TimerName_X As Object = FindControl(sTimerName1)
                Dim oT_TimerAlert_X As Object = FindControl(sTimerAlert1)
                Dim oT_TimerHour_X As Object = FindControl(sTimerHour1)
                Dim oT_TimerMin_X As Object = FindControl(sTimerMin1)
                Dim oT_TimerSec_X As Object = FindControl(sTimerSec1)
                Dim oT_TimerUp_X As Object = FindControl(sTimerUp1)

                '' Get the Timer Settings
                bIsChecked = CBool(oT_TimerAlert_X.Checked = True)

                ' For an unchecked timer the name stays String.Empty, so no profile is found below;
                ' ScreenShot.SS_TPRD(J).Name keeps the name its link shows.
                If bIsChecked = True Then
                    sTimerProfileName = oT_TimerName_X.Text
                End If
                sBasicTimerInfo = TimerProfile.RecordExists(sTimerProfileName, False)

                ' Only a record number above zero updates the stored profile. The ScreenShot slot
                ' below is updated either way.
                If sBasicTimerInfo > 0 Then
                    Dim iRecordNumber As Integer = CInt(sBasicTimerInfo)
                    ''--
                    '' Update the Timer Profile array/stack
                    TimerProfile.TPRD(iRecordNumber).Name = sTimerProfileName
                    TimerProfile.TPRD(iRecordNumber).Hour = CStr(oT_TimerHour_X.Text)
                    TimerProfile.TPRD(iRecordNumber).Minute = CStr(oT_TimerMin_X.Text)
                    TimerProfile.TPRD(iRecordNumber).Second = CStr(oT_TimerSec_X.Text)
                    ' Sound and StartDelay come from the ScreenShot slot, not from a control,
                    ' because this form's timer fields hold no such values.
                    TimerProfile.TPRD(iRecordNumber).Sound = ScreenShot.SS_TPRD(J).Sound
                    If oT_TimerUp_X.Checked = True Then
                        ' IncCnt is written as "True"/"False". CStr of a Boolean below gives the
                        ' same strings, which the profile code compares against "True".
                        TimerProfile.TPRD(iRecordNumber).IncCnt = "True"
                    Else
                        TimerProfile.TPRD(iRecordNumber).IncCnt = "False"
                    End If
                    TimerProfile.TPRD(iRecordNumber).StartDelay = ScreenShot.SS_TPRD(J).StartDelay

                End If
                ''------------------
                '' Update the Main form Timer
                ScreenShot.SS_TPRD(J).Name = oT_TimerName_X.Text
                ScreenShot.SS_TPRD(J).Hour = CStr(oT_TimerHour_X.Text)
                ScreenShot.SS_TPRD(J).Minute = CStr(oT_TimerMin_X.Text)
                ScreenShot.SS_TPRD(J).Second = CStr(oT_TimerSec_X.Text)
                ScreenShot.SS_TPRD(J).IncCnt = CStr(oT_TimerUp_X.Checked)

            Next

            '' Save the Timer Profiles
            TimerProfile.SaveData(False)
            '' Save the main form timers
            ScreenShot.TimerProfile_SaveData()

        End If

        '' Restore the state of the timer.
        T_Timer_1.Enabled = bTimerEnabled(1)
        T_Timer_2.Enabled = bTimerEnabled(2)
        T_Timer_3.Enabled = bTimerEnabled(3)
        T_Timer_4.Enabled = bTimerEnabled(4)
        T_Timer_5.Enabled = bTimerEnabled(5)
        T_Timer_6.Enabled = bTimerEnabled(6)
        T_Timer_7.Enabled = bTimerEnabled(7)

    End Sub

#End Region

#Region " To frmTimer And Back "

    Private Function T_TofrmTimerAndBack(ByVal sender As Object, ByVal e As LinkLabelLinkClickedEventArgs, ByVal iTimer As Integer)
        Dim bGo As Boolean = True
        Dim sObjectName1 As String = "T_lblTimer_" & iTimer

        ''--
        '' Find the control
        ''--
        Dim sChkTimerAlert As String = "chkTimer_" & iTimer
        Dim sTimerHour_ As String = "T_txtHour_" & iTimer
        Dim sTimerMin_ As String = "T_txtMin_" & iTimer
        Dim sTimerSec_ As String = "T_txtSec_" & iTimer
        Dim sTimerUp_ As String = "T_optUp_" & iTimer
        Dim sTimerDown_ As String = "T_optDown_" & iTimer
        Dim sGroupBoxTimer As String = "T_gbTimer_" & iTimer

        ''--
        '' Object Name
        Dim o_T_Name_ As Object = FindControl(sObjectName1)
        ''--
        '' Timers
        Dim oT_TimerAlert As Object = FindControl(sChkTimerAlert)
        Dim oT_TimerHour_ As Object = FindControl(sTimerHour_)
        Dim oT_TimerMin_ As Object = FindControl(sTimerMin_)
        Dim oT_TimerSec_ As Object = FindControl(sTimerSec_)
        Dim oT_TimerUp_ As Object = FindControl(sTimerUp_)
        Dim oT_TimerDn_ As Object = FindControl(sTimerDown_)
        ''-
        '' Groupbox
        Dim oT_GroupBox As Object = FindControl(sGroupBoxTimer)

        ''-- Set the Array Pointers according
        '' to the selected link.
        SetTimerControlArray()

        ''-- Get the name of the timer profile
        Dim sName As String = o_T_Name_.Text
        ' Set before the dialog opens, so the global timer number matches this timer while the
        ' dialog is shown.
        mGlobals.T_gi_TimerNumber = iTimer
        '-- Clean up if though the Timer name is "TIMER #\d", it should be "<Default>"
        If sName = "TIMER #" & iTimer Then sName = "<Default>"
        '-- Record the Button pressed, set the system to remember before making
        '    any changes "in case we need to undo them"
        ScreenShot.SS_TPRD(iTimer).Name = sName                           ' Profile Name
        ScreenShot.SS_TPRD(iTimer).Hour = CStr(oT_TimerHour_.Text)        ' Hour field
        ScreenShot.SS_TPRD(iTimer).Minute = CStr(oT_TimerMin_.Text)       ' Min field
        ScreenShot.SS_TPRD(iTimer).Second = CStr(oT_TimerSec_.Text)       ' Sec field
        ScreenShot.SS_TPRD(iTimer).IncCnt = CStr(oT_TimerUp_.Checked)     ' Inc field
        '-- Color Code
        '' Back to the default color
        oT_GroupBox.BackColor = DarkBlue

        '-- Call frmTimer
        TopMost = False
        If gb_QuickEdit = bGo Then
            gs_QuickProfileName = "T"
            Dim Form_QuickTimerProfile_ As New frmName_Quick()
            Form_QuickTimerProfile_.ShowDialog()
        Else
            Dim Form_T_TimerProfile_ As New frmTimer()
            Form_T_TimerProfile_.ShowDialog()
        End If

        TopMost = gb_TopMost

        If ScreenShot.SS_TPRD(iTimer).Name = "<Default>" Then
            ScreenShot.SS_TPRD(iTimer).Name = "TIMER #" & iTimer
        End If
        '-- Timer Active
        If oT_TimerAlert.Checked = True Then
            oT_GroupBox.BackColor = DimGray
        Else
            '-- Fix Display
            If ScreenShot.SS_TPRD(iTimer).BackColor = "<Transparent>" Then
                oT_GroupBox.BackColor = TabControl.SelectedTab.BackColor
            Else
                oT_GroupBox.BackColor = ColorTranslator.FromHtml(ScreenShot.SS_TPRD(iTimer).BackColor)
            End If
        End If


        '' If the user decided to use "Copy" them make the replacement
        '' and Start the workflow for the processing of the Timer.
        If T_gbCopyFromProfiles = bGo Then
            o_T_Name_.Text = ScreenShot.SS_TPRD(iTimer).Name
            oT_TimerHour_.Text = ScreenShot.SS_TPRD(iTimer).Hour
            oT_TimerMin_.Text = ScreenShot.SS_TPRD(iTimer).Minute
            oT_TimerSec_.Text = ScreenShot.SS_TPRD(iTimer).Second
            ' IncCnt is the string "True" or "False". Anything other than "True" selects the Down
            ' option.
            If ScreenShot.SS_TPRD(iTimer).IncCnt = "True" Then
                oT_TimerUp_.Checked = True
            Else
                oT_TimerDn_.Checked = True
            End If
            '-- Complete the settings
            If o_T_Timer(iTimer).Enabled = bGo Then
                T_lblActive_LinkClicked(iTimer)
            End If
        End If

    End Function

#End Region

#End Region

#Region " Partial Timer Form Functions "

    ''' <summary>
    ''' Entering a timer's group box records its number. The shared link and option handlers above
    ''' act on that number.
    ''' </summary>
    Private Sub T_gbTimer_1_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_gbTimer_1.Enter
        T_gi_TimerNumber = 1
    End Sub
    Private Sub T_gbTimer_2_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_gbTimer_2.Enter
        T_gi_TimerNumber = 2
    End Sub
    Private Sub T_gbTimer_3_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_gbTimer_3.Enter
        T_gi_TimerNumber = 3
    End Sub
    Private Sub T_gbTimer_4_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_gbTimer_4.Enter
        T_gi_TimerNumber = 4
    End Sub
    Private Sub T_gbTimer_5_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_gbTimer_5.Enter
        T_gi_TimerNumber = 5
    End Sub
    Private Sub T_gbTimer_6_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_gbTimer_6.Enter
        T_gi_TimerNumber = 6
    End Sub
    Private Sub T_gbTimer_7_Enter(ByVal sender As Object, ByVal e As System.EventArgs) Handles T_gbTimer_7.Enter
        T_gi_TimerNumber = 7
    End Sub

#Region " T_txtMin_TextChanged "

    Private Sub T_txtMin_TextChanged(ByVal iTimer As Integer)

        If gb_BeforeMainFormLoad = True Then Exit Sub

        '' Local Variables
        Const bGo As Boolean = True
        Dim b_Problem As Boolean
        Dim o_T_Control_ As Object
        Dim s_Control As String = "T_txtMin_" & iTimer

        ''-- I. Find Control
        '' Find the correct field
        o_T_Control_ = FindControl(s_Control)

        ''-- II. Validation Error Handling
        '' Setup Error Handling
        b_Problem = False

        Dim s_Temp As String = CStr(o_T_Control_.Text)

        ' Empty text fails IsNumeric, so clearing the box puts back the last accepted minute
        ' value. IsNumeric also accepts decimals: "12.5" passes the 0 to 999 range check and CInt
        ' stores it as 12, because it rounds halves to even ("13.5" gives 14).
        If Not IsNumeric(s_Temp) Then
            '' Bad data.
            '' Return back to safe value
            o_T_Control_.Text = T_i_Minute(iTimer)
            b_Problem = True
        ElseIf (o_T_Control_.Text > 999) Or (o_T_Control_.Text < 0) Then
            '' Bad data.
            '' Return back to safe value
            o_T_Control_.Text = T_i_Minute(iTimer)
            b_Problem = True
        Else
            '' Update the Last Good value
            T_i_Minute(iTimer) = CInt(s_Temp)
        End If

        '' Highlight the text
        If b_Problem = bGo Then
            Call HighlightText(o_T_Control_)
        End If

    End Sub

#End Region

#Region " T_txtSec_TextChanged "

    Private Sub T_txtSec_TextChanged(ByVal iTimer As Integer)

        If gb_BeforeMainFormLoad = True Then Exit Sub

        '' Local Variables
        Const bGo As Boolean = True
        Dim b_Problem As Boolean
        Dim o_T_Control_ As Object
        Dim s_Control As String = "T_txtSec_" & iTimer

        ''-- I. Find Control
        '' Find the correct field
        o_T_Control_ = FindControl(s_Control)

        ''-- II. Validation Error Handling
        '' Setup Error Handling
        b_Problem = False

        Dim s_Temp As String = CStr(o_T_Control_.Text)

        ' Same rules as the minute field: the limit is 999, not 59. Empty or non-numeric text goes
        ' back to T_i_Second(iTimer), and "12.5" is stored as 12.
        If Not IsNumeric(s_Temp) Then
            '' Bad data.
            '' Return back to safe value
            o_T_Control_.Text = T_i_Second(iTimer)
            b_Problem = True
        ElseIf (o_T_Control_.Text > 999) Or (o_T_Control_.Text < 0) Then
            '' Bad data.
            '' Return back to safe value
            o_T_Control_.Text = T_i_Second(iTimer)
            b_Problem = True
        Else
            '' Update the Last Good value
            T_i_Second(iTimer) = CInt(s_Temp)
        End If

        '' Highlight the text
        If b_Problem = bGo Then
            Call HighlightText(o_T_Control_)
        End If

    End Sub

#End Region

#End Region

#End Region

#End Region

End Class
