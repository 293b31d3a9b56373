' Keeps a trial-use counter and a registration record in the user's settings store under the
' PageLock2 key, and starts the program. The counter is stored as a hex string; AddRes raises it,
' while EditRest lowers it and sets the labels and buttons of the shared Activation form. ResNum
' rebuilds the expected number from a name and compares it with the given one, and RegUser applies
' it to the stored pair. Main shows the activation form only when RegUser fails, then opens the
' main form.
Option Strict On
Option Explicit On
Partial Friend Module modRes

    ''' <summary>
    ''' One form instance is shared: EditRest fills its labels before Main shows it, and
    ''' UserVerrified reads its text boxes.
    ''' </summary>
    Public Activation As New PageLock.frmEvaluation
    Public AlreadyStarted As Boolean
    Public Sub AddRes()

        Dim getres As String
        Dim resno As Integer
        Dim tmpres As Short

        ' A missing value is seeded with Hex(30), which is "1E".
        getres = GetSetting("PageLock2", "Settings", "Remaining", "")
        If getres = "" Then
            Dim savereg As String
            savereg = Hex(30)
            SaveSetting("PageLock2", "Settings", "Remaining", savereg)
        End If
        getres = GetSetting("PageLock2", "Settings", "Remaining", "")
        If getres = "" Then
            If GetSetting("PageLock2", "Settings", "Remaining", "") = "" Then
                SaveSetting("PageLock2", "Settings", "Remaining", Hex(20))
            End If
            getres = GetSetting("PageLock2", "Settings", "Remaining", "")
        End If
        ' A NUL found anywhere causes only the last character to be cut off.
        If InStr(1, getres, Chr(0), CompareMethod.Binary) >= 1 Then getres = Mid(getres, 1, Len(getres) - 1)
        ' The count is found by matching against the hex forms of 1 to 30; for example "1E" gives
        ' 30, while "-1" or anything larger matches none and leaves resno at 0.
        For tmpres = 1 To 30
            If Hex(tmpres) = getres Then
                resno = tmpres
                Exit For
            End If
        Next
        ' "-1" is kept, and any other value is saved as resno plus one, so "1E" becomes "1F" and
        ' an unmatched value becomes "1".
        If getres = "-1" Then
        Else
            Dim savereg As String
            savereg = CStr(resno + 1)
            SaveSetting("PageLock2", "Settings", "Remaining", Hex(CInt(savereg)))
        End If

    End Sub

    Public Sub EditRest()

        Dim tmpres As Short
        Dim resno As Integer
        Dim getres As String

        getres = GetSetting("PageLock2", "Settings", "Remaining", "")
        If getres = "" Then
            Dim savereg As String
            savereg = Hex(20)
            SaveSetting("PageLock2", "Settings", "Remaining", savereg)
        End If
        getres = GetSetting("PageLock2", "Settings", "Remaining", "")
        If InStr(1, getres, Chr(0), CompareMethod.Binary) >= 1 Then getres = Mid(getres, 1, Len(getres) - 1)
        If getres = "-1" Then GoTo Invald
        ' Only 1 to 20 are matched, so a stored value above 20 leaves resno at 0.
        For tmpres = 1 To 20
            If Hex(tmpres) = getres Then
                resno = tmpres
                Exit For
            End If
        Next
        ' A count of 0 stores "-1", so the next call takes the expired path; otherwise "3" is
        ' saved as "2" while the label still reports 3.
        If resno = 0 Then
            SaveSetting("PageLock2", "Settings", "Remaining", "-1")
        Else
            SaveSetting("PageLock2", "Settings", "Remaining", Hex(resno - 1))
        End If
        If resno = 1 Then
            Activation.lblUsesRemaining.Text = "You only have 1 use of this product remaining."
        ElseIf resno = 0 Then
            Activation.lblUsesRemaining.Text = "After this use your evaluation period expires."
        Else
            Activation.lblUsesRemaining.Text = "You have " & CStr(resno) & " uses remaining."
        End If
        If resno < 3 Then
            ' OLE colours are in BGR order, so 255 is red and counts below 3 show in red.
            Activation.lblUsesRemaining.ForeColor = ColorTranslator.FromOle(255)
        End If
        Exit Sub

Invald:
        Activation.lblUsesRemaining.ForeColor = Color.Red
        Activation.lblUsesRemaining.Text = "Your evaluation period has expired."
        Activation.cmdContinue.Visible = False
        Activation.cmdClose.Visible = True
        Activation.tmrExpired.Enabled = True

    End Sub
    ''' <summary>
    ''' Builds a number as four 4-digit blocks joined by hyphens and returns whether RN matches it
    ''' exactly. UN is passed ByRef and is padded in place to 30 characters, so the caller's
    ''' variable changes. Errors are skipped, so a failing statement leaves its variable at zero.
    ''' </summary>
    Public Function ResNum(ByRef UN As String, ByRef RN As String) As Boolean

        On Error Resume Next
        Dim RegistrationNumber As String
        Dim t As Integer
        Dim p As Integer
        Dim g As Integer
        Dim z As Short
        Dim rsult As String
        Dim num As String
        Dim bass As String
        Dim lng As Short

        lng = CShort(Len(UN))
        ' For a one-character name CInt(0.5) is 0, Mid rejects a start of 0, and the statement is
        ' skipped, leaving p at 0.
        p = Asc(Mid(UN, CInt(lng / 2), 1)) + Asc(Mid(UN, lng, 1))
        t = (Asc(Mid(UN, 1, 1)) * 89)
        If lng > 30 Then
            lng = 30
        Else
            UN = UN & Mid("lhgbcdegjhkjhbcwqlhedmgdsyhfrj", 1, 30 - Len(UN))
        End If
        For z = 1 To lng
            ' Each character code is divided by its position and the running sum is rounded at
            ' every step.
            g = CInt(g + Asc(Mid(UN, z, 1)) / z)
        Next z
        num = CStr(p)
        bass = CStr(t)
        rsult = CStr(g)
        ' Each block is cut or padded to four digits with fixed filler; for example p = 195
        ' becomes "1953".
        num = Mid(num & "3927", 1, 4)
        bass = Mid(bass & "7965", 1, 4)
        rsult = Mid(rsult & "6865", 1, 4)
        RegistrationNumber = CStr(Int(Asc(Mid("picColourSel", 6, 1)) + Int(Asc(Mid(UN, 4, 1))) + Int(4581)))
        RegistrationNumber = RegistrationNumber & rsult & num & bass
        RegistrationNumber = Mid(RegistrationNumber, 1, 4) & "-" & Mid(RegistrationNumber, 5, 4) & "-" & Mid(RegistrationNumber, 9, 4) & "-" & Mid(RegistrationNumber, 13, 4)
        If RN = RegistrationNumber Then
            ResNum = True
        Else
            ResNum = False
        End If

    End Function
    Public Function RegUser() As Boolean

        Const sect As String = "RegInfo"
        Const un1 As String = "Usr"
        Const rn1 As String = "Rno"
        Dim un As String
        Dim rn As String

        un = GetSetting("PageLock2", sect, un1, "")
        rn = GetSetting("PageLock2", sect, rn1, "")
        If ResNum(un, rn) Then
            RegUser = True
        Else
            rn = GetSetting("PageLock2", sect, un1, "")
            un = GetSetting("PageLock2", sect, rn1, "")
            If ResNum(rn, un) Then
                SaveSetting("PageLock2", sect, un1, GetSetting("BA2003", sect, un1, ""))
                SaveSetting("PageLock2", sect, rn1, GetSetting("BA2003", sect, rn1, ""))
                RegUser = True
            Else
                RegUser = False
            End If
        End If
    End Function

    ''' <summary>
    ''' Stores the pair unchecked; RegUser later rejects a pair that does not match.
    ''' </summary>
    Public Sub Rec(ByRef UN As Object, ByRef RC As Object)

        Const sect As String = "RegInfo"
        Const un1 As String = "Usr"
        Const rn1 As String = "Rno"
        SaveSetting("PageLock2", sect, un1, CStr(UN))
        SaveSetting("PageLock2", sect, rn1, CStr(RC))

    End Sub
    Public Function ReturnUser() As String
        Const sect As String = "RegInfo"
        Const un1 As String = "Usr"
        Const rn1 As String = "Rno"
        Dim un As String
        un = GetSetting("PageLock2", sect, un1, "")
        ReturnUser = un
    End Function

    Public Function ReturnRegCode() As String
        Const sect As String = "RegInfo"
        Const un1 As String = "Usr"
        Const rn1 As String = "Rno"
        Dim rn As String
        rn = GetSetting("PageLock2", sect, rn1, "")
        ReturnRegCode = rn
    End Function
    ''' <summary>
    ''' A No result from the activation form ends the program, and any other result goes on to the
    ''' main form.
    ''' </summary>
    Public Sub Main()

        If Not RegUser() Then
            Dim rtnx As Integer
            rtnx = Activation.ShowDialog
            If rtnx = Windows.Forms.DialogResult.No Then
                End
            End If
        End If
        Dim MainForm As New frmMain
        MainForm.ShowDialog()

    End Sub

End Module
