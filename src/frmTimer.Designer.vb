Option Explicit On

Partial Public Class frmTimer
    Inherits System.Windows.Forms.Form

#Region "Windows Form Designer generated code"

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Me.Label6 = New System.Windows.Forms.Label
        Me.lstTimer = New System.Windows.Forms.ListBox
        Me.lblSave = New System.Windows.Forms.LinkLabel
        Me.lblDelete = New System.Windows.Forms.LinkLabel
        Me.lblClear = New System.Windows.Forms.LinkLabel
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.TestBox = New System.Windows.Forms.GroupBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHour = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMinute = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.txtSecond = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.optUp = New System.Windows.Forms.RadioButton
        Me.optDown = New System.Windows.Forms.RadioButton
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboSound = New System.Windows.Forms.ComboBox
        Me.cmdPlay = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.chkStartDelay = New System.Windows.Forms.CheckBox
        Me.lblStartDelay = New System.Windows.Forms.Label
        Me.cboStartDelay = New System.Windows.Forms.NumericUpDown
        Me.lblStartDelaySecs = New System.Windows.Forms.Label
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmdColor = New System.Windows.Forms.Button
        Me.lblSnapShot = New System.Windows.Forms.Button
        Me.lblRevert = New System.Windows.Forms.LinkLabel
        Me.lblChange = New System.Windows.Forms.LinkLabel
        Me.ColorDialog = New System.Windows.Forms.ColorDialog
        Me.tmrSoundPlay = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TestBox.SuspendLayout()
        CType(Me.cboStartDelay, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(8, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(120, 16)
        Me.Label6.TabIndex = 0
        Me.Label6.Text = "Profiles"
        '
        'lstTimer
        '
        Me.lstTimer.Location = New System.Drawing.Point(8, 24)
        Me.lstTimer.Name = "lstTimer"
        Me.lstTimer.Size = New System.Drawing.Size(120, 160)
        Me.lstTimer.TabIndex = 1
        '
        'lblSave
        '
        Me.lblSave.Location = New System.Drawing.Point(8, 192)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(32, 16)
        Me.lblSave.TabIndex = 2
        Me.lblSave.TabStop = True
        Me.lblSave.Text = "SAVE"
        '
        'lblDelete
        '
        Me.lblDelete.Location = New System.Drawing.Point(44, 192)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(44, 16)
        Me.lblDelete.TabIndex = 3
        Me.lblDelete.TabStop = True
        Me.lblDelete.Text = "DELETE"
        '
        'lblClear
        '
        Me.lblClear.Location = New System.Drawing.Point(92, 192)
        Me.lblClear.Name = "lblClear"
        Me.lblClear.Size = New System.Drawing.Size(36, 16)
        Me.lblClear.TabIndex = 4
        Me.lblClear.TabStop = True
        Me.lblClear.Text = "CLEAR"
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(136, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(80, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Name"
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Location = New System.Drawing.Point(136, 24)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(232, 20)
        Me.txtName.TabIndex = 6
        '
        'TestBox
        '
        Me.TestBox.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.txtHour, Me.Label2, Me.txtMinute, Me.Label3, Me.txtSecond, Me.Label8, Me.optUp, Me.optDown})
        Me.TestBox.Location = New System.Drawing.Point(136, 52)
        Me.TestBox.Name = "TestBox"
        Me.TestBox.Size = New System.Drawing.Size(232, 64)
        Me.TestBox.TabIndex = 7
        Me.TestBox.TabStop = False
        Me.TestBox.Text = "Time"
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(36, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Hour"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtHour
        '
        Me.txtHour.Location = New System.Drawing.Point(8, 32)
        Me.txtHour.Name = "txtHour"
        Me.txtHour.Size = New System.Drawing.Size(36, 20)
        Me.txtHour.TabIndex = 1
        Me.txtHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(48, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(36, 16)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "Min"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtMinute
        '
        Me.txtMinute.Location = New System.Drawing.Point(48, 32)
        Me.txtMinute.Name = "txtMinute"
        Me.txtMinute.Size = New System.Drawing.Size(36, 20)
        Me.txtMinute.TabIndex = 3
        Me.txtMinute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(88, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(36, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Sec"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtSecond
        '
        Me.txtSecond.Location = New System.Drawing.Point(88, 32)
        Me.txtSecond.Name = "txtSecond"
        Me.txtSecond.Size = New System.Drawing.Size(36, 20)
        Me.txtSecond.TabIndex = 5
        Me.txtSecond.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(132, 16)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(48, 16)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "Count"
        '
        'optUp
        '
        Me.optUp.Checked = True
        Me.optUp.Location = New System.Drawing.Point(132, 34)
        Me.optUp.Name = "optUp"
        Me.optUp.Size = New System.Drawing.Size(44, 16)
        Me.optUp.TabIndex = 7
        Me.optUp.TabStop = True
        Me.optUp.Text = "Up"
        '
        'optDown
        '
        Me.optDown.Location = New System.Drawing.Point(180, 34)
        Me.optDown.Name = "optDown"
        Me.optDown.Size = New System.Drawing.Size(48, 16)
        Me.optDown.TabIndex = 8
        Me.optDown.Text = "Down"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(136, 128)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 8
        Me.Label5.Text = "Sound"
        '
        'cboSound
        '
        Me.cboSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSound.Location = New System.Drawing.Point(176, 124)
        Me.cboSound.Name = "cboSound"
        Me.cboSound.Size = New System.Drawing.Size(88, 21)
        Me.cboSound.TabIndex = 9
        '
        'cmdPlay
        '
        Me.cmdPlay.Location = New System.Drawing.Point(268, 123)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.Size = New System.Drawing.Size(48, 23)
        Me.cmdPlay.TabIndex = 10
        Me.cmdPlay.Text = "Play"
        '
        'cmdStop
        '
        Me.cmdStop.Location = New System.Drawing.Point(320, 123)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(48, 23)
        Me.cmdStop.TabIndex = 11
        Me.cmdStop.Text = "Stop"
        '
        'chkStartDelay
        '
        Me.chkStartDelay.Location = New System.Drawing.Point(136, 156)
        Me.chkStartDelay.Name = "chkStartDelay"
        Me.chkStartDelay.Size = New System.Drawing.Size(80, 20)
        Me.chkStartDelay.TabIndex = 12
        Me.chkStartDelay.Text = "Start Delay"
        '
        'lblStartDelay
        '
        Me.lblStartDelay.Enabled = False
        Me.lblStartDelay.Location = New System.Drawing.Point(216, 159)
        Me.lblStartDelay.Name = "lblStartDelay"
        Me.lblStartDelay.Size = New System.Drawing.Size(40, 16)
        Me.lblStartDelay.TabIndex = 13
        Me.lblStartDelay.Text = "Start in"
        '
        'cboStartDelay
        '
        Me.cboStartDelay.Enabled = False
        Me.cboStartDelay.Location = New System.Drawing.Point(256, 156)
        Me.cboStartDelay.Maximum = New Decimal(New Integer() {999, 0, 0, 0})
        Me.cboStartDelay.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.cboStartDelay.Name = "cboStartDelay"
        Me.cboStartDelay.Size = New System.Drawing.Size(48, 20)
        Me.cboStartDelay.TabIndex = 14
        Me.cboStartDelay.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cboStartDelay.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblStartDelaySecs
        '
        Me.lblStartDelaySecs.Enabled = False
        Me.lblStartDelaySecs.Location = New System.Drawing.Point(308, 159)
        Me.lblStartDelaySecs.Name = "lblStartDelaySecs"
        Me.lblStartDelaySecs.Size = New System.Drawing.Size(60, 16)
        Me.lblStartDelaySecs.TabIndex = 15
        Me.lblStartDelaySecs.Text = "seconds"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(136, 190)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(36, 16)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "Color"
        '
        'cmdColor
        '
        Me.cmdColor.BackColor = System.Drawing.Color.Black
        Me.cmdColor.Location = New System.Drawing.Point(172, 186)
        Me.cmdColor.Name = "cmdColor"
        Me.cmdColor.Size = New System.Drawing.Size(28, 23)
        Me.cmdColor.TabIndex = 17
        Me.ToolTip.SetToolTip(Me.cmdColor, "Background color")
        '
        'lblSnapShot
        '
        Me.lblSnapShot.Location = New System.Drawing.Point(208, 186)
        Me.lblSnapShot.Name = "lblSnapShot"
        Me.lblSnapShot.Size = New System.Drawing.Size(64, 23)
        Me.lblSnapShot.TabIndex = 18
        Me.lblSnapShot.Text = "Snapshot"
        Me.ToolTip.SetToolTip(Me.lblSnapShot, "Load the timer's current settings")
        '
        'lblRevert
        '
        Me.lblRevert.Location = New System.Drawing.Point(136, 218)
        Me.lblRevert.Name = "lblRevert"
        Me.lblRevert.Size = New System.Drawing.Size(56, 16)
        Me.lblRevert.TabIndex = 19
        Me.lblRevert.TabStop = True
        Me.lblRevert.Text = "REVERT"
        Me.ToolTip.SetToolTip(Me.lblRevert, "Load the saved profile again")
        '
        'lblChange
        '
        Me.lblChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.Location = New System.Drawing.Point(200, 218)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(64, 16)
        Me.lblChange.TabIndex = 20
        Me.lblChange.TabStop = True
        Me.lblChange.Text = "CHANGE"
        Me.ToolTip.SetToolTip(Me.lblChange, "Copy these settings into the timer")
        '
        'tmrSoundPlay
        '
        Me.tmrSoundPlay.Interval = 500
        '
        'frmTimer
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(480, 244)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label6, Me.lstTimer, Me.lblSave, Me.lblDelete, Me.lblClear, Me.Label4, Me.txtName, Me.TestBox, Me.Label5, Me.cboSound, Me.cmdPlay, Me.cmdStop, Me.chkStartDelay, Me.lblStartDelay, Me.cboStartDelay, Me.lblStartDelaySecs, Me.Label7, Me.cmdColor, Me.lblSnapShot, Me.lblRevert, Me.lblChange})
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmTimer"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Timer Settings"
        Me.TestBox.ResumeLayout(False)
        CType(Me.cboStartDelay, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents optDown As System.Windows.Forms.RadioButton
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents lblChange As System.Windows.Forms.LinkLabel
    Friend WithEvents cboSound As System.Windows.Forms.ComboBox
    Friend WithEvents txtHour As System.Windows.Forms.TextBox
    Friend WithEvents txtMinute As System.Windows.Forms.TextBox
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents lblDelete As System.Windows.Forms.LinkLabel
    Friend WithEvents lblClear As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSave As System.Windows.Forms.LinkLabel
    Friend WithEvents lblRevert As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents cmdPlay As System.Windows.Forms.Button
    Friend WithEvents tmrSoundPlay As System.Windows.Forms.Timer
    Friend WithEvents lstTimer As System.Windows.Forms.ListBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblSnapShot As System.Windows.Forms.Button
    Friend WithEvents txtSecond As System.Windows.Forms.TextBox
    Friend WithEvents optUp As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TestBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblStartDelay As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents chkStartDelay As System.Windows.Forms.CheckBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents cmdColor As System.Windows.Forms.Button
    Friend WithEvents cboStartDelay As System.Windows.Forms.NumericUpDown
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblStartDelaySecs As System.Windows.Forms.Label
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

#End Region

End Class
