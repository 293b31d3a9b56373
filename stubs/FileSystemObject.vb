' Stand-in for the Windows Scripting Runtime's FileSystemObject, a COM library that is not on this
' machine. CreateObject("Scripting.FileSystemObject") finds this class by its ProgId. It holds only
' the members that PageLock calls, and does the real work on files through System.IO.
Imports System.Runtime.InteropServices

<ProgId("Scripting.FileSystemObject")>
Public Class FileSystemObject

    Public Function GetFile(ByVal FilePath As String) As File
        If Not IO.File.Exists(FilePath) Then Err.Raise(53)
        Return New File(FilePath)
    End Function

    Public Function CreateTextFile(ByVal FileName As String, Optional ByVal Overwrite As Boolean = True, Optional ByVal Unicode As Boolean = False) As TextStream
        If Not Overwrite And IO.File.Exists(FileName) Then Err.Raise(58)
        Return New TextStream(New IO.StreamWriter(FileName, False, TextStream.FileEncoding(Unicode)))
    End Function

End Class

Public Class File

    Private ReadOnly FilePath As String

    Friend Sub New(ByVal FilePath As String)
        Me.FilePath = FilePath
    End Sub

    ' Only reading (IOMode 1) is called. Format -1 reads Unicode; 0, as PageLock asks, reads ASCII.
    Public Function OpenAsTextStream(Optional ByVal IOMode As Integer = 1, Optional ByVal Format As Integer = 0) As TextStream
        Return New TextStream(New IO.StreamReader(FilePath, TextStream.FileEncoding(Format = -1), False))
    End Function

End Class

Public Class TextStream

    Private ReadOnly Reader As IO.StreamReader
    Private ReadOnly Writer As IO.StreamWriter

    Friend Sub New(ByVal Reader As IO.StreamReader)
        Me.Reader = Reader
    End Sub

    Friend Sub New(ByVal Writer As IO.StreamWriter)
        Me.Writer = Writer
    End Sub

    ' ASCII files are read and written in the single-byte Latin-1 code page, so characters above
    ' 127 keep their values as they do under the Windows code page.
    Friend Shared Function FileEncoding(ByVal Unicode As Boolean) As Text.Encoding
        If Unicode Then Return Text.Encoding.Unicode
        Return Text.Encoding.GetEncoding(28591)
    End Function

    ' Error 62 (input past end of file) when nothing is left to read, as on an empty file.
    Public Function ReadAll() As String
        If Reader.EndOfStream Then Err.Raise(62)
        Return Reader.ReadToEnd()
    End Function

    Public Sub WriteLine(ByVal Text As String)
        Writer.Write(Text & vbCrLf)
    End Sub

    Public Sub Close()
        If Reader IsNot Nothing Then Reader.Close()
        If Writer IsNot Nothing Then Writer.Close()
    End Sub

End Class
