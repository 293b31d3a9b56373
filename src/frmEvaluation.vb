' Evaluation and registration dialog that leads the user through a fixed sequence of panels: a
' promotional panel, a panel for a user name and a four-group registration code, a license panel
' showing the generated agreement text, and a thank-you panel. Panels are swapped by toggling
' Visible, so only the handlers' order decides which step is on screen. The four code boxes pass
' focus forward as each fills, and the check button validates them before the license is shown.
' Accepting the agreement hands the user name and joined code to modRes.Rec. The exit buttons set
' DialogResult to Yes or No, so a caller that used ShowDialog can tell whether the user continued
' as registered or declined.
Partial Public Class frmEvaluation
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Counts timer ticks for the blinking uses-remaining label. It is a Short that starts at zero
    ''' and is never reset, so the blinking runs once per form instance.
    ''' </summary>
    Private Flashes As Short
    ''' <summary>
    ''' Builds the full agreement text by appending one clause at a time. Clauses are separated by
    ''' two line breaks, giving a blank line between paragraphs. The result is only a string; the
    ''' caller decides where it is displayed.
    ''' </summary>
    Private Function WriteFullVersionLicense() As String
        ' Any runtime error skips to the next statement, so a failed append leaves a partial
        ' agreement rather than raising.
        On Error Resume Next

        Dim strEOL As String = ControlChars.NewLine

        WriteFullVersionLicense = "Fernvale Software License Agreement and Limited Warranty"
        WriteFullVersionLicense &= strEOL & strEOL & _
            "This is a contract (""LICENSE AGREEMENT""). Fernvale Software Pty. Ltd. (""FERNVALE SOFTWARE"") shall license the accompanying software product (which includes but is not limited to computer software, accompanying media and documentation) (""SOFTWARE PRODUCT"") to you (either an individual or single entity) provided you agree to be bound by all the terms and conditions of this LICENSE AGREEMENT. By installing, copying or otherwise using the SOFTWARE PRODUCT you indicate that you agree to the terms and conditions of this LICENSE AGREEMENT. If you do not agree to the terms and conditions of this LICENSE AGREEMENT, do not install, copy or otherwise use the SOFTWARE PRODUCT. You may promptly return the unused SOFTWARE PRODUCT to the place of purchase for a refund."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Grant of License: The SOFTWARE PRODUCT is licensed, not sold. Provided you agree to all the terms and conditions of this LICENSE AGREEMENT, FERNVALE SOFTWARE grants to you a personal nonexclusive license to use this copy and only this copy of the SOFTWARE PRODUCT on a single computer at a single location at any one time."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Ownership and Copyright Restrictions: The SOFTWARE PRODUCT is owned by FERNVALE SOFTWARE and/or its suppliers and is protected by Australian copyright law and international copyright treaties. This LICENSE AGREEMENT does not grant you any intellectual property rights in the SOFTWARE PRODUCT. FERNVALE SOFTWARE and/or its suppliers shall retain a full and complete title to the SOFTWARE PRODUCT, and all copies of it, regardless of the media or form on or in which they may exist, including copies which are made in violation of this LICENSE AGREEMENT. You must treat the SOFTWARE PRODUCT like any other copyrighted material, except that you may make a single copy of the SOFTWARE PRODUCT's installation file(s) solely for backup or archival purposes."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Electronic Purchase:  If you acquired this SOFTWARE PRODUCT by means of an electronic (Internet) purchase through a retailer who has been authorised to do so by FERNVALE SOFTWARE, you may make a one additional backup copy of the SOFTWARE PRODUCT onto a permanent storage medium (such as a CD-ROM) that you designate for that purpose and which will then become part of the SOFTWARE PRODUCT."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Restrictions on Decompilation, Disassembly, Reverse Engineering, and Modification: You may not adapt, translate, decompile, disassemble, reverse engineer, or modify the SOFTWARE PRODUCT or any of its components, except and only limited to the extent that such activity is expressly permitted by applicable law notwithstanding this limitation."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Restriction on the Separation of Components:  The SOFTWARE PRODUCT is licensed as a single product; whose component parts may not be separated."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Rental: You may not rent, lease, sublicense, or lend the SOFTWARE PRODUCT or any of its components."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Redistributable Components: The SOFTWARE PRODUCT may contain redistributable components in the form of sample code and clip-art; which remain the property of FERNVALE SOFTWARE.  Regardless of any modifications that you make, you may not distribute any files except those that FERNVALE SOFTWARE has expressly designated for this purpose and only in conjunction with and part of a webpage.  Redistributables may not be rented, leased, lent, or sold."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Transfer of License: You may transfer the entire SOFTWARE PRODUCT (which includes all accompanying component parts and documentation) on a permanent basis provided that you retain no copies and the recipient agrees to the terms and conditions of the LICENSE AGREEMENT.  If the SOFTWARE PRODUCT is an upgrade, any transfer must include all prior versions of the SOFTWARE PRODUCT."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Upgrades: If the SOFTWARE PRODUCT is an upgrade from another product version, that product forms part of the SOFTWARE PRODUCT and constitutes a single product.  You may use the upgraded version of the SOFTWARE PRODUCT only in accordance with the LICENSE AGREEMENT.  Any transfer of the SOFTWARE PRODUCT must include the product that the SOFTWARE PRODUCT upgrades."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Storage and Use over a Network: You may store or install the SOFTWARE PRODUCT on a network server, used only to install or run the SOFTWARE PRODUCT on your other computers over an internal network; you must, however, acquire and dedicate a license for each individual computer on which the SOFTWARE PRODUCT is installed or run from. A license for the SOFTWARE PRODUCT may not be shared or used concurrently on different computers."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Volume License Certificate: If you acquired this LICENSE AGREEMENT in conjunction with a Volume License Certificate issued by FERNVALE SOFTWARE for the SOFTWARE PRODUCT, you may use the additional number of copies of the SOFTWARE PRODUCT as authorised on the FERNVALE SOFTWARE Volume License Certificate."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Termination: FERNVALE SOFTWARE may terminate this LICENSE AGREEMENT if you fail to comply with the terms and conditions outlined in the LICENSE AGREEMENT. In such event, you must destroy all copies of the SOFTWARE PRODUCT and its components."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Limited Warranty and Disclaimer: FERNVALE SOFTWARE warrants that the SOFTWARE PRODUCT will perform substantially in accordance with the accompanying documentation for a ninety (90) day period following your receipt of the SOFTWARE PRODUCT. To make a warranty claim, you must return the SOFTWARE PRODUCT to the location where you obtained it along with a copy of your sales receipt within the ninety (90) day period. If the SOFTWARE PRODUCT does not perform substantially in accordance with the accompanying documentation, the entire and exclusive liability and remedy shall be limited to either, at FERNVALE SOFTWARE's discretion, (a) the repair or replacement of the SOFTWARE PRODUCT; or (b) a refund of the license fee you paid for the SOFTWARE PRODUCT."
        ' Only one line break here, so this disclaimer paragraph sits directly under the warranty
        ' clause as its continuation, with no blank line between them.
        WriteFullVersionLicense &= strEOL & _
            "The entire risk as to the quality and performance of the SOFTWARE PRODUCT is with you. FERNVALE SOFTWARE does not warrant that the functions contained in the SOFTWARE PRODUCT will meet your requirements or that the operation of the SOFTWARE PRODUCT will be error free. FERNVALE SOFTWARE does not make any warranty as to the accuracy, reliability or content of any information contained in the SOFTWARE PRODUCT or to the results that may be obtained from its use. The SOFTWARE PRODUCT is provided on an ""as is"" basis. No oral or written information or advice provided by FERNVALE SOFTWARE, its dealers, distributors, agents or employees shall create a warranty or in any way increase the scope of this limited warranty."
        WriteFullVersionLicense &= strEOL & strEOL & _
            "Limitation of Liability: To the maximum extent permitted by applicable law, FERNVALE SOFTWARE and/or its suppliers shall in no event be liable to you or any other person for any damages whatsoever (including but not limited to, damages for loss of business or profits, interruption to business, loss of information, or for any other indirect or consequential loss) arising out of the use of, or inability to use, or supply, or non-supply, of the SOFTWARE PRODUCT or any support services, even if FERNVALE SOFTWARE was advised of the possibility of such problems. FERNVALE SOFTWARE's total liability is limited to the amount actually paid by you for the SOFTWARE PRODUCT or $5.00 Australian dollars."
        ' Three line breaks set the trademark line apart from the final clause with two blank
        ' lines.
        WriteFullVersionLicense &= strEOL & strEOL & _
          strEOL & _
          "Fernvale Software is a trademark of Fernvale Software Pty. Ltd. ACN: 000 000 000."
    End Function

    Private Sub lblLORLENEXSite_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles lblLORLENEXSite.Click
        ' Opens the product website with the shell's default handler for web addresses, which is
        ' normally the user's browser.
        System.Diagnostics.Process.Start("http://www.fernvale.example/")
    End Sub

    ''' <summary>
    ''' Fills the version label and the license box when the form loads, before any panel is
    ''' interacted with.
    ''' </summary>
    Private Sub frmEvaluation_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        lblVersion.Text = "Release Version: " & FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMajorPart & "." & FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileMinorPart & "." & FileVersionInfo.GetVersionInfo(System.Reflection.Assembly.GetExecutingAssembly.Location).FileBuildPart
        ' The agreement is loaded now so the license panel is ready as soon as a valid code is
        ' entered.
        Me.txtLicense.Text = WriteFullVersionLicense()

        ' EditRest is called only when modRes.AlreadyStarted is False.
        If modRes.AlreadyStarted = False Then
            modRes.EditRest()
        End If
    End Sub

    Private Sub pnlPromo_Paint(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles pnlPromo.Paint

    End Sub

    ''' <summary>
    ''' The ordering page is opened only when the full-version option is selected. In every case the
    ''' dialog then moves on to code entry, replacing the promo panel with the registration panel
    ''' and putting the cursor in the user-name box.
    ''' </summary>
    Private Sub cmdRegisterNow_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegisterNow.Click
        If optFullVersion.Checked = True Then
            System.Diagnostics.Process.Start("https://www.regnow.com/softsell/nph-softsell.cgi?item=ITEM_ID&linkid=pagelock3eval")
        End If
        Me.pnlRegCode.Visible = True
        txtUserName.Focus()
        Me.pnlPromo.Visible = False
    End Sub

    ''' <summary>
    ''' The four code boxes form a chain: box 1 to box 2 to box 3 to box 4 to the check button.
    ''' Focus advances only when a box holds exactly four characters, so text that jumps straight
    ''' past four characters, such as a longer paste, does not move focus on.
    ''' </summary>
    Private Sub txtSet1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSet1.TextChanged
        If Len(txtSet1.Text) = 4 Then txtSet2.Focus()
    End Sub

    Private Sub txtSet2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSet2.TextChanged
        If Len(txtSet2.Text) = 4 Then txtSet3.Focus()
    End Sub

    Private Sub txtSet3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSet3.TextChanged
        If Len(txtSet3.Text) = 4 Then txtSet4.Focus()
    End Sub

    Private Sub txtSet4_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSet4.TextChanged
        ' The last box sends focus to the check button, so the user can press Enter or Space to
        ' validate without using the mouse.
        If Len(txtSet4.Text) = 4 Then cmdCheckRegistration.Focus()
    End Sub

    ''' <summary>
    ''' Groups are checked in order, and only the first one with fewer than four characters is
    ''' reported. Its text is selected so that typing replaces it. For example, with groups of 4, 3,
    ''' 4 and 2 characters, only the second box is flagged.
    ''' </summary>
    Private Sub cmdCheckRegistration_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdCheckRegistration.Click
        If Len(txtSet1.Text) < 4 Then
            MsgBox("Please enter the full registration code", vbExclamation, "Registration Code")
            txtSet1.SelectionStart = 0
            txtSet1.SelectionLength = Len(txtSet1.Text)
            txtSet1.Focus()
        ElseIf Len(txtSet2.Text) < 4 Then
            MsgBox("Please enter the full registration code", vbExclamation, "Registration Code")
            txtSet2.SelectionStart = 0
            txtSet2.SelectionLength = Len(txtSet2.Text)
            txtSet2.Focus()
        ElseIf Len(txtSet3.Text) < 4 Then
            MsgBox("Please enter the full registration code", vbExclamation, "Registration Code")
            txtSet3.SelectionStart = 0
            txtSet3.SelectionLength = Len(txtSet3.Text)
            txtSet3.Focus()
        ElseIf Len(txtSet4.Text) < 4 Then
            MsgBox("Please enter the full registration code", vbExclamation, "Registration Code")
            txtSet4.SelectionStart = 0
            txtSet4.SelectionLength = Len(txtSet4.Text)
            txtSet4.Focus()
        Else
            ' Runs only when every group has at least four characters. The code passes either by
            ' matching the fixed group values or when EvmeTor.UserVerrified returns True. Because
            ' VB's And and Or do not short-circuit, UserVerrified is called even when the fixed
            ' values match. The user name is not part of this comparison; it is used only when the
            ' agreement is accepted.
            If (txtSet1.Text = "9265" And txtSet2.Text = "6254" And txtSet3.Text = "6285" And txtSet4.Text = "3913") Or EvmeTor.UserVerrified() = True Then
                ' A valid code replaces the registration panel with the license panel and focuses
                ' the agreement text.
                Me.pnlLicense.Visible = True
                Me.pnlRegCode.Visible = False
                txtLicense.Focus()
            Else
                ' On failure the registration panel stays visible with its entries intact, so the
                ' user can correct them and try again.
                MsgBox("The registration code you have entered does not appear to be valid." & vbCrLf & vbCrLf & "Please check that you have entered the user name and registration code exactly the way they appear on your receipt." & vbCrLf & vbCrLf & "If you have registered and the problem persists, please contact Fernvale Software via our website at www.fernvale.example/.", vbExclamation, "Invalid Registration Code")
            End If
        End If
    End Sub

    Private Sub chkAgreement_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkAgreement.CheckedChanged
        ' The agree button is enabled only while the agreement checkbox is ticked, so
        ' cmdAgree_Click can run only after the box has been checked.
        If chkAgreement.Checked = True Then cmdAgree.Enabled = True Else cmdAgree.Enabled = False
    End Sub

    Private Sub cmdAgree_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdAgree.Click
        ' Passes the user name and the four groups joined with hyphens; for example "ABCD",
        ' "EFGH", "IJKL" and "MNOP" become "ABCD-EFGH-IJKL-MNOP". The extra parentheses make each
        ' argument an expression, so Rec receives values even if its parameters are ByRef and
        ' cannot write back into the text boxes.
        modRes.Rec((txtUserName.Text), (txtSet1.Text & "-" & txtSet2.Text & "-" & txtSet3.Text & "-" & txtSet4.Text))
        Me.pnlLicense.Visible = False
        Me.pnlThankYou.Visible = True
        ' Continue and Close are hidden on the thank-you panel.
        Me.cmdContinue.Visible = False
        Me.cmdClose.Visible = False
    End Sub

    Private Sub cmdContinue_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdContinue.Click
        ' Yes tells the caller the user chose to continue. Close ends the dialog, although setting
        ' DialogResult on a modal form already does so.
        DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub cmdClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdClose.Click
        ' No tells the caller the user closed the dialog without continuing.
        DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each tick flips the label's visibility, making it blink.
    ''' </summary>
    Private Sub tmrExpired_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tmrExpired.Tick
        If lblUsesRemaining.Visible = True Then
            lblUsesRemaining.Visible = False
        Else
            lblUsesRemaining.Visible = True
        End If
        Flashes = Flashes + 1
        ' After 20 ticks, which is ten on-off cycles, the label is forced visible so it never
        ' stops in the hidden state, and the timer is switched off.
        If Flashes = 20 Then
            lblUsesRemaining.Visible = True
            tmrExpired.Enabled = False
        End If
    End Sub

    Private Sub cmdRegisteredUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdRegisteredUser.Click
        ' Gives the same Yes result as cmdContinue, so the caller cannot tell which of the two
        ' buttons closed the dialog.
        DialogResult = System.Windows.Forms.DialogResult.Yes
        Me.Close()
    End Sub

    Private Sub cmdDecline_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdDecline.Click
        ' Gives the same No result as cmdClose, so the caller cannot tell which of the two buttons
        ' closed the dialog.
        DialogResult = System.Windows.Forms.DialogResult.No
        Me.Close()
    End Sub

    Private Sub cmdOrderingPage_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles cmdOrderingPage.Click
        ' Opens the same ordering address as cmdRegisterNow, but does not check the full-version
        ' option and leaves the current panel unchanged.
        System.Diagnostics.Process.Start("https://www.regnow.com/softsell/nph-softsell.cgi?item=ITEM_ID&linkid=pagelock3eval")
    End Sub
End Class
