Partial Class frmDate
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
        Me.Label1 = New System.Windows.Forms.Label
        Me.lstDate = New System.Windows.Forms.ListBox
        Me.lblSave = New System.Windows.Forms.LinkLabel
        Me.lblDelete = New System.Windows.Forms.LinkLabel
        Me.lblClear = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtDate = New System.Windows.Forms.TextBox
        Me.TestBox = New System.Windows.Forms.GroupBox
        Me.optOn = New System.Windows.Forms.RadioButton
        Me.optOff = New System.Windows.Forms.RadioButton
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.cboDay = New System.Windows.Forms.ComboBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.cmdCalendar = New System.Windows.Forms.Button
        Me.Label6 = New System.Windows.Forms.Label
        Me.txtHour = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.txtMinute = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.cboAMPM = New System.Windows.Forms.ComboBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.cboSound = New System.Windows.Forms.ComboBox
        Me.cmdPlay = New System.Windows.Forms.Button
        Me.cmdStop = New System.Windows.Forms.Button
        Me.Label10 = New System.Windows.Forms.Label
        Me.txtNotes = New System.Windows.Forms.TextBox
        Me.chkHTML = New System.Windows.Forms.CheckBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.cmdColor = New System.Windows.Forms.Button
        Me.lblSnapShot = New System.Windows.Forms.Button
        Me.lblChange = New System.Windows.Forms.LinkLabel
        Me.lblSounded = New System.Windows.Forms.LinkLabel
        Me.ColorDialog = New System.Windows.Forms.ColorDialog
        Me.tmrSoundPlay = New System.Windows.Forms.Timer(Me.components)
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.TestBox.SuspendLayout()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(152, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Profiles"
        '
        'lstDate
        '
        Me.lstDate.Location = New System.Drawing.Point(8, 24)
        Me.lstDate.Name = "lstDate"
        Me.lstDate.Size = New System.Drawing.Size(152, 186)
        Me.lstDate.TabIndex = 1
        '
        'lblSave
        '
        Me.lblSave.Location = New System.Drawing.Point(8, 218)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(40, 16)
        Me.lblSave.TabIndex = 2
        Me.lblSave.TabStop = True
        Me.lblSave.Text = "SAVE"
        '
        'lblDelete
        '
        Me.lblDelete.Location = New System.Drawing.Point(56, 218)
        Me.lblDelete.Name = "lblDelete"
        Me.lblDelete.Size = New System.Drawing.Size(48, 16)
        Me.lblDelete.TabIndex = 3
        Me.lblDelete.TabStop = True
        Me.lblDelete.Text = "DELETE"
        '
        'lblClear
        '
        Me.lblClear.Location = New System.Drawing.Point(112, 218)
        Me.lblClear.Name = "lblClear"
        Me.lblClear.Size = New System.Drawing.Size(48, 16)
        Me.lblClear.TabIndex = 4
        Me.lblClear.TabStop = True
        Me.lblClear.Text = "CLEAR"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(176, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(80, 16)
        Me.Label2.TabIndex = 5
        Me.Label2.Text = "Name"
        '
        'txtDate
        '
        Me.txtDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtDate.Location = New System.Drawing.Point(176, 24)
        Me.txtDate.Name = "txtDate"
        Me.txtDate.Size = New System.Drawing.Size(184, 20)
        Me.txtDate.TabIndex = 6
        '
        'TestBox
        '
        Me.TestBox.Controls.AddRange(New System.Windows.Forms.Control() {Me.optOn, Me.optOff})
        Me.TestBox.Location = New System.Drawing.Point(368, 4)
        Me.TestBox.Name = "TestBox"
        Me.TestBox.Size = New System.Drawing.Size(148, 44)
        Me.TestBox.TabIndex = 7
        Me.TestBox.TabStop = False
        Me.TestBox.Text = "Reminder"
        '
        'optOn
        '
        Me.optOn.Location = New System.Drawing.Point(8, 18)
        Me.optOn.Name = "optOn"
        Me.optOn.Size = New System.Drawing.Size(56, 20)
        Me.optOn.TabIndex = 0
        Me.optOn.Text = "On"
        '
        'optOff
        '
        Me.optOff.Checked = True
        Me.optOff.Location = New System.Drawing.Point(72, 18)
        Me.optOff.Name = "optOff"
        Me.optOff.Size = New System.Drawing.Size(56, 20)
        Me.optOff.TabIndex = 1
        Me.optOff.TabStop = True
        Me.optOff.Text = "Off"
        '
        'Label3
        '
        Me.Label3.Location = New System.Drawing.Point(176, 56)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(88, 16)
        Me.Label3.TabIndex = 8
        Me.Label3.Text = "Month"
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(176, 72)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(88, 21)
        Me.cboMonth.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.Location = New System.Drawing.Point(272, 56)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(48, 16)
        Me.Label4.TabIndex = 10
        Me.Label4.Text = "Day"
        '
        'cboDay
        '
        Me.cboDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDay.Location = New System.Drawing.Point(272, 72)
        Me.cboDay.Name = "cboDay"
        Me.cboDay.Size = New System.Drawing.Size(48, 21)
        Me.cboDay.TabIndex = 11
        '
        'Label5
        '
        Me.Label5.Location = New System.Drawing.Point(328, 56)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(56, 16)
        Me.Label5.TabIndex = 12
        Me.Label5.Text = "Year"
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Location = New System.Drawing.Point(328, 72)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(56, 21)
        Me.cboYear.TabIndex = 13
        '
        'cmdCalendar
        '
        Me.cmdCalendar.Location = New System.Drawing.Point(392, 71)
        Me.cmdCalendar.Name = "cmdCalendar"
        Me.cmdCalendar.Size = New System.Drawing.Size(124, 23)
        Me.cmdCalendar.TabIndex = 14
        Me.cmdCalendar.Text = "Calendar"
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(176, 104)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 15
        Me.Label6.Text = "Hour"
        '
        'txtHour
        '
        Me.txtHour.Location = New System.Drawing.Point(176, 120)
        Me.txtHour.Name = "txtHour"
        Me.txtHour.Size = New System.Drawing.Size(32, 20)
        Me.txtHour.TabIndex = 16
        Me.txtHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(216, 104)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(32, 16)
        Me.Label8.TabIndex = 17
        Me.Label8.Text = "Min"
        '
        'txtMinute
        '
        Me.txtMinute.Location = New System.Drawing.Point(216, 120)
        Me.txtMinute.Name = "txtMinute"
        Me.txtMinute.Size = New System.Drawing.Size(32, 20)
        Me.txtMinute.TabIndex = 18
        Me.txtMinute.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(256, 104)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(48, 16)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "am/pm"
        '
        'cboAMPM
        '
        Me.cboAMPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAMPM.Location = New System.Drawing.Point(256, 120)
        Me.cboAMPM.Name = "cboAMPM"
        Me.cboAMPM.Size = New System.Drawing.Size(48, 21)
        Me.cboAMPM.TabIndex = 20
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(312, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(80, 16)
        Me.Label9.TabIndex = 21
        Me.Label9.Text = "Sound"
        '
        'cboSound
        '
        Me.cboSound.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboSound.Location = New System.Drawing.Point(312, 120)
        Me.cboSound.Name = "cboSound"
        Me.cboSound.Size = New System.Drawing.Size(96, 21)
        Me.cboSound.TabIndex = 22
        '
        'cmdPlay
        '
        Me.cmdPlay.Location = New System.Drawing.Point(412, 119)
        Me.cmdPlay.Name = "cmdPlay"
        Me.cmdPlay.Size = New System.Drawing.Size(50, 23)
        Me.cmdPlay.TabIndex = 23
        Me.cmdPlay.Text = "Play"
        '
        'cmdStop
        '
        Me.cmdStop.Location = New System.Drawing.Point(466, 119)
        Me.cmdStop.Name = "cmdStop"
        Me.cmdStop.Size = New System.Drawing.Size(50, 23)
        Me.cmdStop.TabIndex = 24
        Me.cmdStop.Text = "Stop"
        '
        'Label10
        '
        Me.Label10.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label10.Location = New System.Drawing.Point(176, 152)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 16)
        Me.Label10.TabIndex = 25
        Me.Label10.Text = "Notes"
        '
        'txtNotes
        '
        Me.txtNotes.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtNotes.Location = New System.Drawing.Point(176, 168)
        Me.txtNotes.MaxLength = 200
        Me.txtNotes.Multiline = True
        Me.txtNotes.Name = "txtNotes"
        Me.txtNotes.Size = New System.Drawing.Size(340, 36)
        Me.txtNotes.TabIndex = 26
        '
        'chkHTML
        '
        Me.chkHTML.Location = New System.Drawing.Point(176, 214)
        Me.chkHTML.Name = "chkHTML"
        Me.chkHTML.Size = New System.Drawing.Size(96, 20)
        Me.chkHTML.TabIndex = 27
        Me.chkHTML.Text = "HTML Alert"
        Me.ToolTip.SetToolTip(Me.chkHTML, "Open an HTML page when the reminder goes off")
        '
        'Label7
        '
        Me.Label7.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(280, 218)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(40, 16)
        Me.Label7.TabIndex = 28
        Me.Label7.Text = "Color"
        '
        'cmdColor
        '
        Me.cmdColor.BackColor = System.Drawing.Color.DarkGray
        Me.cmdColor.Location = New System.Drawing.Point(320, 213)
        Me.cmdColor.Name = "cmdColor"
        Me.cmdColor.Size = New System.Drawing.Size(32, 23)
        Me.cmdColor.TabIndex = 29
        Me.ToolTip.SetToolTip(Me.cmdColor, "Background color")
        '
        'lblSnapShot
        '
        Me.lblSnapShot.Location = New System.Drawing.Point(360, 213)
        Me.lblSnapShot.Name = "lblSnapShot"
        Me.lblSnapShot.Size = New System.Drawing.Size(72, 23)
        Me.lblSnapShot.TabIndex = 30
        Me.lblSnapShot.Text = "Snapshot"
        Me.ToolTip.SetToolTip(Me.lblSnapShot, "Load the reminder's current settings")
        '
        'lblChange
        '
        Me.lblChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.Location = New System.Drawing.Point(440, 218)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(76, 16)
        Me.lblChange.TabIndex = 31
        Me.lblChange.TabStop = True
        Me.lblChange.Text = "CHANGE"
        Me.ToolTip.SetToolTip(Me.lblChange, "Copy these settings into the reminder")
        '
        'lblSounded
        '
        Me.lblSounded.Location = New System.Drawing.Point(440, 200)
        Me.lblSounded.Name = "lblSounded"
        Me.lblSounded.Size = New System.Drawing.Size(76, 16)
        Me.lblSounded.TabIndex = 32
        Me.lblSounded.TabStop = True
        Me.lblSounded.Text = "SOUNDED"
        Me.lblSounded.Visible = False
        '
        'tmrSoundPlay
        '
        Me.tmrSoundPlay.Interval = 500
        '
        'frmDate
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(524, 244)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.Label1, Me.lstDate, Me.lblSave, Me.lblDelete, Me.lblClear, Me.Label2, Me.txtDate, Me.TestBox, Me.Label3, Me.cboMonth, Me.Label4, Me.cboDay, Me.Label5, Me.cboYear, Me.cmdCalendar, Me.Label6, Me.txtHour, Me.Label8, Me.txtMinute, Me.Label11, Me.cboAMPM, Me.Label9, Me.cboSound, Me.cmdPlay, Me.cmdStop, Me.Label10, Me.txtNotes, Me.chkHTML, Me.Label7, Me.cmdColor, Me.lblSnapShot, Me.lblChange, Me.lblSounded})
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDate"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Day Reminder Settings"
        Me.TestBox.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents cmdCalendar As System.Windows.Forms.Button
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtNotes As System.Windows.Forms.TextBox
    Friend WithEvents lblSnapShot As System.Windows.Forms.Button
    Friend WithEvents chkHTML As System.Windows.Forms.CheckBox
    Friend WithEvents tmrSoundPlay As System.Windows.Forms.Timer
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents cmdPlay As System.Windows.Forms.Button
    Friend WithEvents lblSounded As System.Windows.Forms.LinkLabel
    Friend WithEvents cmdStop As System.Windows.Forms.Button
    Friend WithEvents lstDate As System.Windows.Forms.ListBox
    Friend WithEvents cmdColor As System.Windows.Forms.Button
    Friend WithEvents ColorDialog As System.Windows.Forms.ColorDialog
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblSave As System.Windows.Forms.LinkLabel
    Friend WithEvents cboDay As System.Windows.Forms.ComboBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblClear As System.Windows.Forms.LinkLabel
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblDelete As System.Windows.Forms.LinkLabel
    Friend WithEvents txtDate As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents optOff As System.Windows.Forms.RadioButton
    Friend WithEvents optOn As System.Windows.Forms.RadioButton
    Friend WithEvents txtMinute As System.Windows.Forms.TextBox
    Friend WithEvents txtHour As System.Windows.Forms.TextBox
    Friend WithEvents cboSound As System.Windows.Forms.ComboBox
    Friend WithEvents cboAMPM As System.Windows.Forms.ComboBox
    Friend WithEvents lblChange As System.Windows.Forms.LinkLabel
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TestBox As System.Windows.Forms.GroupBox
End Class
