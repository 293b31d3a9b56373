''' <summary>
''' The main window frmMain and the file work it does through PageLock_Protection, on an
''' unregistered install, with pages in a temporary folder.
''' </summary>
<TestFixture>
Public Class MainWindowTests

    ''' <summary>
    ''' Pages are written in Latin-1, the single-byte encoding the program reads ASCII files in, so
    ''' é reaches it as the one byte 233.
    ''' </summary>
    Private Shared ReadOnly Latin1 As Text.Encoding = Text.Encoding.GetEncoding(28591)
    Private Folder As String
    Private Window As frmMain

    <SetUp>
    Public Sub OpenMainWindow()
        Try
            DeleteSetting("PageLock2")
        Catch ex As ArgumentException
        End Try
        ' A random folder under the temporary path gives each test its own empty folder, and
        ' TearDown deletes it with its contents.
        Folder = IO.Path.Combine(IO.Path.GetTempPath(), IO.Path.GetRandomFileName())
        IO.Directory.CreateDirectory(Folder)
        Window = New frmMain
        Window.Show()
    End Sub

    <TearDown>
    Public Sub CloseMainWindow()
        Window.Dispose()
        IO.Directory.Delete(Folder, True)
    End Sub

    Private Function WritePage(ByVal Name As String, ByVal Source As String) As String
        WritePage = IO.Path.Combine(Folder, Name)
        IO.File.WriteAllText(WritePage, Source, Latin1)
    End Function

    <Test>
    Public Sub OpeningAPageShowsItsSource()
        Window.OpenPage(WritePage("page.htm", "<html><body>Hello</body></html>"))
        Assert.AreEqual("<html><body>Hello</body></html>", Window.txtSource.Text)
        Assert.IsTrue(Window.cmdSave.Enabled)
    End Sub

    <Test>
    Public Sub SavingWritesThePageAsOneEscapedScript()
        Window.OpenPage(WritePage("page.htm", "A""" & vbCrLf & ChrW(233)))
        Dim Secured As String = IO.Path.Combine(Folder, "secured.htm")
        Window.SavePage(Secured)
        ' A, quote, CR, LF and é become %41%22%0D%0A%E9. Every character is escaped, letters
        ' included, and the file ends with the CRLF that WriteLine adds.
        Assert.AreEqual("<script language=""JavaScript"">document.write(unescape(""%41%22%0D%0A%E9""));</script>" & vbCrLf, IO.File.ReadAllText(Secured, Latin1))
    End Sub

    <Test>
    Public Sub CharactersAboveTwoFiftyFiveAreEscapedAsUnicode()
        ' U+20AC, being above 255, takes %u and four hex digits, while 255 takes two (%FF). The
        ' returned string itself has no trailing line break.
        Assert.AreEqual("<script language=""JavaScript"">document.write(unescape(""%u20AC%FF""));</script>", SecurePageSource(ChrW(&H20AC) & ChrW(255)))
    End Sub

    <Test>
    Public Sub SavingUnderANameThatExistsIsRefusedAndLeavesThatFile()
        Window.OpenPage(WritePage("page.htm", "<p>page</p>"))
        Dim Taken As String = WritePage("taken.htm", "keep")
        ' An existing name brings up the uniqueness message, and that file keeps its content
        ' "keep".
        Assert.AreEqual("Source Secured Document Filename Must be Unique", MessageTitle(Sub() Window.SavePage(Taken)))
        Assert.AreEqual("keep", IO.File.ReadAllText(Taken, Latin1))
    End Sub

    <Test>
    Public Sub AMissingFileIsReportedAndAnEmptyOneOpensAsAnEmptyPage()
        Assert.AreEqual("File Not Found", MessageTitle(Sub() Window.OpenPage(IO.Path.Combine(Folder, "missing.htm"))))
        Dim Empty As String = WritePage("empty.htm", "")
        ' MessageTitle returns Nothing when no box appears, so an empty file opens silently as
        ' empty text.
        Assert.IsNull(MessageTitle(Sub() Window.OpenPage(Empty)))
        Assert.AreEqual("", Window.txtSource.Text)
    End Sub

    <Test>
    Public Sub FileNamesSplitAtTheLastBackslashAndPeriod()
        ' The name is split at the last backslash. In "C:\web.site\page" the only period lies in
        ' the folder, so no extension is returned.
        Assert.AreEqual("page.htm", StripFileNamePath("C:\web\page.htm"))
        Assert.AreEqual("page.htm", StripFileNamePath("page.htm"))
        Assert.AreEqual("C:\web\", ReturnPathFromFile("C:\web\page.htm"))
        Assert.AreEqual("", ReturnPathFromFile("page.htm"))
        Assert.AreEqual("html", GetFileExtension("C:\web.site\page.html"))
        Assert.IsNull(GetFileExtension("C:\web.site\page"))
        Assert.IsNull(GetFileExtension("page"))
    End Sub

    <Test>
    Public Sub FileErrorsAreTitledByTheirNumber()
        ' The title is chosen by error number, and a number not listed, such as 12345, gives
        ' "Unknown Error".
        Assert.AreEqual("File Not Found", MessageTitle(Sub() GeneralFileError(53)))
        Assert.AreEqual("File Already Exists", MessageTitle(Sub() GeneralFileError(58)))
        Assert.AreEqual("Unknown Error", MessageTitle(Sub() GeneralFileError(12345)))
        Assert.AreEqual("Too Many Files Open", MessageTitle(Sub() GeneralFileError(67)))
    End Sub

    <Test>
    Public Sub TechnicalSupportOffersThePurchaseWhileUnregistered()
        ' While unregistered, Support raises a box offering the purchase, and the test answers it
        ' No.
        Assert.AreEqual("EvmeTor.NET Software Integrated Technical Support", MessageTitle(Sub() Window.cmdSupport.PerformClick(), DialogResult.No))
    End Sub

End Class
