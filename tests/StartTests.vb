' The start: the login form opens the bundled database, refuses a wrong password and lets the
' bundled administrator into the main window with the chosen company.
Public Class StartTests

    <Fact>
    Public Sub Login_RefusesWrongPassword_AdministratorReachesMainWindow()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        settings.edit_db_location = Nothing
        TestDb.Open()
        ' Setting a My.Forms default instance to Nothing makes the next access create a new form,
        ' so neither window carries state from an earlier test.
        Global.PrintCheck.My.MyProject.Forms.LoginForm = Nothing
        Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck = Nothing
        Dim login = Global.PrintCheck.My.MyProject.Forms.LoginForm
        Dim main = Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck
        ' The labels are emptied first, so the checks below pass only if the successful login
        ' fills them.
        main.LblUsername.Text = Nothing : main.LblUsername.Tag = Nothing : main.LblRole.Text = Nothing
        Try
            login.Show()
            Assert.Equal("MA SOCIETE", login.CmbCompany.Text)

            login.TxtUsername.Text = "admin"
            login.TxtPassword.Text = "faux"
            ' A wrong password raises exactly one message box, which Cancel closes. The login form
            ' stays shown and the main window stays hidden.
            Assert.Single(Answer(DialogResult.Cancel, Sub() login.BtnValider.PerformClick()))
            Assert.True(login.Visible)
            Assert.False(main.Visible)

            login.TxtPassword.Text = "admin"
            ' The right password raises no message box at all.
            Assert.Empty(Answer(DialogResult.Cancel, Sub() login.BtnValider.PerformClick()))
            Assert.False(login.Visible)
            Assert.True(main.Visible)
            Assert.Equal("MA SOCIETE", main.LblCompany.Text)
            Assert.Equal("admin", main.LblUsername.Text)
            Assert.Equal("1", Convert.ToString(main.LblUsername.Tag))
            Assert.Equal("Administrateur", main.LblRole.Text)
        Finally
            ' Hiding both forms in Finally keeps a failed assertion from leaving windows open for
            ' later tests.
            main.Hide()
            login.Hide()
        End Try
    End Sub

End Class
