Option Strict Off
Option Explicit On

Partial Class frmAlarm_DayNotify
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
    Friend WithEvents chkWednesday As System.Windows.Forms.CheckBox
    Friend WithEvents lblDaily As System.Windows.Forms.LinkLabel
    Friend WithEvents lblWeekend As System.Windows.Forms.LinkLabel
    Friend WithEvents lblWeekday As System.Windows.Forms.LinkLabel
    Friend WithEvents lblToday As System.Windows.Forms.LinkLabel
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmAlarm_DayNotify))
        Me.lblToday = New System.Windows.Forms.LinkLabel
        Me.lblDaily = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblWeekday = New System.Windows.Forms.LinkLabel
        Me.lblWeekend = New System.Windows.Forms.LinkLabel
        Me.chkSunday = New System.Windows.Forms.CheckBox
        Me.chkSaturday = New System.Windows.Forms.CheckBox
        Me.chkFriday = New System.Windows.Forms.CheckBox
        Me.chkThursday = New System.Windows.Forms.CheckBox
        Me.chkWednesday = New System.Windows.Forms.CheckBox
        Me.chkTuesday = New System.Windows.Forms.CheckBox
        Me.chkMonday = New System.Windows.Forms.CheckBox
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.SuspendLayout()
        '
        'lblToday
        '
        Me.lblToday.Location = New System.Drawing.Point(80, 8)
        Me.lblToday.Name = "lblToday"
        Me.lblToday.Size = New System.Drawing.Size(40, 16)
        Me.lblToday.TabIndex = 9
        Me.lblToday.TabStop = True
        Me.lblToday.Text = "Today"
        Me.lblToday.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblDaily
        '
        Me.lblDaily.Location = New System.Drawing.Point(128, 8)
        Me.lblDaily.Name = "lblDaily"
        Me.lblDaily.Size = New System.Drawing.Size(32, 16)
        Me.lblDaily.TabIndex = 10
        Me.lblDaily.TabStop = True
        Me.lblDaily.Text = "Daily"
        Me.lblDaily.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label1
        '
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(64, 16)
        Me.Label1.TabIndex = 11
        Me.Label1.Text = "Select For:"
        '
        'lblWeekday
        '
        Me.lblWeekday.Location = New System.Drawing.Point(168, 8)
        Me.lblWeekday.Name = "lblWeekday"
        Me.lblWeekday.Size = New System.Drawing.Size(52, 16)
        Me.lblWeekday.TabIndex = 12
        Me.lblWeekday.TabStop = True
        Me.lblWeekday.Text = "Weekdays"
        Me.lblWeekday.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblWeekend
        '
        Me.lblWeekend.Location = New System.Drawing.Point(232, 8)
        Me.lblWeekend.Name = "lblWeekend"
        Me.lblWeekend.Size = New System.Drawing.Size(56, 16)
        Me.lblWeekend.TabIndex = 13
        Me.lblWeekend.TabStop = True
        Me.lblWeekend.Text = "Weekend"
        Me.lblWeekend.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'chkSunday
        '
        Me.chkSunday.Location = New System.Drawing.Point(224, 40)
        Me.chkSunday.Name = "chkSunday"
        Me.chkSunday.Size = New System.Drawing.Size(40, 16)
        Me.chkSunday.TabIndex = 20
        Me.chkSunday.Text = "Su"
        Me.ToolTip.SetToolTip(Me.chkSunday, "Sunday")
        '
        'chkSaturday
        '
        Me.chkSaturday.Location = New System.Drawing.Point(192, 40)
        Me.chkSaturday.Name = "chkSaturday"
        Me.chkSaturday.Size = New System.Drawing.Size(32, 16)
        Me.chkSaturday.TabIndex = 19
        Me.chkSaturday.Text = "S"
        Me.ToolTip.SetToolTip(Me.chkSaturday, "Saturday")
        '
        'chkFriday
        '
        Me.chkFriday.Location = New System.Drawing.Point(160, 40)
        Me.chkFriday.Name = "chkFriday"
        Me.chkFriday.Size = New System.Drawing.Size(32, 16)
        Me.chkFriday.TabIndex = 18
        Me.chkFriday.Text = "F"
        Me.ToolTip.SetToolTip(Me.chkFriday, "Friday")
        '
        'chkThursday
        '
        Me.chkThursday.Location = New System.Drawing.Point(128, 40)
        Me.chkThursday.Name = "chkThursday"
        Me.chkThursday.Size = New System.Drawing.Size(32, 16)
        Me.chkThursday.TabIndex = 17
        Me.chkThursday.Text = "R"
        Me.ToolTip.SetToolTip(Me.chkThursday, "Thursday")
        '
        'chkWednesday
        '
        Me.chkWednesday.Location = New System.Drawing.Point(96, 40)
        Me.chkWednesday.Name = "chkWednesday"
        Me.chkWednesday.Size = New System.Drawing.Size(32, 16)
        Me.chkWednesday.TabIndex = 16
        Me.chkWednesday.Text = "W"
        Me.ToolTip.SetToolTip(Me.chkWednesday, "Wednesday")
        '
        'chkTuesday
        '
        Me.chkTuesday.Location = New System.Drawing.Point(64, 40)
        Me.chkTuesday.Name = "chkTuesday"
        Me.chkTuesday.Size = New System.Drawing.Size(32, 16)
        Me.chkTuesday.TabIndex = 15
        Me.chkTuesday.Text = "T"
        Me.ToolTip.SetToolTip(Me.chkTuesday, "Tuesday")
        '
        'chkMonday
        '
        Me.chkMonday.Location = New System.Drawing.Point(32, 40)
        Me.chkMonday.Name = "chkMonday"
        Me.chkMonday.Size = New System.Drawing.Size(32, 16)
        Me.chkMonday.TabIndex = 14
        Me.chkMonday.Text = "M"
        Me.ToolTip.SetToolTip(Me.chkMonday, "Monday")
        '
        'frmAlarm_DayNotify
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(296, 70)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.chkSunday, Me.chkSaturday, Me.chkFriday, Me.chkThursday, Me.chkWednesday, Me.chkTuesday, Me.chkMonday, Me.lblWeekend, Me.lblWeekday, Me.Label1, Me.lblDaily, Me.lblToday})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmAlarm_DayNotify"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Day(s)"
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents chkSunday As System.Windows.Forms.CheckBox
    Friend WithEvents chkMonday As System.Windows.Forms.CheckBox
    Friend WithEvents chkTuesday As System.Windows.Forms.CheckBox
    Friend WithEvents chkSaturday As System.Windows.Forms.CheckBox
    Friend WithEvents chkThursday As System.Windows.Forms.CheckBox
    Friend WithEvents chkFriday As System.Windows.Forms.CheckBox

End Class
