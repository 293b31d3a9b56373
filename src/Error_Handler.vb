''' <summary>
''' Turns Visual Basic runtime error numbers into message boxes for the user. GeneralErrorHandler
''' reacts only to the out-of-memory numbers and shows nothing for any other number.
''' GeneralFileError maps a set of file and disk error numbers to fixed text and titles, and falls
''' back to Err.Description. Neither function assigns a return value, so each returns 0 and the
''' caller learns nothing from the result.
''' </summary>
Module Error_Handler
    Public Function GeneralErrorHandler(ByVal ErrNumber As Integer) As Integer
        Dim ReturnMsg As String

        ' Numbers other than 7 and 31001 match no case, so the call returns with no message. For
        ' example, a file error 53 passed here is silently dropped.
        Select Case ErrNumber
            Case 7 'Out of memory
                ReturnMsg = "There is insufficient memory to complete this operation. You might need to close some documents before you continue."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Insufficient Memory")

            Case 31001 'Out of memory affects this specific msgbox in access 95 
                ReturnMsg = "There is insufficient memory to complete this operation. You might need to close some documents before you continue."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Insufficient Memory")
        End Select
    End Function
    ''' <summary>
    ''' Callers pass a runtime error number such as Err.Number. The displayed text depends on it
    ''' only through the cases below.
    ''' </summary>
    Public Function GeneralFileError(ByVal ErrType As Integer) As Integer
        Dim ReturnMsg As String

        ' Several numbers share wording. 64 and 52 show the same text and title. 68 and 76 show
        ' the same text under different titles. The icon is either Critical or Exclamation,
        ' depending on the case.
        Select Case ErrType
            Case 71
                ReturnMsg = "The disk is not ready. Make sure that a disk is available."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Disk Not Ready!")

            Case 68
                ReturnMsg = "The path does not exist."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Invalid Path!")

            Case 57
                ReturnMsg = "An internal disk error occurred."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Internal Disk Error!")

            Case 61
                ReturnMsg = "The disk is full. Please replace the disk, create more free space, or specify a new drive."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Disk Is Full!")

            Case 64
                ReturnMsg = "You can not use that file name."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Illegal File Name")

            Case 52
                'FILE NAME ERROR
                ReturnMsg = "You can not use that file name."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Illegal File Name")

            Case 76
                'PATH IS INVALID
                ReturnMsg = "The path does not exist."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Path Not Found")
            Case 54
                ReturnMsg = "The file can not be opened for that type of access."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Bad File Mode")

            Case 55
                ReturnMsg = "The file is already open. If it is open in another application, try closing it."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "File Already Open")

            Case 62
                ReturnMsg = "The file is corrupt, or is in the wrong format."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "File Corrupt")

            Case 53
                ReturnMsg = "The file could not be found."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "File Not Found")

            Case 58
                ReturnMsg = "The file already exists."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "File Already Exists")

            Case 67
                ReturnMsg = "There are too many files open." & vbNewLine & "Please close some, and try again."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Critical, "Too Many Files Open")
                Exit Function
            ' Error 7 reaches this function with different text and an Exclamation icon, while
            ' GeneralErrorHandler shows it as Critical with another message.
            Case 7
                'OUT OF MEMORY
                ReturnMsg = "There is not enough memory to complete the operation." & vbNewLine & "Please close some applications, and then try again."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Out of Memory")
            Case 70
                ReturnMsg = "An attempt was made to write to a write-protected disk, or a locked file." & vbNewLine & "The operation could not be completed."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Can Not Write to File")

            Case 75
                ReturnMsg = "The file could not be opened." & vbNewLine & "The path specified may not exist, or the file may be read-only."
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Path/File Access Error")
            ' The message reads the global Err object, not ErrType. It shows whatever error is
            ' current at call time, which can differ from ErrType if Err changed after the number
            ' was saved.
            Case Else
                ReturnMsg = "Unknown error:" & vbNewLine & Err.Description
                MsgBox(ReturnMsg, MsgBoxStyle.OKOnly + MsgBoxStyle.Exclamation, "Unknown Error")
        End Select
    End Function

End Module
