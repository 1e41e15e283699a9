Option Explicit On
Imports VB = Microsoft.VisualBasic
Imports System.ComponentModel
Imports System.IO
Partial Public Class frmSounds
	''' <summary>
	''' The leading "!" keeps this entry apart from user sounds, because txtSound_TextChanged
	''' refuses to save any name that starts with "!".
	''' </summary>
	Const cNewSound As String = "!New Sound!"
	Dim bRepeatWave As Boolean = False
	''' <summary>
	''' The player starts on the fourth record's file. cmdPlay_Click always sets Filename before it
	''' opens and plays, so this value only matters until the first preview.
	''' </summary>
	Dim PlayWave As New mSound.WaveFile(Sound.SOUD(4).Location)

	Public Sub New()
		InitializeComponent()
	End Sub

	Private Sub frmSounds_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
		Dim i As Short

		'Populate the list of sounds
		For i = 1 To Sound.SOU_DIAG.UBound
			'Add each to the list
			lstSound.Items.Add(Sound.SOUD(i).Name)
		Next i
		' The placeholder always comes last, after every record; lstSound_PopulateList keeps the
		' same order.
		lstSound.Items.Add(cNewSound)

		'Select the default choice.
		lstSound.SelectedItem = "<Default>"

	End Sub

	Private Sub lstSound_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles lstSound.SelectedIndexChanged
		Dim bFlag As Boolean = True

		'If nothing is selected, then clear the items from the form.
		If lstSound.SelectedItem = String.Empty Then
			'Disable some fields on the form because we don't need them right now.
			lblDelete.Enabled = False
			lblSave.Enabled = False
			txtSound.Enabled = False
			txtFile.Enabled = False
			cmdFile.Enabled = False
			cmdPlay.Enabled = False

			'Reset the fields to blank
			txtFile.Text = String.Empty
			txtSound.Text = String.Empty
			Exit Sub
		End If

		'If this is a default sound choice, then disable the delete button, since
		'it cannot be changed.

		Dim bFlag2 As Boolean = False

		If lstSound.SelectedItem = "<Default>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = "<Ring>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = "<TBell>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = "<Tele>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = "<Machine>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = cNewSound Then
			bFlag2 = True
		End If

		If bFlag2 = bFlag Then
			'Disable some fields on the form because we don't need them right now.
			lblDelete.Enabled = False
			lblSave.Enabled = False

			'Reset the fields to blank
			txtFile.Text = String.Empty
			txtSound.Text = String.Empty

			If lstSound.SelectedItem = cNewSound Then
				'Enable the text boxes for input.
				txtFile.Enabled = True
				txtSound.Enabled = True
				cmdFile.Enabled = True
				cmdPlay.Enabled = False

				mTextbox.HighlightText(txtFile)
			Else
				'Cannot change the default sound choices.
				txtFile.Enabled = False
				txtSound.Enabled = False
				cmdFile.Enabled = False

				' Play stays disabled while a preview is running; the timer re-enables it.
				If PlayWave.bPlaying = bFlag Then
					cmdPlay.Enabled = False
				Else
					cmdPlay.Enabled = True
				End If
			End If
		Else
			'Enable the delete button, and textboxes
			lblDelete.Enabled = True
			lblSave.Enabled = True
			txtSound.Enabled = True
			txtFile.Enabled = True
			cmdFile.Enabled = True

			Dim i As Short

			'Find out which sound is selected, and populate the fields.
			For i = 1 To Sound.SOU_DIAG.UBound
				'Find the corresponding sound file
				If Sound.SOUD(i).Name = lstSound.SelectedItem Then
					txtFile.Text = Sound.SOUD(i).Location
					Exit For
				End If
			Next i

			txtSound.Text = lstSound.SelectedItem

			If PlayWave.bPlaying = bFlag Then
				cmdPlay.Enabled = False
			Else
				cmdPlay.Enabled = True
			End If
		End If

	End Sub

	Private Sub lblClear_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblClear.LinkClicked
		'Clear the current selection
		mListbox.ClearSelection(lstSound)
	End Sub

	Private Sub cmdPlay_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdPlay.Click
		'If it is one of the sounds in the Sound File DB, then play
		'it by the sound index.  Otherwise, play the file.
		Dim i As Short

		' If no name matches, Index stays 0. Only the built-in branches below read it.
		Sound.SOU_DIAG.Index = 0

		For i = 1 To Sound.SOU_DIAG.UBound
			'Find the corresponding sound file
			If Sound.SOUD(i).Name = lstSound.SelectedItem Then
				Sound.SOU_DIAG.Index = i
				Exit For
			End If
		Next i

		Dim sFilename As String

		' Custom sounds play whatever is in the text box, even an unsaved edit.
		sFilename = txtFile.Text

		If lstSound.SelectedItem = "<Default>" Then
			Beep()
			Exit Sub
		ElseIf lstSound.SelectedItem = "<Ring>" Then
			sFilename = Sound.SOUD(Sound.SOU_DIAG.Index).Location
		ElseIf lstSound.SelectedItem = "<TBell>" Then
			sFilename = Sound.SOUD(Sound.SOU_DIAG.Index).Location
		ElseIf lstSound.SelectedItem = "<Tele>" Then
			sFilename = Sound.SOUD(Sound.SOU_DIAG.Index).Location
		ElseIf lstSound.SelectedItem = "<Machine>" Then
			sFilename = Sound.SOUD(Sound.SOU_DIAG.Index).Location

		Else
			If mString.CheckExtension(sFilename, ".WAV") = False Then
				MsgBox("Sound must be a wave file!", MsgBoxStyle.Critical, "WAV File Error!")
				mTextbox.HighlightText(txtFile)
				Exit Sub
			End If
		End If

		PlayWave.Filename = sFilename

		PlayWave.OpenFile()
		PlayWave.Play()
		' Play stays disabled until tmrSoundPlay sees that playback has ended.
		cmdPlay.Enabled = False

		'Start the timer to ensure the play button gets reset.
		tmrSoundPlay.Enabled = True

	End Sub

	Private Sub chkLoop_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles chkLoop.CheckedChanged
		'While ticked, tmrSoundPlay plays the wave again each time it ends.
		bRepeatWave = chkLoop.Checked
	End Sub

	Private Sub cmdFile_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdFile.Click
		Dim bFlag As Boolean = True

		Dim sFilename As String
		Dim sExt As String

		'Display the open file dialog
		OpenFileDialog.ShowDialog()

		sFilename = OpenFileDialog.FileName

		'If the file exists, then copy the name into the textbox
		If mFile.Exists(sFilename) = True Then
			'Make sure it is a .WAV file!
			sExt = UCase(Microsoft.VisualBasic.Right(sFilename, 4))
			' The extension test ignores case, because the last four characters are upper-cased
			' first.
			If sExt = ".WAV" Then
				txtFile.Text = sFilename
				'Select the Sound text box
				mTextbox.HighlightText(txtSound)
				If PlayWave.bPlaying = bFlag Then
					cmdPlay.Enabled = False
				Else
					cmdPlay.Enabled = True
				End If
			Else
				MsgBox("Sound must be a wave file!", MsgBoxStyle.Critical, "WAV File Error!")
			End If
		End If
	End Sub

	Private Sub txtFile_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtFile.TextChanged
		Dim bFlag As Boolean = True
		Dim bFlag2 As Boolean = False

		'Determine whether we enable the test sound button
		Dim sFile As String

		sFile = Trim(txtFile.Text)

		'If it is one of the built-in sounds, then set the flag
		If lstSound.SelectedItem = "<Default>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = "<Ring>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = "<TBell>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = "<Tele>" Then
			bFlag2 = True
		ElseIf lstSound.SelectedItem = "<Machine>" Then
			bFlag2 = True
		End If

		'Next, if the file exists, is a WAV file, 
		If bFlag2 = False Then
			If mFile.Exists(sFile) = bFlag Then
				If mString.CheckExtension(sFile, "WAV") = bFlag Then
					bFlag2 = True
				End If
			End If
		End If

		'Now test to set the enabled flag of the test sound button.
		'The file is a good one, so enable the test sound button
		cmdPlay.Enabled = bFlag2

		' This runs on every change to txtFile, including assignments from code. The warning shows
		' only when the play button was just enabled and the path matches no record's Location;
		' every other branch clears bDisplay. A record's own path, as set on selection, never
		' triggers it, but a new file picked through cmdFile does.
		If gb_SoundReminder = bFlag Then
			'If we use a file, make sure that it is a WAV file.
			'If they select one of the sounds from the list, then don't display the WAV warning.
			Dim bDisplay As Boolean = True
			Dim i As Integer
			If bFlag2 = bFlag Then
				For i = 1 To Sound.SOU_DIAG.UBound
					'If the location matches a built-in sound, then don't display
					If sFile = Sound.SOUD(i).Location Then
						bDisplay = False
						Exit For
					End If
				Next i
			ElseIf mFile.Exists(sFile) = bFlag Then
				'If it is not a WAV file, then don't display
				If mString.CheckExtension(sFile, "WAV") <> bFlag Then
					'No need to display
					bDisplay = False
				End If
			Else
				'No need to display, file doesn't exist
				bDisplay = False
			End If
			If bDisplay = bFlag Then
				Dim fWarn As New frmSound_Warn
				fWarn.ShowDialog()
			End If
		End If
	End Sub

	Private Sub cmdStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdStop.Click
		'Stop playing the sound, and the looping with it
		If tmrSoundPlay.Enabled = True Then
			tmrSoundPlay.Enabled = False
			cmdPlay.Enabled = True
		End If
		PlayWave.StopPlay()
	End Sub

	Private Sub tmrSoundPlay_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrSoundPlay.Tick
		' Once playback has finished, the wave plays again while Loop is ticked; otherwise the
		' timer stops itself and re-enables Play.
		If PlayWave.bPlaying <> True Then
			If bRepeatWave = True Then
				PlayWave.Play()
			Else
				tmrSoundPlay.Enabled = False
				cmdPlay.Enabled = True
			End If
		End If
	End Sub

	Private Sub txtSound_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles txtSound.TextChanged
		Dim bFlag As Boolean = True

		'Determine whether we can press the save button, based upon the file and sound name
		'From the txtSound, get the sound name...make sure it isn't trivial or an prefabricated sound name
		'From the txtFile, we get the file path, make sure it is a ".WAV" file.

		Dim sSound As String
		Dim bSave As Boolean

		sSound = txtSound.Text

		bSave = True

		'See that it is a wave file
		If mString.CheckExtension(txtFile.Text, ".WAV") = False Then
			bSave = False
		End If

		'Make sure the sound is not empty
		If mString.IsEmpty(sSound) = bFlag Then
			bSave = False
		End If

		'Make sure it doesn't start with any '<' or '!'
		If Microsoft.VisualBasic.Left(sSound, 1) = "<" Then
			bSave = False
		ElseIf Microsoft.VisualBasic.Left(sSound, 1) = "!" Then
			bSave = False
		End If

		If sSound = "<Default>" Then
			bSave = False
		ElseIf sSound = "<Ring>" Then
			bSave = False
		ElseIf sSound = "<TBell>" Then
			bSave = False
		ElseIf sSound = "<Tele>" Then
			bSave = False
		ElseIf sSound = "<Machine>" Then
			bSave = False
		End If

		' Delete follows the same rule as Save, but lblDelete_LinkClicked still refuses built-ins
		' and cNewSound on its own.
		lblSave.Enabled = bSave
		lblDelete.Enabled = bSave

	End Sub

	Private Sub lblSave_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblSave.LinkClicked
		Dim lRecordNum As Object
		Dim sFile As String
		Dim sSound As String

		sFile = txtFile.Text
		sSound = txtSound.Text

		'Make sure that the file exists and is a wave file.
		If mFile.Exists(sFile) = False Then
			MsgBox("Please enter a valid file name!", MsgBoxStyle.Critical, "WAV File Error!")
			mTextbox.HighlightText(txtFile)
			Exit Sub
		End If

		If mString.CheckExtension(sFile, ".WAV") = False Then
			MsgBox("Sound must be a wave file!", MsgBoxStyle.Critical, "WAV File Error!")
			mTextbox.HighlightText(txtFile)
			Exit Sub
		End If

		' Records are found by the typed name, and -1 means none. Editing the name of a selected
		' sound therefore adds a new record instead of renaming the old one.
		lRecordNum = Sound.RecordExists(sSound, False)
		If lRecordNum > -1 Then
			'Modify the existing record.
			Sound.SOUD(lRecordNum).Name = sSound
			Sound.SOUD(lRecordNum).Location = sFile
		Else
			'Record does not exist, add a new one if we can.
			If Sound.SOU_DIAG.UBound >= 99 Then
				MsgBox("You have reached the maximum alloted sound file space." & NL(2) _
				& "Please delete an existing sound in order to add another one.", MsgBoxStyle.Exclamation, "Sound File Space")
				Exit Sub
			End If
			'Otherwise, increment the upper bound
			Sound.SOU_DIAG.UBound = Sound.SOU_DIAG.UBound + 1

			Sound.SOUD(Sound.SOU_DIAG.UBound).Name = sSound
			Sound.SOUD(Sound.SOU_DIAG.UBound).Location = sFile

		End If

		'Save the sound database
		Sound.SaveData(False)

		Beep()

		'Populate the list of sounds
		lstSound_PopulateList()

	End Sub

	Private Sub lblDelete_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles lblDelete.LinkClicked
		Dim bFlag As Boolean = True, bDelete As Boolean
		Dim i As Integer
		Dim lRecordNum As Object
		Dim sSound As String

		sSound = lstSound.Text

		bDelete = True

		If sSound = cNewSound Then
			bDelete = False
		ElseIf sSound = "<Default>" Then
			bDelete = False
		ElseIf sSound = "<Ring>" Then
			bDelete = False
		ElseIf sSound = "<TBell>" Then
			bDelete = False
		ElseIf sSound = "<Tele>" Then
			bDelete = False
		ElseIf sSound = "<Machine>" Then
			bDelete = False
		End If

		' Built-ins and the placeholder are never deleted, even if lblDelete is enabled.
		If bDelete = False Then Exit Sub

		'Find the corresponding sound in the db, using sound name
		lRecordNum = Sound.RecordExists(sSound, False)

		If lRecordNum > -1 Then
			'Delete the record
			Sound.DeleteRecord(lRecordNum)

			'Save the results
			Sound.SaveData(False)

			Beep()

			'Now update the sound list.
			lstSound_PopulateList()

			'Blank the edit fields
			txtFile.Text = String.Empty
			txtSound.Text = String.Empty
		End If

		'If there are any link to the sound in the timer profiles, then we
		'have to delete them, and set them to default.
		bDelete = False
		For i = 1 To TimerProfile.TPR_DIAG.UBound
			If TimerProfile.TPRD(i).Sound = sSound Then
				'Delete the sound
				TimerProfile.TPRD(i).Sound = "<Default>"
				bDelete = True
			End If
		Next i

		If bDelete = bFlag Then
			TimerProfile.SaveData(False)
		End If

	End Sub

	Private Function lstSound_PopulateList()
		Dim i As Short
		'Kill the old list
		lstSound.Items.Clear()

		For i = 1 To Sound.SOU_DIAG.UBound
			'Add each to the list
			lstSound.Items.Add(Sound.SOUD(i).Name)
		Next i
		lstSound.Items.Add(cNewSound)
	End Function

	Private Sub frmSounds_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Resize
		' The window size is fixed; any resize snaps back to 440 by 256.
		Me.Width = 440
		Me.Height = 256
	End Sub

	Private Sub frmSounds_Closing(ByVal sender As Object, ByVal e As System.ComponentModel.CancelEventArgs) Handles MyBase.Closing
		Dim bFlag As Boolean = True

		'If a sound is playing, then stop it from playing, and from looping.
		tmrSoundPlay.Enabled = False
		If PlayWave.bPlaying = bFlag Then
			'Stop it
			PlayWave.StopPlay()
		End If

	End Sub

End Class
