' Banks, cheque history, users and companies (FrmBank, FrmCheck, FrmUsers, FrmCompany and their
' dialogs) on a copy of the bundled database, through the dialogs' own save buttons.
Public Class ManagementTests

    <Fact>
    Public Sub Bank_EditedDefaultBank_KeepsBeingTheDefault()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        Dim oldBank As String = settings.default_bank
        TestDb.Open()
        ' Unlike the amount tests, the count here is passed as the integer 3.
        Execute("Insert into TblBanc(libbanc,mntxy,ltr1xy,ltr2xy,ordxy,datexy,ltr1nbr)values(?,?,?,?,?,?,?)", "BIAT", "1/2", "3/4", "5/6", "7/8", "9/10", 3)
        Dim bank = Global.PrintCheck.My.MyProject.Forms.FrmBank
        Dim save = Global.PrintCheck.My.MyProject.Forms.FrmSaveBank
        Try
            ' The bank is made the default under its old name before it is renamed.
            settings.default_bank = "BIAT"
            bank.Show()
            ' SelectRow picks the row added above in the grid; its first selected cell then gives
            ' the code for the edit.
            SelectRow(bank.TblBancDataGridView, 1, "BIAT")
            save.CmdSave.Tag = "EDIT"
            save.TxtCodeBanc.Text = CStr(bank.TblBancDataGridView.SelectedCells(0).Value)
            save.TxtLibelle.Text = "BIAT TUNIS"
            save.TxtMntX.Text = "400" : save.TxtMntY.Text = "170"

            ' CmdSave_Click is run through Click by its name and answered with Yes; two Banques
            ' entries are expected.
            Assert.Equal({"Banques", "Banques"}, Answer(DialogResult.Yes, Sub() Click(save, "CmdSave_Click")))

            Assert.Equal("BIAT TUNIS", Scalar("select libbanc from TblBanc"))
            Assert.Equal("400/170", Scalar("select mntxy from TblBanc"))
            ' The default_bank setting follows the rename.
            Assert.Equal("BIAT TUNIS", settings.default_bank)
        Finally
            settings.default_bank = oldBank
            settings.Save()
            ' Closing the default instances in Finally leaves later tests with fresh ones.
            save.Close()
            bank.Close()
        End Try
    End Sub

    <Fact>
    Public Sub ChequeHistory_EditedNumberAndOwner_AreStored()
        TestDb.Open()
        ' One cheque of company "001" is inserted directly, dated 15 December.
        Execute("Insert into TblCheck(mntcheck,ordercheck,idbanc,iduser,datecheck,numcheck,propcheck,cod_soc)values(?,?,?,?,?,?,?,?)", 125.5D, "Ali", 1, 1, #12/15/2026#, "0001", "MA SOCIETE", "001")
        Dim main = Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck
        Dim history = Global.PrintCheck.My.MyProject.Forms.FrmCheck
        Dim save = Global.PrintCheck.My.MyProject.Forms.FrmSaveCheck
        Try
            ' The company code is set on the main window, and the history list filters on it, as
            ' the count test below shows.
            main.LblCompany.Tag = "001"
            history.Show()
            ' DoEvents runs pending window messages after Show, before the edit dialog is filled.
            Application.DoEvents()
            save.CmdSave.Tag = "EDIT"
            save.TxtNumCheck.Text = "0099"
            save.TxtProp.Text = "AUTRE"

            ' Two Chèques entries are expected, and the edit must reach the only cheque in the
            ' table.
            Assert.Equal({"Chèques", "Chèques"}, Answer(DialogResult.Yes, Sub() Click(save, "CmdSave_Click")))

            Assert.Equal("0099", Scalar("select numcheck from TblCheck"))
            Assert.Equal("AUTRE", Scalar("select propcheck from TblCheck"))
        Finally
            save.Close()
            history.Close()
        End Try
    End Sub

    ''' <summary>
    ''' Collects the numcheck of every row the binding source currently exposes, sorted, so the
    ''' checks do not depend on grid order.
    ''' </summary>
    Private Shared Function Numbers(ByVal cheques As BindingSource) As String()
        Dim list As New Collections.Generic.List(Of String)
        For Each row As System.Data.DataRowView In cheques
            list.Add(CStr(row("numcheck")))
        Next
        ' Plain string sort: "12" comes before "15", matching the expected arrays.
        list.Sort()
        Return list.ToArray()
    End Function

    <Fact>
    Public Sub ChequeHistory_FiltersByOneDayOrBetweenTwoDays()
        Dim culture = UseCulture("fr-FR")
        TestDb.Open()
        ' Three cheques of company "001", each numbered by its day as text.
        For Each day As Date In {#12/10/2026#, #12/12/2026#, #12/15/2026#}
            Execute("Insert into TblCheck(mntcheck,idbanc,iduser,datecheck,numcheck,cod_soc)values(?,?,?,?,?,?)", 10D, 1, 1, day, day.Day.ToString, "001")
        Next
        ' A fourth cheque belongs to company "002" and must stay out of the list: 3 rows, not 4.
        Execute("Insert into TblCheck(mntcheck,idbanc,iduser,datecheck,numcheck,cod_soc)values(?,?,?,?,?,?)", 10D, 1, 1, #12/15/2026#, "other", "002")
        Dim history = Global.PrintCheck.My.MyProject.Forms.FrmCheck
        Dim filter = Global.PrintCheck.My.MyProject.Forms.FrmFilterCheck
        Try
            Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck.LblCompany.Tag = "001"
            history.Show()
            Assert.Equal(3, history.QueryCheckBindingSource.Count)

            filter.ChkTwoDates.Checked = False
            ' A time of 10:30 on the picker must still match the cheque stored at midnight on the
            ' 10th, so the single-day filter compares days.
            filter.DTP1.Value = #12/10/2026 10:30:00 AM#
            Click(filter, "CmdFilter_Click")
            Assert.Equal({"10"}, Numbers(history.QueryCheckBindingSource))

            ' The filter dialog is taken again from My.Forms before the second filter.
            filter = Global.PrintCheck.My.MyProject.Forms.FrmFilterCheck
            filter.ChkTwoDates.Checked = True
            ' From the 11th to the 15th: the 10th drops out and the 15th is kept, so the range
            ' includes its last day.
            filter.DTP1.Value = #12/11/2026#
            filter.DTP2.Value = #12/15/2026#
            Click(filter, "CmdFilter_Click")
            Assert.Equal({"12", "15"}, Numbers(history.QueryCheckBindingSource))
        Finally
            filter.Close()
            history.Close()
            UseCulture(culture.Name)
        End Try
    End Sub

    <Fact>
    Public Sub User_Added_GivenAnotherRole_PasswordChanged()
        TestDb.Open()
        Dim main = Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck
        Dim users = Global.PrintCheck.My.MyProject.Forms.FrmUsers
        Dim save = Global.PrintCheck.My.MyProject.Forms.FrmSaveUsers
        Dim pass = Global.PrintCheck.My.MyProject.Forms.FrmChangePass
        Try
            ' Logged in as an Administrateur, so the user dialogs may change records.
            main.LblUsername.Text = "admin"
            main.LblRole.Text = "Administrateur"
            users.Show()
            save.CmdSave.Tag = "ADD"
            save.TxtUsername.Text = "sami"
            save.TxtPassword.Text = "sami1"
            save.CmbRole.Text = "Utilisateur"
            Answer(DialogResult.Yes, Sub() Click(save, "CmdSave_Click"))
            ' The role is stored in the ty_pe column.
            Assert.Equal("Utilisateur", Scalar("select ty_pe from TblUser where user_login='sami'"))

            ' Closing a dialog that was never shown disposes it; My.Forms then makes a new one.
            save = Global.PrintCheck.My.MyProject.Forms.FrmSaveUsers
            ' The new user's row is selected; its first cell gives the code the edit works on.
            SelectRow(users.TblUserDataGridView, 1, "sami")
            save.CmdSave.Tag = "EDIT"
            save.TxtCodeUser.Text = CStr(users.TblUserDataGridView.SelectedCells(0).Value)
            save.TxtUsername.Text = "sami"
            ' The password box holds asterisks here; the check after this edit is on the role
            ' only.
            save.TxtPassword.Text = "*******"
            save.CmbRole.Text = "Administrateur"
            Answer(DialogResult.Yes, Sub() Click(save, "CmdSave_Click"))
            Assert.Equal("Administrateur", Scalar("select ty_pe from TblUser where user_login='sami'"))

            SelectRow(users.TblUserDataGridView, 1, "sami")
            pass.TxtNewPass.Text = "neuf"
            pass.TxtConfirmPass.Text = "neuf"
            ' The password dialog works on the selected row and yields two Gestion d'utilisateurs
            ' entries.
            Assert.Equal({"Gestion d'utilisateurs", "Gestion d'utilisateurs"}, Answer(DialogResult.Yes, Sub() Click(pass, "CmdSave_Click")))
            Assert.Equal("neuf", Scalar("select pass from TblUser where user_login='sami'"))
            ' The admin's password stays as it was, so only the selected user changed.
            Assert.Equal("admin", Scalar("select pass from TblUser where user_login='admin'"))
        Finally
            pass.Close()
            save.Close()
            users.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Users_RoleUtilisateur_IsRefusedChanges_SearchByRoleListsThatRoleOnly()
        TestDb.Open()
        ' A second user with the restricted role; the table then holds two.
        Execute("Insert into TblUser(user_login,pass,ty_pe)values(?,?,?)", "util", "u1", "Utilisateur")
        Dim main = Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck
        Dim users = Global.PrintCheck.My.MyProject.Forms.FrmUsers
        Try
            main.LblUsername.Text = "util"
            ' The main window now shows the restricted user as logged in.
            main.LblRole.Text = "Utilisateur"
            users.Show()
            SelectRow(users.TblUserDataGridView, 1, "admin")
            ' Delete and add are both refused with one Attention entry each, and the count below
            ' stays 2.
            Assert.Equal({"Attention"}, Answer(DialogResult.Yes, Sub() users.CmdDelete.PerformClick()))
            Assert.Equal({"Attention"}, Answer(DialogResult.Yes, Sub() users.CmdAdd.PerformClick()))
            Assert.Equal(2, CInt(Scalar("select count(*) from TblUser")))

            ' Picked as a user picks it, not typed.
            users.CmbSearchBy.SelectedIndex = 3
            ' TxtSearch is a list here; given the result below, index 1 must hold the Utilisateur
            ' role.
            users.TxtSearch.SelectedIndex = 1
            Assert.Equal(1, users.TblUserBindingSource.Count)
            ' Current is the single row the search leaves.
            Assert.Equal("util", users.TblUserBindingSource.Current("user_login"))
        Finally
            ' The role is cleared so later tests on the shared main window do not run as the
            ' restricted user.
            main.LblRole.Text = Nothing
            users.Close()
        End Try
    End Sub

    <Fact>
    Public Sub Company_Added_RenamedDefault_SettingFollows_CurrentOneNotDeleted()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        Dim oldCompany As String = settings.default_company
        TestDb.Open()
        Dim main = Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck
        Dim company = Global.PrintCheck.My.MyProject.Forms.FrmCompany
        Dim save = Global.PrintCheck.My.MyProject.Forms.FrmSaveCompany
        Try
            main.LblCompany.Tag = "001"
            company.Show()
            save.CmdSave.Tag = "ADD"
            ' A second company, "002", is added with its tax number and mail.
            save.Cod_socTextBox.Text = "002"
            save.Lib_SocTextBox.Text = "SOCIETE DEUX"
            save.TinTextBox.Text = "1234567A"
            save.Mail_SocTextBox.Text = "contact@deux.tn"
            Assert.Equal({"Société", "Société"}, Answer(DialogResult.Yes, Sub() Click(save, "CmdSave_Click")))
            ' The Tin text is stored as typed.
            Assert.Equal("1234567A", Scalar("select Tin from TblSociete where cod_soc='002'"))

            ' Column 0 holds the code; the new company's row is selected.
            SelectRow(company.TblSocieteDataGridView, 0, "002")
            ' Making it the default stores its label, not its code, in default_company.
            company.CmdDefaultCompany.PerformClick()
            Assert.Equal("SOCIETE DEUX", settings.default_company)
            save = Global.PrintCheck.My.MyProject.Forms.FrmSaveCompany
            save.CmdSave.Tag = "EDIT"
            save.Cod_socTextBox.Text = "002"
            save.Lib_SocTextBox.Text = "SOCIETE 2 SARL"
            ' Renaming the default company must carry the new label into the setting.
            Answer(DialogResult.Yes, Sub() Click(save, "CmdSave_Click"))
            Assert.Equal("SOCIETE 2 SARL", Scalar("select Lib_Soc from TblSociete where cod_soc='002'"))
            Assert.Equal("SOCIETE 2 SARL", settings.default_company)

            ' Company "001" is the one set on the main window, so deleting it is refused and both
            ' rows remain.
            SelectRow(company.TblSocieteDataGridView, 0, "001")
            Assert.Equal({"Attention"}, Answer(DialogResult.Yes, Sub() company.CmdDelete.PerformClick()))
            Assert.Equal(2, CInt(Scalar("select count(*) from TblSociete")))
        Finally
            settings.default_company = oldCompany
            settings.Save()
            save.Close()
            company.Close()
        End Try
    End Sub

    <Fact>
    Public Sub EmptyRequiredField_IsRefusedWithoutSaving()
        TestDb.Open()
        Dim company = Global.PrintCheck.My.MyProject.Forms.FrmSaveCompany
        Dim user = Global.PrintCheck.My.MyProject.Forms.FrmSaveUsers
        Dim bank = Global.PrintCheck.My.MyProject.Forms.FrmSaveBank
        Try
            company.CmdSave.Tag = "ADD"
            company.Cod_socTextBox.Text = "003"
            ' A label of spaces counts as empty: no message is raised, the error provider marks
            ' the box, and only the starting company remains.
            company.Lib_SocTextBox.Text = "   "
            Assert.Empty(Answer(DialogResult.Yes, Sub() Click(company, "CmdSave_Click")))
            Assert.NotEqual("", company.ErrorProvider1.GetError(company.Lib_SocTextBox))
            Assert.Equal(1, CInt(Scalar("select count(*) from TblSociete")))

            user.CmdSave.Tag = "ADD"
            user.TxtUsername.Text = "sami"
            ' A missing password is refused the same way, leaving the single starting user.
            user.TxtPassword.Text = Nothing
            user.CmbRole.Text = "Utilisateur"
            Assert.Empty(Answer(DialogResult.Yes, Sub() Click(user, "CmdSave_Click")))
            Assert.NotEqual("", user.ErrorProvider1.GetError(user.TxtPassword))
            Assert.Equal(1, CInt(Scalar("select count(*) from TblUser")))

            bank.CmdSave.Tag = "ADD"
            bank.TxtLibelle.Text = "BNA"
            ' An X position that is not a number blocks the bank save, and no bank row is added.
            bank.TxtMntX.Text = "1-2"
            Assert.Empty(Answer(DialogResult.Yes, Sub() Click(bank, "CmdSave_Click")))
            Assert.NotEqual("", bank.ErrorProvider1.GetError(bank.TxtMntX))
            Assert.Equal(0, CInt(Scalar("select count(*) from TblBanc")))
        Finally
            ' Each dialog is closed so later tests get new default instances.
            company.Close()
            user.Close()
            bank.Close()
        End Try
    End Sub

End Class
