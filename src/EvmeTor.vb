' Opens an online support page in the browser when the stored registration checks out, and
' otherwise offers to open a purchase page. It also checks the name and four-part number typed on
' the shared activation form against ResNum.
Option Strict On
Option Explicit On
Friend Module EvmeTor

    Public Const FrameContainer As String = "picColourSel"
    Public Const TopScreenOverhead As Short = 89

    Public Sub AccessEvmeTor(ByVal RequestedPage As String)

        ' An error from starting the browser is skipped, so the call then simply does nothing.
        On Error Resume Next
        If RequestedPage = "" Then RequestedPage = "index.html"
        If RegUser() Then
            System.Diagnostics.Process.Start("http://www.vendor.example/support/clipsafe/" & RequestedPage)
        Else
            If MsgBox("EvmeTor.NET is a free software-integrated technical support service available exclusively to Example Software customers who have purchased the full version of this product." & vbCrLf & vbCrLf & "Would you like to purchase the full version of this product now?", MsgBoxStyle.YesNo Or MsgBoxStyle.Information, "EvmeTor.NET Software Integrated Technical Support") = MsgBoxResult.Yes Then
                System.Diagnostics.Process.Start("https://www.regnow.com/softsell/nph-softsell.cgi?item=ITEM_ID&linkid=evmetorclipsafe")
            End If
        End If
    End Sub
    Public Function UserVerrified() As Boolean

        Dim UserName As String
        Dim RegistrationNumber As String
        UserName = modRes.Activation.txtUserName.Text
        ' The four boxes are joined with hyphens into the same XXXX-XXXX-XXXX-XXXX shape that
        ' ResNum builds before its exact comparison.
        RegistrationNumber = modRes.Activation.txtSet1.Text & "-" & modRes.Activation.txtSet2.Text & "-" & modRes.Activation.txtSet3.Text & "-" & modRes.Activation.txtSet4.Text
        If ResNum(UserName, RegistrationNumber) Then
            UserVerrified = True
        Else
            UserVerrified = False
        End If
    End Function

End Module
