<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmActivationCode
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
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmActivationCode))
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label5 = New System.Windows.Forms.Label
        Me.txtID_3 = New System.Windows.Forms.TextBox
        Me.txtID_2 = New System.Windows.Forms.TextBox
        Me.txtID_1 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.txtActivation = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.txtEmail = New System.Windows.Forms.TextBox
        Me.cmdClear = New System.Windows.Forms.Button
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.Location = New System.Drawing.Point(16, 16)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(56, 16)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Enter ID:"
        '
        'Label5
        '
        Me.Label5.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.Location = New System.Drawing.Point(16, 48)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(96, 16)
        Me.Label5.TabIndex = 4
        Me.Label5.Text = "Activation Code"
        '
        'txtID_3
        '
        Me.txtID_3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtID_3.Location = New System.Drawing.Point(152, 16)
        Me.txtID_3.MaxLength = 3
        Me.txtID_3.Name = "txtID_3"
        Me.txtID_3.Size = New System.Drawing.Size(32, 20)
        Me.txtID_3.TabIndex = 9
        Me.txtID_3.Text = ""
        Me.txtID_3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID_2
        '
        Me.txtID_2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtID_2.Location = New System.Drawing.Point(112, 16)
        Me.txtID_2.MaxLength = 3
        Me.txtID_2.Name = "txtID_2"
        Me.txtID_2.Size = New System.Drawing.Size(32, 20)
        Me.txtID_2.TabIndex = 8
        Me.txtID_2.Text = ""
        Me.txtID_2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'txtID_1
        '
        Me.txtID_1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtID_1.Location = New System.Drawing.Point(72, 16)
        Me.txtID_1.MaxLength = 3
        Me.txtID_1.Name = "txtID_1"
        Me.txtID_1.Size = New System.Drawing.Size(32, 20)
        Me.txtID_1.TabIndex = 7
        Me.txtID_1.Text = ""
        Me.txtID_1.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label9
        '
        Me.Label9.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label9.Location = New System.Drawing.Point(144, 16)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(8, 16)
        Me.Label9.TabIndex = 19
        Me.Label9.Text = "-"
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(104, 16)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(8, 16)
        Me.Label2.TabIndex = 18
        Me.Label2.Text = "-"
        '
        'txtActivation
        '
        Me.txtActivation.BackColor = System.Drawing.SystemColors.Menu
        Me.txtActivation.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtActivation.Location = New System.Drawing.Point(112, 48)
        Me.txtActivation.MaxLength = 3
        Me.txtActivation.Name = "txtActivation"
        Me.txtActivation.Size = New System.Drawing.Size(152, 20)
        Me.txtActivation.TabIndex = 20
        Me.txtActivation.Text = ""
        Me.txtActivation.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Label4
        '
        Me.Label4.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 80)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(96, 16)
        Me.Label4.TabIndex = 21
        Me.Label4.Text = "E-mail Text"
        '
        'txtEmail
        '
        Me.txtEmail.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtEmail.Location = New System.Drawing.Point(16, 96)
        Me.txtEmail.MaxLength = 999
        Me.txtEmail.Multiline = True
        Me.txtEmail.Name = "txtEmail"
        Me.txtEmail.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtEmail.Size = New System.Drawing.Size(256, 296)
        Me.txtEmail.TabIndex = 22
        Me.txtEmail.Text = ""
        '
        'cmdClear
        '
        Me.cmdClear.Location = New System.Drawing.Point(200, 16)
        Me.cmdClear.Name = "cmdClear"
        Me.cmdClear.Size = New System.Drawing.Size(64, 23)
        Me.cmdClear.TabIndex = 23
        Me.cmdClear.Text = "Clear"
        '
        'frmActivationCode
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(288, 405)
        Me.Controls.AddRange(New System.Windows.Forms.Control() {Me.cmdClear, Me.txtEmail, Me.Label4, Me.txtActivation, Me.Label9, Me.Label2, Me.txtID_3, Me.txtID_2, Me.txtID_1, Me.Label5, Me.Label1})
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "frmActivationCode"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation Code"
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents txtEmail As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtActivation As System.Windows.Forms.TextBox
    Friend WithEvents cmdClear As System.Windows.Forms.Button
    Friend WithEvents txtID_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtID_1 As System.Windows.Forms.TextBox
    Friend WithEvents txtID_2 As System.Windows.Forms.TextBox
End Class
