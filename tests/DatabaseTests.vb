' The Access database as the program reaches it (ClassCon, the forms' own SQL, the typed DataSet's
' adapters), on a copy written from the bundled resource.
Public Class DatabaseTests

    <Fact>
    Public Sub AddedBank_IsStoredWithItsPositions()
        TestDb.Open()
        ' The default bank dialog is filled directly and saved through FrmBank.Action_Save instead
        ' of its own button.
        Dim save = Global.PrintCheck.My.MyProject.Forms.FrmSaveBank
        ' The Tag "ADD" makes the save insert a new bank.
        save.CmdSave.Tag = "ADD"
        save.TxtLibelle.Text = "BIAT"
        save.TxtMntX.Text = "470" : save.TxtMntY.Text = "20"
        save.TxtSharpX.Text = "140" : save.TxtSharpY.Text = "65"
        save.TxtLetterX.Text = "20" : save.TxtLetterY.Text = "95"
        save.TxtOrderX.Text = "110" : save.TxtOrderY.Text = "125"
        save.TxtDateX.Text = "370" : save.TxtDateY.Text = "373"
        save.TxtSharpNumber.Text = "3"

        ' Answered with Cancel; exactly one Banques entry is expected.
        Assert.Equal({"Banques"}, Answer(DialogResult.Cancel, Sub() Global.PrintCheck.My.MyProject.Forms.FrmBank.Action_Save()))

        Dim ds As New PrintCheckDataSet
        Call New PrintCheckDataSetTableAdapters.TblBancTableAdapter().Fill(ds.TblBanc)
        ' Exactly one bank row must exist after the save, so the opened database starts with none.
        Dim bank As DataRow = Assert.Single(ds.Tables("TblBanc").Rows)
        Assert.Equal("BIAT", bank("libbanc"))
        ' The X and Y fields are stored joined as "470/20".
        Assert.Equal("470/20", bank("mntxy"))
        Assert.Equal("370/373", bank("datexy"))
        ' The count comes back as a Short.
        Assert.Equal(3S, bank("ltr1nbr"))
    End Sub

    <Fact>
    Public Sub RecordedCheque_ComesBackTypedAsJetGivesIt()
        Dim culture = UseCulture("fr-FR")
        ' The main window's Load takes the decimal separator from the culture.
        Sep = ","
        Try
            TestDb.Open()
            Dim main = Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck
            ' With a comma separator, "125.500" must be stored as 125.5.
            main.TxtMontant.Text = "125.500"
            main.TxtOrder.Text = "Mohamed Ali"
            main.CmbBanc.Tag = 1
            main.LblUsername.Tag = 1
            main.TxtNumCheck.Text = "0012"
            main.TxtProp.Text = "MA SOCIETE"
            main.TxtPlace.Text = "Tunis"
            main.DTP1.Value = #12/15/2026#
            main.LblCompany.Tag = "001"
            ' Insert_Check is non-public, so it is invoked through reflection on the default main
            ' window.
            GetType(FrmPrintCheck).GetMethod("Insert_Check", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(main, Nothing)

            Dim ds As New PrintCheckDataSet
            Call New PrintCheckDataSetTableAdapters.QueryCheckTableAdapter().Fill(ds.QueryCheck)
            Dim cheque As DataRow = Assert.Single(ds.Tables("QueryCheck").Rows)
            Assert.Equal(125.5D, cheque("mntcheck"))
            Assert.Equal(#12/15/2026#, cheque("datecheck"))
            ' The recorded time sits on 30/12/1899, the day Jet gives to a time alone.
            Assert.Equal(#12/30/1899#, CDate(cheque("heurecheck")).Date)
            Assert.Equal("0012", cheque("numcheck"))
            ' User id 1 from the Tag comes back through the query as the login admin.
            Assert.Equal("admin", cheque("User_Login"))
            Assert.Equal("MA SOCIETE", cheque("Lib_Soc"))
        Finally
            UseCulture(culture.Name)
        End Try
    End Sub

End Class
