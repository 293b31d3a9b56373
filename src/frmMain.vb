Partial Public Class frmMain
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' The full name of the open page, which the save dialog starts from.
    ''' </summary>
    Private OpenFileName As String
    ''' <summary>
    ''' The page's source as it was read, from which the Source-Secured copy is made.
    ''' </summary>
    Private PageSource As String

    Private Sub cmdOpen_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOpen.Click
        If dlgOpen.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then OpenPage(dlgOpen.FileName)
    End Sub

    Friend Sub OpenPage(ByVal RequestedFileName As String)
        ' OpenFileLogic shows its own message when the file cannot be read, and an empty file
        ' opens as an empty page.
        OpenFileName = RequestedFileName
        PageSource = OpenFileLogic(RequestedFileName)
        txtSource.Text = PageSource
        lblFileName.Text = StripFileNamePath(RequestedFileName)
        cmdSave.Enabled = True
    End Sub

    Private Sub cmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSave.Click
        dlgSave.InitialDirectory = ReturnPathFromFile(OpenFileName)
        dlgSave.DefaultExt = GetFileExtension(OpenFileName)
        dlgSave.FileName = ""
        If dlgSave.ShowDialog(Me) = System.Windows.Forms.DialogResult.OK Then SavePage(dlgSave.FileName)
    End Sub

    ''' <summary>
    ''' SaveSecureFile refuses a name that already exists with its own message.
    ''' </summary>
    Friend Sub SavePage(ByVal NewFileName As String)
        SaveSecureFile(NewFileName, SecurePageSource(PageSource))
    End Sub

    Private Sub cmdSupport_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdSupport.Click
        EvmeTor.AccessEvmeTor("")
    End Sub

    Private Sub cmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAbout.Click
        Dim AboutBox As New About
        AboutBox.ShowDialog(Me)
    End Sub

    Private Sub cmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdExit.Click
        Me.Close()
    End Sub
End Class
