Partial Class frmAlarm
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overloads Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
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
        Me.lstAlarm = New System.Windows.Forms.ListBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtName = New System.Windows.Forms.TextBox
        Me.Label1 = New System.Windows.Forms.Label
        Me.txtHour = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtMinute = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboAMPM = New System.Windows.Forms.ComboBox
        Me.optOn = New System.Windows.Forms.RadioButton
        Me.optOff = New System.Windows.Forms.RadioButton
        Me.Label6 = New System.Windows.Forms.Label
        Me.chkMonday = New System.Windows.Forms.CheckBox
        Me.chkTuesday = New System.Windows.Forms.CheckBox
        Me.chkWednesday = New System.Windows.Forms.CheckBox
        Me.chkThursday = New System.Windows.Forms.CheckBox
        Me.chkFriday = New System.Windows.Forms.CheckBox
        Me.chkSaturday = New System.Windows.Forms.CheckBox
        Me.chkSunday = New System.Windows.Forms.CheckBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboSound = New System.Windows.Forms.ComboBox
        Me.cmdPlay = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmdColor = New System.Windows.Forms.Button
        Me.TestBox = New System.Windows.Forms.GroupBox
        Me.lblSave = New System.Windows.Forms.LinkLabel
        Me.lblDelete = New System.Windows.Forms.LinkLabel
        Me.lblClear = New System.Windows.Forms.LinkLabel
        Me.lblSnapShot = New System.Windows.Forms.Button
        Me.lblChange = New System.Windows.Forms.LinkLabel
        Me.ColorDialog = New System.Windows.Forms.ColorDialog
        Me.tmrSoundPlay = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lstAlarm
        '
        Me.lstAlarm.Location = New System.Drawing.Point(8, 8)
        Me.lstAlarm.Name = "lstAlarm"
        Me.lstAlarm.Size = New System.Drawing.Size(144, 212)
        Me.lstAlarm.TabIndex = 1
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(168, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(88, 16)
        Me.Label4.TabIndex = 2
        Me.Label4.Text = "<Enter> Name"
        '
        'txtName
        '
        Me.txtName.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtName.Location = New System.Drawing.Point(168, 24)
        Me.txtName.Name = "txtName"
        Me.txtName.Size = New System.Drawing.Size(152, 20)
        Me.txtName.TabIndex = 3
        Me.txtName.Text = ""
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(168, 56)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(32, 16)
        Me.Label1.TabIndex = 4
        Me.Label1.Text = "Hour"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtHour
        '
        Me.txtHour.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtHour.Location = New System.Drawing.Point(168, 72)
        Me.txtHour.MaxLength = 2
        Me.txtHour.Name = "txtHour"
        Me.txtHour.Size = New System.Drawing.Size(32, 20)
        Me.txtHour.TabIndex = 5
        Me.txtHour.Text = "6"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(208, 56)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 16)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "Min"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'txtMinute
        '
        Me.txtMinute.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtMinute.Location = New System.Drawing.Point(208, 72)
        Me.txtMinute.MaxLength = 2
        Me.txtMinute.Name = "txtMinute"
        Me.txtMinute.Size = New System.Drawing.Size(32, 20)
        Me.txtMinute.TabIndex = 7
        Me.txtMinute.Text = "00"
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(248, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(48, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "AM/PM"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboAMPM
        '
        Me.cboAMPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAMPM.Location = New System.Drawing.Point(248, 72)
        Me.cboAMPM.Name = "cboAMPM"
        Me.cboAMPM.Size = New System.Drawing.Size(48, 21)
        Me.cboAMPM.TabIndex = 9
        '
        'optOn
        '
        Me.optOn.Location = New System.Drawing.Point(168, 100)
        Me.optOn.Name = "optOn"
        Me.optOn.Size = New System.Drawing.Size(48, 16)
        Me.optOn.TabIndex = 10
        Me.optOn.Text = "On"
        '
        'optOff
        '
        Me.optOff.Checked = True
        Me.optOff.Location = New System.Drawing.Point(224, 100)
        Me.optOff.Name = "optOff"
        Me.optOff.Size = New System.Drawing.Size(48, 16)
        Me.optOff.TabIndex = 11
        Me.optOff.TabStop = True
        Me.optOff.Text = "Off"
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(168, 124)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(40, 16)
        Me.Label6.TabIndex = 12
        Me.Label6.Text = "Days"
        '
        'chkMonday
        '
        Me.chkMonday.Location = New System.Drawing.Point(168, 140)
        Me.chkMonday.Name = "chkMonday"
        Me.chkMonday.Size = New System.Drawing.Size(32, 16)
        Me.chkMonday.TabIndex = 13
        Me.chkMonday.Text = "M"
        Me.ToolTip.SetToolTip(Me.chkMonday, "Monday")
        '
        'chkTuesday
        '
        Me.chkTuesday.Location = New System.Drawing.Point(200, 140)
        Me.chkTuesday.Name = "chkTuesday"
        Me.chkTuesday.Size = New System.Drawing.Size(32, 16)
        Me.chkTuesday.TabIndex = 14
        Me.chkTuesday.Text = "T"
        Me.ToolTip.SetToolTip(Me.chkTuesday, "Tuesday")
        '
        'chkWednesday
        '
        Me.chkWednesday.Location = New System.Drawing.Point(232, 140)
        Me.chkWednesday.Name = "chkWednesday"
        Me.chkWednesday.Size = New System.Drawing.Size(32, 16)
        Me.chkWednesday.TabIndex = 15
        Me.chkWednesday.Text = "W"
        Me.ToolTip.SetToolTip(Me.chkWednesday, "Wednesday")
        '
        'chkThursday
        '
        Me.chkThursday.Location = New System.Drawing.Point(264, 140)
        Me.chkThursday.Name = "chkThursday"
        Me.chkThursday.Size = New System.Drawing.Size(32, 16)
        Me.chkThursday.TabIndex = 16
        Me.chkThursday.Text = "T"
        Me.ToolTip.SetToolTip(Me.chkThursday, "Thursday")
        '
        'chkFriday
        '
        Me.chkFriday.Location = New System.Drawing.Point(296, 140)
        Me.chkFriday.Name = "chkFriday"
        Me.chkFriday.Size = New System.Drawing.Size(32, 16)
        Me.chkFriday.TabIndex = 17
        Me.chkFriday.Text = "F"
        Me.ToolTip.SetToolTip(Me.chkFriday, "Friday")
        '
        'chkSaturday
        '
        Me.chkSaturday.Location = New System.Drawing.Point(328, 140)
        Me.chkSaturday.Name = "chkSaturday"
        Me.chkSaturday.Size = New System.Drawing.Size(32, 16)
        Me.chkSaturday.TabIndex = 18
        Me.chkSaturday.Text = "S"
        Me.ToolTip.SetToolTip(Me.chkSaturday, "Saturday")
        '
        'chkSunday
        '
        Me.chkSunday.Location = New System.Drawing.Point(360, 140)
        Me.chkSunday.Name = "chkSunday"
        Me.chkSunday.Size = New System.Drawing.Size(40, 16)
        Me.chkSunday.TabIndex = 19
        Me.chkSunday.Text = "Su"
        Me.ToolTip.SetToolTip(Me.chkSunday, "Sunday")
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(336, 8)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(40, 16)
        Me.Label5.TabIndex = 20
        Me.Label5.Text = "Sound"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboSound
        '
        Me.cboSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSound.Location = New System.Drawing.Point(336, 24)
        Me.cboSound.Name = "cboSound"
        Me.cboSound.Size = New System.Drawing.Size(128, 21)
        Me.cboSound.Sorted = True
        Me.cboSound.TabIndex = 21
        '
        'cmdPlay
        '
        Me.cmdPlay.Location = New System.Drawing.Point(336, 48)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.Size = New System.Drawing.Size(60, 24)
        Me.cmdPlay.TabIndex = 22
        Me.cmdPlay.Text = "Play"
        '
        'cmdStop
        '
        Me.cmdStop.Location = New System.Drawing.Point(404, 48)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(60, 24)
        Me.cmdStop.TabIndex = 23
        Me.cmdStop.Text = "Stop"
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(336, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 24
        Me.Label7.Text = "Color"
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cmdColor
        '
        Me.cmdColor.BackColor = System.Drawing.Color.MidnightBlue
        Me.cmdColor.Location = New System.Drawing.Point(336, 96)
        Me.cmdColor.Name = "cmdColor"
        Me.cmdColor.Size = New System.Drawing.Size(40, 24)
        Me.cmdColor.TabIndex = 25
        '
        'TestBox
        '
        Me.TestBox.Location = New System.Drawing.Point(384, 88)
        Me.TestBox.Name = "TestBox"
        Me.TestBox.Size = New System.Drawing.Size(80, 32)
        Me.TestBox.TabIndex = 26
        Me.TestBox.TabStop = False
        '
        'lblSave
        '
        Me.lblSave.Location = New System.Drawing.Point(168, 176)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(48, 16)
        Me.lblSave.TabIndex = 27
        Me.lblSave.TabStop = True
        Me.lblSave.Text = "Save"
        '
        'lblDelete
        '
        Me.lblDelete.Location = New System.Drawing.Point(224, 176)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(48, 16)
        Me.lblDelete.TabIndex = 28
        Me.lblDelete.TabStop = True
        Me.lblDelete.Text = "Delete"
        '
        'lblClear
        '
        Me.lblClear.Location = New System.Drawing.Point(280, 176)
        Me.lblClear.Name = "lblClear"
        Me.lblClear.Size = New System.Drawing.Size(48, 16)
        Me.lblClear.TabIndex = 29
        Me.lblClear.TabStop = True
        Me.lblClear.Text = "Clear"
        '
        'lblSnapShot
        '
        Me.lblSnapShot.Location = New System.Drawing.Point(392, 172)
        Me.lblSnapShot.Name = "lblSnapShot"
        Me.lblSnapShot.Size = New System.Drawing.Size(72, 24)
        Me.lblSnapShot.TabIndex = 30
        Me.lblSnapShot.Text = "Snapshot"
        '
        'lblChange
        '
        Me.lblChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.Location = New System.Drawing.Point(288, 208)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(64, 16)
        Me.lblChange.TabIndex = 31
        Me.lblChange.TabStop = True
        Me.lblChange.Text = "CHANGE"
        '
        'tmrSoundPlay
        '
        Me.tmrSoundPlay.Interval = 250
        '
        'frmAlarm
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(472, 230)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblChange, Me.lblSnapShot, Me.lblClear, Me.lblDelete, Me.lblSave, Me.TestBox, Me.cmdColor, Me.Label7, Me.cmdStop, Me.cmdPlay, Me.cboSound, Me.Label5, Me.chkSunday, Me.chkSaturday, Me.chkFriday, Me.chkThursday, Me.chkWednesday, Me.chkTuesday, Me.chkMonday, Me.Label6, Me.optOff, Me.optOn, Me.cboAMPM, Me.Label3, Me.txtMinute, Me.Label2, Me.txtHour, Me.Label1, Me.txtName, Me.Label4, Me.lstAlarm})
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAlarm"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Alarm Settings"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents lstAlarm As System.Windows.Forms.ListBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtName As System.Windows.Forms.TextBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtHour As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents txtMinute As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboAMPM As System.Windows.Forms.ComboBox
    Friend WithEvents optOn As System.Windows.Forms.RadioButton
    Friend WithEvents optOff As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents chkMonday As System.Windows.Forms.CheckBox
    Friend WithEvents chkTuesday As System.Windows.Forms.CheckBox
    Friend WithEvents chkWednesday As System.Windows.Forms.CheckBox
    Friend WithEvents chkThursday As System.Windows.Forms.CheckBox
    Friend WithEvents chkFriday As System.Windows.Forms.CheckBox
    Friend WithEvents chkSaturday As System.Windows.Forms.CheckBox
    Friend WithEvents chkSunday As System.Windows.Forms.CheckBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents cboSound As System.Windows.Forms.ComboBox
    Friend WithEvents cmdPlay As System.Windows.Forms.Button
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents cmdColor As System.Windows.Forms.Button
    Friend WithEvents TestBox As System.Windows.Forms.GroupBox
    Friend WithEvents lblSave As System.Windows.Forms.LinkLabel
    Friend WithEvents lblDelete As System.Windows.Forms.LinkLabel
    Friend WithEvents lblClear As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSnapShot As System.Windows.Forms.Button
    Friend WithEvents lblChange As System.Windows.Forms.LinkLabel
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents tmrSoundPlay As System.Windows.Forms.Timer
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip

End Class
