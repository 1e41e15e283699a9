Option Explicit On 
Imports VB = Microsoft.VisualBasic
Partial Class frmSounds
	Inherits System.Windows.Forms.Form

	'Form overrides dispose to clean up the component list.
	Protected Overrides Sub Dispose(ByVal disposing As Boolean)
		If disposing Then
			If Not components Is Nothing Then
				components.Dispose()
			End If
		End If
		MyBase.Dispose(disposing)
	End Sub

	'Required by the Windows Form Designer
	Private components As System.ComponentModel.IContainer

	Friend WithEvents tmrSoundPlay As System.Windows.Forms.Timer
	Friend WithEvents lstSound As System.Windows.Forms.ListBox
	Friend WithEvents txtFile As System.Windows.Forms.TextBox
	Friend WithEvents cmdPlay As System.Windows.Forms.Button
	Friend WithEvents txtSound As System.Windows.Forms.TextBox
	Friend WithEvents cmdFile As System.Windows.Forms.Button
	Friend WithEvents chkLoop As System.Windows.Forms.CheckBox
	Friend WithEvents cmdStop As System.Windows.Forms.Button
	Friend WithEvents lblSave As System.Windows.Forms.LinkLabel
	Friend WithEvents lblClear As System.Windows.Forms.LinkLabel
	Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
	Friend WithEvents lblDelete As System.Windows.Forms.LinkLabel
	Friend WithEvents OpenFileDialog As System.Windows.Forms.OpenFileDialog
	Friend WithEvents Label1 As System.Windows.Forms.Label
	Friend WithEvents Label2 As System.Windows.Forms.Label
	Friend WithEvents Label3 As System.Windows.Forms.Label

End Class
