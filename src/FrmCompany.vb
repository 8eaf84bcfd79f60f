' Maintains the company table (TblSociete) through a grid bound to a binding source. A search box
' narrows the grid with a filter expression, and Add and Edit fill FrmSaveCompany and set a mode
' tag on its save button. Action_Save reads that tag and runs a positional OleDb insert or update,
' then refills the grid. The selected grid row also feeds the default-company setting, the logo
' upload into the Logo column, and a delete guard that compares against the company code
' FrmPrintCheck holds in LblCompany.Tag. On close, FrmPrintCheck's binding source is filtered back
' to that company and refilled.
Imports System.Text.RegularExpressions
Imports System.Drawing.Drawing2D
Imports System.IO

Public Class FrmCompany

    ''' <summary>
    ''' Narrows FrmPrintCheck's binding source to the row whose cod_soc equals the code in
    ''' LblCompany.Tag, then refills its table so that form picks up any changes made here.
    ''' </summary>
    Private Sub FrmCompany_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        FrmPrintCheck.TblSocieteBindingSource.Filter = "cod_soc ='" & FrmPrintCheck.LblCompany.Tag & "'"
        FrmPrintCheck.TblSocieteTableAdapter.Fill(FrmPrintCheck.PrintCheckDataSet.TblSociete)

    End Sub

    Private Sub FrmCompany_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load

        ' If the search box held text, clearing it raises TextChanged, and with empty text that
        ' handler calls Load_Data again.
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing

    End Sub


    ''' <summary>
    ''' Clears any search filter before refilling, so the grid lists every company again. It runs
    ''' after each insert, update and delete, on refresh, and whenever the search box is emptied.
    ''' </summary>
    Private Sub Load_Data()

        TblSocieteBindingSource.Filter = Nothing
        Me.TblSocieteTableAdapter.Fill(Me.PrintCheckDataSet.TblSociete)

    End Sub


    ''' <summary>
    ''' The mode comes only from FrmSaveCompany.CmdSave.Tag: "ADD" inserts, "EDIT" updates, and any
    ''' other value does nothing. Both branches reuse ClassCon.mycommand and clear its parameters
    ''' before and after use. If anything throws, the message is shown and FrmSaveCompany.Close is
    ''' skipped, so the dialog stays open with the user's input.
    ''' </summary>
    Public Sub Action_Save()

        Try

            Select Case FrmSaveCompany.CmdSave.Tag

                Case "ADD"


                    Dim cmd As OleDb.OleDbCommand = ClassCon.mycommand
                    cmd.Connection = ClassCon.sqlcon
                    ' OleDb binds each ? by position, not by the @ names, so the eight
                    ' AddWithValue calls below must stay in the same order as the column list.
                    cmd.CommandText = "Insert into TblSociete(cod_soc, Lib_Soc, Adr_Soc, Tin, Tel_Soc, Fax_Soc, Mail_Soc, Resp_Soc)values(?,?,?,?,?,?,?,?)"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@cod_soc", FrmSaveCompany.Cod_socTextBox.Text)
                    cmd.Parameters.AddWithValue("@Lib_Soc", FrmSaveCompany.Lib_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Adr_Soc", FrmSaveCompany.Adr_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Tin", FrmSaveCompany.TinTextBox.Text)
                    cmd.Parameters.AddWithValue("@Tel_Soc", FrmSaveCompany.Tel_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Fax_Soc", FrmSaveCompany.Fax_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Mail_Soc", FrmSaveCompany.Mail_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Resp_Soc", FrmSaveCompany.Resp_SocTextBox.Text)
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                    cmd = Nothing


                    MessageBox.Show("Société ajoutée avec succès", "Société", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    'Loading
                    Load_Data()


                    'Close
                    FrmSaveCompany.Close()


                Case "EDIT"


                    ' Captures the selected row's name cell before the update, because the
                    ' default-company setting stores a name and is checked against the old value
                    ' below.
                    Dim Defaultcompany As String = TblSocieteDataGridView.SelectedCells.Item(1).Value


                    Dim cmd As OleDb.OleDbCommand = ClassCon.mycommand
                    cmd.Connection = ClassCon.sqlcon
                    ' cod_soc is the last placeholder, so its parameter is added last. The code
                    ' box is disabled in edit mode, so this key is the row's original code.
                    cmd.CommandText = "Update TblSociete set Lib_Soc=?,Adr_Soc=?,Tin=?,Tel_Soc=?,Fax_Soc=?,Mail_Soc=?,Resp_Soc=? where cod_soc=?"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("@Lib_Soc", FrmSaveCompany.Lib_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Adr_Soc", FrmSaveCompany.Adr_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Tin", FrmSaveCompany.TinTextBox.Text)
                    cmd.Parameters.AddWithValue("@Tel_Soc", FrmSaveCompany.Tel_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Fax_Soc", FrmSaveCompany.Fax_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Mail_Soc", FrmSaveCompany.Mail_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@Resp_Soc", FrmSaveCompany.Resp_SocTextBox.Text)
                    cmd.Parameters.AddWithValue("@cod_soc", FrmSaveCompany.Cod_socTextBox.Text)
                    cmd.ExecuteNonQuery()
                    cmd.Parameters.Clear()
                    cmd = Nothing

                    ' If the renamed company was the default, the setting and the button caption
                    ' follow the new name. For example, a default of "A" whose name is changed to
                    ' "B" makes the setting "B".
                    If My.Settings.default_company = Defaultcompany Then

                        My.Settings.default_company = FrmSaveCompany.Lib_SocTextBox.Text
                        My.Settings.Save()

                        'Checker
                        CmdDefaultCompany.Text = FrmSaveCompany.Lib_SocTextBox.Text

                    End If


                    MessageBox.Show("Société modifiée avec succès", "Société", MessageBoxButtons.OK, MessageBoxIcon.Information)

                    'Loading
                    Load_Data()


                    'Close
                    FrmSaveCompany.Close()


            End Select


        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

    End Sub


    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged

        Try

            ' In VB an empty string equals Nothing, so an empty search box falls to the Else
            ' branch and reloads all rows without a filter.
            If TxtSearch.Text <> Nothing Then

                ' Doubles each single quote so the typed text stays inside the quoted literal of
                ' the filter expression. For example, O'Neil becomes O''Neil.
                Dim TxtChanged As String = Regex.Replace(TxtSearch.Text, "'", "''")

                ' CmbSearchBy.Tag holds the column name set when a field is picked. Without one,
                ' no filter is applied and this error box appears on every keystroke.
                If CmbSearchBy.Text <> Nothing Then

                    If StartWithRadioButton.Checked = True Then


                        ' With Tag "Lib_Soc" and text "Ab", the filter becomes Lib_Soc like 'Ab%',
                        ' a prefix match. If no radio button is checked, the filter is left as it
                        ' was.
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag & " like '" & TxtChanged & "%'"

                    ElseIf ContainsRadioButton.Checked = True Then

                        ' Wildcards on both sides match the text anywhere in the value.
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag & " like '%" & TxtChanged & "%'"

                    ElseIf ContainsExactRadioButton.Checked = True Then

                        ' Without wildcards, the filter matches only values equal to the whole
                        ' text.
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag & " like '" & TxtChanged & "'"

                    ElseIf EndWithRadioButton.Checked = True Then

                        ' The leading wildcard makes this a suffix match.
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag & " like '%" & TxtChanged & "'"

                    End If

                Else
                    MessageBox.Show("Sélectionner un champ de recherche", "Société", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If

            Else
                Load_Data()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try


    End Sub


    ''' <summary>
    ''' Maps the combo index to the column name kept in Tag. Indexes 0 to 7 follow the same column
    ''' order that CmdEdit_Click reads from the grid. Each choice resets the mode to Contains and
    ''' enables three of the options; ContainsExactRadioButton is not changed here. An index outside
    ''' 0 to 7 leaves the Tag as it was.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "cod_soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 1
                CmbSearchBy.Tag = "Lib_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "Adr_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 3
                CmbSearchBy.Tag = "Tin"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 4
                CmbSearchBy.Tag = "Tel_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 5
                CmbSearchBy.Tag = "Fax_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 6
                CmbSearchBy.Tag = "Mail_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 7
                CmbSearchBy.Tag = "Resp_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub


    ''' <summary>
    ''' Sets up FrmSaveCompany for a new record: the mode tag, an icon loaded from the application
    ''' folder, all fields cleared, and the code box enabled because a new key must be typed.
    ''' ShowDialog blocks until the dialog closes.
    ''' </summary>
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click

        'TAG
        FrmSaveCompany.CmdSave.Tag = "ADD"

        'Icon
        FrmSaveCompany.Icon = New System.Drawing.Icon(Application.StartupPath & "\addico.ico")

        FrmSaveCompany.Cod_socTextBox.Text = Nothing
        FrmSaveCompany.Cod_socTextBox.Enabled = True

        FrmSaveCompany.Lib_SocTextBox.Text = Nothing
        FrmSaveCompany.Adr_SocTextBox.Text = Nothing
        FrmSaveCompany.TinTextBox.Text = Nothing
        FrmSaveCompany.Tel_SocTextBox.Text = Nothing
        FrmSaveCompany.Fax_SocTextBox.Text = Nothing
        FrmSaveCompany.Mail_SocTextBox.Text = Nothing
        FrmSaveCompany.Resp_SocTextBox.Text = Nothing

        'FrmSaveText
        FrmSaveCompany.Text = "Ajouter"
        FrmSaveCompany.ShowDialog()


    End Sub


    ''' <summary>
    ''' Copies the selected row into the dialog by cell position, 0 for cod_soc through 7 for
    ''' Resp_Soc. The code box is disabled so the key used in the update's WHERE clause cannot
    ''' change.
    ''' </summary>
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click

        'Icon
        FrmSaveCompany.Icon = New System.Drawing.Icon(Application.StartupPath & "\editico.ico")

        With Me.TblSocieteDataGridView

            FrmSaveCompany.Cod_socTextBox.Enabled = False
            FrmSaveCompany.Cod_socTextBox.Text = .SelectedCells.Item(0).Value.ToString
            FrmSaveCompany.Lib_SocTextBox.Text = .SelectedCells.Item(1).Value.ToString
            FrmSaveCompany.Adr_SocTextBox.Text = .SelectedCells.Item(2).Value.ToString
            FrmSaveCompany.TinTextBox.Text = .SelectedCells.Item(3).Value.ToString
            FrmSaveCompany.Tel_SocTextBox.Text = .SelectedCells.Item(4).Value.ToString
            FrmSaveCompany.Fax_SocTextBox.Text = .SelectedCells.Item(5).Value.ToString
            FrmSaveCompany.Mail_SocTextBox.Text = .SelectedCells.Item(6).Value.ToString
            FrmSaveCompany.Resp_SocTextBox.Text = .SelectedCells.Item(7).Value.ToString

        End With


        'Tag
        FrmSaveCompany.CmdSave.Tag = "EDIT"

        'FrmSaveText
        FrmSaveCompany.Text = "Modifier"
        FrmSaveCompany.ShowDialog()

    End Sub


    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click

        ' Blocks deleting the company whose code FrmPrintCheck holds in LblCompany.Tag. Both sides
        ' are Objects, so the comparison is late-bound.
        If FrmPrintCheck.LblCompany.Tag <> TblSocieteDataGridView.SelectedCells.Item(0).Value Then

            Try

                If MsgBox("Etes-vous sûr que vous voulez supprimer la société ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Société") = MsgBoxResult.Yes Then

                    'clktxt
                    Dim Defaultcompany As String = TblSocieteDataGridView.SelectedCells.Item(1).Value

                    Dim cmd As OleDb.OleDbCommand = ClassCon.mycommand
                    With cmd
                        .Connection = ClassCon.sqlcon
                        .CommandText = "Delete from TblSociete where cod_soc=?"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@cod_soc", TblSocieteDataGridView.SelectedCells.Item(0).Value)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    cmd = Nothing

                    ' If the deleted company was the default, the setting is emptied and saved,
                    ' and the button caption is cleared.
                    If My.Settings.default_company = Defaultcompany Then

                        My.Settings.default_company = Nothing
                        My.Settings.Save()

                        'Checker
                        CmdDefaultCompany.Text = Nothing

                    End If


                    MsgBox("Société supprimée avec succès", MsgBoxStyle.Information, "Société")

                    'Loading
                    Load_Data()

                Else
                    ' Answering No returns without touching the database.
                    Exit Sub
                End If

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            End Try

        Else
            MsgBox("Vous n'avez pas le droit de supprimer la société actuelle", MsgBoxStyle.Exclamation, "Attention")
        End If

    End Sub


    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub


    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub


    Private Sub TblSocieteDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As DataGridViewCellEventArgs) Handles TblSocieteDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text when the binding source is empty. In that case
        ' there is no row for CmdEdit_Click to read, so the double-click is ignored.
        If Me.BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub


    ''' <summary>
    ''' Each tick repaints the label and raises the angle stored on ClassCon by one degree, which
    ''' turns the gradient a little on every redraw.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        ClassCon.GradientAngle += 1
    End Sub


    ''' <summary>
    ''' Draws the title with a vertical white-to-red gradient rotated by the current angle. The
    ''' brush and font are created on every paint and disposed after drawing.
    ''' </summary>
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim r1 As New Rectangle(0, 0, Me.EtiPendu.Width, Me.EtiPendu.Height)
        Dim degrade As New LinearGradientBrush(r1, Color.White, Color.Red, LinearGradientMode.Vertical)
        degrade.RotateTransform(ClassCon.GradientAngle)
        Dim police As New Font("Calibri", 38, FontStyle.Bold)
        e.Graphics.DrawString("Société", police, degrade, 0, 0)
        police.Dispose()
        degrade.Dispose()
        e.Graphics.RotateTransform(-90.0F)
    End Sub


    ''' <summary>
    ''' Ties the row-dependent buttons to the count text, so Edit, Delete, Default and Logo are
    ''' disabled whenever the list is empty.
    ''' </summary>
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdDefaultCompany.Enabled = False
            CmdLogo.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdDefaultCompany.Enabled = True
            CmdLogo.Enabled = True
        End If
    End Sub


    ''' <summary>
    ''' Escape closes the form, the same as CmdExit.
    ''' </summary>
    Private Sub FrmCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub


    ''' <summary>
    ''' Runs on both activation and deactivation. Any exception is swallowed so a focus change never
    ''' shows an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            'Reduce RAM memory
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub


    ''' <summary>
    ''' Lets the user pick an image file for the selected company. The file is decoded into a Bitmap
    ''' for the picture box, then its raw bytes are written to the Logo column of that company's
    ''' row. A file that is not an image fails at the Bitmap step, before the database is touched,
    ''' and the message is shown.
    ''' </summary>
    Private Sub CmdLogo_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdLogo.Click

        Dim fd As OpenFileDialog = New OpenFileDialog()
        fd.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop
        fd.Title = "Ajouter un logo"
        fd.FileName = ""
        fd.Filter = "Tous les fichiers (*.*)|*.*| Fichiers images (*.jpg)|*.jpg|(*.jpeg)|*.JPEG|(*.gif)|*.gif|(*.png)|*.png"
        fd.RestoreDirectory = True

        If fd.ShowDialog() = DialogResult.OK Then

            Try

                'Create Bitmap
                Dim myImage As Image = New Bitmap(New MemoryStream(File.ReadAllBytes(fd.FileName)))

                'Attach the picture in PictureBox
                LOGOPictureBox.Image = myImage

                'ADO charger
                Dim dt As New DataTable
                ' Loads only the selected company's row. The command builder below generates the
                ' UPDATE from this select, so SQLAdapter.Update writes back just that row.
                Dim SQLReadData As OleDb.OleDbCommand = New OleDb.OleDbCommand("select * from TblSociete where cod_soc =?", ClassCon.sqlcon)
                SQLReadData.Parameters.AddWithValue("@cod_soc", TblSocieteDataGridView.SelectedCells.Item(0).Value)
                Dim SQLAdapter As OleDb.OleDbDataAdapter = New OleDb.OleDbDataAdapter(SQLReadData)
                Dim sqlUpdate As OleDb.OleDbCommandBuilder = New OleDb.OleDbCommandBuilder(SQLAdapter)

                'Fill
                SQLAdapter.Fill(dt)

                'Image conversion
                Dim imgbin As Byte() = File.ReadAllBytes(fd.FileName) 'System.IO namespace must be added

                'Row Edit
                Dim oRow As DataRow = dt.Rows(0)
                ' Rows(0) expects the code to match exactly one row. The raw file bytes are
                ' stored, not the decoded Bitmap.
                oRow("Logo") = imgbin

                'Thread Process
                Application.DoEvents()

                'Update
                SQLAdapter.Update(dt)

            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            End Try

        End If

    End Sub


    ''' <summary>
    ''' Saves the selected row's name cell as the default company and shows it on the button.
    ''' Action_Save and CmdDelete_Click compare the setting against this same name cell.
    ''' </summary>
    Private Sub CmdDefaultCompany_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDefaultCompany.Click

        My.Settings.default_company = TblSocieteDataGridView.SelectedCells.Item(1).Value
        My.Settings.Save()

        'Checker
        CmdDefaultCompany.Text = TblSocieteDataGridView.SelectedCells.Item(1).Value

    End Sub


End Class
