''' <summary>
''' Displays the About dialog. On load it fills the version label from the running assembly's file
''' version and fills the user-name label only when RegUser returns True. Two labels open web pages
''' through the shell, and OK closes the form.
''' </summary>
Public Class About
    Inherits System.Windows.Forms.Form

#Region " Windows Form Designer generated code "

    Public Sub New()
        MyBase.New()

        'This call is required by the Windows Form Designer.
        InitializeComponent()

    End Sub

#End Region


    Private Sub About_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Any failure while reading the version or the user skips that statement and loading
        ' carries on, so the label keeps its designer text.
        On Error Resume Next
        lblProductVersion.Text = "Product Version: " & _
            Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location).FileMajorPart & "." & _
            Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location).FileMinorPart & "." & _
            Diagnostics.FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly().Location).FileBuildPart


        ' When RegUser is False, ReturnUser is not called and the label stays as designed.
        If RegUser() Then
            lblUserName.Text = ReturnUser()
        End If

    End Sub

    Private Sub cmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOK.Click
        Me.Close()
    End Sub

    Private Sub lblMMASite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblMMASite.Click
        Diagnostics.Process.Start("http://www.elvonex.com")
    End Sub

    Private Sub lblEvmeTor_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblEvmeTor.Click
        Diagnostics.Process.Start("http://www.evmetor.net")
    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

    End Sub
End Class
