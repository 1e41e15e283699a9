<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmDate_Date
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDate_Date))
        Me.cboYear = New System.Windows.Forms.ComboBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.cboDay = New System.Windows.Forms.ComboBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.cboMonth = New System.Windows.Forms.ComboBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.MonthCalendar = New System.Windows.Forms.MonthCalendar
        Me.lblChange = New System.Windows.Forms.LinkLabel
        Me.optCombo = New System.Windows.Forms.RadioButton
        Me.optCalendar = New System.Windows.Forms.RadioButton
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.SuspendLayout()
        '
        'cboYear
        '
        Me.cboYear.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboYear.Location = New System.Drawing.Point(160, 24)
        Me.cboYear.Name = "cboYear"
        Me.cboYear.Size = New System.Drawing.Size(48, 21)
        Me.cboYear.TabIndex = 43
        '
        'Label6
        '
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(160, 8)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(32, 16)
        Me.Label6.TabIndex = 42
        Me.Label6.Text = "Year"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboDay
        '
        Me.cboDay.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboDay.Location = New System.Drawing.Point(112, 24)
        Me.cboDay.Name = "cboDay"
        Me.cboDay.Size = New System.Drawing.Size(40, 21)
        Me.cboDay.TabIndex = 41
        '
        'Label3
        '
        Me.Label3.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.Location = New System.Drawing.Point(104, 8)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(32, 16)
        Me.Label3.TabIndex = 40
        Me.Label3.Text = "Day"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'cboMonth
        '
        Me.cboMonth.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboMonth.Location = New System.Drawing.Point(24, 24)
        Me.cboMonth.Name = "cboMonth"
        Me.cboMonth.Size = New System.Drawing.Size(80, 21)
        Me.cboMonth.TabIndex = 39
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 8)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(40, 16)
        Me.Label2.TabIndex = 38
        Me.Label2.Text = "Month"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'MonthCalendar
        '
        Me.MonthCalendar.Location = New System.Drawing.Point(27, 64)
        Me.MonthCalendar.MinDate = New Date(1774, 1, 3, 0, 0, 0, 0)
        Me.MonthCalendar.Name = "MonthCalendar"
        Me.MonthCalendar.TabIndex = 44
        '
        'lblChange
        '
        Me.lblChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.Location = New System.Drawing.Point(60, 224)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(112, 16)
        Me.lblChange.TabIndex = 47
        Me.lblChange.TabStop = True
        Me.lblChange.Text = "CHANGE DATE"
        Me.lblChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'optCombo
        '
        Me.optCombo.Location = New System.Drawing.Point(8, 24)
        Me.optCombo.Name = "optCombo"
        Me.optCombo.Size = New System.Drawing.Size(16, 24)
        Me.optCombo.TabIndex = 48
        '
        'optCalendar
        '
        Me.optCalendar.Checked = True
        Me.optCalendar.Location = New System.Drawing.Point(8, 72)
        Me.optCalendar.Name = "optCalendar"
        Me.optCalendar.Size = New System.Drawing.Size(16, 24)
        Me.optCalendar.TabIndex = 49
        Me.optCalendar.TabStop = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(0, 48)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(232, 8)
        Me.GroupBox1.TabIndex = 50
        Me.GroupBox1.TabStop = False
        '
        'frmDate_Date
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(232, 246)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.GroupBox1, Me.optCalendar, Me.optCombo, Me.lblChange, Me.MonthCalendar, Me.cboYear, Me.Label6, Me.cboDay, Me.Label3, Me.cboMonth, Me.Label2})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDate_Date"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Day"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents cboMonth As System.Windows.Forms.ComboBox
    Friend WithEvents cboDay As System.Windows.Forms.ComboBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents cboYear As System.Windows.Forms.ComboBox
    Friend WithEvents optCalendar As System.Windows.Forms.RadioButton
    Friend WithEvents optCombo As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents lblChange As System.Windows.Forms.LinkLabel
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents MonthCalendar As System.Windows.Forms.MonthCalendar
End Class
