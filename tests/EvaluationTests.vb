''' <summary>
''' The evaluation and registration window as modRes.Main shows it, on a new, unregistered install.
''' </summary>
<TestFixture>
Public Class EvaluationTests

    <SetUp>
    Public Sub StartAsNewInstall()
        ' DeleteSetting raises ArgumentException when the PageLock2 key is not there yet, which is
        ' the usual state of a new install, so that exception alone is swallowed and each test
        ' starts with no stored settings.
        Try
            DeleteSetting("PageLock2")
        Catch ex As ArgumentException
        End Try
    End Sub

    <TearDown>
    Public Sub CloseWindow()
        ' Disposes whichever evaluation window the test left in modRes.Activation, so no window
        ' stays open into the next test.
        modRes.Activation.Dispose()
    End Sub

    ''' <summary>
    ''' One start of the program: a new evaluation window, shown, counts one use down on load.
    ''' </summary>
    Private Function Start() As frmEvaluation
        ' The previous window is disposed before a new one is made, so only one evaluation window
        ' is open at a time and each Show runs the load that counts down.
        modRes.Activation.Dispose()
        modRes.Activation = New frmEvaluation
        modRes.Activation.Show()
        Return modRes.Activation
    End Function

    <Test>
    Public Sub EachStartCountsOneUseDownUntilTheEvaluationExpires()
        ' On a new install the first start shows 20 uses and the second shows 19.
        Assert.AreEqual("You have 20 uses remaining.", Start().lblUsesRemaining.Text)
        Assert.AreEqual("You have 19 uses remaining.", Start().lblUsesRemaining.Text)
        ' The loop variable is only a counter. Its 17 starts take the window through the texts for
        ' 18 down to 2, so the next start is the one with a single use left.
        For Uses As Integer = 18 To 2 Step -1
            Start()
        Next
        Assert.AreEqual("You only have 1 use of this product remaining.", Start().lblUsesRemaining.Text)
        ' With no uses left after it, the next start warns instead of showing a count, and the
        ' start after that finds the evaluation expired.
        Assert.AreEqual("After this use your evaluation period expires.", Start().lblUsesRemaining.Text)

        Dim Window As frmEvaluation = Start()
        Assert.AreEqual("Your evaluation period has expired.", Window.lblUsesRemaining.Text)
        Assert.IsFalse(Window.cmdContinue.Visible)
        Assert.IsTrue(Window.cmdClose.Visible)
        Assert.IsTrue(Window.tmrExpired.Enabled)

        ' Timer.OnTick is protected, so reflection calls it to raise Tick at once instead of
        ' waiting on the timer's interval.
        Dim Tick As Reflection.MethodInfo = GetType(Timer).GetMethod("OnTick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        ' The label starts visible. After 19 ticks it is hidden and the timer still runs, and the
        ' 20th tick stops the timer with the label shown again.
        For Flash As Integer = 1 To 19
            Tick.Invoke(Window.tmrExpired, {EventArgs.Empty})
        Next
        Assert.IsTrue(Window.tmrExpired.Enabled)
        Assert.IsFalse(Window.lblUsesRemaining.Visible)
        Tick.Invoke(Window.tmrExpired, {EventArgs.Empty})
        Assert.IsFalse(Window.tmrExpired.Enabled)
        Assert.IsTrue(Window.lblUsesRemaining.Visible)
    End Sub

    <Test>
    Public Sub ContinueGivesYesWhileCloseAndDeclineGiveNo()
        modRes.Activation = New frmEvaluation
        ' The window is shown modally through ShowDialogThen, which clicks the button once the
        ' dialog is up and returns the dialog's result.
        Assert.AreEqual(DialogResult.Yes, ShowDialogThen(modRes.Activation, Sub() modRes.Activation.cmdContinue.PerformClick()))

        modRes.Activation = New frmEvaluation
        Assert.AreEqual(DialogResult.No, ShowDialogThen(modRes.Activation, Sub()
                                                                                ' PerformClick raises Click only on a button that
                                                                                ' can be selected. Hiding both panels brings up the
                                                                                ' licence panel, so its Decline button can be
                                                                                ' clicked.
                                                                                modRes.Activation.pnlPromo.Visible = False
                                                                                modRes.Activation.pnlRegCode.Visible = False
                                                                                modRes.Activation.cmdDecline.PerformClick()
                                                                            End Sub))

        ' A stored count of "-1" opens the next window as expired, where Close is the button that
        ' is shown.
        SaveSetting("PageLock2", "Settings", "Remaining", "-1")
        modRes.Activation = New frmEvaluation
        Assert.AreEqual(DialogResult.No, ShowDialogThen(modRes.Activation, Sub() modRes.Activation.cmdClose.PerformClick()))
    End Sub

    <Test>
    Public Sub RegisterNowAsksForTheCodeAndRefusesAShortOrMadeUpOne()
        Dim Window As frmEvaluation = Start()
        ' Choosing the upgrade option makes Register Now swap the promo panel for the code panel.
        Window.optUpgrade.Checked = True
        Window.cmdRegisterNow.PerformClick()
        Assert.IsFalse(Window.pnlPromo.Visible)
        Assert.IsTrue(Window.pnlRegCode.Visible)

        Window.txtUserName.Text = "Test User"
        Window.txtSet1.Text = "1111"
        Window.txtSet2.Text = "22"
        ' The second set has only two characters. The check stops there with a "Registration Code"
        ' message and selects those two characters for retyping.
        Assert.AreEqual("Registration Code", MessageTitle(Sub() Window.cmdCheckRegistration.PerformClick()))
        Assert.AreEqual(0, Window.txtSet2.SelectionStart)
        Assert.AreEqual(2, Window.txtSet2.SelectionLength)

        Window.txtSet2.Text = "2222"
        Window.txtSet3.Text = "3333"
        Window.txtSet4.Text = "4444"
        ' Four full sets that do not form a valid code get "Invalid Registration Code", and the
        ' code panel stays up.
        Assert.AreEqual("Invalid Registration Code", MessageTitle(Sub() Window.cmdCheckRegistration.PerformClick()))
        Assert.IsTrue(Window.pnlRegCode.Visible)
    End Sub

    <Test>
    Public Sub AgreeingToTheLicenceStoresTheNameAndCodeWithoutRegistering()
        Dim Window As frmEvaluation = Start()
        ' The test shows the licence panel itself, as the code panel does for a valid code.
        Window.pnlPromo.Visible = False
        ' With both panels hidden the licence panel shows. Agree is enabled only while the
        ' agreement box is checked.
        Window.pnlRegCode.Visible = False
        Window.chkAgreement.Checked = True
        Assert.IsTrue(Window.cmdAgree.Enabled)
        Window.chkAgreement.Checked = False
        Assert.IsFalse(Window.cmdAgree.Enabled)

        Window.txtUserName.Text = "Test User"
        Window.txtSet1.Text = "1111"
        Window.txtSet2.Text = "2222"
        Window.txtSet3.Text = "3333"
        Window.txtSet4.Text = "4444"
        Window.chkAgreement.Checked = True
        ' Agree stores the name and the four sets joined by hyphens, and shows the thank-you
        ' panel. The install is still not registered, since RegUser stays False.
        Window.cmdAgree.PerformClick()
        Assert.AreEqual("Test User", ReturnUser())
        Assert.AreEqual("1111-2222-3333-4444", ReturnRegCode())
        Assert.IsTrue(Window.pnlThankYou.Visible)
        Assert.IsFalse(Window.cmdContinue.Visible)
        Assert.IsFalse(Window.cmdClose.Visible)
        Assert.IsFalse(RegUser())
    End Sub

    <Test>
    Public Sub AboutShowsTheVersionAndThatTheProductIsUnregistered()
        Using Box As New About
            Box.Show()
            ' The text must be "Product Version: " followed by three numbers separated by periods,
            ' for example "Product Version: 2.0.1".
            StringAssert.IsMatch("^Product Version: \d+\.\d+\.\d+$", Box.lblProductVersion.Text)
            Assert.AreEqual("[This product is unregistered]", Box.lblUserName.Text)
        End Using
    End Sub

    <Test>
    Public Sub AddResPutsOneUseBackButLeavesAnExpiredEvaluation()
        ' Remaining is stored as hexadecimal text. Hex(5) becomes Hex(6), while the expired count
        ' "-1" is left as it is.
        SaveSetting("PageLock2", "Settings", "Remaining", Hex(5))
        AddRes()
        Assert.AreEqual(Hex(6), GetSetting("PageLock2", "Settings", "Remaining"))
        SaveSetting("PageLock2", "Settings", "Remaining", "-1")
        AddRes()
        Assert.AreEqual("-1", GetSetting("PageLock2", "Settings", "Remaining"))
    End Sub

End Class
