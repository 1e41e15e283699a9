Partial Class frmDate_Time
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmDate_Time))
        Me.txtMin = New System.Windows.Forms.TextBox()
        Me.txtHour = New System.Windows.Forms.TextBox()
        Me.cboAMPM = New System.Windows.Forms.ComboBox()
        Me.A_lblHour_1 = New System.Windows.Forms.Label()
        Me.A_lblMin_1 = New System.Windows.Forms.Label()
        Me.lblChange = New System.Windows.Forms.LinkLabel()
        Me.SuspendLayout()
        '
        'txtMin
        '
        Me.txtMin.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtMin.Location = New System.Drawing.Point(72, 24)
        Me.txtMin.Name = "txtMin"
        Me.txtMin.Size = New System.Drawing.Size(64, 44)
        Me.txtMin.TabIndex = 3
        Me.txtMin.Text = ""
        Me.txtMin.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtHour
        '
        Me.txtHour.BackColor = System.Drawing.Color.White
        Me.txtHour.Font = New System.Drawing.Font("Arial", 24.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtHour.Location = New System.Drawing.Point(16, 24)
        Me.txtHour.Name = "txtHour"
        Me.txtHour.Size = New System.Drawing.Size(48, 44)
        Me.txtHour.TabIndex = 2
        Me.txtHour.Text = ""
        Me.txtHour.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'cboAMPM
        '
        Me.cboAMPM.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.cboAMPM.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cboAMPM.Location = New System.Drawing.Point(152, 32)
        Me.cboAMPM.Name = "cboAMPM"
        Me.cboAMPM.Size = New System.Drawing.Size(58, 35)
        Me.cboAMPM.TabIndex = 42
        '
        'A_lblHour_1
        '
        Me.A_lblHour_1.BackColor = System.Drawing.Color.Transparent
        Me.A_lblHour_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblHour_1.ForeColor = System.Drawing.Color.Black
        Me.A_lblHour_1.Location = New System.Drawing.Point(16, 8)
        Me.A_lblHour_1.Name = "A_lblHour_1"
        Me.A_lblHour_1.Size = New System.Drawing.Size(40, 16)
        Me.A_lblHour_1.TabIndex = 44
        Me.A_lblHour_1.Text = "Hour"
        Me.A_lblHour_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'A_lblMin_1
        '
        Me.A_lblMin_1.BackColor = System.Drawing.Color.Transparent
        Me.A_lblMin_1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.A_lblMin_1.ForeColor = System.Drawing.Color.Black
        Me.A_lblMin_1.Location = New System.Drawing.Point(80, 8)
        Me.A_lblMin_1.Name = "A_lblMin_1"
        Me.A_lblMin_1.Size = New System.Drawing.Size(48, 16)
        Me.A_lblMin_1.TabIndex = 43
        Me.A_lblMin_1.Text = "Minutes"
        Me.A_lblMin_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'lblChange
        '
        Me.lblChange.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblChange.Location = New System.Drawing.Point(60, 72)
        Me.lblChange.Name = "lblChange"
        Me.lblChange.Size = New System.Drawing.Size(112, 16)
        Me.lblChange.TabIndex = 48
        Me.lblChange.TabStop = True
        Me.lblChange.Text = "CHANGE TIME"
        Me.lblChange.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'frmDate_Time
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(232, 94)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.lblChange, Me.A_lblHour_1, Me.A_lblMin_1, Me.cboAMPM, Me.txtMin, Me.txtHour})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmDate_Time"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Select Time"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents txtHour As System.Windows.Forms.TextBox
    Friend WithEvents A_lblHour_1 As System.Windows.Forms.Label
    Friend WithEvents cboAMPM As System.Windows.Forms.ComboBox
    Friend WithEvents A_lblMin_1 As System.Windows.Forms.Label
    Friend WithEvents txtMin As System.Windows.Forms.TextBox
    Friend WithEvents lblChange As System.Windows.Forms.LinkLabel
End Class
