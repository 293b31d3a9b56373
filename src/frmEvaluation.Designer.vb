<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmEvaluation
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents cmdContinue As System.Windows.Forms.Button
    Friend WithEvents cmdClose As System.Windows.Forms.Button
    Public WithEvents Label20 As System.Windows.Forms.Label
    Public WithEvents lblVersion As System.Windows.Forms.Label
    Friend WithEvents pnlBenefits As System.Windows.Forms.Panel
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents pnlActivate As System.Windows.Forms.Panel
    Friend WithEvents optUpgrade As System.Windows.Forms.RadioButton
    Friend WithEvents optFullVersion As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Public WithEvents lblUsesRemaining As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Public WithEvents Label1 As System.Windows.Forms.Label
    Public WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents lblLORLENEXSite As System.Windows.Forms.Label
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents pnlPromo As System.Windows.Forms.Panel
    Public WithEvents cmdRegisterNow As System.Windows.Forms.Button
    Friend WithEvents pnlRegCode As System.Windows.Forms.Panel
    Public WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Public WithEvents txtSet3 As System.Windows.Forms.TextBox
    Public WithEvents txtSet4 As System.Windows.Forms.TextBox
    Public WithEvents txtSet2 As System.Windows.Forms.TextBox
    Public WithEvents txtSet1 As System.Windows.Forms.TextBox
    Public WithEvents _lblRegDash_2 As System.Windows.Forms.Label
    Public WithEvents _lblRegDash_1 As System.Windows.Forms.Label
    Public WithEvents _lblRegDash_0 As System.Windows.Forms.Label
    Friend WithEvents cmdCheckRegistration As System.Windows.Forms.Button
    Friend WithEvents pnlLicense As System.Windows.Forms.Panel
    Public WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Public WithEvents Label25 As System.Windows.Forms.Label
    Public WithEvents Label24 As System.Windows.Forms.Label
    Public WithEvents txtLicense As System.Windows.Forms.TextBox
    Friend WithEvents chkAgreement As System.Windows.Forms.CheckBox
    Friend WithEvents cmdAgree As System.Windows.Forms.Button
    Friend WithEvents tmrExpired As System.Windows.Forms.Timer
    Public WithEvents Label13 As System.Windows.Forms.Label
    Public WithEvents Label11 As System.Windows.Forms.Label
    Public WithEvents Label14 As System.Windows.Forms.Label
    Public WithEvents Label15 As System.Windows.Forms.Label
    Public WithEvents lblRemember As System.Windows.Forms.Label
    Public WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents cmdRegisteredUser As System.Windows.Forms.Button
    Friend WithEvents pnlThankYou As System.Windows.Forms.Panel
    Friend WithEvents pnlRegistration As System.Windows.Forms.Panel
    Friend WithEvents txtUserName As System.Windows.Forms.TextBox
    Friend WithEvents cmdDecline As System.Windows.Forms.Button
    Friend WithEvents cmdOrderingPage As System.Windows.Forms.Button
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents Label23 As System.Windows.Forms.Label

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(frmEvaluation))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.pnlPromo = New System.Windows.Forms.Panel()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.pnlBenefits = New System.Windows.Forms.Panel()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.pnlActivate = New System.Windows.Forms.Panel()
        Me.cmdRegisterNow = New System.Windows.Forms.Button()
        Me.optUpgrade = New System.Windows.Forms.RadioButton()
        Me.optFullVersion = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblUsesRemaining = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.cmdContinue = New System.Windows.Forms.Button()
        Me.cmdClose = New System.Windows.Forms.Button()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.lblVersion = New System.Windows.Forms.Label()
        Me.lblLORLENEXSite = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.pnlRegCode = New System.Windows.Forms.Panel()
        Me.pnlRegistration = New System.Windows.Forms.Panel()
        Me.cmdOrderingPage = New System.Windows.Forms.Button()
        Me.cmdCheckRegistration = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.txtUserName = New System.Windows.Forms.TextBox()
        Me.txtSet3 = New System.Windows.Forms.TextBox()
        Me.txtSet4 = New System.Windows.Forms.TextBox()
        Me.txtSet2 = New System.Windows.Forms.TextBox()
        Me.txtSet1 = New System.Windows.Forms.TextBox()
        Me._lblRegDash_2 = New System.Windows.Forms.Label()
        Me._lblRegDash_1 = New System.Windows.Forms.Label()
        Me._lblRegDash_0 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.pnlLicense = New System.Windows.Forms.Panel()
        Me.cmdDecline = New System.Windows.Forms.Button()
        Me.cmdAgree = New System.Windows.Forms.Button()
        Me.chkAgreement = New System.Windows.Forms.CheckBox()
        Me.txtLicense = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.tmrExpired = New System.Windows.Forms.Timer(Me.components)
        Me.pnlThankYou = New System.Windows.Forms.Panel()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.lblRemember = New System.Windows.Forms.Label()
        Me.cmdRegisteredUser = New System.Windows.Forms.Button()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.pnlPromo.SuspendLayout()
        Me.pnlBenefits.SuspendLayout()
        Me.pnlActivate.SuspendLayout()
        Me.pnlRegCode.SuspendLayout()
        Me.pnlRegistration.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.pnlLicense.SuspendLayout()
        Me.pnlThankYou.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(160, 450)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 47
        Me.PictureBox1.TabStop = False
        '
        'pnlPromo
        '
        Me.pnlPromo.Controls.Add(Me.Label3)
        Me.pnlPromo.Controls.Add(Me.Label1)
        Me.pnlPromo.Controls.Add(Me.pnlBenefits)
        Me.pnlPromo.Controls.Add(Me.pnlActivate)
        Me.pnlPromo.Controls.Add(Me.Label5)
        Me.pnlPromo.Controls.Add(Me.lblUsesRemaining)
        Me.pnlPromo.Controls.Add(Me.Label2)
        Me.pnlPromo.Location = New System.Drawing.Point(160, 0)
        Me.pnlPromo.Name = "pnlPromo"
        Me.pnlPromo.Size = New System.Drawing.Size(528, 384)
        Me.pnlPromo.TabIndex = 0
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.BackColor = System.Drawing.Color.Transparent
        Me.Label3.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label3.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label3.Location = New System.Drawing.Point(8, 32)
        Me.Label3.Name = "Label3"
        Me.Label3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label3.Size = New System.Drawing.Size(292, 17)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "You may use this free evaluation edition for 20 uses."
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.BackColor = System.Drawing.Color.Transparent
        Me.Label1.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label1.Size = New System.Drawing.Size(88, 22)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Thank you"
        '
        'pnlBenefits
        '
        Me.pnlBenefits.BackColor = System.Drawing.Color.FromArgb(255, 255, 128)
        Me.pnlBenefits.Controls.Add(Me.PictureBox8)
        Me.pnlBenefits.Controls.Add(Me.Label23)
        Me.pnlBenefits.Controls.Add(Me.PictureBox7)
        Me.pnlBenefits.Controls.Add(Me.Label22)
        Me.pnlBenefits.Controls.Add(Me.PictureBox6)
        Me.pnlBenefits.Controls.Add(Me.Label21)
        Me.pnlBenefits.Controls.Add(Me.PictureBox5)
        Me.pnlBenefits.Controls.Add(Me.Label18)
        Me.pnlBenefits.Controls.Add(Me.PictureBox4)
        Me.pnlBenefits.Controls.Add(Me.Label16)
        Me.pnlBenefits.Controls.Add(Me.PictureBox2)
        Me.pnlBenefits.Controls.Add(Me.Label19)
        Me.pnlBenefits.Controls.Add(Me.Label26)
        Me.pnlBenefits.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlBenefits.Location = New System.Drawing.Point(8, 208)
        Me.pnlBenefits.Name = "pnlBenefits"
        Me.pnlBenefits.Size = New System.Drawing.Size(512, 168)
        Me.pnlBenefits.TabIndex = 12
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = CType(resources.GetObject("PictureBox8.Image"), System.Drawing.Image)
        Me.PictureBox8.Location = New System.Drawing.Point(32, 136)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox8.TabIndex = 25
        Me.PictureBox8.TabStop = False
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label23.Location = New System.Drawing.Point(48, 136)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(86, 16)
        Me.Label23.TabIndex = 24
        Me.Label23.Text = "and much more!"
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = CType(resources.GetObject("PictureBox7.Image"), System.Drawing.Image)
        Me.PictureBox7.Location = New System.Drawing.Point(32, 120)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox7.TabIndex = 23
        Me.PictureBox7.TabStop = False
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label22.Location = New System.Drawing.Point(48, 120)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(82, 16)
        Me.Label22.TabIndex = 22
        Me.Label22.Text = "exclusive offers"
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = CType(resources.GetObject("PictureBox6.Image"), System.Drawing.Image)
        Me.PictureBox6.Location = New System.Drawing.Point(32, 104)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox6.TabIndex = 21
        Me.PictureBox6.TabStop = False
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label21.Location = New System.Drawing.Point(48, 104)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(139, 16)
        Me.Label21.TabIndex = 20
        Me.Label21.Text = "customer website directory"
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.Location = New System.Drawing.Point(32, 88)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox5.TabIndex = 19
        Me.PictureBox5.TabStop = False
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label18.Location = New System.Drawing.Point(48, 88)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(164, 16)
        Me.Label18.TabIndex = 18
        Me.Label18.Text = "priority new feature suggestions"
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = CType(resources.GetObject("PictureBox4.Image"), System.Drawing.Image)
        Me.PictureBox4.Location = New System.Drawing.Point(32, 72)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox4.TabIndex = 17
        Me.PictureBox4.TabStop = False
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label16.Location = New System.Drawing.Point(48, 72)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(113, 16)
        Me.Label16.TabIndex = 16
        Me.Label16.Text = "free software updates"
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(32, 56)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(16, 16)
        Me.PictureBox2.TabIndex = 15
        Me.PictureBox2.TabStop = False
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.Transparent
        Me.Label19.Location = New System.Drawing.Point(8, 8)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(488, 48)
        Me.Label19.TabIndex = 13
        Me.Label19.Text = "We've taken the meaning of Customer Service to new heights with our dedicated Customer Benefits program at www.mybenefits.example. You too will receive free access when you purchase the full version of this product!"
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.FromArgb(64, 64, 64)
        Me.Label26.Location = New System.Drawing.Point(48, 56)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(393, 16)
        Me.Label26.TabIndex = 14
        Me.Label26.Text = "free priority technical support through our exclusive EvmeTor.NET service"
        '
        'pnlActivate
        '
        Me.pnlActivate.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.pnlActivate.Controls.Add(Me.cmdRegisterNow)
        Me.pnlActivate.Controls.Add(Me.optUpgrade)
        Me.pnlActivate.Controls.Add(Me.optFullVersion)
        Me.pnlActivate.Controls.Add(Me.Label6)
        Me.pnlActivate.Controls.Add(Me.Label4)
        Me.pnlActivate.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlActivate.Location = New System.Drawing.Point(8, 112)
        Me.pnlActivate.Name = "pnlActivate"
        Me.pnlActivate.Size = New System.Drawing.Size(512, 80)
        Me.pnlActivate.TabIndex = 6
        '
        'cmdRegisterNow
        '
        Me.cmdRegisterNow.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRegisterNow.Cursor = System.Windows.Forms.Cursors.Default
        Me.cmdRegisterNow.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegisterNow.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdRegisterNow.Location = New System.Drawing.Point(272, 48)
        Me.cmdRegisterNow.Name = "cmdRegisterNow"
        Me.cmdRegisterNow.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.cmdRegisterNow.Size = New System.Drawing.Size(156, 25)
        Me.cmdRegisterNow.TabIndex = 11
        Me.cmdRegisterNow.Text = "Click Here to Register Now!"
        '
        'optUpgrade
        '
        Me.optUpgrade.Location = New System.Drawing.Point(24, 56)
        Me.optUpgrade.Name = "optUpgrade"
        Me.optUpgrade.Size = New System.Drawing.Size(232, 16)
        Me.optUpgrade.TabIndex = 10
        Me.optUpgrade.Text = "Upgrade for free from a previous version"
        '
        'optFullVersion
        '
        Me.optFullVersion.Checked = True
        Me.optFullVersion.Location = New System.Drawing.Point(24, 40)
        Me.optFullVersion.Name = "optFullVersion"
        Me.optFullVersion.Size = New System.Drawing.Size(240, 16)
        Me.optFullVersion.TabIndex = 9
        Me.optFullVersion.TabStop = True
        Me.optFullVersion.Text = "Purchase the full version - only US$24.95!"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(176, 24)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(322, 16)
        Me.Label6.TabIndex = 8
        Me.Label6.Text = "- Secure online ordering with immediate electronic delivery"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Arial", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.Location = New System.Drawing.Point(16, 8)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(314, 18)
        Me.Label4.TabIndex = 7
        Me.Label4.Text = "Purchase the full version online - only US$24.95!"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.BackColor = System.Drawing.Color.Transparent
        Me.Label5.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label5.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label5.Location = New System.Drawing.Point(8, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label5.Size = New System.Drawing.Size(518, 17)
        Me.Label5.TabIndex = 5
        Me.Label5.Text = "To continue using this program after the evaluation period, you must purchase the full version."
        '
        'lblUsesRemaining
        '
        Me.lblUsesRemaining.AutoSize = True
        Me.lblUsesRemaining.BackColor = System.Drawing.Color.Transparent
        Me.lblUsesRemaining.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblUsesRemaining.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblUsesRemaining.ForeColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.lblUsesRemaining.Location = New System.Drawing.Point(8, 56)
        Me.lblUsesRemaining.Name = "lblUsesRemaining"
        Me.lblUsesRemaining.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblUsesRemaining.Size = New System.Drawing.Size(165, 17)
        Me.lblUsesRemaining.TabIndex = 4
        Me.lblUsesRemaining.Text = "You have 20 uses remaining."
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.BackColor = System.Drawing.Color.Transparent
        Me.Label2.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label2.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label2.Location = New System.Drawing.Point(96, 11)
        Me.Label2.Name = "Label2"
        Me.Label2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label2.Size = New System.Drawing.Size(492, 17)
        Me.Label2.TabIndex = 2
        Me.Label2.Text = "for choosing PageLock to protect your websites from unauthorised code and design theft."
        '
        'cmdContinue
        '
        Me.cmdContinue.BackColor = System.Drawing.SystemColors.Control
        Me.cmdContinue.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdContinue.ForeColor = System.Drawing.SystemColors.ControlText
        Me.cmdContinue.Location = New System.Drawing.Point(528, 384)
        Me.cmdContinue.Name = "cmdContinue"
        Me.cmdContinue.Size = New System.Drawing.Size(152, 25)
        Me.cmdContinue.TabIndex = 56
        Me.cmdContinue.Text = "Continue Unregistered"
        '
        'cmdClose
        '
        Me.cmdClose.BackColor = System.Drawing.SystemColors.Control
        Me.cmdClose.Location = New System.Drawing.Point(608, 384)
        Me.cmdClose.Name = "cmdClose"
        Me.cmdClose.Size = New System.Drawing.Size(72, 25)
        Me.cmdClose.TabIndex = 51
        Me.cmdClose.Text = "Close"
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.BackColor = System.Drawing.Color.Transparent
        Me.Label20.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label20.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label20.ForeColor = System.Drawing.Color.FromArgb(128, 128, 128)
        Me.Label20.Location = New System.Drawing.Point(160, 416)
        Me.Label20.Name = "Label20"
        Me.Label20.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label20.Size = New System.Drawing.Size(371, 14)
        Me.Label20.TabIndex = 55
        Me.Label20.Text = "* Recommended retail price. Prices are subject to change at any time without prior notice."
        '
        'lblVersion
        '
        Me.lblVersion.AutoSize = True
        Me.lblVersion.BackColor = System.Drawing.Color.Transparent
        Me.lblVersion.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblVersion.Font = New System.Drawing.Font("Arial", 6.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblVersion.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblVersion.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.lblVersion.Location = New System.Drawing.Point(576, 416)
        Me.lblVersion.Name = "lblVersion"
        Me.lblVersion.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblVersion.Size = New System.Drawing.Size(106, 14)
        Me.lblVersion.TabIndex = 57
        Me.lblVersion.Text = "Product Release Version"
        Me.lblVersion.TextAlign = System.Drawing.ContentAlignment.TopRight
        '
        'lblLORLENEXSite
        '
        Me.lblLORLENEXSite.AutoSize = True
        Me.lblLORLENEXSite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblLORLENEXSite.Font = New System.Drawing.Font("Arial", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblLORLENEXSite.ForeColor = System.Drawing.Color.Blue
        Me.lblLORLENEXSite.Location = New System.Drawing.Point(352, 392)
        Me.lblLORLENEXSite.Name = "lblLORLENEXSite"
        Me.lblLORLENEXSite.Size = New System.Drawing.Size(94, 16)
        Me.lblLORLENEXSite.TabIndex = 54
        Me.lblLORLENEXSite.Text = "www.fernvale.example"
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(168, 392)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(193, 16)
        Me.Label33.TabIndex = 53
        Me.Label33.Text = "Visit Fernvale Software's website at"
        '
        'pnlRegCode
        '
        Me.pnlRegCode.Controls.Add(Me.pnlRegistration)
        Me.pnlRegCode.Controls.Add(Me.Label9)
        Me.pnlRegCode.Controls.Add(Me.Label7)
        Me.pnlRegCode.Controls.Add(Me.Label8)
        Me.pnlRegCode.Location = New System.Drawing.Point(160, 0)
        Me.pnlRegCode.Name = "pnlRegCode"
        Me.pnlRegCode.Size = New System.Drawing.Size(528, 384)
        Me.pnlRegCode.TabIndex = 21
        '
        'pnlRegistration
        '
        Me.pnlRegistration.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.pnlRegistration.Controls.Add(Me.cmdOrderingPage)
        Me.pnlRegistration.Controls.Add(Me.cmdCheckRegistration)
        Me.pnlRegistration.Controls.Add(Me.GroupBox1)
        Me.pnlRegistration.ForeColor = System.Drawing.SystemColors.ControlText
        Me.pnlRegistration.Location = New System.Drawing.Point(-8, 136)
        Me.pnlRegistration.Name = "pnlRegistration"
        Me.pnlRegistration.Size = New System.Drawing.Size(560, 136)
        Me.pnlRegistration.TabIndex = 25
        '
        'cmdOrderingPage
        '
        Me.cmdOrderingPage.BackColor = System.Drawing.SystemColors.Control
        Me.cmdOrderingPage.Location = New System.Drawing.Point(120, 98)
        Me.cmdOrderingPage.Name = "cmdOrderingPage"
        Me.cmdOrderingPage.Size = New System.Drawing.Size(208, 25)
        Me.cmdOrderingPage.TabIndex = 38
        Me.cmdOrderingPage.Text = "Visit the Secure Online Ordering Page"
        '
        'cmdCheckRegistration
        '
        Me.cmdCheckRegistration.BackColor = System.Drawing.SystemColors.Control
        Me.cmdCheckRegistration.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdCheckRegistration.Location = New System.Drawing.Point(336, 98)
        Me.cmdCheckRegistration.Name = "cmdCheckRegistration"
        Me.cmdCheckRegistration.Size = New System.Drawing.Size(72, 25)
        Me.cmdCheckRegistration.TabIndex = 37
        Me.cmdCheckRegistration.Text = "Register"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.FromArgb(192, 192, 255)
        Me.GroupBox1.Controls.Add(Me.txtUserName)
        Me.GroupBox1.Controls.Add(Me.txtSet3)
        Me.GroupBox1.Controls.Add(Me.txtSet4)
        Me.GroupBox1.Controls.Add(Me.txtSet2)
        Me.GroupBox1.Controls.Add(Me.txtSet1)
        Me.GroupBox1.Controls.Add(Me._lblRegDash_2)
        Me.GroupBox1.Controls.Add(Me._lblRegDash_1)
        Me.GroupBox1.Controls.Add(Me._lblRegDash_0)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Location = New System.Drawing.Point(120, 16)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(288, 80)
        Me.GroupBox1.TabIndex = 26
        Me.GroupBox1.TabStop = False
        '
        'txtUserName
        '
        Me.txtUserName.Location = New System.Drawing.Point(120, 16)
        Me.txtUserName.Name = "txtUserName"
        Me.txtUserName.Size = New System.Drawing.Size(152, 20)
        Me.txtUserName.TabIndex = 28
        Me.txtUserName.Text = ""
        '
        'txtSet3
        '
        Me.txtSet3.AcceptsReturn = True
        Me.txtSet3.AutoSize = False
        Me.txtSet3.BackColor = System.Drawing.SystemColors.Window
        Me.txtSet3.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSet3.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSet3.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet3.Location = New System.Drawing.Point(200, 48)
        Me.txtSet3.MaxLength = 4
        Me.txtSet3.Name = "txtSet3"
        Me.txtSet3.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSet3.Size = New System.Drawing.Size(33, 21)
        Me.txtSet3.TabIndex = 34
        Me.txtSet3.Text = ""
        '
        'txtSet4
        '
        Me.txtSet4.AcceptsReturn = True
        Me.txtSet4.AutoSize = False
        Me.txtSet4.BackColor = System.Drawing.SystemColors.Window
        Me.txtSet4.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSet4.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSet4.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet4.Location = New System.Drawing.Point(240, 48)
        Me.txtSet4.MaxLength = 4
        Me.txtSet4.Name = "txtSet4"
        Me.txtSet4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSet4.Size = New System.Drawing.Size(33, 21)
        Me.txtSet4.TabIndex = 36
        Me.txtSet4.Text = ""
        '
        'txtSet2
        '
        Me.txtSet2.AcceptsReturn = True
        Me.txtSet2.AutoSize = False
        Me.txtSet2.BackColor = System.Drawing.SystemColors.Window
        Me.txtSet2.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSet2.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSet2.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet2.Location = New System.Drawing.Point(160, 48)
        Me.txtSet2.MaxLength = 4
        Me.txtSet2.Name = "txtSet2"
        Me.txtSet2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSet2.Size = New System.Drawing.Size(33, 21)
        Me.txtSet2.TabIndex = 32
        Me.txtSet2.Text = ""
        '
        'txtSet1
        '
        Me.txtSet1.AcceptsReturn = True
        Me.txtSet1.AutoSize = False
        Me.txtSet1.BackColor = System.Drawing.SystemColors.Window
        Me.txtSet1.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtSet1.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSet1.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtSet1.Location = New System.Drawing.Point(120, 48)
        Me.txtSet1.MaxLength = 4
        Me.txtSet1.Name = "txtSet1"
        Me.txtSet1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtSet1.Size = New System.Drawing.Size(33, 21)
        Me.txtSet1.TabIndex = 30
        Me.txtSet1.Text = ""
        '
        '_lblRegDash_2
        '
        Me._lblRegDash_2.BackColor = System.Drawing.Color.Transparent
        Me._lblRegDash_2.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRegDash_2.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblRegDash_2.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRegDash_2.Location = New System.Drawing.Point(232, 48)
        Me._lblRegDash_2.Name = "_lblRegDash_2"
        Me._lblRegDash_2.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRegDash_2.Size = New System.Drawing.Size(12, 21)
        Me._lblRegDash_2.TabIndex = 35
        Me._lblRegDash_2.Text = "-"
        Me._lblRegDash_2.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRegDash_1
        '
        Me._lblRegDash_1.BackColor = System.Drawing.Color.Transparent
        Me._lblRegDash_1.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRegDash_1.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblRegDash_1.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRegDash_1.Location = New System.Drawing.Point(192, 48)
        Me._lblRegDash_1.Name = "_lblRegDash_1"
        Me._lblRegDash_1.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRegDash_1.Size = New System.Drawing.Size(12, 21)
        Me._lblRegDash_1.TabIndex = 33
        Me._lblRegDash_1.Text = "-"
        Me._lblRegDash_1.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        '_lblRegDash_0
        '
        Me._lblRegDash_0.BackColor = System.Drawing.Color.Transparent
        Me._lblRegDash_0.Cursor = System.Windows.Forms.Cursors.Default
        Me._lblRegDash_0.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me._lblRegDash_0.ForeColor = System.Drawing.SystemColors.ControlText
        Me._lblRegDash_0.Location = New System.Drawing.Point(152, 48)
        Me._lblRegDash_0.Name = "_lblRegDash_0"
        Me._lblRegDash_0.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me._lblRegDash_0.Size = New System.Drawing.Size(12, 21)
        Me._lblRegDash_0.TabIndex = 31
        Me._lblRegDash_0.Text = "-"
        Me._lblRegDash_0.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'Label11
        '
        Me.Label11.Location = New System.Drawing.Point(8, 48)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(104, 16)
        Me.Label11.TabIndex = 29
        Me.Label11.Text = "Registration Code:"
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(8, 16)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(104, 16)
        Me.Label10.TabIndex = 27
        Me.Label10.Text = "Registration Name:"
        '
        'Label9
        '
        Me.Label9.Location = New System.Drawing.Point(8, 80)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(512, 32)
        Me.Label9.TabIndex = 24
        Me.Label9.Text = "Unlocking this evaluation edition to the full version is easy - simply enter your registration name and registration code below exactly as they appear on your receipt, then click the ""Register"" button."
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.BackColor = System.Drawing.Color.Transparent
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label7.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.ForeColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Label7.Location = New System.Drawing.Point(8, 8)
        Me.Label7.Name = "Label7"
        Me.Label7.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label7.Size = New System.Drawing.Size(276, 22)
        Me.Label7.TabIndex = 22
        Me.Label7.Text = "Enter your Registration Code Here"
        '
        'Label8
        '
        Me.Label8.Location = New System.Drawing.Point(8, 40)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(512, 32)
        Me.Label8.TabIndex = 23
        Me.Label8.Text = "After purchasing the full version of this software product, you will have been supplied with a registration name and registration code."
        '
        'pnlLicense
        '
        Me.pnlLicense.BackColor = System.Drawing.SystemColors.Control
        Me.pnlLicense.Controls.Add(Me.cmdDecline)
        Me.pnlLicense.Controls.Add(Me.cmdAgree)
        Me.pnlLicense.Controls.Add(Me.chkAgreement)
        Me.pnlLicense.Controls.Add(Me.txtLicense)
        Me.pnlLicense.Controls.Add(Me.Label24)
        Me.pnlLicense.Controls.Add(Me.Label25)
        Me.pnlLicense.Controls.Add(Me.PictureBox3)
        Me.pnlLicense.Controls.Add(Me.Label12)
        Me.pnlLicense.Location = New System.Drawing.Point(160, 0)
        Me.pnlLicense.Name = "pnlLicense"
        Me.pnlLicense.Size = New System.Drawing.Size(528, 384)
        Me.pnlLicense.TabIndex = 38
        '
        'cmdDecline
        '
        Me.cmdDecline.Location = New System.Drawing.Point(216, 336)
        Me.cmdDecline.Name = "cmdDecline"
        Me.cmdDecline.Size = New System.Drawing.Size(72, 24)
        Me.cmdDecline.TabIndex = 45
        Me.cmdDecline.Text = "Close"
        '
        'cmdAgree
        '
        Me.cmdAgree.Enabled = False
        Me.cmdAgree.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdAgree.Location = New System.Drawing.Point(48, 336)
        Me.cmdAgree.Name = "cmdAgree"
        Me.cmdAgree.Size = New System.Drawing.Size(136, 25)
        Me.cmdAgree.TabIndex = 44
        Me.cmdAgree.Text = "Register this Product"
        '
        'chkAgreement
        '
        Me.chkAgreement.CheckAlign = System.Drawing.ContentAlignment.TopLeft
        Me.chkAgreement.Location = New System.Drawing.Point(48, 304)
        Me.chkAgreement.Name = "chkAgreement"
        Me.chkAgreement.Size = New System.Drawing.Size(448, 32)
        Me.chkAgreement.TabIndex = 43
        Me.chkAgreement.Text = "I agree to all terms and conditions of the above license agreement in its entirety, and without modification."
        '
        'txtLicense
        '
        Me.txtLicense.AcceptsReturn = True
        Me.txtLicense.AutoSize = False
        Me.txtLicense.BackColor = System.Drawing.SystemColors.Control
        Me.txtLicense.Cursor = System.Windows.Forms.Cursors.IBeam
        Me.txtLicense.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtLicense.ForeColor = System.Drawing.SystemColors.WindowText
        Me.txtLicense.Location = New System.Drawing.Point(48, 88)
        Me.txtLicense.MaxLength = 0
        Me.txtLicense.Multiline = True
        Me.txtLicense.Name = "txtLicense"
        Me.txtLicense.ReadOnly = True
        Me.txtLicense.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.txtLicense.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtLicense.Size = New System.Drawing.Size(456, 209)
        Me.txtLicense.TabIndex = 42
        Me.txtLicense.Text = ""
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.BackColor = System.Drawing.Color.Transparent
        Me.Label24.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label24.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label24.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label24.Location = New System.Drawing.Point(48, 64)
        Me.Label24.Name = "Label24"
        Me.Label24.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label24.Size = New System.Drawing.Size(292, 16)
        Me.Label24.TabIndex = 41
        Me.Label24.Text = "Press the PAGE DOWN key to see more of the agreement."
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.Transparent
        Me.Label25.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label25.Font = New System.Drawing.Font("Arial", 8.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label25.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label25.Location = New System.Drawing.Point(48, 32)
        Me.Label25.Name = "Label25"
        Me.Label25.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label25.Size = New System.Drawing.Size(448, 32)
        Me.Label25.TabIndex = 40
        Me.Label25.Text = "You must accept the following license agreement before you can unlock this product to the full version."
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = CType(resources.GetObject("PictureBox3.Image"), System.Drawing.Image)
        Me.PictureBox3.Location = New System.Drawing.Point(8, 32)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(32, 32)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 69
        Me.PictureBox3.TabStop = False
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.BackColor = System.Drawing.Color.Transparent
        Me.Label12.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label12.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label12.ForeColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Label12.Location = New System.Drawing.Point(8, 8)
        Me.Label12.Name = "Label12"
        Me.Label12.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label12.Size = New System.Drawing.Size(257, 22)
        Me.Label12.TabIndex = 39
        Me.Label12.Text = "Full Version License Agreement"
        '
        'tmrExpired
        '
        Me.tmrExpired.Interval = 500
        '
        'pnlThankYou
        '
        Me.pnlThankYou.Controls.Add(Me.Label17)
        Me.pnlThankYou.Controls.Add(Me.lblRemember)
        Me.pnlThankYou.Controls.Add(Me.cmdRegisteredUser)
        Me.pnlThankYou.Controls.Add(Me.Label15)
        Me.pnlThankYou.Controls.Add(Me.Label14)
        Me.pnlThankYou.Controls.Add(Me.Label13)
        Me.pnlThankYou.Location = New System.Drawing.Point(160, 0)
        Me.pnlThankYou.Name = "pnlThankYou"
        Me.pnlThankYou.Size = New System.Drawing.Size(528, 384)
        Me.pnlThankYou.TabIndex = 46
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.Transparent
        Me.Label17.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label17.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label17.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label17.Location = New System.Drawing.Point(8, 184)
        Me.Label17.Name = "Label17"
        Me.Label17.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label17.Size = New System.Drawing.Size(496, 31)
        Me.Label17.TabIndex = 51
        Me.Label17.Text = "Thank you for choosing this quality Fernvale Software software product."
        '
        'lblRemember
        '
        Me.lblRemember.BackColor = System.Drawing.Color.Transparent
        Me.lblRemember.Cursor = System.Windows.Forms.Cursors.Default
        Me.lblRemember.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblRemember.ForeColor = System.Drawing.SystemColors.ControlText
        Me.lblRemember.Location = New System.Drawing.Point(8, 112)
        Me.lblRemember.Name = "lblRemember"
        Me.lblRemember.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.lblRemember.Size = New System.Drawing.Size(504, 72)
        Me.lblRemember.TabIndex = 50
        Me.lblRemember.Text = "Remember to keep your receipt containing your registration name and registration code in a safe place. You will need these if you ever re-install the product. If you ever happen to lose your registration code, you can request a new one to be sent to you using the link accessible from the www.mybenefits.example website."
        '
        'cmdRegisteredUser
        '
        Me.cmdRegisteredUser.BackColor = System.Drawing.SystemColors.Control
        Me.cmdRegisteredUser.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdRegisteredUser.Location = New System.Drawing.Point(192, 232)
        Me.cmdRegisteredUser.Name = "cmdRegisteredUser"
        Me.cmdRegisteredUser.Size = New System.Drawing.Size(104, 24)
        Me.cmdRegisteredUser.TabIndex = 52
        Me.cmdRegisteredUser.Text = "Continue"
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.Transparent
        Me.Label15.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label15.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label15.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label15.Location = New System.Drawing.Point(8, 64)
        Me.Label15.Name = "Label15"
        Me.Label15.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label15.Size = New System.Drawing.Size(512, 48)
        Me.Label15.TabIndex = 49
        Me.Label15.Text = "Don't forget to visit our websites including www.fernvale.example, www.mybenefits.example and www.evmetor.example for free product updates, resources and technical support."
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.Transparent
        Me.Label14.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label14.Font = New System.Drawing.Font("Arial", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label14.ForeColor = System.Drawing.SystemColors.ControlText
        Me.Label14.Location = New System.Drawing.Point(8, 40)
        Me.Label14.Name = "Label14"
        Me.Label14.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label14.Size = New System.Drawing.Size(440, 15)
        Me.Label14.TabIndex = 48
        Me.Label14.Text = "Congratulations! You now have access to the full version of this program."
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.BackColor = System.Drawing.Color.Transparent
        Me.Label13.Cursor = System.Windows.Forms.Cursors.Default
        Me.Label13.Font = New System.Drawing.Font("Arial", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label13.ForeColor = System.Drawing.Color.FromArgb(0, 0, 128)
        Me.Label13.Location = New System.Drawing.Point(8, 8)
        Me.Label13.Name = "Label13"
        Me.Label13.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.Label13.Size = New System.Drawing.Size(187, 22)
        Me.Label13.TabIndex = 47
        Me.Label13.Text = "Registration Complete!"
        '
        'frmEvaluation
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(688, 430)
        Me.ControlBox = False
        Me.Controls.Add(Me.cmdContinue)
        Me.Controls.Add(Me.lblLORLENEXSite)
        Me.Controls.Add(Me.Label33)
        Me.Controls.Add(Me.Label20)
        Me.Controls.Add(Me.lblVersion)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.cmdClose)
        Me.Controls.Add(Me.pnlPromo)
        Me.Controls.Add(Me.pnlRegCode)
        Me.Controls.Add(Me.pnlLicense)
        Me.Controls.Add(Me.pnlThankYou)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmEvaluation"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Welcome to the Evaluation Edition of PageLock"
        Me.pnlPromo.ResumeLayout(False)
        Me.pnlBenefits.ResumeLayout(False)
        Me.pnlActivate.ResumeLayout(False)
        Me.pnlRegCode.ResumeLayout(False)
        Me.pnlRegistration.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.pnlLicense.ResumeLayout(False)
        Me.pnlThankYou.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
End Class
