Imports System.Drawing.Printing
Imports System.Data.OleDb

Partial Public Class FrmPrintCheck

    ''' <summary>
    ''' Monnaie, Py and DCI are set once in Load (to 2, 0 and 1) and only ever passed, unchanged, as
    ''' the last three arguments of EnTexte in Envoyer.
    ''' </summary>
    Dim Monnaie As Byte
    Dim Py As Byte
    Dim DCI As Byte
    ''' <summary>
    ''' Holds the millimes suffix built by Get_Dec, such as " 500 MILLIMES". Envoyer appends it to
    ''' the amount in words, and Get_Dec resets it on every call so an old decimal part never
    ''' lingers.
    ''' </summary>
    Private StrDec As String = Nothing

#Region "Form"

    ''' <summary>
    ''' Closing this form ends the whole application. The CloseReason test stops Application.Exit
    ''' from being called again when Exit is itself what is closing the form.
    ''' </summary>
    Private Sub FrmPrintCheck_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        If e.CloseReason <> CloseReason.ApplicationExitCall Then Application.Exit()
    End Sub

#End Region

#Region "FrmPrintCheck"

 
    ''' <summary>
    ''' Prepares the main screen. It loads the company and bank tables, fills the title and date
    ''' labels, records the culture's decimal separator in Sep, and applies the user settings that
    ''' decide which inputs are enabled and which bank is preselected.
    ''' </summary>
    Private Sub FrmPrintCheck_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' Shows only the company chosen at login. Single quotes in its name are doubled so the
        ' filter expression stays valid: a name like D'Or becomes 'D''Or'.
        TblSocieteBindingSource.Filter = "Lib_Soc ='" & Replace(LoginForm.CmbCompany.Text, "'", "''") & "'"
        TblSocieteTableAdapter.Fill(PrintCheckDataSet.TblSociete)
        Me.Text = My.Application.Info.Title
        ' Version(2) keeps only major and minor, so the title reads like "Title Version {1.2}".
        TxtTitle.Text = My.Application.Info.Title & " " & String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")
        TxtCopyright.Text = My.Application.Info.Copyright
        TblBancTableAdapter.Fill(PrintCheckDataSet.TblBanc)
        LblDateTime.Text = Today.ToLongDateString.ToUpper & " - " & TimeOfDay.ToShortTimeString
        ' Sep is the current culture's decimal separator. Every amount string is rewritten with it
        ' before CDbl, CDec or IsNumeric parse it, so those parses follow the culture.
        Sep = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Py = 0
        Monnaie = 2
        DCI = 1

        ' The order (payee) box is editable only when order_activ is empty. It always starts with
        ' the saved order_check text.
        If My.Settings.order_activ = Nothing Then
            TxtOrder.Enabled = True
        Else
            TxtOrder.Enabled = False
        End If
        TxtOrder.Text = My.Settings.order_check

        ' A product key containing "TR" shows the beta image and the activation link. The same
        ' test in BtnPrint_Click limits that mode to 50 stored checks.
        If My.Settings.product_key.Contains("TR") = True Then
            PicBeta.Image = My.Resources.Vbeta
            LinkActivate.Show()
            PicBetaActivation.Show()

        Else
            PicBeta.Image = My.Resources.Logo_Priteno
            PicPanelTitle.Dock = DockStyle.Fill
        End If

        If My.Settings.bl_activ_date = False Then
            DTP1.Enabled = False
        Else
            DTP1.Enabled = True
        End If

        Try
            ' FindStringExact returns -1 when the saved bank name is no longer in the list, which
            ' leaves the combo with no selection. Any exception here is ignored, so a bad default
            ' never stops the form from loading.
            If My.Settings.default_bank <> Nothing Then
                CmbBanc.SelectedIndex = CmbBanc.FindStringExact(My.Settings.default_bank)
            End If

        Catch ex As Exception

        End Try
    End Sub

    ''' <summary>
    ''' Rebuilds TxtMontantLetter from TxtMontant. When mnt_ltr is empty, only the part before the
    ''' first dot goes to EnTexte and Get_Dec adds the decimals as millimes. Otherwise the whole
    ''' amount, decimals included, goes to EnTexte.
    ''' </summary>
    Sub Envoyer()
        Dim sourceText As String
        Dim word As String
        Dim strText() As String

        If My.Settings.mnt_ltr = Nothing Then
            sourceText = TxtMontant.Text
            ' With mnt_ltr empty, "125.5" splits into "125" and "5". The word becomes "125", and
            ' Get_Dec later turns the "5" into " 500 MILLIMES".
            strText = sourceText.Split(".")
            word = Replace(strText(0), ".", Sep)

        Else
            word = Replace(TxtMontant.Text, ".", Sep)

        End If
        ' Commas are turned into Sep too, so an amount typed with either separator parses under
        ' the current culture.
        word = Replace(word, ",", Sep)
        ' A lone dot makes no number where the separator is a comma: it reads as zero.
        If Not IsNumeric(word) Then word = "0"

        If My.Settings.mnt_ltr = Nothing Then
            Call Get_Dec()
            TxtMontantLetter.Text = EnTexte(CDbl(word), Py, Monnaie, DCI) & StrDec
        Else
            TxtMontantLetter.Text = EnTexte(CDbl(word), Py, Monnaie, DCI)
        End If

        ' On Error Resume Next covers only the Focus call that follows it.
        On Error Resume Next
        TxtMontant.Focus()

    End Sub

#End Region

#Region "BtnPrint"

    ''' <summary>
    ''' Prints the check. The printer, amount and bank are checked in that order, and the first one
    ''' missing stops the print with a message. In the beta mode, the stored-check count is tested
    ''' next. After a Yes to the confirmation, the check row is written and the page is sent to the
    ''' printer.
    ''' </summary>
    Public Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        If My.Settings.printer_default = Nothing Then
            MsgBox("Vous devez choisir l'imprimante !!!", MsgBoxStyle.Information, My.Application.Info.Title)

        ElseIf TxtMontant.Text = Nothing Or Val(TxtMontant.Text) = "0" Then
            MsgBox("Ajouter le montant", MsgBoxStyle.Information, My.Application.Info.Title)
            TxtMontant.Focus()
        ElseIf CmbBanc.Text = Nothing Then
            MsgBox("Ajouter la banque", MsgBoxStyle.Information, My.Application.Info.Title)
            CmbBanc.Focus()
        Else
            If My.Settings.product_key.Contains("TR") = True Then
                Dim nbrcheck As Integer = 0
                ' Counts every row of TblCheck through the shared command and reader in ClassCon.
                ' The reader must be closed before the next command reuses them.
                With ClassCon.mycommand
                    .Connection = ClassCon.sqlcon
                    .CommandText = "select COUNT(idcheck) from TblCheck"
                End With
                ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
                Do While ClassCon.SQLread.Read()
                    nbrcheck = ClassCon.SQLread(0)
                Loop
                ClassCon.SQLread.Close()
                ' At 50 or more stored checks printing stops. Below that the remaining count is
                ' shown: 47 stored checks give "Il reste 3 chèque(s)".
                If nbrcheck >= "50" Then
                    MsgBox("Version d'essai,Vous pouvez pas ajouter d'autres chèques", MsgBoxStyle.Information, "Information")
                    Exit Sub
                Else
                    MsgBox("Version d'essai,Il reste " & (50 - nbrcheck) & " chèque(s)", MsgBoxStyle.Information, "Information")
                End If
            End If


            If MsgBox("Etes-vous sûr que vous voulez imprimer le chèque ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Application.Info.Title) = MsgBoxResult.Yes Then
                ' FrmMessage opens modally before each print while check_message is empty.
                If My.Settings.check_message = Nothing Then
                    FrmMessage.ShowDialog()
                End If

                Me.Refresh()
                If FrmCheckPreview.Visible = True Then
                    FrmCheckPreview.Refresh()
                End If

                ' A lone separator becomes "0" plus the separator, so the amount still parses as
                ' zero.
                If TxtMontant.Text = Sep Then
                    TxtMontant.Text = "0" & Sep
                ElseIf Not IsNumeric(Trim(TxtMontant.Text)) Then
                    If Len(TxtMontant.Text) < 1 Then

                    End If
                End If
                ' PrintCheck_PrintPage draws TxtMontantLetter as it stands, so the words are
                ' recomputed here before printing.
                Envoyer()

                ' StandardPrintController prints without the progress dialog that WinForms shows
                ' by default.
                Dim Pcm As New StandardPrintController
                Me.PrintCheck.PrintController = Pcm
                Me.PrintCheck.PrinterSettings.PrinterName = My.Settings.printer_default
                Dim paper_size As New PaperSize
                paper_size.PaperName = PaperKind.MonarchEnvelope
                Me.PrintCheck.PrinterSettings.DefaultPageSettings.PaperSize = paper_size
                Me.PrintCheck.DefaultPageSettings.Landscape = True
                ' The check is inserted before Print is called, so a failure during printing still
                ' leaves the row recorded in TblCheck.
                Call Insert_Check()
                Me.PrintCheck.Print()
            Else
                Exit Sub

            End If

        End If

    End Sub

#End Region

#Region "TxtMontant"

    ''' <summary>
    ''' Runs on every edit, so the amount in words follows each keystroke. Setting the text to "0"
    ''' plus Sep raises this event again, but the second pass no longer equals Sep, so it does not
    ''' repeat.
    ''' </summary>
    Private Sub TxtMontant_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMontant.TextChanged

        If TxtMontant.Text = Sep Then
            TxtMontant.Text = "0" & Sep
        ElseIf Not IsNumeric(Trim(TxtMontant.Text)) Then
            If Len(TxtMontant.Text) < 1 Then

            End If
        End If
        Envoyer()
    End Sub

#Region "Print check"
    ''' <summary>
    ''' Draws one check page: the amount in figures, the amount in words over two lines, the payee
    ''' and the place with date. Each position comes from the selected bank's TblBanc row. Every xy
    ''' column must hold "x/y", and the code indexes (0) and (1) of each split.
    ''' </summary>
    Private Sub PrintCheck_PrintPage(ByVal sender As System.Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintCheck.PrintPage
        Dim line As Pen
        Dim SP_NBR_WORD As Integer
        Dim sf As StringFormat
        Dim Mnt As Decimal
        Dim Rect As RectangleF
        Dim FontMnt As Font
        Dim Fontltr1 As Font
        Dim Fontltr2 As Font
        Dim Fontord As Font
        Dim Fontdate As Font
        Dim ltrxy() As String = Nothing
        Dim ltr1xy() As String = Nothing
        Dim ltr2xy() As String = Nothing
        Dim ordxy() As String = Nothing
        Dim datexy() As String = Nothing
        With ClassCon.mycommand
            .Connection = ClassCon.sqlcon
            ' ltr1nbr is the number of words that fit on the first words line. The row is found by
            ' the bank id kept in CmbBanc.Tag.
            .CommandText = "select mntxy,ltr1xy,ltr2xy,ordxy,datexy,ltr1nbr from TblBanc where idbanc=?"
            .Parameters.Clear()
            .Parameters.AddWithValue("@idbanc", CmbBanc.Tag)
        End With
        ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
        Do While ClassCon.SQLread.Read()

            ltrxy = ClassCon.SQLread(0).ToString.Split("/"c)
            ltr1xy = ClassCon.SQLread(1).ToString.Split("/"c)
            ltr2xy = ClassCon.SQLread(2).ToString.Split("/"c)
            ordxy = ClassCon.SQLread(3).ToString.Split("/"c)
            datexy = ClassCon.SQLread(4).ToString.Split("/"c)
            ' One is subtracted so the value becomes the last zero-based word index kept on line
            ' one. With ltr1nbr = 4, words 0 to 3 go on the first line.
            SP_NBR_WORD = ClassCon.SQLread(5).ToString - 1
        Loop
        ClassCon.SQLread.Close()
        ClassCon.mycommand.Parameters.Clear()
        ' Mono (libgdiplus) places printed text in points but clips it in 1/100 inch: draw in points, scaled to 1/100 inch
        If Type.GetType("Mono.Runtime") IsNot Nothing Then
            e.Graphics.PageUnit = GraphicsUnit.Point
            e.Graphics.ScaleTransform(0.72, 0.72)
        End If

        sf = New StringFormat
        Fontord = New Font("Segoe UI", 11, FontStyle.Bold)
        Fontltr1 = New Font("Segoe UI", 9, FontStyle.Bold)
        Fontltr2 = New Font("Segoe UI", 9, FontStyle.Bold)
        FontMnt = New Font("Segoe UI", 10, FontStyle.Bold)
        Fontdate = New Font("Segoe UI", 9, FontStyle.Bold)
        ' The figures box is 650 by 20 and right-aligned, so the amount ends at the right edge of
        ' the box.
        Rect = New RectangleF(CInt(ltrxy(0)), CInt(ltrxy(1)), 650, 20)
        line = New Pen(Color.Transparent)
        e.Graphics.DrawRectangle(line, CInt(ltrxy(0)), CInt(ltrxy(1)), 650, 20)
        sf.Alignment = StringAlignment.Far
        ' The amount is rounded to three decimals. From 1000 upward the text is longer than seven
        ' characters and gets the custom format with a literal space. For example 12345.678 prints
        ' as "#12 345.678". A comma separator produced by the culture is turned back into a dot.
        Mnt = CDec(Replace(TxtMontant.Text, ".", Sep))
        Mnt = Math.Round(Mnt, 3)
        Mnt = Mnt.ToString("f3")
        If Mnt.ToString.Length > 7 Then
            e.Graphics.DrawString("#" & Replace(Mnt.ToString("####### ##0.000"), ",", "."), Fontord, Brushes.Black, Rect, sf)
        ElseIf Mnt.ToString.Length <= 7 Then
            e.Graphics.DrawString("#" & Replace(Mnt.ToString, ",", "."), Fontord, Brushes.Black, Rect, sf)
        End If


        Dim mnt_text As String = TxtMontantLetter.Text
        ' Splitting on single spaces gives one entry per word of the EnTexte text. A double space
        ' gives an empty entry, which still counts toward the first line's word total.
        Dim words() As String = mnt_text.Split(" "c)
        Dim word As String
        Dim ltr1 As String = Nothing
        Dim ltr2 As String = Nothing
        Dim i As Integer = 0
        ' Words with an index up to SP_NBR_WORD build line one, and all later words build line
        ' two. Each word keeps a trailing space.
        For Each word In words
            If i <= SP_NBR_WORD Then
                ltr1 += word & " "
            ElseIf i > SP_NBR_WORD Then
                ltr2 += word & " "
            End If
            i += 1
        Next word
        ' The first words line is a narrower, centered 350-wide box. The second line below is 650
        ' wide and starts at its left edge.
        Rect = New RectangleF(CInt(ltr1xy(0)), CInt(ltr1xy(1)), 350, 20)
        line.Dispose()
        line = New Pen(Color.Transparent)
        e.Graphics.DrawRectangle(line, CInt(ltr1xy(0)), CInt(ltr1xy(1)), 350, 20)
        sf.Alignment = StringAlignment.Center
        e.Graphics.DrawString(ltr1, Fontltr1, Brushes.Black, Rect, sf)

        Rect = New RectangleF(CInt(ltr2xy(0)), CInt(ltr2xy(1)), 650, 20)
        line.Dispose()
        line = New Pen(Color.Transparent)
        e.Graphics.DrawRectangle(line, CInt(ltr2xy(0)), CInt(ltr2xy(1)), 650, 20)
        sf.Alignment = StringAlignment.Near
        e.Graphics.DrawString(ltr2, Fontltr2, Brushes.Black, Rect, sf)

        ' The payee is drawn only when TxtOrder holds text.
        If TxtOrder.Text <> Nothing Then

            Rect = New RectangleF(CInt(ordxy(0)), CInt(ordxy(1)), 650, 20)
            line.Dispose()
            line = New Pen(Color.Transparent)
            e.Graphics.DrawRectangle(line, CInt(ordxy(0)), CInt(ordxy(1)), 650, 20)
            sf.Alignment = StringAlignment.Center
            e.Graphics.DrawString(TxtOrder.Text, FontMnt, Brushes.Black, Rect, sf)
        End If


        
        Rect = New RectangleF(CInt(datexy(0)), CInt(datexy(1)), 650, 20)
        line.Dispose()
        line = New Pen(Color.Transparent)
        e.Graphics.DrawRectangle(line, CInt(datexy(0)), CInt(datexy(1)), 650, 20)
        sf.Alignment = StringAlignment.Center
        ' The place and the date are separated by nine spaces on paper. The preview uses three.
        e.Graphics.DrawString(TxtPlace.Text & "         " & DTP1.Value.ToShortDateString, Fontdate, Brushes.Black, Rect, sf)
        ' The pen, the string format and the five fonts are created for each page and disposed
        ' here at its end.
        line.Dispose()
        sf.Dispose()
        FontMnt.Dispose()
        Fontltr1.Dispose()
        Fontltr2.Dispose()
        Fontord.Dispose()
        Fontdate.Dispose()

    End Sub

#End Region

#Region "Configuration"

    Private Sub CmdSettings_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSettings.Click
        ' The settings dialog is refused when LblRole reads "Utilisateur". Any other role text
        ' opens it.
        If LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")

        Else

            FrmPrint.ShowDialog()
        End If
    End Sub

#End Region

#Region "gestion utilisateur"

    Private Sub CmdUsers_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdUsers.Click
        FrmUsers.ShowDialog()
    End Sub
#End Region

#Region "CmdBanc"

    Private Sub CmdBanc_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdBanc.Click
        ' The selected bank index is saved in ClassCon.LastBank only when the combo has items,
        ' before FrmBank opens modally.
        If CmbBanc.Items.Count <> 0 Then
            ClassCon.LastBank = CmbBanc.SelectedIndex
        End If
        FrmBank.ShowDialog()
    End Sub

#End Region

#Region "CmdCheck"

    Private Sub CmdCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCheck.Click
        FrmCheck.ShowDialog()
    End Sub

#End Region

#Region "CmdExit"

    ''' <summary>
    ''' End stops the program at once, without raising FormClosing or the other close events.
    ''' </summary>
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        End
    End Sub

#End Region


#Region "Timer1"

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The label is refreshed only on a tick that falls in second zero, so the shown time
        ' changes once a minute.
        If TimeOfDay.Second.ToString("00") = "00" Then
            LblDateTime.Text = Today.ToLongDateString.ToUpper & " - " & TimeOfDay.ToShortTimeString
        End If
    End Sub

#End Region

#End Region

#Region "Form"

    Private Sub FrmPrintCheck_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        TxtMontant.Focus()
    End Sub

#End Region

#Region "txtmontant"

    ''' <summary>
    ''' Enter moves focus from the amount to the payee when it is editable, otherwise to the bank.
    ''' An empty amount keeps focus and shows a message.
    ''' </summary>
    Private Sub TxtMontant_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtMontant.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                If TxtMontant.Text <> Nothing Then
                    If TxtOrder.Enabled = True Then
                        TxtOrder.Focus()
                    Else
                        CmbBanc.Focus()
                    End If

                Else
                    MsgBox("Ajouter le montant", MsgBoxStyle.Information, My.Application.Info.Title)
                    TxtMontant.Focus()
                End If
        End Select

    End Sub

#End Region

#Region "txtorder2"

    Private Sub TxtOrder_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtOrder.KeyDown

        Select Case e.KeyCode


            Case Keys.Enter
                CmbBanc.Focus()
        End Select

    End Sub

#End Region

#Region "cmbbanc"

    ''' <summary>
    ''' From the bank combo, Enter goes on to the check number. The full Enter chain is amount,
    ''' payee, bank, number, prop, place, date, then print.
    ''' </summary>
    Private Sub CmbBanc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbBanc.KeyDown

        Select Case e.KeyCode


            Case Keys.Enter
                If CmbBanc.Text <> Nothing Then
                    TxtNumCheck.Focus()
                Else
                    MsgBox("Ajouter la banque", MsgBoxStyle.Information, My.Application.Info.Title)
                    CmbBanc.Focus()
                End If
        End Select

    End Sub

#End Region

#Region "Subs"

    ''' <summary>
    ''' Stores the printed check in TblCheck. OleDb binds "?" placeholders by position, not by name,
    ''' so the AddWithValue calls must stay in the same order as the column list.
    ''' </summary>
    Private Sub Insert_Check()
        With ClassCon.mycommand
            .Connection = ClassCon.sqlcon
            .CommandText = "Insert into TblCheck(mntcheck,ordercheck,idbanc,iduser,numcheck,propcheck,placecheck,datecheck,heurecheck,cod_soc)" & _
                    "values(?,?,?,?,?,?,?,?,?,?)"
            .Parameters.Clear()
            ' The amount is stored as text with its dot replaced by Sep. The date and time are
            ' stored as short strings in the current culture's format.
            .Parameters.AddWithValue("@mntcheck", Replace(TxtMontant.Text, ".", Sep))
            .Parameters.AddWithValue("@ordercheck", TxtOrder.Text)
            .Parameters.AddWithValue("@idbanc", Convert.ToString(CmbBanc.Tag))
            .Parameters.AddWithValue("@iduser", Convert.ToString(LblUsername.Tag))
            .Parameters.AddWithValue("@numcheck", TxtNumCheck.Text)
            .Parameters.AddWithValue("@propcheck", TxtProp.Text)
            .Parameters.AddWithValue("@placecheck", TxtPlace.Text)
            .Parameters.AddWithValue("@datecheck", DTP1.Value.ToShortDateString)
            .Parameters.AddWithValue("@heurecheck", TimeOfDay.ToShortTimeString)
            .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
            .ExecuteNonQuery()
            .Parameters.Clear()

        End With
    End Sub

#End Region

#Region "ImprimerApercu"

    ''' <summary>
    ''' Fills FrmCheckPreview with the same amount text, word split and date that
    ''' PrintCheck_PrintPage draws. A change to the formatting or the split there must be repeated
    ''' here to keep the preview matching the paper.
    ''' </summary>
    Private Sub BtnPreviewCheck_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreviewCheck.Click
        If TxtMontant.Text = Nothing Or Val(TxtMontant.Text) = "0" Then
            MsgBox("Ajouter le montant", MsgBoxStyle.Information, My.Application.Info.Title)
            TxtMontant.Focus()
        Else
            Dim SP_NBR_WORD As Integer
            With ClassCon.mycommand
                .Connection = ClassCon.sqlcon
                .CommandText = "select ltr1nbr from TblBanc where idbanc=?"
                .Parameters.Clear()
                .Parameters.AddWithValue("@idbanc", CmbBanc.Tag)
            End With
            ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
            Do While ClassCon.SQLread.Read()

                ' The same ltr1nbr rule as printing: a value of 4 puts words 0 to 3 in
                ' LblMontantLetter1.
                SP_NBR_WORD = ClassCon.SQLread(0).ToString - 1
            Loop
            ClassCon.SQLread.Close()
            ClassCon.mycommand.Parameters.Clear()

            If TxtMontant.Text = Sep Then
                TxtMontant.Text = "0" & Sep
            ElseIf Not IsNumeric(Trim(TxtMontant.Text)) Then
                If Len(TxtMontant.Text) < 1 Then

                End If
            End If
            ' Envoyer runs before TxtMontantLetter is read, so the preview shows words for the
            ' current amount.
            Envoyer()
            Dim Mnt As Decimal
            Mnt = CDec(Replace(TxtMontant.Text, ".", Sep))
            Mnt = Math.Round(Mnt, 3)
            Mnt = Mnt.ToString("f3")

            If Mnt.ToString.Length > 7 Then

                FrmCheckPreview.LblMontant.Text = "#" & Replace(Mnt.ToString("####### ##0.000"), ",", ".")
            ElseIf Mnt.ToString.Length <= 7 Then

                FrmCheckPreview.LblMontant.Text = "#" & Replace(Mnt.ToString, ",", ".")
            End If

            Dim mnt_text As String = TxtMontantLetter.Text
            Dim words() As String = mnt_text.Split(" "c)
            Dim word As String
            Dim ltr1 As String = Nothing
            Dim ltr2 As String = Nothing

            Dim i As Integer = 0
            For Each word In words
                If i <= SP_NBR_WORD Then
                    ltr1 += word & " "
                ElseIf i > SP_NBR_WORD Then
                    ltr2 += word & " "
                End If
                i += 1
            Next word

            FrmCheckPreview.LblMontantLetter1.Text = ltr1
            FrmCheckPreview.LblMontantLetter2.Text = ltr2
            FrmCheckPreview.LblOrder.Text = TxtOrder.Text
            FrmCheckPreview.TxtDate.Text = TxtPlace.Text & "   " & DTP1.Value.ToShortDateString
            FrmCheckPreview.ShowDialog()

        End If
    End Sub

#End Region
    ''' <summary>
    ''' Control character 1 is Ctrl+A. Every other key that is not a digit, a dot or Backspace is
    ''' swallowed, so a comma can reach the box only through paste.
    ''' </summary>
    Private Sub TxtMontant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtMontant.KeyPress
        ' Pour que CTRL+A fonctionne
        If e.KeyChar = Convert.ToChar(1) Then
            ' Permet de dire quel objet vient d'appuer sur CTRL+A
            CType(sender, TextBox).SelectAll()
            ' Aucune autre action, par exemple copier-coller
            e.Handled = True
        End If

        ' Convertit chaque charactère en ascii valide
        Dim keyAscii As Short = CShort(Asc(e.KeyChar))
        ' Si le charactère n'est pas ascii comprise entre 0 et 9 ni point ni retout arrière
        ' ou bien que son index est 0 alors il n'est pas traité
        If InStr("0123456789." & ControlChars.Back, Chr(keyAscii)) = 0 Then
            e.Handled = True
        End If


    End Sub

    ''' <summary>
    ''' Only Ctrl+A is intercepted here. The payee box accepts any other character.
    ''' </summary>
    Private Sub TxtOrder_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtOrder.KeyPress
        ' Pour que CTRL+A fonctionne
        If e.KeyChar = Convert.ToChar(1) Then
            ' Permet de dire quel objet vient d'appuer sur CTRL+A
            CType(sender, TextBox).SelectAll()
            ' Aucune autre action, par exemple copier-coller
            e.Handled = True
        End If


    End Sub

#Region "Exit"

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

#End Region

#Region "cmdabout"

    Private Sub CmdAbout_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAbout.Click
        FrmAbout.ShowDialog()
    End Sub

#End Region

#Region "link for activation"

    Private Sub LinkActivate_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkActivate.LinkClicked
        FrmActivation.ShowDialog()
    End Sub

#End Region

#Region "Decimal part in letters"

    ''' <summary>
    ''' Builds the millimes text from the digits after the first dot, padded right with zeros to
    ''' three and cut to three. "0.5" gives " 500 MILLIMES", "0.001" gives " 001 MILLIME", and
    ''' "2.12345" gives " 123 MILLIMES".
    ''' </summary>
    Public Sub Get_Dec()
        StrDec = Nothing
        If TxtMontant.Text.Contains(".") Then

            Dim strText() As String = TxtMontant.Text.Split(".")

            ' An empty or all-zero decimal part leaves StrDec at Nothing, so nothing is appended
            ' in Envoyer.
            If Not (strText(1) = Nothing OrElse Val(strText(1)) = "0") Then
                ' The singular MILLIME applies only when the padded digits are exactly "001".
                Select Case strText(1).PadRight(3, "0"c)
                    Case "001"
                        StrDec = " " & strText(1).PadRight(3, "0"c).Substring(0, 3) & " MILLIME"
                    Case Else
                        StrDec = " " & strText(1).PadRight(3, "0"c).Substring(0, 3) & " MILLIMES"
                End Select
            End If
        End If
    End Sub

#End Region

#Region "activated and deactivate form"

    ''' <summary>
    ''' Reduce_RAM_Memory.SaveMemory runs each time the form gains or loses focus. Any exception it
    ''' raises is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try

    End Sub

#End Region

#Region "txtProp"

    Private Sub TxtProp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtProp.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                TxtPlace.Focus()

        End Select

    End Sub

#End Region

#Region "txtNumcheck"

    Private Sub TxtNumCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNumCheck.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                TxtProp.Focus()

        End Select

    End Sub

#End Region

#Region "txtPlace"

    Private Sub TxtPlace_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtPlace.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                If DTP1.Enabled = True Then
                    DTP1.Focus()
                Else
                    ' When the date picker is disabled, Enter in the place box prints directly.
                    ' The handler receives Nothing for sender and e, which it never reads.
                    BtnPrint_Click(Nothing, Nothing)
                End If

        End Select

    End Sub

#End Region

#Region "DTP1"

    Private Sub DTP1_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DTP1.KeyDown

        Select Case e.KeyCode

            Case Keys.Enter
                BtnPrint_Click(Nothing, Nothing)

        End Select

    End Sub

#End Region


    ''' <summary>
    ''' The place is saved to the settings on every edit, so each keystroke writes the settings
    ''' file.
    ''' </summary>
    Private Sub TxtPlace_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPlace.TextChanged
        My.Settings.str_place = TxtPlace.Text
        My.Settings.Save()
    End Sub
End Class
