Partial Class frmSettings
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
    Friend WithEvents optRemember As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents optReset As System.Windows.Forms.RadioButton
    Friend WithEvents optDoNotSave As System.Windows.Forms.RadioButton
    Friend WithEvents optRegularSave As System.Windows.Forms.RadioButton
    Friend WithEvents optCenter As System.Windows.Forms.RadioButton
    Friend WithEvents optSave60 As System.Windows.Forms.RadioButton
    Friend WithEvents chkAutoStart As System.Windows.Forms.CheckBox
    Friend WithEvents optLastPosition As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents lblSave As System.Windows.Forms.LinkLabel
    Friend WithEvents lblPostCount As System.Windows.Forms.Label
    Friend WithEvents lblDefault As System.Windows.Forms.LinkLabel
    Friend WithEvents lblHelp As System.Windows.Forms.LinkLabel
    Friend WithEvents chkPostCount As System.Windows.Forms.CheckBox
    Friend WithEvents chkTopMost As System.Windows.Forms.CheckBox
    Friend WithEvents cboPostCount As System.Windows.Forms.NumericUpDown

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSettings))
        Me.lblSave = New System.Windows.Forms.LinkLabel
        Me.lblDefault = New System.Windows.Forms.LinkLabel
        Me.chkPostCount = New System.Windows.Forms.CheckBox
        Me.chkTopMost = New System.Windows.Forms.CheckBox
        Me.cboPostCount = New System.Windows.Forms.NumericUpDown
        Me.lblPostCount = New System.Windows.Forms.Label
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.optLastPosition = New System.Windows.Forms.RadioButton
        Me.optCenter = New System.Windows.Forms.RadioButton
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.optDoNotSave = New System.Windows.Forms.RadioButton
        Me.optRegularSave = New System.Windows.Forms.RadioButton
        Me.optSave60 = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.optRemember = New System.Windows.Forms.RadioButton
        Me.optReset = New System.Windows.Forms.RadioButton
        Me.lblHelp = New System.Windows.Forms.LinkLabel
        Me.chkAutoStart = New System.Windows.Forms.CheckBox
        CType(Me.cboPostCount, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'lblSave
        '
        Me.lblSave.Location = New System.Drawing.Point(40, 312)
        Me.lblSave.Name = "lblSave"
        Me.lblSave.Size = New System.Drawing.Size(48, 16)
        Me.lblSave.TabIndex = 16
        Me.lblSave.TabStop = True
        Me.lblSave.Text = "SAVE"
        Me.lblSave.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDefault
        '
        Me.lblDefault.Location = New System.Drawing.Point(120, 312)
        Me.lblDefault.Name = "lblDefault"
        Me.lblDefault.Size = New System.Drawing.Size(56, 16)
        Me.lblDefault.TabIndex = 19
        Me.lblDefault.TabStop = True
        Me.lblDefault.Text = "DEFAULT"
        Me.lblDefault.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkPostCount
        '
        Me.chkPostCount.Location = New System.Drawing.Point(16, 168)
        Me.chkPostCount.Name = "chkPostCount"
        Me.chkPostCount.Size = New System.Drawing.Size(96, 24)
        Me.chkPostCount.TabIndex = 20
        Me.chkPostCount.Text = "Display Count"
        '
        'chkTopMost
        '
        Me.chkTopMost.Location = New System.Drawing.Point(16, 192)
        Me.chkTopMost.Name = "chkTopMost"
        Me.chkTopMost.Size = New System.Drawing.Size(168, 16)
        Me.chkTopMost.TabIndex = 21
        Me.chkTopMost.Text = "Counter Always On Top"
        '
        'cboPostCount
        '
        Me.cboPostCount.Location = New System.Drawing.Point(112, 168)
        Me.cboPostCount.Maximum = New Decimal(New Integer() {30, 0, 0, 0})
        Me.cboPostCount.Name = "cboPostCount"
        Me.cboPostCount.Size = New System.Drawing.Size(36, 20)
        Me.cboPostCount.TabIndex = 98
        Me.cboPostCount.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.cboPostCount.Value = New Decimal(New Integer() {5, 0, 0, 0})
        '
        'lblPostCount
        '
        Me.lblPostCount.Location = New System.Drawing.Point(152, 173)
        Me.lblPostCount.Name = "lblPostCount"
        Me.lblPostCount.Size = New System.Drawing.Size(136, 16)
        Me.lblPostCount.TabIndex = 99
        Me.lblPostCount.Text = "After Alarm Has Sounded"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.AddRange(New System.Windows.Forms.Control() {Me.optLastPosition, Me.optCenter})
        Me.GroupBox2.Location = New System.Drawing.Point(16, 240)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(224, 56)
        Me.GroupBox2.TabIndex = 100
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "WINDOW POSITIONING"
        '
        'optLastPosition
        '
        Me.optLastPosition.Location = New System.Drawing.Point(16, 32)
        Me.optLastPosition.Name = "optLastPosition"
        Me.optLastPosition.Size = New System.Drawing.Size(160, 16)
        Me.optLastPosition.TabIndex = 2
        Me.optLastPosition.Text = "Remember Last Position"
        '
        'optCenter
        '
        Me.optCenter.Location = New System.Drawing.Point(16, 16)
        Me.optCenter.Name = "optCenter"
        Me.optCenter.Size = New System.Drawing.Size(136, 16)
        Me.optCenter.TabIndex = 1
        Me.optCenter.Text = "Center Screen"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.AddRange(New System.Windows.Forms.Control() {Me.optDoNotSave, Me.optRegularSave, Me.optSave60, Me.GroupBox1})
        Me.GroupBox3.Location = New System.Drawing.Point(16, 8)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(256, 152)
        Me.GroupBox3.TabIndex = 101
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "SCREENSHOT DATA"
        '
        'optDoNotSave
        '
        Me.optDoNotSave.Location = New System.Drawing.Point(16, 24)
        Me.optDoNotSave.Name = "optDoNotSave"
        Me.optDoNotSave.Size = New System.Drawing.Size(120, 16)
        Me.optDoNotSave.TabIndex = 106
        Me.optDoNotSave.Text = "Do Not Save"
        '
        'optRegularSave
        '
        Me.optRegularSave.Location = New System.Drawing.Point(16, 56)
        Me.optRegularSave.Name = "optRegularSave"
        Me.optRegularSave.Size = New System.Drawing.Size(120, 16)
        Me.optRegularSave.TabIndex = 105
        Me.optRegularSave.Text = "Save Upon Close"
        '
        'optSave60
        '
        Me.optSave60.Location = New System.Drawing.Point(16, 40)
        Me.optSave60.Name = "optSave60"
        Me.optSave60.Size = New System.Drawing.Size(176, 16)
        Me.optSave60.TabIndex = 103
        Me.optSave60.Text = "Save Every 60 Seconds"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.AddRange(New System.Windows.Forms.Control() {Me.optRemember, Me.optReset})
        Me.GroupBox1.Location = New System.Drawing.Point(12, 88)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 56)
        Me.GroupBox1.TabIndex = 1
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "UPON CLOSE"
        '
        'optRemember
        '
        Me.optRemember.Location = New System.Drawing.Point(8, 32)
        Me.optRemember.Name = "optRemember"
        Me.optRemember.Size = New System.Drawing.Size(200, 16)
        Me.optRemember.TabIndex = 1
        Me.optRemember.Text = "Remember Names, Times, Sounds"
        '
        'optReset
        '
        Me.optReset.Location = New System.Drawing.Point(8, 16)
        Me.optReset.Name = "optReset"
        Me.optReset.Size = New System.Drawing.Size(136, 16)
        Me.optReset.TabIndex = 0
        Me.optReset.Text = "Reset All Timers"
        '
        'lblHelp
        '
        Me.lblHelp.Location = New System.Drawing.Point(200, 312)
        Me.lblHelp.Name = "lblHelp"
        Me.lblHelp.Size = New System.Drawing.Size(56, 16)
        Me.lblHelp.TabIndex = 102
        Me.lblHelp.TabStop = True
        Me.lblHelp.Text = "HELP"
        Me.lblHelp.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkAutoStart
        '
        Me.chkAutoStart.Location = New System.Drawing.Point(16, 216)
        Me.chkAutoStart.Name = "chkAutoStart"
        Me.chkAutoStart.Size = New System.Drawing.Size(168, 16)
        Me.chkAutoStart.TabIndex = 103
        Me.chkAutoStart.Text = "Auto Start Application"
        '
        'frmSettings
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(288, 334)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkAutoStart, Me.lblHelp, Me.GroupBox3, Me.GroupBox2, Me.lblPostCount, Me.cboPostCount, Me.chkTopMost, Me.chkPostCount, Me.lblDefault, Me.lblSave})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmSettings"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Settings"
        CType(Me.cboPostCount, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
