' Lets the user set printing preferences and seeds the bank list, keeping each choice in
' My.Settings and mirroring it onto the default instance of FrmPrintCheck. Load fills the printer
' list, restores the saved printer and order checkbox, and counts rows in TblBanc through the
' shared mycommand, sqlcon and SQLread. The handlers then save each change at once, so nothing has
' to be saved on close. The bank link inserts sixteen fixed rows into TblBanc and reloads
' FrmPrintCheck's table adapter. On closing, ClassCon's global parameters are saved and a log file
' is written.
Imports System.Drawing.Printing
Imports System.IO

Public Class FrmPrint

    Private Sub FrmPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ' Sauve_Param_Global runs before strSauveParam is read, so the log gets the value as
            ' it stands after that call.
            ClassCon.Sauve_Param_Global()
            ' This StreamWriter constructor overwrites SauveParam.log in the application folder,
            ' so only the last close is kept. Any failure here, or in the save above, is swallowed
            ' and the form still closes.
            Dim objwritter As New StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            objwritter.Write(ClassCon.strSauveParam & Environment.NewLine)
            objwritter.Close()

        Catch ex As Exception

        End Try
    End Sub

    Private Sub FrmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CmbPrinters.Items.Clear()
            ' Errors listing printers are shown but do not stop Load, so the steps below still run
            ' with an empty list.
            For Each PrinterName As String In PrinterSettings.InstalledPrinters
                CmbPrinters.Items.Add(PrinterName)
            Next PrinterName
        Catch er As Exception
            MessageBox.Show(er.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

        If Not My.Settings.printer_default = Nothing Then 'is printer ?
            ' The saved printer is selected only if it is still installed. Setting SelectedItem
            ' fires CmbPrinters_SelectedIndexChanged, which saves the same name back.
            If CmbPrinters.Items.Contains(My.Settings.printer_default) Then       'is printer installed
                CmbPrinters.SelectedItem = My.Settings.printer_default
            End If
        End If

        ' The flag is inverted: an unset order_activ means the order field is active.
        ' ActivOrderCheckBox_CheckedChanged writes it the same way.
        If My.Settings.order_activ = Nothing Then
            ActivOrderCheckBox.Checked = True
        Else
            ActivOrderCheckBox.Checked = False
        End If


        Dim nbr_banc As Integer = 0
        ' mycommand, sqlcon and SQLread are shared outside this form. The reader must be closed
        ' before the command is used again, as it is in the bank link handler.
        With mycommand
            .Connection = sqlcon
            .CommandText = "select count(idbanc) from TblBanc"
        End With
        SQLread = mycommand.ExecuteReader
        ' COUNT returns a single row, so the loop runs once and nbr_banc keeps that count.
        Do While SQLread.Read
            nbr_banc = SQLread.Item(0)
        Loop
        SQLread.Close()

        If nbr_banc = 0 Then
            LinkDownloadBanksList.Enabled = True
        Else
            LinkDownloadBanksList.Enabled = False
        End If
        ' Whatever the count above, this leaves the link disabled once Load ends.
        LinkDownloadBanksList.Enabled = False '05/07/2013
    End Sub

    Private Sub CmbPrinters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPrinters.SelectedIndexChanged
        Try
            ' A nonzero Count converts to True, so settings are saved only when at least one
            ' printer is listed.
            If CmbPrinters.Items.Count Then
                My.Settings.printer_default = CmbPrinters.SelectedItem
                My.Settings.Save()
            End If

        Catch er As Exception
            MessageBox.Show(er.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each change is saved right away and copied onto FrmPrintCheck.TxtOrder, so both order fields
    ''' are enabled or disabled together.
    ''' </summary>
    Private Sub ActivOrderCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ActivOrderCheckBox.CheckedChanged
        If ActivOrderCheckBox.Checked = True Then
            My.Settings.order_activ = Nothing
            My.Settings.Save()
            TxtOrder.Enabled = True

            FrmPrintCheck.TxtOrder.Enabled = True
        Else
            My.Settings.order_activ = "order_activ"
            My.Settings.Save()
            TxtOrder.Enabled = False

            FrmPrintCheck.TxtOrder.Enabled = False
        End If
    End Sub

    Private Sub TxtOrder_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtOrder.TextChanged
        ' Every keystroke rewrites and saves order_check and copies the text into
        ' FrmPrintCheck.TxtOrder, keeping both forms in step.
        My.Settings.order_check = TxtOrder.Text
        My.Settings.Save()

        FrmPrintCheck.TxtOrder.Text = My.Settings.order_check
    End Sub

    Private Sub LinkDownloadBanksList_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDownloadBanksList.LinkClicked
        Try

            ' The seven arrays are parallel: each is declared with upper bound 15, giving 16
            ' slots, and the same index picks one bank across all of them. Adding a bank means
            ' extending every array and the loop limit together.
            Dim bank_designation(15) As String
            bank_designation(0) = "BIAT" 'BIAT
            bank_designation(1) = "BT" 'BT
            bank_designation(2) = "STB" 'STB
            bank_designation(3) = "UBCI" 'UBCI
            bank_designation(4) = "ATB" 'ATB
            bank_designation(5) = "AB" 'AB
            bank_designation(6) = "BH" 'BH
            bank_designation(7) = "TIJARI" 'TIJARI
            bank_designation(8) = "ZITOUNA" 'ZITOUNA
            bank_designation(9) = "TQB" 'TQB
            bank_designation(10) = "BTE" 'BTE
            bank_designation(11) = "UIB" 'UIB
            bank_designation(12) = "BNA" 'BNA
            bank_designation(13) = "CCP" 'CCP
            bank_designation(14) = "BTK" 'BTK
            bank_designation(15) = "AUTRE" 'AUTRE

            ' Values are text in a slash-separated pair form and are inserted unchanged. Most
            ' banks share one pair; AB, BTE and UIB have their own values.
            Dim bank_row_ordre(15) As String
            bank_row_ordre(0) = "400/170" 'BIAT
            bank_row_ordre(1) = "400/170" 'BT
            bank_row_ordre(2) = "400/170" 'STB
            bank_row_ordre(3) = "400/170" 'UBCI
            bank_row_ordre(4) = "400/170" 'ATB
            bank_row_ordre(5) = "380/185" 'AB
            bank_row_ordre(6) = "400/170" 'BH
            bank_row_ordre(7) = "400/170" 'TIJARI
            bank_row_ordre(8) = "400/170" 'ZITOUNA
            bank_row_ordre(9) = "400/170" 'TQB
            bank_row_ordre(10) = "400/175" 'BTE
            bank_row_ordre(11) = "350/195" 'UIB
            bank_row_ordre(12) = "400/170" 'BNA
            bank_row_ordre(13) = "400/170" 'CCP
            bank_row_ordre(14) = "400/170" 'BTK
            bank_row_ordre(15) = "400/170" 'AUTRE

            Dim bank_row_concerneA(15) As String
            bank_row_concerneA(0) = "577/227" 'BIAT
            bank_row_concerneA(1) = "577/227" 'BT
            bank_row_concerneA(2) = "577/227" 'STB
            bank_row_concerneA(3) = "577/227" 'UBCI
            bank_row_concerneA(4) = "577/227" 'ATB
            bank_row_concerneA(5) = "517/242" 'AB
            bank_row_concerneA(6) = "577/227" 'BH
            bank_row_concerneA(7) = "577/227" 'TIJARI
            bank_row_concerneA(8) = "577/227" 'ZITOUNA
            bank_row_concerneA(9) = "577/227" 'TQB
            bank_row_concerneA(10) = "530/227" 'BTE
            bank_row_concerneA(11) = "582/265" 'UIB
            bank_row_concerneA(12) = "577/227" 'BNA
            bank_row_concerneA(13) = "577/227" 'CCP
            bank_row_concerneA(14) = "577/227" 'BTK
            bank_row_concerneA(15) = "577/227" 'AUTRE

            Dim bank_row_montant_en_lettre_1(15) As String
            bank_row_montant_en_lettre_1(0) = "400/253" 'BIAT
            bank_row_montant_en_lettre_1(1) = "400/253" 'BT
            bank_row_montant_en_lettre_1(2) = "400/253" 'STB
            bank_row_montant_en_lettre_1(3) = "400/253" 'UBCI
            bank_row_montant_en_lettre_1(4) = "400/253" 'ATB
            bank_row_montant_en_lettre_1(5) = "400/268" 'AB
            bank_row_montant_en_lettre_1(6) = "400/253" 'BH
            bank_row_montant_en_lettre_1(7) = "400/253" 'TIJARI
            bank_row_montant_en_lettre_1(8) = "400/253" 'ZITOUNA
            bank_row_montant_en_lettre_1(9) = "400/253" 'TQB
            bank_row_montant_en_lettre_1(10) = "400/250" 'BTE
            bank_row_montant_en_lettre_1(11) = "400/285" 'UIB
            bank_row_montant_en_lettre_1(12) = "400/253" 'BNA
            bank_row_montant_en_lettre_1(13) = "400/253" 'CCP
            bank_row_montant_en_lettre_1(14) = "400/253" 'BTK
            bank_row_montant_en_lettre_1(15) = "400/253" 'AUTRE

            Dim bank_row_montant_en_lettre_2(15) As String
            bank_row_montant_en_lettre_2(0) = "370/283" 'BIAT
            bank_row_montant_en_lettre_2(1) = "370/283" 'BT
            bank_row_montant_en_lettre_2(2) = "370/283" 'STB
            bank_row_montant_en_lettre_2(3) = "370/283" 'UBCI
            bank_row_montant_en_lettre_2(4) = "370/283" 'ATB
            bank_row_montant_en_lettre_2(5) = "370/298" 'AB
            bank_row_montant_en_lettre_2(6) = "370/283" 'BH
            bank_row_montant_en_lettre_2(7) = "370/283" 'TIJARI
            bank_row_montant_en_lettre_2(8) = "370/283" 'ZITOUNA
            bank_row_montant_en_lettre_2(9) = "370/283" 'TQB
            bank_row_montant_en_lettre_2(10) = "370/270" 'BTE
            bank_row_montant_en_lettre_2(11) = "370/305" 'UIB
            bank_row_montant_en_lettre_2(12) = "370/283" 'BNA
            bank_row_montant_en_lettre_2(13) = "370/283" 'CCP
            bank_row_montant_en_lettre_2(14) = "370/283" 'BTK
            bank_row_montant_en_lettre_2(15) = "370/283" 'AUTRE

            Dim bank_row_date(15) As String
            bank_row_date(0) = "370/373" 'BIAT
            bank_row_date(1) = "370/373" 'BT
            bank_row_date(2) = "370/373" 'STB
            bank_row_date(3) = "370/373" 'UBCI
            bank_row_date(4) = "370/373" 'ATB
            bank_row_date(5) = "370/373" 'AB
            bank_row_date(6) = "370/373" 'BH
            bank_row_date(7) = "370/373" 'TIJARI
            bank_row_date(8) = "370/373" 'ZITOUNA
            bank_row_date(9) = "370/373" 'TQB
            bank_row_date(10) = "370/373" 'BTE
            bank_row_date(11) = "370/373" 'UIB
            bank_row_date(12) = "370/373" 'BNA
            bank_row_date(13) = "370/373" 'CCP
            bank_row_date(14) = "370/373" 'BTK
            bank_row_date(15) = "370/373" 'AUTRE


            Dim bank_row_num_chk(15) As String
            bank_row_num_chk(0) = "3" 'BIAT
            bank_row_num_chk(1) = "3" 'BT
            bank_row_num_chk(2) = "3" 'STB
            bank_row_num_chk(3) = "3" 'UBCI
            bank_row_num_chk(4) = "3" 'ATB
            bank_row_num_chk(5) = "3" 'AB
            bank_row_num_chk(6) = "3" 'BH
            bank_row_num_chk(7) = "3" 'TIJARI
            bank_row_num_chk(8) = "3" 'ZITOUNA
            bank_row_num_chk(9) = "3" 'TQB
            bank_row_num_chk(10) = "3" 'BTE
            bank_row_num_chk(11) = "3" 'UIB
            bank_row_num_chk(12) = "3" 'BNA
            bank_row_num_chk(13) = "3" 'CCP
            bank_row_num_chk(14) = "3" 'BTK
            bank_row_num_chk(15) = "3" 'AUTRE

            ' The loop runs from 0 through 15 and inserts one row per index. For index 5 (AB) the
            ' row is libbanc AB, mntxy 380/185, ltr1xy 517/242, ltr2xy 400/268, ordxy 370/298,
            ' datexy 370/373, ltr1nbr 3.
            Dim num_rows As Integer = 0
            Do While (num_rows <= 15)
                With mycommand
                    .Connection = sqlcon
                    ' Columns take the arrays in order: ordre into mntxy, concerneA into ltr1xy,
                    ' montant_en_lettre_1 into ltr2xy, montant_en_lettre_2 into ordxy, then date
                    ' and num_chk. If an insert fails, the rows already inserted stay and the
                    ' error is shown.
                    .CommandText = "Insert into TblBanc(libbanc,mntxy,ltr1xy,ltr2xy,ordxy,datexy,ltr1nbr)values('" & bank_designation(num_rows) & "','" & bank_row_ordre(num_rows) & "','" & bank_row_concerneA(num_rows) & "','" & bank_row_montant_en_lettre_1(num_rows) & "','" & bank_row_montant_en_lettre_2(num_rows) & "','" & bank_row_date(num_rows) & "','" & bank_row_num_chk(num_rows) & "')"
                    .ExecuteNonQuery()
                End With
                num_rows = num_rows + 1
            Loop

            ' The table adapter is refilled so FrmPrintCheck shows the new banks without
            ' reopening. The link is then disabled so the same sixteen rows are not inserted a
            ' second time.
            FrmPrintCheck.TblBancTableAdapter.Fill(FrmPrintCheck.PrintCheckDataSet.TblBanc)
            LinkDownloadBanksList.Enabled = False

            MessageBox.Show("Liste des banques ajoutées avec succès", "Banques", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch er As Exception
            MessageBox.Show(er.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub TxtOrder_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtOrder.KeyPress
        ' Ctrl+A arrives in KeyPress as character code 1. The text is selected and the key is
        ' marked handled, so the character is never added to the field.
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub LinkAdmin_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkAdmin.LinkClicked
        FrmConnection.ShowDialog()
    End Sub

    ''' <summary>
    ''' Runs on both Activated and Deactivate, so SaveMemory is called each time the form gains or
    ''' loses focus. Any error is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub LinkCompany_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCompany.LinkClicked
        FrmCompany.ShowDialog()
    End Sub

    Private Sub LinkUpdates_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUpdates.LinkClicked
        ' Access is decided by the role label text on FrmPrintCheck: only the exact text
        ' Utilisateur is refused. For any other role, the dialog depends on whether
        ' FrmPrintCheck's title equals the application title.
        If FrmPrintCheck.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, My.Application.Info.Title)
        ElseIf FrmPrintCheck.Text = My.Application.Info.Title Then
            FrmCheckUpdates.ShowDialog()
        Else
            FrmDownloader.ShowDialog()
        End If


    End Sub

    Private Sub ActivDateCheckBox_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles ActivDateCheckBox.CheckedChanged
        ' The CheckState is saved as soon as it changes. The date picker on FrmPrintCheck is
        ' enabled exactly when the box is checked.
        My.Settings.bl_activ_date = ActivDateCheckBox.CheckState
        My.Settings.Save()
        If ActivDateCheckBox.Checked = False Then
            FrmPrintCheck.DTP1.Enabled = False

        Else
            FrmPrintCheck.DTP1.Enabled = True
        End If
    End Sub

End Class
