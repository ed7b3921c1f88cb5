Public Class LoginTests

    Public Sub New()
        FreshDatabase()
    End Sub

    <Fact>
    Public Sub StartShowsCentreAndCopyright()
        Using frm = Shown(New frmLogin)
            Assert.Equal("JalriRix Training Centre", frm.lblCenterName.Text)
            Assert.Contains(My.Application.Info.Version.ToString, frm.lblCopyrights.Text)
            Assert.DoesNotContain("[version]", frm.lblCopyrights.Text)
        End Using
    End Sub

    <Fact>
    Public Sub EmptyFieldsAreReported()
        Using frm = Shown(New frmLogin)
            frm.btnLogin.PerformClick()
            Assert.Equal("Fill your code please", frm.ErrorProvider1.GetError(frm.txtCanCode))
            frm.txtCanCode.Text = "C100"
            frm.btnLogin.PerformClick()
            Assert.Equal("Fill your password please", frm.ErrorProvider1.GetError(frm.txtCanPassword))
        End Using
    End Sub

    <Fact>
    Public Sub WrongLoginShowsKeySix()
        Using frm = Shown(New frmLogin)
            frm.txtCanCode.Text = "C100"
            frm.txtCanPassword.Text = "secret"
            frm.btnLogin.PerformClick()
            Assert.Equal(objGlobalKeys.GetKey(6, TORVATECLanguage.English), frm.lblErrors.Text)
            Assert.NotEqual("", frm.lblErrors.Text)
            Assert.Null(objGlobalCandidate)
        End Using
    End Sub

    <Fact>
    Public Sub LanguageButtonSwitchesAndBack()
        Using frm = Shown(New frmLogin)
            Dim strEnglish As String = frm.btnLogin.Text
            ClickLanguage(frm)
            Assert.Equal(objGlobalKeys.GetKey("key_login", TORVATECLanguage.Arabic), frm.btnLogin.Text)
            Assert.Equal(RightToLeft.Yes, frm.txtCanCode.RightToLeft)
            ClickLanguage(frm)
            Assert.Equal(strEnglish, frm.btnLogin.Text)
            Assert.Equal(RightToLeft.No, frm.txtCanCode.RightToLeft)
        End Using
    End Sub

    Private Sub ClickLanguage(ByVal frm As frmLogin)
        DirectCast(frm.Controls.Find("btnLanguage", True)(0), Button).PerformClick()
    End Sub

    <Fact>
    Public Sub NetworkSettingsRequireAndStoreTheAddress()
        objGlobalCenter = New Center
        Using frm = Shown(New frmNetworkSetting)
            Assert.Equal("localhost", frm.txtAdminName.Text)
            frm.txtAdminName.Text = ""
            frm.btnSave.PerformClick()
            Assert.Equal("Required field", frm.ErrorProvider1.GetError(frm.txtAdminName))
            frm.txtAdminName.Text = "exam-server.local"
            frm.btnSave.PerformClick()
            Assert.Equal(DialogResult.OK, frm.DialogResult)
        End Using
        Assert.Equal("exam-server.local", objGlobalCenter.CEN_IP)
        Assert.Equal("exam-server.local", New Center().CEN_IP)
    End Sub

    <Fact>
    Public Sub FirstStartWithoutAddressAsksForIt()
        ExecuteOnDatabase("UPDATE Cen_CenterInfo SET cen_ip = ''")
        Dim strShown As String = Nothing
        WhenShown(Of frmNetworkSetting)(Sub(frm)
                                            strShown = frm.txtAdminName.Text
                                            frm.txtAdminName.Text = "exam-server.local"
                                            frm.btnSave.PerformClick()
                                        End Sub)
        Using frm = Shown(New frmLogin)
            Assert.True(PumpUntil(Function() strShown IsNot Nothing))
        End Using
        StopWaiting()
        Assert.Equal("", strShown)
        Assert.Equal("exam-server.local", objGlobalCenter.CEN_IP)
    End Sub

End Class
