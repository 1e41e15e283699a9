Partial Class frmSpl_Trial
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

    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLoadDisplay As System.Windows.Forms.Label
    Friend WithEvents lblTry As System.Windows.Forms.LinkLabel
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblEnter As System.Windows.Forms.LinkLabel
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents lblBasic As System.Windows.Forms.LinkLabel
    Friend WithEvents lblIDTitle As System.Windows.Forms.Label
    Friend WithEvents lblJalveto As System.Windows.Forms.LinkLabel
    Friend WithEvents lblIDNumber As System.Windows.Forms.Label
    Friend WithEvents lblPurchase As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialValid As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialInvalid As System.Windows.Forms.LinkLabel
    Friend WithEvents txtSerial_1 As System.Windows.Forms.TextBox
    Friend WithEvents lblSerialTitle As System.Windows.Forms.Label
    Friend WithEvents txtSerial_3 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial_2 As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmSpl_Trial))
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.Button1 = New System.Windows.Forms.Button
        Me.lblBasic = New System.Windows.Forms.LinkLabel
        Me.lblTry = New System.Windows.Forms.LinkLabel
        Me.lblEnter = New System.Windows.Forms.LinkLabel
        Me.Label1 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.lblIDTitle = New System.Windows.Forms.Label
        Me.lblJalveto = New System.Windows.Forms.LinkLabel
        Me.lblIDNumber = New System.Windows.Forms.Label
        Me.lblPurchase = New System.Windows.Forms.LinkLabel
        Me.lblSerialValid = New System.Windows.Forms.LinkLabel
        Me.lblSerialInvalid = New System.Windows.Forms.LinkLabel
        Me.txtSerial_1 = New System.Windows.Forms.TextBox
        Me.lblSerialTitle = New System.Windows.Forms.Label
        Me.txtSerial_3 = New System.Windows.Forms.TextBox
        Me.txtSerial_2 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.lblLoadDisplay = New System.Windows.Forms.Label
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.SystemColors.Info
        Me.Button1.Location = New System.Drawing.Point(1024, 120)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(208, 48)
        Me.Button1.TabIndex = 25
        Me.Button1.Text = "Button1"
        Me.Button1.Visible = False
        '
        'lblBasic
        '
        Me.lblBasic.ActiveLinkColor = System.Drawing.Color.White
        Me.lblBasic.AutoSize = True
        Me.lblBasic.BackColor = System.Drawing.Color.Transparent
        Me.lblBasic.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblBasic.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblBasic.LinkColor = System.Drawing.Color.White
        Me.lblBasic.Location = New System.Drawing.Point(253, 111)
        Me.lblBasic.Name = "lblBasic"
        Me.lblBasic.Size = New System.Drawing.Size(176, 13)
        Me.lblBasic.TabIndex = 87
        Me.lblBasic.TabStop = True
        Me.lblBasic.Text = "Basic Version (Freeware Edition)"
        Me.ToolTip.SetToolTip(Me.lblBasic, "Coming Soon...")
        Me.lblBasic.VisitedLinkColor = System.Drawing.Color.White
        '
        'lblTry
        '
        Me.lblTry.ActiveLinkColor = System.Drawing.Color.White
        Me.lblTry.AutoSize = True
        Me.lblTry.BackColor = System.Drawing.Color.Transparent
        Me.lblTry.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblTry.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblTry.LinkColor = System.Drawing.Color.White
        Me.lblTry.Location = New System.Drawing.Point(275, 93)
        Me.lblTry.Name = "lblTry"
        Me.lblTry.Size = New System.Drawing.Size(90, 13)
        Me.lblTry.TabIndex = 43
        Me.lblTry.TabStop = True
        Me.lblTry.Text = "Ok, Let me try it"
        Me.lblTry.VisitedLinkColor = System.Drawing.Color.White
        '
        'lblEnter
        '
        Me.lblEnter.AutoSize = True
        Me.lblEnter.BackColor = System.Drawing.Color.Transparent
        Me.lblEnter.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblEnter.LinkArea = New System.Windows.Forms.LinkArea(0, 17)
        Me.lblEnter.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblEnter.LinkColor = System.Drawing.Color.White
        Me.lblEnter.Location = New System.Drawing.Point(300, 202)
        Me.lblEnter.Name = "lblEnter"
        Me.lblEnter.Size = New System.Drawing.Size(270, 36)
        Me.lblEnter.TabIndex = 85
        Me.lblEnter.TabStop = True
        Me.lblEnter.Text = "Enter serial key number"
        Me.lblEnter.VisitedLinkColor = System.Drawing.Color.White
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(840, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(168, 32)
        Me.Label1.TabIndex = 87
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Location = New System.Drawing.Point(856, 264)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(168, 32)
        Me.Label2.TabIndex = 88
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(64, 80)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(144, 152)
        Me.PictureBox1.TabIndex = 89
        Me.PictureBox1.TabStop = False
        '
        'Timer1
        '
        '
        'lblIDTitle
        '
        Me.lblIDTitle.AutoSize = True
        Me.lblIDTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblIDTitle.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblIDTitle.ForeColor = System.Drawing.Color.White
        Me.lblIDTitle.Location = New System.Drawing.Point(277, 162)
        Me.lblIDTitle.Name = "lblIDTitle"
        Me.lblIDTitle.Size = New System.Drawing.Size(85, 12)
        Me.lblIDTitle.TabIndex = 91
        Me.lblIDTitle.Text = "Identification #:"
        Me.lblIDTitle.Visible = False
        '
        'lblJalveto
        '
        Me.lblJalveto.AutoSize = True
        Me.lblJalveto.BackColor = System.Drawing.Color.Transparent
        Me.lblJalveto.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblJalveto.LinkArea = New System.Windows.Forms.LinkArea(0, 14)
        Me.lblJalveto.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblJalveto.LinkColor = System.Drawing.Color.White
        Me.lblJalveto.Location = New System.Drawing.Point(249, 298)
        Me.lblJalveto.Name = "lblJalveto"
        Me.lblJalveto.Size = New System.Drawing.Size(166, 36)
        Me.lblJalveto.TabIndex = 92
        Me.lblJalveto.TabStop = True
        Me.lblJalveto.Text = "For more information visit www.jalveto.example"
        Me.lblJalveto.VisitedLinkColor = System.Drawing.Color.White
        '
        'lblIDNumber
        '
        Me.lblIDNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblIDNumber.ForeColor = System.Drawing.Color.White
        Me.lblIDNumber.Location = New System.Drawing.Point(365, 160)
        Me.lblIDNumber.Name = "lblIDNumber"
        Me.lblIDNumber.Size = New System.Drawing.Size(112, 16)
        Me.lblIDNumber.TabIndex = 103
        Me.lblIDNumber.Visible = False
        '
        'lblPurchase
        '
        Me.lblPurchase.ActiveLinkColor = System.Drawing.Color.White
        Me.lblPurchase.AutoSize = True
        Me.lblPurchase.BackColor = System.Drawing.Color.Transparent
        Me.lblPurchase.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblPurchase.LinkArea = New System.Windows.Forms.LinkArea(0, 37)
        Me.lblPurchase.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblPurchase.LinkColor = System.Drawing.Color.White
        Me.lblPurchase.Location = New System.Drawing.Point(261, 236)
        Me.lblPurchase.Name = "lblPurchase"
        Me.lblPurchase.Size = New System.Drawing.Size(185, 60)
        Me.lblPurchase.TabIndex = 104
        Me.lblPurchase.TabStop = True
        Me.lblPurchase.Text = "Purchase a unlimited usage SERIAL KEY NUMBER from jalveto.example"
        Me.lblPurchase.VisitedLinkColor = System.Drawing.Color.White
        '
        'lblSerialValid
        '
        Me.lblSerialValid.ActiveLinkColor = System.Drawing.Color.White
        Me.lblSerialValid.AutoSize = True
        Me.lblSerialValid.BackColor = System.Drawing.Color.Transparent
        Me.lblSerialValid.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblSerialValid.LinkArea = New System.Windows.Forms.LinkArea(0, 15)
        Me.lblSerialValid.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblSerialValid.LinkColor = System.Drawing.Color.White
        Me.lblSerialValid.Location = New System.Drawing.Point(277, 220)
        Me.lblSerialValid.Name = "lblSerialValid"
        Me.lblSerialValid.Size = New System.Drawing.Size(159, 24)
        Me.lblSerialValid.TabIndex = 105
        Me.lblSerialValid.TabStop = True
        Me.lblSerialValid.Text = "Serial key number valid."
        Me.lblSerialValid.VisitedLinkColor = System.Drawing.Color.White
        Me.lblSerialValid.Visible = False
        '
        'lblSerialInvalid
        '
        Me.lblSerialInvalid.ActiveLinkColor = System.Drawing.Color.White
        Me.lblSerialInvalid.AutoSize = True
        Me.lblSerialInvalid.BackColor = System.Drawing.Color.Transparent
        Me.lblSerialInvalid.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblSerialInvalid.LinkArea = New System.Windows.Forms.LinkArea(0, 22)
        Me.lblSerialInvalid.LinkBehavior = System.Windows.Forms.LinkBehavior.NeverUnderline
        Me.lblSerialInvalid.LinkColor = System.Drawing.Color.White
        Me.lblSerialInvalid.Location = New System.Drawing.Point(277, 220)
        Me.lblSerialInvalid.Name = "lblSerialInvalid"
        Me.lblSerialInvalid.Size = New System.Drawing.Size(167, 24)
        Me.lblSerialInvalid.TabIndex = 106
        Me.lblSerialInvalid.TabStop = True
        Me.lblSerialInvalid.Text = "Serial key number invalid."
        Me.lblSerialInvalid.VisitedLinkColor = System.Drawing.Color.White
        Me.lblSerialInvalid.Visible = False
        '
        'txtSerial_1
        '
        Me.txtSerial_1.Location = New System.Drawing.Point(300, 180)
        Me.txtSerial_1.Name = "txtSerial_1"
        Me.txtSerial_1.Size = New System.Drawing.Size(40, 20)
        Me.txtSerial_1.TabIndex = 107
        Me.txtSerial_1.Visible = False
        '
        'lblSerialTitle
        '
        Me.lblSerialTitle.AutoSize = True
        Me.lblSerialTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblSerialTitle.Font = New System.Drawing.Font("Verdana", 7.0!, System.Drawing.FontStyle.Bold)
        Me.lblSerialTitle.ForeColor = System.Drawing.Color.White
        Me.lblSerialTitle.Location = New System.Drawing.Point(277, 184)
        Me.lblSerialTitle.Name = "lblSerialTitle"
        Me.lblSerialTitle.Size = New System.Drawing.Size(20, 12)
        Me.lblSerialTitle.TabIndex = 108
        Me.lblSerialTitle.Text = "To:"
        Me.lblSerialTitle.Visible = False
        '
        'txtSerial_3
        '
        Me.txtSerial_3.Location = New System.Drawing.Point(380, 180)
        Me.txtSerial_3.Name = "txtSerial_3"
        Me.txtSerial_3.Size = New System.Drawing.Size(40, 20)
        Me.txtSerial_3.TabIndex = 110
        Me.txtSerial_3.Visible = False
        '
        'txtSerial_2
        '
        Me.txtSerial_2.Location = New System.Drawing.Point(340, 180)
        Me.txtSerial_2.Name = "txtSerial_2"
        Me.txtSerial_2.Size = New System.Drawing.Size(40, 20)
        Me.txtSerial_2.TabIndex = 111
        Me.txtSerial_2.Visible = False
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gray
        Me.Panel1.Controls.Add(Me.lblBasic)
        Me.Panel1.Controls.Add(Me.lblTry)
        Me.Panel1.Controls.Add(Me.lblLoadDisplay)
        Me.Panel1.Location = New System.Drawing.Point(12, 65)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(456, 160)
        Me.Panel1.TabIndex = 113
        '
        'lblLoadDisplay
        '
        Me.lblLoadDisplay.AutoSize = True
        Me.lblLoadDisplay.BackColor = System.Drawing.Color.Transparent
        Me.lblLoadDisplay.Font = New System.Drawing.Font("Verdana", 8.0!, System.Drawing.FontStyle.Bold)
        Me.lblLoadDisplay.ForeColor = System.Drawing.Color.White
        Me.lblLoadDisplay.Location = New System.Drawing.Point(0, 18)
        Me.lblLoadDisplay.Name = "lblLoadDisplay"
        Me.lblLoadDisplay.Size = New System.Drawing.Size(383, 72)
        Me.lblLoadDisplay.TabIndex = 0
        Me.lblLoadDisplay.Text = resources.GetString("lblLoadDisplay.Text")
        '
        'frmSpl_Trial
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.Gray
        Me.ClientSize = New System.Drawing.Size(482, 352)
        Me.Controls.Add(Me.txtSerial_2)
        Me.Controls.Add(Me.txtSerial_3)
        Me.Controls.Add(Me.lblSerialInvalid)
        Me.Controls.Add(Me.lblSerialValid)
        Me.Controls.Add(Me.lblBasic)
        Me.Controls.Add(Me.lblPurchase)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.txtSerial_1)
        Me.Controls.Add(Me.lblSerialTitle)
        Me.Controls.Add(Me.lblIDTitle)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.lblEnter)
        Me.Controls.Add(Me.lblJalveto)
        Me.Controls.Add(Me.lblIDNumber)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "frmSpl_Trial"
        Me.Text = "Activate PRO Version"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub

End Class
