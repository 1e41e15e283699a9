Option Strict Off
Option Explicit On
Partial Public Class frmMain_Free
	Inherits System.Windows.Forms.Form
	
	'*-----------------------------------------------------------
	'* Do not put code or variables at the module level.
	'* We locate routines and variables in public modules
	'*  using the following order:
	'*
	'* 1. Timer procedures have their own source module.
	'* 2. Public variables.
	'* 3. Form variables are positioned here.
	'* 4. (Form) utilities called from many places are
	'*    positioned immediately below Form_Load.
	'*-----------------------------------------------------------
	
	'*-----------------------------------------------------------
	'* T_TextBox section variables
	'* Used with code in module mTextBox
	'*-----------------------------------------------------------
	
	Private Sub T_lblActive_A_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles T_lblActive_1.LinkClicked, T_lblActive_3.LinkClicked, T_lblActive_2.LinkClicked
		T_lblActive_LinkClicked(mGlobals.T_gi_TimerNumber)
	End Sub
	
	Private Sub T_lblActive_LinkClicked(ByVal iTimer As Integer)
		
		Dim bUseButtons As Boolean
		Dim lHour As Integer
		Dim lMinute As Integer
		Dim lSecond As Integer
		Dim ctl, ctlLabel_Active, ctlTextHour, ctlTextMinute, ctlTextSecond As Object
		Dim ctlCheckUp As Object
		Dim ctlCheckDown As Object
		Dim ctlFrame, ctlLabel_Revert, ctlLabel_Reset As Object
		Dim sLabel_Active, ctlName As String
		Dim sTextHour, sTextMinute, sTextSecond, sCheckUp, sCheckDown, sFrame, sRevert, sReset As String
		
		'*-----------------------------------------------------------
		'* Set the control names
		'*-----------------------------------------------------------
		ctlName = "T_lblTimer_" & iTimer
		sLabel_Active = "T_lblActive_" & iTimer
		sTextHour = "T_txtHour_" & iTimer
		sTextMinute = "T_txtMin_" & iTimer
		sTextSecond = "T_txtSec_" & iTimer
		sCheckUp = "T_optUp_" & iTimer
		sCheckDown = "T_optDown_" & iTimer
		sFrame = "T_gbTimer_" & iTimer
		sRevert = "T_lblRevert_" & iTimer
		sReset = "T_lblReset_" & iTimer
		'*-----------------------------------------------------------
		'* Now set the control to a variable
		'*-----------------------------------------------------------
		ctl = FindControl(ctlName)
		ctlLabel_Active = FindControl(sLabel_Active)
		ctlTextHour = FindControl(sTextHour)
		ctlTextMinute = FindControl(sTextMinute)
		ctlTextSecond = FindControl(sTextSecond)
		ctlCheckUp = FindControl(sCheckUp)
		ctlCheckDown = FindControl(sCheckDown)
		ctlFrame = FindControl(sFrame)
		ctlLabel_Revert = FindControl(sRevert)
		ctlLabel_Reset = FindControl(sReset)
		'*-----------------------------------------------------------
		'* Need to set all Timer arrays that are used by each
		'* individual control  (Timer_1, Timer_2...Timer_N)
		'*-----------------------------------------------------------
		'* In mdlControlManiputate
		'* All Proc_Enter or Proc_Click routines will use the
		'* same name as defined below.
		'* This will allow you to find the correct controls for
		'* the Timer, even though all controls are the same name
		'* from 0 to N.
		'*-----------------------------------------------------------
		SetTimerControlArray()
		
		sLabel_Active = CStr(ctlLabel_Active.Text)
		lHour = CInt(ctlTextHour.Text)
		lMinute = CInt(ctlTextMinute.Text)
		lSecond = CInt(ctlTextSecond.Text)
		bUseButtons = CBool(ctlCheckUp.Checked)
		
		'*-----------------------------------------------------------
		'* This section is to reset timer
		'*-----------------------------------------------------------
		If ctl.Text = "Jalveto" And ctlTextHour.Text = "9" And ctlTextMinute.Text = "9" And ctlTextSecond.Text = "9" Then
			Dim f As New frmActivationCode
			f.ShowDialog()
			Exit Sub
			
		ElseIf ctl.Text = "ResetTrialVersion" And ctlTextHour.Text = "9" And ctlTextMinute.Text = "9" And ctlTextSecond.Text = "9" Then 
			Call mTrialVersion.ResetTrialVersion("Jalveto", "Countdown_2_0")
			Call MsgBox("Trial Counter has been reset!", 64, "ResetTrialVersion")
			Exit Sub
			
		ElseIf ctl.Text = "ResetTimedVersion" And ctlTextHour.Text = "9" And ctlTextMinute.Text = "9" And ctlTextSecond.Text = "9" Then 
			Call mTrialVersion.ResetTimedVersion()
			Call MsgBox("Timed Counter has been reset!", 64, "ResetTrialVersion")
			Exit Sub
			
		End If
		
		'*-----------------------------------------------------------
		'* Label control held Active / Stop information
		'* Test to see if currently active, if so, flip the other way
		'*-----------------------------------------------------------
		If sLabel_Active = "ACTIVATE" Then
			sLabel_Active = "STOP"
			'*-------------------------------------------------------
			'* Check that at least one value is greater than zero
			'*-------------------------------------------------------
			If ctlCheckDown.Checked = True AndAlso (lHour = 0 And lMinute = 0 And lSecond = 0) Then
				sLabel_Active = "ACTIVATE"
				Exit Sub
			End If
			'*-------------------------------------------------------
			'* Turn the main countdown timer on
			'*-------------------------------------------------------
			o_T_Timer(iTimer).Enabled = True
			SaveScreenshots()
			
		ElseIf sLabel_Active = "STOP" Then 
			sLabel_Active = "ACTIVATE"
			'*-------------------------------------------------------
			'* Turn the main countdown timer off
			'*-------------------------------------------------------
			o_T_Timer(iTimer).Enabled = False
		End If
		ctlLabel_Active.Text = sLabel_Active
		
	End Sub
	
	Public Function FindControl(ByVal sName As String) As Control
		Dim bDebug As Boolean = True
		If gb_BeforeMainFormLoad = bDebug Then
			Exit Function
		End If
		Dim tempControl As Control
		For Each tempControl In MyControls
			If tempControl.Name = sName Then Return tempControl
		Next
		MsgBox("Control: " & sName & " not found.", 16, "From mControlManipulate, FindControl")
		Debugger.Break()
		Return tempControl
	End Function
	
	Public ReadOnly Property MyControls() As Microsoft.VisualBasic.Collection
		Get
			Return m_ControlsCollection.Controls
		End Get
	End Property
	
	Private Sub frmMain_Free_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim bNeedThis As Boolean = True
		gb_BeforeMainFormLoad = False
		'* This will stop routine from triggering when Form Loads
		gb_MainFormLoad = True
		'*-----------------------------------------------------------
		'* 03/19/2005
		'* Following line needed to set all timer control names.
		'* This allows all information to be saved in arrays vs each
		'*     control name being hard coded.
		'* All forms with controls on them need the following line.
		'* KNOWN BUG!
		'* _________
		'*
		'* If any timers or other visible controls are deleted
		'* AFTER this line of code runs, the program locks up
		'* when starting up.
		'* A check has been included in setup for name coverage
		'*
		'* BUG may have been corrected.
		'* It must be tested to be certain.
		'*-----------------------------------------------------------
		m_ControlsCollection = New m_ControlManipulation.ControlsCollection(Me)
		Dim sT_lblTimer As String
		Dim sT_txtHour As String
		Dim sT_txtMin As String
		Dim sT_txtSec As String
		Dim sT_CheckUp As String
		Dim sT_CheckDown As String
		Dim sA_lblAlarm As String
		Dim sA_txtHour As String
		Dim sA_txtMin As String
		Dim sA_cboAMPM As String
		Dim sA_optOn As String
		Dim sA_optOff As String
		Dim sA_lblNotify As String
		Dim ctlT_Name, ctlT_Hour, ctlT_Min, ctlT_Sec, ctlT_Up, ctlT_Down As Object
		Dim ctlA_Name, ctlA_Hour, ctlA_Min, ctlA_Ampm, ctlA_On, ctlA_Off, ctlA_Notify As Object
		Dim i As Integer
		
		'*-----------------------------------------------------------
		'* Read the ScreenShot Values
		'*-----------------------------------------------------------
		For i = 1 To gi_MaxCountersFreeV
			sT_lblTimer = "T_lblTimer_" & i
			sT_txtHour = "T_txtHour_" & i
			sT_txtMin = "T_txtMin_" & i
			sT_txtSec = "T_txtSec_" & i
			sT_CheckUp = "T_optUp_" & i
			sT_CheckDown = "T_optDown_" & i
			ctlT_Name = FindControl(sT_lblTimer)
			ctlT_Hour = FindControl(sT_txtHour)
			ctlT_Min = FindControl(sT_txtMin)
			ctlT_Sec = FindControl(sT_txtSec)
			ctlT_Up = FindControl(sT_CheckUp)
			ctlT_Down = FindControl(sT_CheckDown)
			ctlT_Name.Text = ScreenShot.SS_TPRD(i).Name
			ctlT_Hour.Text = ScreenShot.SS_TPRD(i).Hour
			ctlT_Min.Text = ScreenShot.SS_TPRD(i).Minute
			ctlT_Sec.Text = ScreenShot.SS_TPRD(i).Second
			If ScreenShot.SS_TPRD(i).IncCnt = "True" Then
				ctlT_Up.Checked = True
			Else
				ctlT_Down.Checked = True
			End If
		Next i
		
		Dim j As Integer
		For j = 1 To gi_MaxCountersFreeV
			sA_lblAlarm = "A_lblAlarm_" & j
			sA_txtHour = "A_txtHour_" & j
			sA_txtMin = "A_txtMin_" & j
			sA_cboAMPM = "A_cboAMPM_" & j
			sA_optOn = "A_optOn_" & j
			sA_optOff = "A_optOff_" & j
			sA_lblNotify = "A_lblNotify_" & j
			ctlA_Name = FindControl(sA_lblAlarm)
			ctlA_Hour = FindControl(sA_txtHour)
			ctlA_Min = FindControl(sA_txtMin)
			ctlA_Ampm = FindControl(sA_cboAMPM)
			ctlA_On = FindControl(sA_optOn)
			ctlA_Off = FindControl(sA_optOff)
			ctlA_Notify = FindControl(sA_lblNotify)
			SetTimerControlArray()
			ctlA_Ampm.Items.Add("am")
			ctlA_Ampm.Items.Add("pm")
			ctlA_Name.Text = ScreenShot.SS_ALAD(j).Name
			ctlA_Hour.Text = ScreenShot.SS_ALAD(j).Hour
			ctlA_Min.Text = ScreenShot.SS_ALAD(j).Minute
			ctlA_Ampm.Text = ScreenShot.SS_ALAD(j).AMPM
			
			If ScreenShot.SS_ALAD(j).AlarmOn = "True" Then
				ctlA_On.Checked = True
				Call A_optOn_CheckedChanged(j)
			Else
				ctlA_Off.Checked = True
			End If
			ctlA_Notify.Text = AlarmDaysNotification(ScreenShot.SS_ALAD(j).Monday, ScreenShot.SS_ALAD(j).Tuesday, ScreenShot.SS_ALAD(j).Wednesday, ScreenShot.SS_ALAD(j).Thursday, ScreenShot.SS_ALAD(j).Friday, ScreenShot.SS_ALAD(j).Saturday, ScreenShot.SS_ALAD(j).Sunday)
		Next j
		
		'*-----------------------------------------------------------
		'* Determines if PRO VERSION is available
		'*-----------------------------------------------------------
		lblPRO.Visible = mTrialVersion.UseTimedVersion(False)
		'*-----------------------------------------------------------
		'* 03/24/2005
		'* Determines if Form has been discovered when going back to
		'*     FREE version if it was turned off by user.
		'*-----------------------------------------------------------
		If gb_FromPROShowFree = bNeedThis Then lblPRO.Visible = False
		'*-----------------------------------------------------------
		'* This section determines if the Hide check box was checked
		'* for this version
		'* Disables button if form has not been revealed
		'*-----------------------------------------------------------
		If gb_UserChoseToUsePRO = False And gb_UserChoseToUseFree = bNeedThis Then lblPRO.Visible = False
		
		If gb_TimedVersion = bNeedThis Then lblPRO.Enabled = False
		
		'*-----------------------------------------------------------
		'* No keyboard/mouse action so let's get the defaults in
		'* Only initiate if no counter has been run and PRO version
		'* has not been used either
		'*-----------------------------------------------------------
		If gb_UseTrialVersion = False And gb_FromPROShowFree = False Then Call ReadDefaultRegistry()
		gb_MainFormLoad = False
	End Sub
	
	Private Sub SetTimerControlArray()
		o_T_Timer(1) = T_Timer_1
		o_T_Timer(2) = T_Timer_2
		o_T_Timer(3) = T_Timer_3
		o_T_TimerUp(1) = T_TimerUp_1
		o_T_TimerUp(2) = T_TimerUp_2
		o_T_TimerUp(3) = T_TimerUp_3
		o_T_TimerPost(1) = T_TimerPost_1
		o_T_TimerPost(2) = T_TimerPost_2
		o_T_TimerPost(3) = T_TimerPost_3
		o_T_TimerBeep(1) = T_TimerBeep_1
		o_T_TimerBeep(2) = T_TimerBeep_2
		o_T_TimerBeep(3) = T_TimerBeep_3
		o_A_Timer(1) = A_Timer_1
		o_A_Timer(2) = A_Timer_2
		o_A_Timer(3) = A_Timer_3
		o_A_TimerDelay(1) = A_TimerDelay_1
		o_A_TimerDelay(2) = A_TimerDelay_2
		o_A_TimerDelay(3) = A_TimerDelay_3
		o_A_TimerUp(1) = A_TimerUp_1
		o_A_TimerUp(2) = A_TimerUp_2
		o_A_TimerUp(3) = A_TimerUp_3
		o_A_TimerBeep(1) = A_TimerBeep_1
		o_A_TimerBeep(2) = A_TimerBeep_2
		o_A_TimerBeep(3) = A_TimerBeep_3
		
	End Sub
	'*-----------------------------------------------------------
	'* Individual counters
	'*-----------------------------------------------------------
	
	Private Sub T_txtHour_A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_txtHour_1.TextChanged, T_txtHour_3.TextChanged, T_txtHour_2.TextChanged
		Dim bFlag As Boolean = True
		If gb_MainFormLoad = bFlag Then Exit Sub
		Call T_txtHour_TextChanged(T_gi_TimerNumber)
	End Sub
	
	Private Sub T_txtMin_A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_txtMin_1.TextChanged, T_txtMin_3.TextChanged, T_txtMin_2.TextChanged
		Dim bFlag As Boolean = True
		If gb_MainFormLoad = bFlag Then Exit Sub
		Call T_txtMin_TextChanged(T_gi_TimerNumber)
	End Sub
	
	Private Sub T_txtSec_A_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_txtSec_1.TextChanged, T_txtSec_3.TextChanged, T_txtSec_2.TextChanged
		Dim bFlag As Boolean = True
		If gb_MainFormLoad = bFlag Then Exit Sub
		Call T_txtSec_TextChanged(T_gi_TimerNumber)
	End Sub
	
	'*-----------------------------------------------------------
	'* This will change how to monitor values entered in timer
	'*-----------------------------------------------------------
	Private Sub T_txtHour_TextChanged(ByVal iTimer As Integer)
		Dim bFlag As Boolean = True
		If gb_BeforeMainFormLoad = bFlag Then Exit Sub
		Dim bNegativeFlag As Boolean
		Dim ctl As Object
		Dim sTemp As String
		Dim sCtrl As String
		sCtrl = "T_txtHour_" & iTimer
		ctl = FindControl(sCtrl)
		
		bNegativeFlag = False
		sTemp = ctl.Text
		If Not (IsNumeric(sTemp)) Then
			ctl.Text = T_i_Hour(iTimer)
			bNegativeFlag = True
		ElseIf ctl.Text > 99 Or ctl.Text < 0 Then 
			ctl.Text = T_i_Hour(iTimer)
			bNegativeFlag = True
		Else
			T_i_Hour(iTimer) = CInt(sTemp)
		End If
		If bNegativeFlag = True Then HighlightText(ctl)
		
	End Sub
	
	Private Sub T_txtSec_TextChanged(ByVal iTimer As Integer)
		Dim bFlag As Boolean = True
		If gb_BeforeMainFormLoad = bFlag Then Exit Sub
		Dim bNegativeFlag As Boolean
		Dim ctl As Object
		Dim sCtrl As String
		sCtrl = "T_txtSec_" & iTimer
		ctl = FindControl(sCtrl)
		bNegativeFlag = False
		
		Dim sTemp As String
		sTemp = ctl.Text
		If Not (IsNumeric(sTemp)) Then
			ctl.Text = T_i_Second(iTimer)
			bNegativeFlag = True
		ElseIf ctl.Text > 999 Or ctl.Text < 0 Then 
			ctl.Text = T_i_Second(iTimer)
			bNegativeFlag = True
		Else
			T_i_Second(iTimer) = CInt(sTemp)
		End If
		If bNegativeFlag = True Then HighlightText(ctl)
		
	End Sub
	
	Private Sub T_txtMin_TextChanged(ByVal iTimer As Integer)
		
		Dim bFlag As Boolean = True
		If gb_BeforeMainFormLoad = bFlag Then Exit Sub
		
		Dim bNegativeFlag As Boolean
		Dim ctl As Object
		Dim sCtrl As String
		sCtrl = "T_txtMin_" & iTimer
		ctl = FindControl(sCtrl)
		
		bNegativeFlag = False
		
		Dim sTemp As String
		sTemp = ctl.Text
		If Not (IsNumeric(sTemp)) Then
			ctl.Text = T_i_Minute(iTimer)
			bNegativeFlag = True
		ElseIf ctl.Text > 999 Or ctl.Text < 0 Then 
			ctl.Text = T_i_Minute(iTimer)
			bNegativeFlag = True
		Else
			T_i_Minute(iTimer) = CInt(sTemp)
		End If
		If bNegativeFlag = True Then HighlightText(ctl)
		
	End Sub
	
	Private Sub T_lblReset_LinkClicked(ByVal iTimer As Integer)
		Dim ctlLabel_Active, ctlTextHour, ctlTextMinute, ctlTextSecond, ctlCheckUp As Object
		Dim sTextHour, sTextMinute, sTextSecond, sCheckUp, sLabel_Active As String
		'*-----------------------------------------------------------
		'* Set the control names
		'*-----------------------------------------------------------
		sTextHour = "T_txtHour_" & iTimer
		sTextMinute = "T_txtMin_" & iTimer
		sTextSecond = "T_txtSec_" & iTimer
		sCheckUp = "T_optUp_" & iTimer
		sLabel_Active = "T_lblActive_" & iTimer
		'*-----------------------------------------------------------
		'* Now set the control to a variable
		'*-----------------------------------------------------------
		ctlTextHour = FindControl(sTextHour)
		ctlTextMinute = FindControl(sTextMinute)
		ctlTextSecond = FindControl(sTextSecond)
		ctlCheckUp = FindControl(sCheckUp)
		ctlLabel_Active = FindControl(sLabel_Active)
		'*-----------------------------------------------------------
		'* Need to set all Timer arrays that are used by each
		'* individual control  (Timer_1, Timer_2...Timer_N)
		'*-----------------------------------------------------------
		'* In mdlControlManiputate
		'* All Proc_Enter or Proc_Click routines will use the
		'* same name as defined below.
		'* This will allow you to find the correct controls for
		'* the Timer, even though all controls are the same name
		'* from 0 to N.
		'*-----------------------------------------------------------
		SetTimerControlArray()
		'*-----------------------------------------------------------
		'* Put into context the setting
		'*-----------------------------------------------------------
		
		o_T_Timer(iTimer).Enabled = False
		ctlLabel_Active.Text = "ACTIVATE"
		ctlTextHour.Text = "0"
		ctlTextMinute.Text = "0"
		ctlTextSecond.Text = "0"
		ctlCheckUp.Checked = True
		
	End Sub
	
	Private Sub T_lblReset_A_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_lblReset_1.Click, T_lblReset_3.Click, T_lblReset_2.Click
		Dim bFlag As Boolean = True
		If gb_MainFormLoad = bFlag Then Exit Sub
		Call T_lblReset_LinkClicked(T_gi_TimerNumber)
	End Sub
	
	Private Sub T_gbTimer_1_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_gbTimer_1.Enter
		T_gi_TimerNumber = 1
	End Sub
	
	Private Sub T_gbTimer_2_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_gbTimer_2.Enter
		T_gi_TimerNumber = 2
	End Sub
	
	Private Sub T_gbTimer_3_Enter(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles T_gbTimer_3.Enter
		T_gi_TimerNumber = 3
	End Sub
End Class
