Public Class LoginTests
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

End Class
