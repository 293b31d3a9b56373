Option Explicit On

Friend Module PageLock_Protection

    Public Function ReturnPathFromFile(ByRef RequestedFileName As String) As String

        Dim RetFileName As String
        RetFileName = StripFileNamePath(RequestedFileName)
        ' The path is everything before the last occurrence of the file name, including the
        ' trailing backslash. For example, "C:\a\b.htm" gives "C:\a\". A name with no backslash
        ' gives an empty path.
        Dim PathLen As Integer = InStrRev(RequestedFileName, RetFileName, -1, CompareMethod.Binary) - 1
        ReturnPathFromFile = Mid(RequestedFileName, 1, PathLen)

    End Function
    ''' <summary>
    ''' With no declared type this returns Object. It returns Nothing when there is no period or the
    ''' last period comes before the last backslash, as in "C:\x.y\file".
    ''' </summary>
    Public Function GetFileExtension(ByVal Filename As String)

        Dim periodpos As Integer, backslashpos As Integer
        For periodpos = Len(Filename) To 1 Step -1
            If Mid(Filename, periodpos, 1) = "." Then Exit For
        Next
        For backslashpos = Len(Filename) To 1 Step -1
            If Mid(Filename, backslashpos, 1) = "\" Then Exit For
        Next

        If backslashpos > periodpos Then Exit Function
        If periodpos <> 0 Then GetFileExtension = Mid(Filename, periodpos + 1, Len(Filename) - periodpos)

    End Function
    Public Function OpenFileLogic(ByVal RequestedFileName As String) As String

        On Error GoTo ErrHandler
        Dim fso As Object

        Dim ts As Object
        fso = CreateObject("Scripting.FileSystemObject")
        ts = fso.GetFile(RequestedFileName)
        ' Mode 1 opens for reading, and format 0 reads the file as ASCII.
        ts = ts.OpenAsTextStream(1, 0)
        OpenFileLogic = ts.ReadAll
        ts.Close()

        Exit Function

ErrHandler:

        ' ReadAll on an empty file raises error 62. Resuming skips to Close, so the result is
        ' Nothing instead of an error message.
        If Err.Number = 62 Then
            If FileLen(RequestedFileName) = 0 Then Resume Next
        End If
        Call Error_Handler.GeneralFileError(Err.Number)

        Exit Function

    End Function
    Public Sub SaveSecureFile(ByVal RequestedFileName As String, ByVal DataToSave As String)

        If System.IO.File.Exists(RequestedFileName) Then
            MsgBox("A file with the name " & Chr(34) & RequestedFileName & Chr(34) & " already exists. Each time you save a Source-Secured document, you must create a new file name. Please specify a unique name and then try again.", MsgBoxStyle.Exclamation + MsgBoxStyle.OkOnly, "Source Secured Document Filename Must be Unique")
            Exit Sub
        End If

        On Error GoTo ErrHandler
        Dim fso As Object, ts As Object
        fso = CreateObject("Scripting.FileSystemObject")
        ' overwrite is False, so this fails if the file appeared after the existence check, and
        ' the ASCII output then goes to the error handler.
        ts = fso.CreateTextFile(RequestedFileName, False, False)
        ts.WriteLine(DataToSave)
        ts.Close()
        Exit Sub

ErrHandler:

        Call Error_Handler.GeneralFileError(Err.Number)
        ' A stream that was opened is closed and the partial file it left is removed, passing over
        ' a second failure on the way.
        If Not ts Is Nothing Then Resume RemovePartialFile
        Exit Sub

RemovePartialFile:
        On Error Resume Next
        ts.Close()
        System.IO.File.Delete(RequestedFileName)

    End Sub
    Public Function StripFileNamePath(ByRef RequestedFileName As String) As String

        On Error Resume Next
        Dim backslashpos As Integer
        Dim RetFileName As String
        Dim nextpos As Integer
        RetFileName = RequestedFileName
        ' Finds the last backslash. Without one the whole input is returned, and forward slashes
        ' are not treated as separators.
        nextpos = InStr(RequestedFileName, "\", CompareMethod.Binary)
        While nextpos <> 0
            backslashpos = nextpos
            nextpos = InStr(backslashpos + 1, RequestedFileName, "\", CompareMethod.Binary)
        End While
        If backslashpos > 0 Then RetFileName = Mid(RequestedFileName, backslashpos + 1)
        StripFileNamePath = RetFileName

    End Function

    ''' <summary>
    ''' Writes every character of the page as a %XX escape, or %uXXXX above 255, inside one script
    ''' that unescapes and writes it, so a browser shows the same page while its source cannot be
    ''' read as it stands.
    ''' </summary>
    Public Function SecurePageSource(ByVal PageSource As String) As String

        Dim EscapedSource As New System.Text.StringBuilder
        Dim pos As Integer, CharCode As Integer
        For pos = 1 To Len(PageSource)
            CharCode = AscW(Mid(PageSource, pos, 1))
            If CharCode > 255 Then
                EscapedSource.Append("%u" & Right("000" & Hex(CharCode), 4))
            Else
                EscapedSource.Append("%" & Right("0" & Hex(CharCode), 2))
            End If
        Next
        SecurePageSource = "<script language=""JavaScript"">document.write(unescape(""" & EscapedSource.ToString() & """));</script>"

    End Function

End Module
