Public Class LoginTests
    Private Const DeadUrl As String = "http://127.0.0.1:50733/wsMain.asmx"

    <TearDown>
    Public Sub CloseWindows()
        Harness.CloseWindows()
    End Sub

    <Test>
    Public Sub Start_ShowsConfigAddressAndSavedDealerCode()
        Dim frm As frmAuthorise = Harness.OpenLogin("D1")
        Assert.AreEqual(Harness.ServiceUrl, frm.txtUrl.Text)
        Assert.AreEqual("D1", frm.txtDealerCode.Text)
    End Sub

    <Test>
    Public Sub Apply_SavesAddressAndDealerCode_AndTheClientTalksToTheNewAddress()
        Harness.Saved("ServerPath", DeadUrl)
        Harness.Saved("DealerCode", "D1")
        Dim frm As New frmAuthorise
        frm.Show()
        Assert.AreEqual(DeadUrl, frm.txtUrl.Text, "a saved server path comes before the Config entry")
        Assert.AreEqual(1, Harness.LogIn(frm, "carol", "carol123").Count, "nothing answers there: the error is shown")
        Assert.IsTrue(frm.Visible)

        frm.txtUrl.Text = Harness.ServiceUrl
        frm.txtDealerCode.Text = "T1"
        ' Apply saves both fields; the login that follows must reach the new address, and a good
        ' login disposes the window.
        frm.btnSetServiceAddress.PerformClick()
        CollectionAssert.IsEmpty(Harness.LogIn(frm, "carol", "carol123"))
        Assert.IsTrue(frm.IsDisposed)

        ' A fresh window reads the saved values back, showing that Apply stored them.
        Dim frmNext As New frmAuthorise
        frmNext.Show()
        Assert.AreEqual(Harness.ServiceUrl, frmNext.txtUrl.Text)
        Assert.AreEqual("T1", frmNext.txtDealerCode.Text)

        frmNext.txtUrl.Text = "not a url"
        Assert.AreEqual(1, Harness.Click(frmNext.btnSetServiceAddress).Count, "an address the client can't take: the error is shown")
        Dim frmAfterBadUrl As New frmAuthorise
        frmAfterBadUrl.Show()
        Assert.AreEqual(Harness.ServiceUrl, frmAfterBadUrl.txtUrl.Text, "and it is not saved")
    End Sub

    <Test>
    Public Sub LogIn_GoodCredentials_OpensSettings_AndTheProgramRunsUntilItCloses()
        ' Filled inside the second step, while the windows are still open; once RunProgram returns
        ' they are gone.
        Dim strOpenAfterLogin As String() = Nothing
        ' Cleared first so the value checked at the end can only come from this login.
        Harness.Saved("LastLoginSiteID", Nothing)
        Harness.Saved("ServerPath", Nothing)
        Harness.Saved("DealerCode", "D1")
        ' Each step runs one 300 ms tick after the last: the first logs in, the second closes the
        ' settings window, which must end the program or RunProgram fails.
        Harness.RunProgram(Sub() Harness.LogIn(Application.OpenForms.OfType(Of frmAuthorise).Single, "alice", "alice123"),
                           Sub()
                               strOpenAfterLogin = Application.OpenForms.Cast(Of Form).Select(Function(frm) frm.Name).ToArray
                               Application.OpenForms.OfType(Of frmSettings).Single.Close()
                           End Sub)
        CollectionAssert.AreEqual({"frmSettings"}, strOpenAfterLogin)
        Assert.AreEqual("alice", cSession.UserName)
        Assert.AreEqual(1, cSession.LogedInEmployeeID)
        Assert.AreEqual(1, LogedInEmployeeID)
        Assert.AreEqual("D1", cSession.DealerCode)
        Assert.AreEqual("1", GetSetting("salestar", "Retail", "LastLoginSiteID", ""))
        Assert.AreEqual("Demo Retail", cSession.CompanyData.Tables("tblCompany").Rows(0)("Name"))
        Assert.AreEqual("alice", oSoapHeader.UserName)
        Assert.AreEqual(EncodePassword("alice123"), oSoapHeader.Password)
    End Sub

    <Test>
    Public Sub LogIn_WrongInformation_AsksToCheckIt_AndTheWindowStaysOpen()
        cSession.UserName = Nothing
        Dim frm As frmAuthorise = Harness.OpenLogin("D1")
        ' An empty user name gets the same message as a wrong password.
        For Each strUserName As String In {"alice", ""}
            CollectionAssert.AreEqual({"Please check your login information."}, Harness.LogIn(frm, strUserName, "wrong"))
            Assert.IsTrue(frm.Visible)
        Next
        Assert.IsNull(cSession.UserName)
        CollectionAssert.IsEmpty(Application.OpenForms.OfType(Of frmSettings))
    End Sub

    <Test>
    Public Sub LogIn_LockedAccount_IsRefused()
        cSession.UserName = Nothing
        Dim frm As frmAuthorise = Harness.OpenLogin("D1")
        ' Bob's password is correct, so only the lock flag refuses him.
        CollectionAssert.AreEqual({"User account has been locked." & vbNewLine & "Please contact your administrator"}, Harness.LogIn(frm, "bob", "bob123"))
        Assert.IsTrue(frm.Visible)
        Assert.IsNull(cSession.UserName)
        CollectionAssert.IsEmpty(Application.OpenForms.OfType(Of frmSettings))
    End Sub

    <TestCase("T1", "carol", "carol123", True)>
    <TestCase("D1", "alice", "alice123", False)>
    Public Sub Settings_ShowsTheTestBackground_OnlyForATestSystem(ByVal strDealerCode As String, ByVal strUserName As String, ByVal strPassword As String, ByVal bTestSystem As Boolean)
        Harness.LogIn(Harness.OpenLogin(strDealerCode), strUserName, strPassword)
        Dim bmpShown As Bitmap = CType(Application.OpenForms.OfType(Of frmSettings).Single.BackgroundImage, Bitmap)
        Dim bmpExpected As Bitmap = If(bTestSystem, Global.EmailReaderController.My.Resources.test_sub_page_background, Global.EmailReaderController.My.Resources.ss_inner_bg)
        ' Compares only the top-left pixel of each image, so the two backgrounds must differ
        ' there.
        Assert.AreEqual(bmpExpected.GetPixel(0, 0), bmpShown.GetPixel(0, 0))
    End Sub

    <Test>
    Public Sub Cancel_ClosesTheWindow_AndEndsTheProgram()
        ' RunProgram returns only when the program ends, so reaching the next line shows that
        ' Cancel ended it.
        Harness.RunProgram(Sub() Application.OpenForms.OfType(Of frmAuthorise).Single.btnUndo.PerformClick())
        CollectionAssert.IsEmpty(Application.OpenForms)
    End Sub
End Class
