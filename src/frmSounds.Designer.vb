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

	'NOTE: The following procedure is required by the Windows Form Designer
	'It can be modified using the Windows Form Designer.  
	'Do not modify it using the code editor.
	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container
		Me.Label1 = New System.Windows.Forms.Label
		Me.lstSound = New System.Windows.Forms.ListBox
		Me.lblSave = New System.Windows.Forms.LinkLabel
		Me.lblDelete = New System.Windows.Forms.LinkLabel
		Me.lblClear = New System.Windows.Forms.LinkLabel
		Me.Label2 = New System.Windows.Forms.Label
		Me.txtSound = New System.Windows.Forms.TextBox
		Me.Label3 = New System.Windows.Forms.Label
		Me.txtFile = New System.Windows.Forms.TextBox
		Me.cmdFile = New System.Windows.Forms.Button
		Me.cmdPlay = New System.Windows.Forms.Button
		Me.cmdStop = New System.Windows.Forms.Button
		Me.chkLoop = New System.Windows.Forms.CheckBox
		Me.OpenFileDialog = New System.Windows.Forms.OpenFileDialog
		Me.tmrSoundPlay = New System.Windows.Forms.Timer(Me.components)
		Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
		Me.SuspendLayout()
		'
		'Label1
		'
		Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label1.Location = New System.Drawing.Point(8, 8)
		Me.Label1.Name = "Label1"
		Me.Label1.Size = New System.Drawing.Size(120, 16)
		Me.Label1.TabIndex = 0
		Me.Label1.Text = "Sounds"
		'
		'lstSound
		'
		Me.lstSound.Location = New System.Drawing.Point(8, 24)
		Me.lstSound.Name = "lstSound"
		Me.lstSound.Size = New System.Drawing.Size(120, 160)
		Me.lstSound.TabIndex = 1
		'
		'lblSave
		'
		Me.lblSave.Location = New System.Drawing.Point(8, 196)
		Me.lblSave.Name = "lblSave"
		Me.lblSave.Size = New System.Drawing.Size(32, 16)
		Me.lblSave.TabIndex = 2
		Me.lblSave.TabStop = True
		Me.lblSave.Text = "SAVE"
		'
		'lblDelete
		'
		Me.lblDelete.Location = New System.Drawing.Point(44, 196)
		Me.lblDelete.Name = "lblDelete"
		Me.lblDelete.Size = New System.Drawing.Size(44, 16)
		Me.lblDelete.TabIndex = 3
		Me.lblDelete.TabStop = True
		Me.lblDelete.Text = "DELETE"
		'
		'lblClear
		'
		Me.lblClear.Location = New System.Drawing.Point(92, 196)
		Me.lblClear.Name = "lblClear"
		Me.lblClear.Size = New System.Drawing.Size(36, 16)
		Me.lblClear.TabIndex = 4
		Me.lblClear.TabStop = True
		Me.lblClear.Text = "CLEAR"
		'
		'Label2
		'
		Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label2.Location = New System.Drawing.Point(140, 8)
		Me.Label2.Name = "Label2"
		Me.Label2.Size = New System.Drawing.Size(120, 16)
		Me.Label2.TabIndex = 5
		Me.Label2.Text = "Sound Name"
		'
		'txtSound
		'
		Me.txtSound.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtSound.Location = New System.Drawing.Point(140, 24)
		Me.txtSound.Name = "txtSound"
		Me.txtSound.Size = New System.Drawing.Size(196, 20)
		Me.txtSound.TabIndex = 6
		'
		'Label3
		'
		Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
		Me.Label3.Location = New System.Drawing.Point(140, 56)
		Me.Label3.Name = "Label3"
		Me.Label3.Size = New System.Drawing.Size(120, 16)
		Me.Label3.TabIndex = 7
		Me.Label3.Text = "Wave File"
		'
		'txtFile
		'
		Me.txtFile.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
		Me.txtFile.Location = New System.Drawing.Point(140, 72)
		Me.txtFile.Name = "txtFile"
		Me.txtFile.Size = New System.Drawing.Size(168, 20)
		Me.txtFile.TabIndex = 8
		'
		'cmdFile
		'
		Me.cmdFile.Location = New System.Drawing.Point(312, 71)
		Me.cmdFile.Name = "cmdFile"
		Me.cmdFile.Size = New System.Drawing.Size(24, 22)
		Me.cmdFile.TabIndex = 9
		Me.cmdFile.Text = "..."
		Me.ToolTip.SetToolTip(Me.cmdFile, "Browse for a wave file")
		'
		'cmdPlay
		'
		Me.cmdPlay.Location = New System.Drawing.Point(140, 104)
		Me.cmdPlay.Name = "cmdPlay"
		Me.cmdPlay.Size = New System.Drawing.Size(52, 23)
		Me.cmdPlay.TabIndex = 10
		Me.cmdPlay.Text = "Play"
		'
		'cmdStop
		'
		Me.cmdStop.Location = New System.Drawing.Point(196, 104)
		Me.cmdStop.Name = "cmdStop"
		Me.cmdStop.Size = New System.Drawing.Size(52, 23)
		Me.cmdStop.TabIndex = 11
		Me.cmdStop.Text = "Stop"
		'
		'chkLoop
		'
		Me.chkLoop.Location = New System.Drawing.Point(256, 106)
		Me.chkLoop.Name = "chkLoop"
		Me.chkLoop.Size = New System.Drawing.Size(80, 20)
		Me.chkLoop.TabIndex = 12
		Me.chkLoop.Text = "Loop"
		'
		'OpenFileDialog
		'
		Me.OpenFileDialog.DefaultExt = "wav"
		Me.OpenFileDialog.Filter = "Wave Files (*.wav)|*.wav"
		Me.OpenFileDialog.Title = "Select a Wave File"
		'
		'tmrSoundPlay
		'
		Me.tmrSoundPlay.Interval = 500
		'
		'frmSounds
		'
		Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
		Me.ClientSize = New System.Drawing.Size(432, 229)
		Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.lstSound, Me.lblSave, Me.lblDelete, Me.lblClear, Me.Label2, Me.txtSound, Me.Label3, Me.txtFile, Me.cmdFile, Me.cmdPlay, Me.cmdStop, Me.chkLoop})
		Me.MaximizeBox = False
		Me.MinimizeBox = False
		Me.Name = "frmSounds"
		Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
		Me.Text = "Sounds"
		Me.ResumeLayout(False)

	End Sub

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
