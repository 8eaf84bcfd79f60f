' Amount in words (Envoyer, EnTexte), printing a cheque (BtnPrint) and the printer settings (FrmPrint).
Public Class AmountTests

    <Fact>
    Public Sub Envoyer_WritesAmountInWords_MillimesInDigitsOrInWords()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        Dim oldMode As String = settings.mnt_ltr
        ' UseCulture returns the previous culture, which the Finally block restores.
        Dim oldCulture = UseCulture("fr-FR")
        TestDb.Open()
        Using frm As New FrmPrintCheck
            Try
                frm.Show()
                ' With mnt_ltr unset the millimes are written in digits; set to "mnt_ltr" below,
                ' they are written in words.
                settings.mnt_ltr = Nothing
                frm.TxtMontant.Text = "1250.500"
                Assert.Equal("MILLE DEUX CENT CINQUANTE DINARS 500 MILLIMES", frm.TxtMontantLetter.Text)

                settings.mnt_ltr = "mnt_ltr"
                ' The fraction counts as thousandths: ".5" becomes 500 millimes, written CINQ
                ' CENTS MILLIMES in words mode.
                frm.TxtMontant.Text = "1250.5"
                Assert.Equal("MILLE DEUX CENT CINQUANTE DINARS CINQ CENTS MILLIMES", frm.TxtMontantLetter.Text)
                ' A lone dot gives ZERO DINAR rather than an error.
                frm.TxtMontant.Text = "."
                Assert.Equal("ZERO DINAR", frm.TxtMontantLetter.Text)
            Finally
                settings.mnt_ltr = oldMode
                UseCulture(oldCulture.Name)
            End Try
        End Using
    End Sub

    ''' <summary>
    ''' The cases cover ET for 21 and 71, hyphens from 80 up, QUATRE-VINGTS and CENTS taking an S
    ''' only when nothing follows, MILLE never plural, DE after a round million, and singular DINAR
    ''' and MILLIME for 0 and 1.
    ''' </summary>
    <Theory>
    <InlineData(0R, "ZERO DINAR")>
    <InlineData(21R, "VINGT ET UN DINARS")>
    <InlineData(71R, "SOIXANTE ET ONZE DINARS")>
    <InlineData(81R, "QUATRE-VINGT-UN DINARS")>
    <InlineData(97R, "QUATRE-VINGT-DIX-SEPT DINARS")>
    <InlineData(280R, "DEUX CENT QUATRE-VINGTS DINARS")>
    <InlineData(280200R, "DEUX CENT QUATRE-VINGT MILLE DEUX CENTS DINARS")>
    <InlineData(1001R, "MILLE UN DINARS")>
    <InlineData(2000000R, "DEUX MILLIONS DE DINARS")>
    <InlineData(3200000001R, "TROIS MILLIARDS DEUX CENTS MILLIONS UN DINARS")>
    <InlineData(1.001R, "UN DINAR UN MILLIME")>
    Public Sub EnTexte_FollowsFrenchRules(ByVal montant As Double, ByVal attendu As String)
        Assert.Equal(attendu, ModLettres.EnTexte(montant, 0, 2, 1))
    End Sub

    ' A bank whose words go three on the first line.
    Private Shared Sub AddBank()
        ' Every value goes in as text, including the count "3", and each position is an "x/y"
        ' pair.
        Execute("Insert into TblBanc(libbanc,mntxy,ltr1xy,ltr2xy,ordxy,datexy,ltr1nbr) values(?,?,?,?,?,?,?)", "BANQUE TEST", "400/170", "577/227", "400/253", "370/283", "370/373", "3")
    End Sub

    <Fact>
    Public Sub BtnPreviewCheck_ShowsAmountAndWordsSplitAtTheBankCount()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        Dim oldMode As String = settings.mnt_ltr
        Dim oldCulture = Threading.Thread.CurrentThread.CurrentCulture
        TestDb.Open()
        AddBank()
        Dim preview = Global.PrintCheck.My.MyProject.Forms.FrmCheckPreview
        Try
            settings.mnt_ltr = Nothing
            ' With a decimal comma, then with a decimal dot.
            For Each culture As String In {"fr-FR", "en-US"}
                UseCulture(culture)
                ' The timer closes the preview as soon as it is visible, so the click on the
                ' preview button does not leave the test waiting on that window.
                Using frm As New FrmPrintCheck, closer As New Timer With {.Interval = 100}
                    frm.Show()
                    ' FindStringExact picks the bank added above by its exact label.
                    frm.CmbBanc.SelectedIndex = frm.CmbBanc.FindStringExact("BANQUE TEST")
                    frm.TxtMontant.Text = "1250.500"
                    frm.TxtOrder.Text = "MOHAMED BEN ALI"
                    AddHandler closer.Tick, Sub() If preview.Visible Then preview.Close()
                    closer.Start()
                    frm.BtnPreviewCheck.PerformClick()
                End Using
                ' Both cultures give the same text: a leading #, a space as thousands separator
                ' and three decimals.
                Assert.Equal("#1 250.500", preview.LblMontant.Text)
                ' With the bank's count of three, the first line takes the first three words, and
                ' each line keeps a trailing space.
                Assert.Equal("MILLE DEUX CENT ", preview.LblMontantLetter1.Text)
                Assert.Equal("CINQUANTE DINARS 500 MILLIMES ", preview.LblMontantLetter2.Text)
                Assert.Equal("MOHAMED BEN ALI", preview.LblOrder.Text)
            Next
        Finally
            settings.mnt_ltr = oldMode
            UseCulture(oldCulture.Name)
        End Try
    End Sub

    <Fact>
    Public Sub BtnPrint_RecordsChequeAndPrintsPage_OnPrinterChosenInSettings()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        Dim oldPrinter As String = settings.printer_default
        Dim oldMessage As String = settings.check_message
        Dim oldMode As String = settings.mnt_ltr
        ' The program runs in a French locale: amounts are recorded and printed with a decimal comma.
        Dim oldCulture = UseCulture("fr-FR")
        TestDb.Open()
        AddBank()
        Try
            ' Settings: the printers Mono finds are listed and the one chosen is saved.
            Using frm As New FrmPrint
                frm.Show()
                ' At least one printer must be listed before the last one is chosen.
                Assert.NotEmpty(frm.CmbPrinters.Items)
                frm.CmbPrinters.SelectedIndex = frm.CmbPrinters.Items.Count - 1
                ' Selecting an entry saves it to printer_default at once, with no separate button.
                Assert.Equal(frm.CmbPrinters.Items(frm.CmbPrinters.Items.Count - 1), settings.printer_default)
            End Using

            settings.check_message = "check_message"
            settings.mnt_ltr = Nothing
            Using frm As New FrmPrintCheck
                frm.Show()
                ' Tag 1 is the user the cheque is recorded under.
                frm.LblUsername.Tag = 1
                frm.CmbBanc.SelectedIndex = frm.CmbBanc.FindStringExact("BANQUE TEST")
                frm.TxtMontant.Text = "1250.500"
                frm.TxtOrder.Text = "MOHAMED BEN ALI"
                frm.TxtPlace.Text = "TUNIS"
                Dim printed As Boolean = False
                ' The handler only notes that a page was printed on the printer saved above.
                AddHandler frm.PrintCheck.PrintPage, Sub(s, e) printed = True
                ' The click handler is called directly with Nothing arguments, and Yes is given to
                ' Answer.
                Answer(DialogResult.Yes, Sub() frm.BtnPrint_Click(Nothing, Nothing))
                Assert.True(printed)

                With ClassCon.mycommand
                    ' The recorded cheque is read back through ClassCon's shared command and
                    ' reader.
                    .CommandText = "select mntcheck, ordercheck, placecheck, libbanc from QueryCheck"
                    ClassCon.SQLread = .ExecuteReader
                End With
                Assert.True(ClassCon.SQLread.Read())
                ' The text "1250.500" comes back as 1250.5 under the French culture.
                Assert.Equal(1250.5D, CDec(ClassCon.SQLread(0)))
                Assert.Equal("MOHAMED BEN ALI", ClassCon.SQLread(1))
                Assert.Equal("TUNIS", ClassCon.SQLread(2))
                Assert.Equal("BANQUE TEST", ClassCon.SQLread(3))
                ClassCon.SQLread.Close()
            End Using
        Finally
            settings.printer_default = oldPrinter
            settings.check_message = oldMessage
            settings.mnt_ltr = oldMode
            ' Settings are restored and saved so the printer, message and words-mode choices do
            ' not outlast the test.
            settings.Save()
            UseCulture(oldCulture.Name)
        End Try
    End Sub

End Class
