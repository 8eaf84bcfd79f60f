' Lists, searches, adds, edits and deletes the banks in TblBanc, where each bank has a name and
' print positions for the check fields, stored as "X/Y" text. The grid is bound through
' TblBancBindingSource, and Load_Data refills it while the search box narrows it with a filter
' string. Add and edit fill the FrmSaveBank dialog and set its CmdSave.Tag to "ADD" or "EDIT". The
' dialog then calls Action_Save, which writes the row and picks its branch from that tag. The
' default bank is kept by name in My.Settings.default_bank, and edit and delete keep it in step.
' Closing the form reloads the bank list of FrmPrintCheck.
Imports System.Drawing.Drawing2D
Imports PrintCheck.ClassCon
Imports System.Text.RegularExpressions
Imports System.Data.OleDb

Public Class FrmBank

    'CallBack Form SaveBank
    Public Sub Action_Save()

        ' Reads every value from FrmSaveBank's text boxes. Any exception goes to the outer Catch,
        ' so the dialog is not closed and its input is kept.
        Try

            '/******* Si mode = Ajouter alors *******/
            If (FrmSaveBank.CmdSave.Tag = "ADD") Then

                'Ajout de la Nouvelle Banque
                With mycommand
                    .Connection = sqlcon
                    ' OleDb placeholders are positional, so the AddWithValue calls must follow the
                    ' column order; their names are not used. Each pair is joined as "X/Y", so
                    ' TxtMntX "120" and TxtMntY "45" store "120/45".
                    .CommandText = "Insert into TblBanc(libbanc,mntxy,ltr1xy,ltr2xy,ordxy,datexy,ltr1nbr)values(?,?,?,?,?,?,?)"
                    ' mycommand is reused by other methods of this form, so leftover parameters
                    ' would shift the positions; it is cleared before and after use.
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@libbanc", FrmSaveBank.TxtLibelle.Text)
                    .Parameters.AddWithValue("@mntxy", FrmSaveBank.TxtMntX.Text & "/" & FrmSaveBank.TxtMntY.Text)
                    .Parameters.AddWithValue("@ltr1xy", FrmSaveBank.TxtSharpX.Text & "/" & FrmSaveBank.TxtSharpY.Text)
                    .Parameters.AddWithValue("@ltr2xy", FrmSaveBank.TxtLetterX.Text & "/" & FrmSaveBank.TxtLetterY.Text)
                    .Parameters.AddWithValue("@ordxy", FrmSaveBank.TxtOrderX.Text & "/" & FrmSaveBank.TxtOrderY.Text)
                    .Parameters.AddWithValue("@datexy", FrmSaveBank.TxtDateX.Text & "/" & FrmSaveBank.TxtDateY.Text)
                    .Parameters.AddWithValue("@ltr1nbr", FrmSaveBank.TxtSharpNumber.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With

                'Afficher Code du Banque
                Dim codebanc As String = Nothing
                ' A failure here only leaves codebanc as Nothing; the row is already inserted and
                ' the success message still shows.
                Try
                    With mycommand
                        .Connection = sqlcon
                        ' The new bank's code is read back as the highest idbanc in the table.
                        .CommandText = "select max(idbanc) from TblBanc"
                    End With
                    SQLread = mycommand.ExecuteReader
                    ' The query returns one row, so codebanc ends with that single value.
                    Do While SQLread.Read
                        codebanc = SQLread.Item(0).ToString
                    Loop
                    ' The reader is closed here so the connection can run later commands.
                    SQLread.Close()
                Catch ex As Exception

                End Try

                MessageBox.Show("Banque ajoutée avec succès" & vbNewLine & "Code Banque : " & codebanc, "Banques",
                                MessageBoxButtons.OK, MessageBoxIcon.Information)

                'Load Datasource 
                Load_Data()
                'Close Froms
                FrmSaveBank.Close()


                '/******* Si mode = Modifier alors *******/
            ElseIf (FrmSaveBank.CmdSave.Tag = "EDIT") Then

                ' Captures the bank's name as it was before the update, from cell 1 of the
                ' selection, to check it against the saved default bank.
                Dim oldbank As String = TblBancDataGridView.SelectedCells(1).Value

                With mycommand
                    .Connection = sqlcon
                    ' The id comes from TxtCodeBanc through CInt; text that is not a number
                    ' throws, and the outer Catch reports it.
                    .CommandText = "Update TblBanc set libbanc=?,mntxy=?,ltr1xy=?,ltr2xy=?,ordxy=?,datexy=?,ltr1nbr=? where idbanc=" & CInt(FrmSaveBank.TxtCodeBanc.Text) & ""
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@libbanc", FrmSaveBank.TxtLibelle.Text)
                    .Parameters.AddWithValue("@mntxy", FrmSaveBank.TxtMntX.Text & "/" & FrmSaveBank.TxtMntY.Text)
                    .Parameters.AddWithValue("@ltr1xy", FrmSaveBank.TxtSharpX.Text & "/" & FrmSaveBank.TxtSharpY.Text)
                    .Parameters.AddWithValue("@ltr2xy", FrmSaveBank.TxtLetterX.Text & "/" & FrmSaveBank.TxtLetterY.Text)
                    .Parameters.AddWithValue("@ordxy", FrmSaveBank.TxtOrderX.Text & "/" & FrmSaveBank.TxtOrderY.Text)
                    .Parameters.AddWithValue("@datexy", FrmSaveBank.TxtDateX.Text & "/" & FrmSaveBank.TxtDateY.Text)
                    .Parameters.AddWithValue("@ltr1nbr", FrmSaveBank.TxtSharpNumber.Text)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With

                ' The default bank is matched by name, so a rename must also be written to the
                ' setting, or the setting would name a bank that no longer exists.
                If (My.Settings.default_bank = oldbank) Then
                    My.Settings.default_bank = FrmSaveBank.TxtLibelle.Text
                    My.Settings.Save()
                    CmdDefaultBank.Text = FrmSaveBank.TxtLibelle.Text
                End If

                MessageBox.Show("Banque modifiée avec succès", "Banques", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Load_Data()
                FrmSaveBank.Close()
            End If


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

    End Sub

    ''' <summary>
    ''' Starts with the full list and no search field chosen.
    ''' </summary>
    Private Sub FrmBank_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub Load_Data()
        ' The filter is cleared before the refill so every row shows again after a search.
        TblBancBindingSource.Filter = Nothing
        Me.TblBancTableAdapter.Fill(Me.PrintCheckDataSet.TblBanc)
    End Sub

    '/******** Recherche Des Banques  **********/
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try

            ' An empty search box shows the whole table again through Load_Data.
            If (TxtSearch.Text <> Nothing) Then
                Dim str As String

                'Eviter Erreur ' dans la chaine
                str = Regex.Replace(TxtSearch.Text, "'", "''")

                If (CmbSearchBy.Text <> Nothing) Then

                    ' CmbSearchBy.Tag holds the column name set in SelectedIndexChanged. Index 0
                    ' (the code) uses equality. For the name, Tag "libbanc" with text "Cre" and
                    ' Starts with checked gives "libbanc like 'Cre%'".
                    If (CmbSearchBy.SelectedIndex = 0) Then
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " = '" & str & "'"
                    ElseIf (StartWithRadioButton.Checked) Then
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " like '" & str & "%'"
                    ElseIf (ContainsRadioButton.Checked) Then
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " like '%" & str & "%'"
                    ElseIf (ContainsExactRadioButton.Checked) Then
                        ' A like pattern with no wildcard matches only the whole value.
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " like '" & str & "'"
                    ElseIf (EndWithRadioButton.Checked) Then
                        TblBancBindingSource.Filter = CmbSearchBy.Tag & " like '%" & str & "'"
                    End If

                Else
                    ' Shows on every keystroke until a search field is chosen.
                    MessageBox.Show("Sélectionner un champ de recherche", "Banques", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            Else
                Load_Data()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

    End Sub
    '*************************************************

    '/*********** Indexchanged CmbSearchBy *************//***** user comme indice *******/
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        '/******** Donner Tag à CmbSearchBy la signification de chaque index *********/
        Select Case CmbSearchBy.SelectedIndex
            ' A code search allows only the exact match, so the other modes are disabled. A name
            ' search turns them back on and defaults to Contains.
            Case 0 : CmbSearchBy.Tag = "idbanc" : ContainsExactRadioButton.Checked = True :
                StartWithRadioButton.Enabled = False : ContainsRadioButton.Enabled = False : EndWithRadioButton.Enabled = False
            Case 1 : CmbSearchBy.Tag = "libbanc" : ContainsRadioButton.Checked = True :
                StartWithRadioButton.Enabled = True : ContainsRadioButton.Enabled = True : EndWithRadioButton.Enabled = True
        End Select
    End Sub


    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        ' Tells Action_Save to take the insert branch.
        FrmSaveBank.CmdSave.Tag = "ADD"
        ' The icon file is loaded from the application's startup folder and must exist there.
        FrmSaveBank.Icon = New System.Drawing.Icon(Application.StartupPath & "\addico.ico")
        ' Placeholder text only; the insert branch never reads TxtCodeBanc.
        FrmSaveBank.TxtCodeBanc.Text = "Code automatique"
        FrmSaveBank.TxtLibelle.Text = Nothing
        ' Every coordinate and the number field start at "0".
        FrmSaveBank.TxtMntX.Text = "0"
        FrmSaveBank.TxtMntY.Text = "0"
        FrmSaveBank.TxtSharpX.Text = "0"
        FrmSaveBank.TxtSharpY.Text = "0"
        FrmSaveBank.TxtLetterX.Text = "0"
        FrmSaveBank.TxtLetterY.Text = "0"
        FrmSaveBank.TxtOrderX.Text = "0"
        FrmSaveBank.TxtOrderY.Text = "0"
        FrmSaveBank.TxtDateX.Text = "0"
        FrmSaveBank.TxtDateY.Text = "0"
        FrmSaveBank.TxtSharpNumber.Text = "0"
        FrmSaveBank.Text = "Ajouter"
        FrmSaveBank.ShowDialog()
    End Sub


    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        FrmSaveBank.Icon = New System.Drawing.Icon(Application.StartupPath & "\editico.ico")
        With TblBancDataGridView
            ' Cells are read by position in the selection: 0 code, 1 name, 2 to 6 the "X/Y" pairs,
            ' and 7 the number. Splitting "120/45" gives "120" and "45". A value without "/" has
            ' no index 1, so reading it throws.
            FrmSaveBank.TxtCodeBanc.Text = CStr(.SelectedCells(0).Value)
            FrmSaveBank.TxtLibelle.Text = CStr(.SelectedCells(1).Value)
            Dim amnt() As String = .SelectedCells(2).Value.Split("/")
            FrmSaveBank.TxtMntX.Text = amnt(0)
            FrmSaveBank.TxtMntY.Text = amnt(1)
            Dim sharp() As String = .SelectedCells(3).Value.Split("/")
            FrmSaveBank.TxtSharpX.Text = sharp(0)
            FrmSaveBank.TxtSharpY.Text = sharp(1)
            Dim letter() As String = .SelectedCells(4).Value.Split("/")
            FrmSaveBank.TxtLetterX.Text = letter(0)
            FrmSaveBank.TxtLetterY.Text = letter(1)
            Dim order() As String = .SelectedCells(5).Value.Split("/")
            FrmSaveBank.TxtOrderX.Text = order(0)
            FrmSaveBank.TxtOrderY.Text = order(1)
            Dim datep() As String = .SelectedCells(6).Value.Split("/")
            FrmSaveBank.TxtDateX.Text = datep(0)
            FrmSaveBank.TxtDateY.Text = datep(1)
            FrmSaveBank.TxtSharpNumber.Text = .SelectedCells(7).Value.ToString

        End With
        ' Tells Action_Save to take the update branch for this code.
        FrmSaveBank.CmdSave.Tag = "EDIT"
        FrmSaveBank.Text = "Modifier"
        FrmSaveBank.ShowDialog()
    End Sub


    '/*********** Click Supprimer *************/
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            ' Nothing is deleted unless the user answers Yes.
            If MsgBox("Etes-vous sûr que vous voulez supprimer la banque ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Banques") = MsgBoxResult.Yes Then

                ' The name is taken before the delete, because the row leaves the grid once
                ' Load_Data runs.
                Dim bankDefault As String = TblBancDataGridView.SelectedCells(1).Value
                With mycommand
                    .Connection = sqlcon
                    .CommandText = "Delete from TblBanc where idbanc=?"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@idbanc", TblBancDataGridView.SelectedCells(0).Value)
                    .ExecuteNonQuery()
                    .Parameters.Clear()
                End With

                ' If the deleted bank was the default, the setting and the button caption are
                ' cleared.
                If (My.Settings.default_bank = bankDefault) Then
                    My.Settings.default_bank = Nothing
                    My.Settings.Save()
                    CmdDefaultBank.Text = Nothing
                End If

                MsgBox("Banque supprimée avec succès", MsgBoxStyle.Information, "Banques")
                Load_Data()
            Else : Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    '*****************************************

    '/*********** Click Refresh *************/
    Private Sub CmdRefresh_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' Clearing TxtSearch also raises TextChanged, which takes the empty-text branch and
        ' reloads again.
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    '/*********** Click Exit *************/
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    '/*********** Clique Double sur TblBancDataGridView *************/
    Private Sub TblBancDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblBancDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text when the grid has no rows; only then is the edit
        ' dialog not opened.
        If (BindingNavigatorCountItem.Text = "de 0") Then
        Else
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub


    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        ' Each tick redraws the label and turns the gradient one degree further, so the colours
        ' sweep across the text.
        GradientAngle = GradientAngle + 1
    End Sub

    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint

        ' The brush spans the whole label so the gradient covers all of the text.
        Dim desRectangle As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)

        ' Creation du LinearGradientBrush 

        Dim degrad As New LinearGradientBrush(desRectangle, Color.White, Color.Red, LinearGradientMode.Vertical)

        ' Only the brush is rotated; the text itself is drawn upright.
        degrad.RotateTransform(GradientAngle)

        ' The font and brush are made on every paint, so they are disposed right after drawing.
        Dim police As New Font("Calibri", 38, FontStyle.Bold)
        e.Graphics.DrawString("Banques", police, degrad, 0, 0)
        police.Dispose()
        degrad.Dispose()

        e.Graphics.RotateTransform(-90)

    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' Edit, delete and default all read SelectedCells, so they are disabled while the grid is
        ' empty.
        If (BindingNavigatorCountItem.Text = "de 0") Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdDefaultBank.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdDefaultBank.Enabled = True
        End If
    End Sub

    Private Sub FrmBanc_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Reloads FrmPrintCheck's bank table so its list shows the adds, edits and deletes made here.
    ''' </summary>
    Private Sub FrmBank_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        'Update FrmPrintChck Datagrid
        FrmPrintCheck.TblBancTableAdapter.Fill(FrmPrintCheck.PrintCheckDataSet.TblBanc)

        'Garder la dernier Banque activer dans FrmPrintCheck
        Try
            ' Selects the stored index LastBank again. An empty list is skipped, and an index out
            ' of range is swallowed by the empty Catch.
            If (FrmPrintCheck.CmbBanc.Items.Count <> 0) Then
                FrmPrintCheck.CmbBanc.SelectedIndex = LastBank
            End If
        Catch ex As Exception
        End Try

    End Sub


    Private Sub CmdDefaultBank_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDefaultBank.Click
        ' The default is saved by name (cell 1), which is the key Action_Save and CmdDelete_Click
        ' compare against.
        My.Settings.default_bank = TblBancDataGridView.SelectedCells(1).Value
        My.Settings.Save()
        CmdDefaultBank.Text = TblBancDataGridView.SelectedCells(1).Value
    End Sub
    '************************
    'Reduire La RAM  quand on minimisera le BD
    '************************
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        ' Runs on both activation and deactivation; any error from SaveMemory is ignored.
        Try
            SaveMemory()
        Catch ex As Exception
        End Try

    End Sub

End Class
