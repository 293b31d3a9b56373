<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> Partial Class frmMain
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

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> Private Sub InitializeComponent()
        Me.cmdOpen = New System.Windows.Forms.Button()
        Me.lblFileName = New System.Windows.Forms.Label()
        Me.txtSource = New System.Windows.Forms.TextBox()
        Me.cmdSave = New System.Windows.Forms.Button()
        Me.cmdSupport = New System.Windows.Forms.Button()
        Me.cmdAbout = New System.Windows.Forms.Button()
        Me.cmdExit = New System.Windows.Forms.Button()
        Me.dlgOpen = New System.Windows.Forms.OpenFileDialog()
        Me.dlgSave = New System.Windows.Forms.SaveFileDialog()
        Me.SuspendLayout()
        '
        'cmdOpen
        '
        Me.cmdOpen.Location = New System.Drawing.Point(8, 8)
        Me.cmdOpen.Name = "cmdOpen"
        Me.cmdOpen.Size = New System.Drawing.Size(152, 25)
        Me.cmdOpen.TabIndex = 0
        Me.cmdOpen.Text = "Open Web Page..."
        '
        'lblFileName
        '
        Me.lblFileName.AutoEllipsis = True
        Me.lblFileName.Location = New System.Drawing.Point(168, 12)
        Me.lblFileName.Name = "lblFileName"
        Me.lblFileName.Size = New System.Drawing.Size(512, 17)
        Me.lblFileName.TabIndex = 1
        Me.lblFileName.Text = "No web page is open."
        '
        'txtSource
        '
        Me.txtSource.Font = New System.Drawing.Font("Courier New", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtSource.Location = New System.Drawing.Point(8, 40)
        Me.txtSource.MaxLength = 0
        Me.txtSource.Multiline = True
        Me.txtSource.Name = "txtSource"
        Me.txtSource.ReadOnly = True
        Me.txtSource.ScrollBars = System.Windows.Forms.ScrollBars.Both
        Me.txtSource.Size = New System.Drawing.Size(672, 336)
        Me.txtSource.TabIndex = 2
        Me.txtSource.WordWrap = False
        '
        'cmdSave
        '
        Me.cmdSave.Enabled = False
        Me.cmdSave.Location = New System.Drawing.Point(8, 384)
        Me.cmdSave.Name = "cmdSave"
        Me.cmdSave.Size = New System.Drawing.Size(200, 25)
        Me.cmdSave.TabIndex = 3
        Me.cmdSave.Text = "Save Source-Secured Page..."
        '
        'cmdSupport
        '
        Me.cmdSupport.Location = New System.Drawing.Point(360, 384)
        Me.cmdSupport.Name = "cmdSupport"
        Me.cmdSupport.Size = New System.Drawing.Size(128, 25)
        Me.cmdSupport.TabIndex = 4
        Me.cmdSupport.Text = "Technical Support"
        '
        'cmdAbout
        '
        Me.cmdAbout.Location = New System.Drawing.Point(496, 384)
        Me.cmdAbout.Name = "cmdAbout"
        Me.cmdAbout.Size = New System.Drawing.Size(88, 25)
        Me.cmdAbout.TabIndex = 5
        Me.cmdAbout.Text = "About"
        '
        'cmdExit
        '
        Me.cmdExit.Location = New System.Drawing.Point(592, 384)
        Me.cmdExit.Name = "cmdExit"
        Me.cmdExit.Size = New System.Drawing.Size(88, 25)
        Me.cmdExit.TabIndex = 6
        Me.cmdExit.Text = "Exit"
        '
        'dlgOpen
        '
        Me.dlgOpen.Filter = "Web Pages (*.htm;*.html)|*.htm;*.html|All Files (*.*)|*.*"
        Me.dlgOpen.Title = "Open Web Page"
        '
        'dlgSave
        '
        Me.dlgSave.Filter = "Web Pages (*.htm;*.html)|*.htm;*.html|All Files (*.*)|*.*"
        Me.dlgSave.OverwritePrompt = False
        Me.dlgSave.Title = "Save Source-Secured Page As"
        '
        'frmMain
        '
        Me.AutoScaleBaseSize = New System.Drawing.Size(5, 13)
        Me.ClientSize = New System.Drawing.Size(688, 416)
        Me.Controls.Add(Me.cmdOpen)
        Me.Controls.Add(Me.lblFileName)
        Me.Controls.Add(Me.txtSource)
        Me.Controls.Add(Me.cmdSave)
        Me.Controls.Add(Me.cmdSupport)
        Me.Controls.Add(Me.cmdAbout)
        Me.Controls.Add(Me.cmdExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.Name = "frmMain"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "PageLock"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cmdOpen As System.Windows.Forms.Button
    Friend WithEvents lblFileName As System.Windows.Forms.Label
    Friend WithEvents txtSource As System.Windows.Forms.TextBox
    Friend WithEvents cmdSave As System.Windows.Forms.Button
    Friend WithEvents cmdSupport As System.Windows.Forms.Button
    Friend WithEvents cmdAbout As System.Windows.Forms.Button
    Friend WithEvents cmdExit As System.Windows.Forms.Button
    Friend WithEvents dlgOpen As System.Windows.Forms.OpenFileDialog
    Friend WithEvents dlgSave As System.Windows.Forms.SaveFileDialog
End Class
