<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmSpl_Basic
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents NotifyIcon As System.Windows.Forms.NotifyIcon
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLoadDisplay As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents lblClose As System.Windows.Forms.LinkLabel
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents lblBasic As System.Windows.Forms.LinkLabel
    Friend WithEvents lblJalveto As System.Windows.Forms.LinkLabel
    Friend WithEvents lblEnter As System.Windows.Forms.LinkLabel
    Friend WithEvents FontDialog1 As System.Windows.Forms.FontDialog
    Friend WithEvents lblPurchase As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialValid As System.Windows.Forms.LinkLabel
    Friend WithEvents lblIDTitle As System.Windows.Forms.Label
    Friend WithEvents lblSerialInvalid As System.Windows.Forms.LinkLabel
    Friend WithEvents lblSerialTitle As System.Windows.Forms.Label
    Friend WithEvents txtSerial_3 As System.Windows.Forms.TextBox
    Friend WithEvents lblIDNumber As System.Windows.Forms.Label
    Friend WithEvents txtSerial_2 As System.Windows.Forms.TextBox
    Friend WithEvents txtSerial_1 As System.Windows.Forms.TextBox

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmSpl_Basic))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.lblIDNumber = New System.Windows.Forms.Label
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.lblClose = New System.Windows.Forms.LinkLabel
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.lblBasic = New System.Windows.Forms.LinkLabel
        Me.lblLoadDisplay = New System.Windows.Forms.Label
        Me.NotifyIcon = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.lblJalveto = New System.Windows.Forms.LinkLabel
        Me.lblEnter = New System.Windows.Forms.LinkLabel
        Me.FontDialog1 = New System.Windows.Forms.FontDialog
        Me.lblPurchase = New System.Windows.Forms.LinkLabel
        Me.lblSerialValid = New System.Windows.Forms.LinkLabel
        Me.lblIDTitle = New System.Windows.Forms.Label
        Me.lblSerialInvalid = New System.Windows.Forms.LinkLabel
        Me.lblSerialTitle = New System.Windows.Forms.Label
        Me.txtSerial_3 = New System.Windows.Forms.TextBox
        Me.txtSerial_2 = New System.Windows.Forms.TextBox
        Me.txtSerial_1 = New System.Windows.Forms.TextBox
        Me.Panel1 = New System.Windows.Forms.Panel
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BackColor = System.Drawing.SystemColors.Control
        Me.PictureBox1.BackgroundImage = CType(resources.GetObject("PictureBox1.BackgroundImage"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(16, 16)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(472, 90)
        Me.PictureBox1.TabIndex = 9
        Me.PictureBox1.TabStop = False
        '
        'lblIDNumber
        '
        Me.lblIDNumber.BackColor = System.Drawing.Color.Transparent
        Me.lblIDNumber.Enabled = False
        Me.lblIDNumber.Font = New System.Drawing.Font("Arial Narrow", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDNumber.Location = New System.Drawing.Point(160, 236)
        Me.lblIDNumber.Name = "lblIDNumber"
        Me.lblIDNumber.Size = New System.Drawing.Size(176, 32)
        Me.lblIDNumber.TabIndex = 11
        Me.lblIDNumber.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.lblIDNumber.UseWaitCursor = True
        Me.lblIDNumber.Visible = False
        '
        'lblClose
        '
        Me.lblClose.BackColor = System.Drawing.Color.Transparent
        Me.lblClose.Location = New System.Drawing.Point(424, 285)
        Me.lblClose.Name = "lblClose"
        Me.lblClose.Size = New System.Drawing.Size(48, 16)
        Me.lblClose.TabIndex = 39
        Me.lblClose.TabStop = True
        Me.lblClose.Text = "Close"
        Me.lblClose.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label2
        '
        Me.Label2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(24, 296)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(32, 20)
        Me.Label2.TabIndex = 34
        Me.Label2.Text = "For"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Location = New System.Drawing.Point(16, 120)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(96, 13)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "©Copyright 2002-"
        '
        'lblBasic
        '
        Me.lblBasic.BackColor = System.Drawing.Color.Transparent
        Me.lblBasic.Location = New System.Drawing.Point(32, 285)
        Me.lblBasic.Name = "lblBasic"
        Me.lblBasic.Size = New System.Drawing.Size(48, 16)
        Me.lblBasic.TabIndex = 38
        Me.lblBasic.TabStop = True
        Me.lblBasic.Text = "Basic"
        Me.lblBasic.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblLoadDisplay
        '
        Me.lblLoadDisplay.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLoadDisplay.Location = New System.Drawing.Point(8, 4)
        Me.lblLoadDisplay.Name = "lblLoadDisplay"
        Me.lblLoadDisplay.Size = New System.Drawing.Size(424, 12)
        Me.lblLoadDisplay.TabIndex = 0
        '
        'NotifyIcon
        '
        Me.NotifyIcon.Icon = CType(resources.GetObject("NotifyIcon.Icon"), System.Drawing.Icon)
        Me.NotifyIcon.Text = "World Countdown 2.0" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "JALVETO DESIGN"
        Me.NotifyIcon.Visible = True
        '
        'lblJalveto
        '
        Me.lblJalveto.BackColor = System.Drawing.Color.Transparent
        Me.lblJalveto.Location = New System.Drawing.Point(104, 120)
        Me.lblJalveto.Name = "lblJalveto"
        Me.lblJalveto.Size = New System.Drawing.Size(100, 16)
        Me.lblJalveto.TabIndex = 5
        Me.lblJalveto.TabStop = True
        Me.lblJalveto.Text = "Jalveto Design"
        '
        'lblEnter
        '
        Me.lblEnter.BackColor = System.Drawing.Color.Transparent
        Me.lblEnter.Location = New System.Drawing.Point(424, 248)
        Me.lblEnter.Name = "lblEnter"
        Me.lblEnter.Size = New System.Drawing.Size(48, 20)
        Me.lblEnter.TabIndex = 36
        Me.lblEnter.TabStop = True
        Me.lblEnter.Text = "Enter"
        Me.lblEnter.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblEnter.Visible = False
        '
        'FontDialog1
        '
        '
        'lblPurchase
        '
        Me.lblPurchase.BackColor = System.Drawing.Color.Transparent
        Me.lblPurchase.Location = New System.Drawing.Point(240, 285)
        Me.lblPurchase.Name = "lblPurchase"
        Me.lblPurchase.Size = New System.Drawing.Size(120, 16)
        Me.lblPurchase.TabIndex = 3
        Me.lblPurchase.TabStop = True
        Me.lblPurchase.Text = "Purchase"
        Me.lblPurchase.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'lblSerialValid
        '
        Me.lblSerialValid.BackColor = System.Drawing.Color.Transparent
        Me.lblSerialValid.Location = New System.Drawing.Point(40, 261)
        Me.lblSerialValid.Name = "lblSerialValid"
        Me.lblSerialValid.Size = New System.Drawing.Size(336, 20)
        Me.lblSerialValid.TabIndex = 40
        Me.lblSerialValid.TabStop = True
        Me.lblSerialValid.Text = "Enter Code to Upgrade to World Countdown Pro"
        Me.lblSerialValid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSerialValid.Visible = False
        '
        'lblIDTitle
        '
        Me.lblIDTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblIDTitle.Enabled = False
        Me.lblIDTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblIDTitle.Location = New System.Drawing.Point(32, 224)
        Me.lblIDTitle.Name = "lblIDTitle"
        Me.lblIDTitle.Size = New System.Drawing.Size(120, 16)
        Me.lblIDTitle.TabIndex = 35
        Me.lblIDTitle.Text = "ID Number:"
        Me.lblIDTitle.UseWaitCursor = True
        Me.lblIDTitle.Visible = False
        '
        'lblSerialInvalid
        '
        Me.lblSerialInvalid.BackColor = System.Drawing.Color.Transparent
        Me.lblSerialInvalid.Location = New System.Drawing.Point(57, 261)
        Me.lblSerialInvalid.Name = "lblSerialInvalid"
        Me.lblSerialInvalid.Size = New System.Drawing.Size(302, 16)
        Me.lblSerialInvalid.TabIndex = 41
        Me.lblSerialInvalid.TabStop = True
        Me.lblSerialInvalid.Text = "Click here to Close Program"
        Me.lblSerialInvalid.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.lblSerialInvalid.Visible = False
        '
        'lblSerialTitle
        '
        Me.lblSerialTitle.BackColor = System.Drawing.Color.Transparent
        Me.lblSerialTitle.Enabled = False
        Me.lblSerialTitle.Font = New System.Drawing.Font("Microsoft Sans Serif", 7.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblSerialTitle.Location = New System.Drawing.Point(32, 248)
        Me.lblSerialTitle.Name = "lblSerialTitle"
        Me.lblSerialTitle.Size = New System.Drawing.Size(120, 20)
        Me.lblSerialTitle.TabIndex = 37
        Me.lblSerialTitle.Text = "Enter CODE:"
        Me.lblSerialTitle.UseWaitCursor = True
        Me.lblSerialTitle.Visible = False
        '
        'txtSerial_3
        '
        Me.txtSerial_3.BackColor = System.Drawing.Color.White
        Me.txtSerial_3.ForeColor = System.Drawing.Color.Green
        Me.txtSerial_3.Location = New System.Drawing.Point(320, 248)
        Me.txtSerial_3.MaxLength = 3
        Me.txtSerial_3.Name = "txtSerial_3"
        Me.txtSerial_3.Size = New System.Drawing.Size(40, 20)
        Me.txtSerial_3.TabIndex = 1
        Me.txtSerial_3.Visible = False
        '
        'txtSerial_2
        '
        Me.txtSerial_2.BackColor = System.Drawing.Color.White
        Me.txtSerial_2.ForeColor = System.Drawing.Color.Green
        Me.txtSerial_2.Location = New System.Drawing.Point(280, 248)
        Me.txtSerial_2.MaxLength = 3
        Me.txtSerial_2.Name = "txtSerial_2"
        Me.txtSerial_2.Size = New System.Drawing.Size(40, 20)
        Me.txtSerial_2.TabIndex = 2
        Me.txtSerial_2.Visible = False
        '
        'txtSerial_1
        '
        Me.txtSerial_1.BackColor = System.Drawing.Color.White
        Me.txtSerial_1.ForeColor = System.Drawing.Color.Green
        Me.txtSerial_1.Location = New System.Drawing.Point(240, 248)
        Me.txtSerial_1.MaxLength = 4
        Me.txtSerial_1.Name = "txtSerial_1"
        Me.txtSerial_1.Size = New System.Drawing.Size(40, 20)
        Me.txtSerial_1.TabIndex = 0
        Me.txtSerial_1.Visible = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.lblLoadDisplay)
        Me.Panel1.Location = New System.Drawing.Point(8, 112)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(440, 20)
        Me.Panel1.TabIndex = 52
        '
        'frmSpl_Basic
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(504, 312)
        Me.ControlBox = False
        Me.Controls.Add(Me.txtSerial_3)
        Me.Controls.Add(Me.txtSerial_2)
        Me.Controls.Add(Me.txtSerial_1)
        Me.Controls.Add(Me.lblSerialTitle)
        Me.Controls.Add(Me.lblSerialInvalid)
        Me.Controls.Add(Me.lblPurchase)
        Me.Controls.Add(Me.lblIDTitle)
        Me.Controls.Add(Me.lblSerialValid)
        Me.Controls.Add(Me.lblEnter)
        Me.Controls.Add(Me.lblJalveto)
        Me.Controls.Add(Me.lblBasic)
        Me.Controls.Add(Me.lblIDNumber)
        Me.Controls.Add(Me.lblClose)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PictureBox1)
        Me.Font = New System.Drawing.Font("Arial Narrow", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Name = "frmSpl_Basic"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "World Countdown 2.0 Enterprise Edition"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
