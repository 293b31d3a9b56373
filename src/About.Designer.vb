<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class About
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing Then
            If Not (components Is Nothing) Then
                components.Dispose()
            End If
        End If
        MyBase.Dispose(disposing)
    End Sub
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents lblProductVersion As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents lblMMASite As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents lblEvmeTor As System.Windows.Forms.Label
    Friend WithEvents pnlRegistration As System.Windows.Forms.Panel
    Friend WithEvents lblUserName As System.Windows.Forms.Label
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents cmdOK As System.Windows.Forms.Button

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.Resources.ResourceManager = New System.Resources.ResourceManager(GetType(About))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.lblProductVersion = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.lblMMASite = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.lblEvmeTor = New System.Windows.Forms.Label()
        Me.pnlRegistration = New System.Windows.Forms.Panel()
        Me.lblUserName = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.cmdOK = New System.Windows.Forms.Button()
        Me.pnlRegistration.SuspendLayout()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.Location = New System.Drawing.Point(8, 8)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(85, 170)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(96, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(160, 16)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Example Software PageLock"
        '
        'lblProductVersion
        '
        Me.lblProductVersion.AutoSize = True
        Me.lblProductVersion.Location = New System.Drawing.Point(96, 24)
        Me.lblProductVersion.Name = "lblProductVersion"
        Me.lblProductVersion.Size = New System.Drawing.Size(91, 16)
        Me.lblProductVersion.TabIndex = 2
        Me.lblProductVersion.Text = "Product Version: "
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(96, 48)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(277, 16)
        Me.Label2.TabIndex = 3
        Me.Label2.Text = "Copyright © 2003 - 2004 Example Software Pty. Ltd."
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(96, 64)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(215, 16)
        Me.Label3.TabIndex = 4
        Me.Label3.Text = "Australian Company Number 123 456 789"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(96, 88)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(193, 16)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "Visit Example Software's website at"
        '
        'lblMMASite
        '
        Me.lblMMASite.AccessibleRole = System.Windows.Forms.AccessibleRole.Link
        Me.lblMMASite.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblMMASite.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblMMASite.ForeColor = System.Drawing.Color.Blue
        Me.lblMMASite.Location = New System.Drawing.Point(280, 88)
        Me.lblMMASite.Name = "lblMMASite"
        Me.lblMMASite.Size = New System.Drawing.Size(128, 16)
        Me.lblMMASite.TabIndex = 6
        Me.lblMMASite.Text = "http://www.elvonex.com"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(96, 104)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(188, 16)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "Free technical support is available at"
        '
        'lblEvmeTor
        '
        Me.lblEvmeTor.AccessibleRole = System.Windows.Forms.AccessibleRole.Link
        Me.lblEvmeTor.AutoSize = True
        Me.lblEvmeTor.Cursor = System.Windows.Forms.Cursors.Hand
        Me.lblEvmeTor.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Underline, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.lblEvmeTor.ForeColor = System.Drawing.Color.Blue
        Me.lblEvmeTor.Location = New System.Drawing.Point(272, 104)
        Me.lblEvmeTor.Name = "lblEvmeTor"
        Me.lblEvmeTor.Size = New System.Drawing.Size(152, 16)
        Me.lblEvmeTor.TabIndex = 8
        Me.lblEvmeTor.Text = "http://www.EvmeTor.NET"
        '
        'pnlRegistration
        '
        Me.pnlRegistration.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.pnlRegistration.Controls.Add(Me.lblUserName)
        Me.pnlRegistration.Location = New System.Drawing.Point(104, 136)
        Me.pnlRegistration.Name = "pnlRegistration"
        Me.pnlRegistration.Size = New System.Drawing.Size(320, 40)
        Me.pnlRegistration.TabIndex = 10
        '
        'lblUserName
        '
        Me.lblUserName.AutoSize = True
        Me.lblUserName.Location = New System.Drawing.Point(8, 10)
        Me.lblUserName.Name = "lblUserName"
        Me.lblUserName.Size = New System.Drawing.Size(150, 16)
        Me.lblUserName.TabIndex = 9
        Me.lblUserName.Text = "[This product is unregistered]"
        '
        'GroupBox1
        '
        Me.GroupBox1.Location = New System.Drawing.Point(8, 192)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(416, 3)
        Me.GroupBox1.TabIndex = 11
        Me.GroupBox1.TabStop = False
        '
        'Label6
        '
        Me.Label6.Location = New System.Drawing.Point(8, 200)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(416, 32)
        Me.Label6.TabIndex = 10
        Me.Label6.Text = "Warning: This computer program is protected by copyright law and international co" & _
        "pyright treaties."
        '
        'Label7
        '
        Me.Label7.Location = New System.Drawing.Point(8, 232)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(416, 56)
        Me.Label7.TabIndex = 11
        Me.Label7.Text = "Unauthorised reproduction or distribution of this program, or any portin of it, ma" & _
        "y result in severe civil and criminal penalties, and will be prosecuted to the ma" & _
        "ximim extent possible under law."
        '
        'GroupBox2
        '
        Me.GroupBox2.Location = New System.Drawing.Point(8, 280)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(416, 3)
        Me.GroupBox2.TabIndex = 14
        Me.GroupBox2.TabStop = False
        '
        'cmdOK
        '
        Me.cmdOK.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.cmdOK.Location = New System.Drawing.Point(344, 288)
        Me.cmdOK.Name = "cmdOK"
        Me.cmdOK.TabIndex = 12
        Me.cmdOK.Text = "&OK"
        '
        'About
        '
        Me.AcceptButton = Me.cmdOK
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(434, 320)
        Me.Controls.Add(Me.cmdOK)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.pnlRegistration)
        Me.Controls.Add(Me.lblEvmeTor)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.lblMMASite)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.lblProductVersion)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.PictureBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "About"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "About PageLock"
        Me.pnlRegistration.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub

End Class
