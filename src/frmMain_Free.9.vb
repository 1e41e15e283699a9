' Handles the alarm controls and links of the main free form: renaming an alarm through a modal
' quick-profile dialog, turning alarm timers on and off from option buttons, opening help and
' about, and switching to a timed session. Alarm renaming and the on/off handlers share
' mGlobals.A_gi_AlarmNumber, which A_TofrmNameAndBack sets. The rename dialog sets
' A_gbCopyFromProfiles, and the label is only updated when that flag is set. ReadDefaultRegistry
' fills the mGlobals settings with fixed defaults.
Option Strict Off
Option Explicit On

Partial Public Class frmMain_Free
	Inherits System.Windows.Forms.Form

	''' <summary>
	''' Finds the alarm's label and group box by building their names from iAlarm, so alarm 2 uses
	''' "A_lblAlarm_2" and "A_gbAlarm_2". The frame is painted dark blue only while the modal dialog
	''' is open, then set back to the selected tab's color.
	''' </summary>
	Private Sub A_TofrmNameAndBack(ByVal iAlarm As Integer)
		Dim objName, objFrame As Object
		Dim strName As String
		Dim objName_Label As String = "A_lblAlarm_" & iAlarm
		Dim objCHK_Frame As String = "A_gbAlarm_" & iAlarm
		objName = FindControl(objName_Label)
		objFrame = FindControl(objCHK_Frame)
		
		Call SetTimerControlArray()
		'UPGRADE_WARNING: Couldn't resolve default property of object objName. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		strName = objName.Text
		' Must be set before ShowDialog, because frmName_Quick reads this number on load and on
		' save to pick the ScreenShot.SS_ALAD slot.
		mGlobals.A_gi_AlarmNumber = iAlarm
		' The label's stock caption is stored as "<Default>", so "ALARM #2" on alarm 2 becomes
		' "<Default>". A custom name is stored as it is.
		If strName = "ALARM #" & iAlarm Then
			strName = "<Default>"
		End If
		'set to globals which will be used after ss-profile code is completed
		ScreenShot.SS_ALAD(iAlarm).Name = strName
		'make sure that border is visible
		'UPGRADE_WARNING: Couldn't resolve default property of object objFrame.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		objFrame.BackColor = Color.DarkBlue
		' "A" sends frmName_Quick down its alarm branch; an unrecognised value makes that dialog
		' disable its change link.
		gs_QuickProfileName = "A"
		Dim f As New frmName_Quick
		f.ShowDialog()
		f.Dispose()
		' The slot can still hold "<Default>" if the dialog was closed without saving or was saved
		' with an empty name, so it is turned back into the numbered caption.
		If ScreenShot.SS_ALAD(iAlarm).Name = "<Default>" Then
            ScreenShot.SS_ALAD(iAlarm).Name = "ALARM #" & iAlarm
		End If
        'UPGRADE_WARNING: Couldn't resolve default property of object objFrame.BackColor. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
		objFrame.BackColor = CType(TabControl.SelectedTab, Control).BackColor
		' frmName_Quick clears this flag on load and sets it only when its change link is clicked,
		' so cancelling leaves the label text untouched.
		If mGlobals.A_gbCopyFromProfiles = True Then
			'UPGRADE_WARNING: Couldn't resolve default property of object objName.Text. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="6A50421D-15FE-4896-8A1B-2EC21E9037B2"'
            objName.Text = ScreenShot.SS_ALAD(iAlarm).Name
		End If
	End Sub
	
	''' <summary>
	''' The alarm is taken from A_gi_AlarmNumber rather than from sender, so this acts on the last
	''' alarm recorded there. Changes raised while the main form is loading are ignored.
	''' </summary>
	Private Sub A_optOn_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOn_3.CheckedChanged, A_optOn_2.CheckedChanged, A_optOn_1.CheckedChanged
		If mGlobals.gb_MainFormLoad = True Then
			Exit Sub
        End If
        A_optOn_CheckedChanged(mGlobals.A_gi_AlarmNumber)
	End Sub
	
	Private Sub A_optOn_CheckedChanged(ByVal iTimer As Integer)
		' o_A_Timer is indexed by alarm number, the same index used for the option buttons.
		o_A_Timer(iTimer).Enabled = True 'simplicity is better...
	End Sub
	
	Private Sub A_optOff_A_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles A_optOff_3.CheckedChanged, A_optOff_2.CheckedChanged, A_optOff_1.CheckedChanged
        If mGlobals.gb_MainFormLoad = True Then
            Exit Sub
        End If
        A_optOff_CheckedChanged(mGlobals.A_gi_AlarmNumber)
	End Sub
	
	Private Sub A_optOff_CheckedChanged(ByVal iTimer As Integer)
        o_A_Timer(iTimer).Enabled = False
	End Sub
	
	Private Sub lblHelp_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblHelp.LinkClicked
        mBrowser._Open("http://countdown.example/free2/help.asp")
	End Sub
	
	Private Sub lblAbout_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblAbout.LinkClicked
		Dim frm As New frmAbout()
		frm.ShowDialog()
		frm.Dispose()
	End Sub
	
	Private Sub frmMain_Free_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        Me.Width = 528
        Me.Height = 323
	End Sub
	
	Private Sub lblPRO_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblPRO.LinkClicked
		' frmMain_Free_Closing is called directly with Nothing for its event arguments, so that
		' handler must cope with a null e on this path.
		mGlobals.gb_TimedVersion = True
		Call mTrialVersion.UseTimedVersion(True)
		MsgBox("This instance will be a timed 2 minute session of Countdown PRO that will allow you to view the many features available compared to the Free version.", MsgBoxStyle.Information, "Timed Version")
		frmMain_Free_Closing(sender, Nothing)
		b_Dispose = True
		Me.Dispose()
	End Sub
	
	'set default values
	' if no registry values are found
	Private Sub ReadDefaultRegistry()
		' These fixed values replace every setting read from the registry. The CInt calls on
		' string literals just yield the plain integers shown.
		mGlobals.gb_ResetAllTimers = False
		mGlobals.gb_RememberNamesTimesSounds = True
		mGlobals.gb_ShowPostCount = True
		mGlobals.gb_TopMost = False
		mGlobals.gi_DelayPostCount = CInt("1")
		mGlobals.gi_Opacity = CInt("100")
		'Last or Center Screen
		mGlobals.gb_CenterWindow = True
		' Centering and last-position are set as an opposite pair, with the stored position reset
		' to 0,0.
		mGlobals.gb_LastPosition = False
		mGlobals.gi_ScreenPositionX = CInt("0")
		mGlobals.gi_ScreenPositionY = CInt("0")
		mGlobals.gi_ScreenShotData = CInt("2")
		mGlobals.gi_DisplayCounts = CInt("7")
		mGlobals.gb_SoundReminder = True
	End Sub
End Class
