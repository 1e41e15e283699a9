Partial Class frmSound_Warn
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents cmdDont As System.Windows.Forms.Button
    Friend WithEvents lblPostCount As System.Windows.Forms.Label
    Friend WithEvents cmdKeep As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSound_Warn))
        Me.lblPostCount = New System.Windows.Forms.Label()
        Me.cmdDont = New System.Windows.Forms.Button()
        Me.cmdKeep = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'lblPostCount
        '
        Me.lblPostCount.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblPostCount.Location = New System.Drawing.Point(16, 16)
        Me.lblPostCount.Name = "lblPostCount"
        Me.lblPostCount.Size = New System.Drawing.Size(328, 64)
        Me.lblPostCount.TabIndex = 100
        Me.lblPostCount.Text = "Please make sure the duration of the wave file is longer than 15 seconds. If it is" & _
        " any shorter, playing the file might cause instability to the application resulti" & _
        "ng in a fatal error! "
        Me.lblPostCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'cmdDont
        '
        Me.cmdDont.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdDont.Location = New System.Drawing.Point(24, 104)
        Me.cmdDont.Name = "cmdDont"
        Me.cmdDont.Size = New System.Drawing.Size(144, 23)
        Me.cmdDont.TabIndex = 101
        Me.cmdDont.Text = "Don’t Remind Me Again "
        '
        'cmdKeep
        '
        Me.cmdKeep.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.cmdKeep.Location = New System.Drawing.Point(192, 104)
        Me.cmdKeep.Name = "cmdKeep"
        Me.cmdKeep.Size = New System.Drawing.Size(144, 23)
        Me.cmdKeep.TabIndex = 102
        Me.cmdKeep.Text = "Keep Reminding Me"
        '
        'frmSound_Warn
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(360, 142)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdKeep, Me.cmdDont, Me.lblPostCount})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmSound_Warn"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "WAV Length Warning"
        Me.ResumeLayout(False)

    End Sub

End Class
