Imports System.Text.RegularExpressions
Imports System.Data.OleDb

Public Class FrmUsers
    Private Sub FrmUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub
    Private Sub Load_Data()
        TblUserBindingSource.Filter = Nothing
        TblUserTableAdapter.Fill(PrintCheckDataSet.TblUser)
    End Sub
    Public Sub Action_Save()
        Try
            ' The "ADD" or "EDIT" tag is set by CmdAdd_Click or CmdEdit_Click just before the
            ' dialog opens, and it picks the branch here; any other tag value matches no case, so
            ' nothing is saved. Any exception in either branch lands in the outer Catch and is
            ' shown as a message box.
            Select Case FrmSaveUsers.CmdSave.Tag

                Case "ADD"
                    ' The command object is reused by several methods, so its parameters are
                    ' cleared before and after use to keep leftover values out of the next
                    ' statement.
                    With mycommand
                        .Connection = sqlcon
                        .Parameters.Clear()
                        ' OLE DB binds "?" placeholders by position and ignores the parameter
                        ' names, so the three AddWithValue calls must stay in the same order as
                        ' the columns listed here.
                        .CommandText = "Insert into TblUser(user_login,pass,ty_pe)values(?,?,?)"
                        .Parameters.AddWithValue("@user_login", FrmSaveUsers.TxtUsername.Text)
                        .Parameters.AddWithValue("@pass", FrmSaveUsers.TxtPassword.Text)
                        .Parameters.AddWithValue("@ty_pe", FrmSaveUsers.CmbRole.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                    ' The insert supplies no IdUser, so the new code is read back as the highest
                    ' IdUser in the table. If this read fails, the empty Catch leaves Num as
                    ' Nothing and the success message still appears, with a blank code.
                    Dim Num As String = Nothing
                    Try
                        With mycommand
                            .Connection = sqlcon
                            .CommandText = "select max(IdUser) from tbluser"
                        End With
                        SQLread = mycommand.ExecuteReader

                        ' MAX returns one row, so the loop keeps that single value.
                        While SQLread.Read
                            Num = SQLread.Item(0).ToString
                        End While
                        SQLread.Close()
                    Catch ex As Exception

                    End Try
                    MessageBox.Show("Utilisateur ajouté avec succès" & vbCrLf & "Code Utilisateur : " & Num, "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    ' The grid is refilled before the dialog closes, so the list already shows the
                    ' new row.
                    Load_Data()
                    FrmSaveUsers.Close()

                Case "EDIT"
                    With mycommand
                        .Connection = sqlcon
                        .Parameters.Clear()
                        ' Only the role is updated, which matches CmdEdit_Click disabling the
                        ' username and password boxes. A code that is not numeric makes CInt
                        ' throw, which is caught by the outer handler.
                        .CommandText = "Update TblUser set ty_pe=? where IDUser=" & CInt(FrmSaveUsers.TxtCodeUser.Text) & ""
                        .Parameters.AddWithValue("@ty_pe", FrmSaveUsers.CmbRole.Text)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With

                    MessageBox.Show("Utilisateur modifié avec succès", "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveUsers.Close()

            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    ' Picking a role in the DropDownList raises no TextChanged under Mono, so SelectedIndexChanged filters too.
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged, TxtSearch.SelectedIndexChanged
        Try
            ' In VB, comparing a string to Nothing treats Nothing as "", so clearing the box takes
            ' the Else branch and reloads every row without a filter.
            If TxtSearch.Text <> Nothing Then
                ' Single quotes are doubled because the value is placed inside a quoted filter
                ' literal, for example O'Neil becomes O''Neil.
                Dim S As String = System.Text.RegularExpressions.Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then

                    ' Index 0 (IDUser) and index 3 (ty_pe) always use exact equality, whatever
                    ' radio button is checked. CmbSearchBy.Tag holds the column name set in
                    ' CmbSearchBy_SelectedIndexChanged.
                    If CmbSearchBy.SelectedIndex = 0 Or CmbSearchBy.SelectedIndex = 3 Then
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " = '" & S & "'"

                    ElseIf StartWithRadioButton.Checked Then
                        ' The pattern's wildcard position follows the radio button. For example,
                        ' Tag "user_login", S "ad" and Contains give "user_login like '%ad%'". If
                        ' no radio button is checked, the previous filter stays in place.
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '" & S & "%'"

                    ElseIf ContainsRadioButton.Checked Then
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '%" & S & "%'"

                    ElseIf ContainsExactRadioButton.Checked Then
                        ' With no wildcard, LIKE matches only the whole value.
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '" & S & "'"

                    ElseIf EndWithRadioButton.Checked Then
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '%" & S & "'"
                    End If
                Else
                    MessageBox.Show("Sélectionner un champ de recherche", "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' The filter is cleared and the table refilled from the database, not just
                ' unfiltered.
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        ' Each index fixes the column name used by the filter and which match modes are allowed.
        ' The order of these cases must match the order of items in CmbSearchBy.
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "IDUser"
                ' The ID column allows only exact matching, so the other radio buttons are
                ' disabled and the search box becomes free text.
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "user_login"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "pass"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 3
                CmbSearchBy.Tag = "ty_pe"
                TxtSearch.Items.Clear()
                ' Role search offers only these two values in a fixed drop-down list, and they are
                ' compared with "=".
                TxtSearch.Items.Add("Administrateur")
                TxtSearch.Items.Add("Utilisateur")
                TxtSearch.DropDownStyle = ComboBoxStyle.DropDownList
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
        End Select
    End Sub
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        ' Write access is decided from the role label shown on FrmPrintCheck; only the text
        ' "Utilisateur" blocks it.
        If FrmPrintCheck.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
        Else
            FrmSaveUsers.CmdSave.Tag = "ADD"
            FrmSaveUsers.Icon = New Icon(Application.StartupPath & "\addico.ico")
            ' This text is only a placeholder; the real code is read back after the insert in
            ' Action_Save.
            FrmSaveUsers.TxtCodeUser.Text = "Code automatique"
            FrmSaveUsers.TxtUsername.Text = Nothing
            FrmSaveUsers.TxtPassword.Text = Nothing
            FrmSaveUsers.TxtUsername.Enabled = True
            FrmSaveUsers.TxtPassword.Enabled = True
            FrmSaveUsers.CmbRole.Text = Nothing
            FrmSaveUsers.CmbRole.Enabled = True
            FrmSaveUsers.Text = "Ajouter"
            FrmSaveUsers.ShowDialog()
        End If
    End Sub
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        If FrmPrintCheck.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
        Else
            FrmSaveUsers.Icon = New Icon(Application.StartupPath & "\editico.ico")
            With TblUserDataGridView
                ' This relies on SelectedCells returning the id at index 0, the login at 1 and the
                ' role at 3. Index 2 is never read, and the password box is filled with a fixed
                ' mask instead.
                FrmSaveUsers.TxtCodeUser.Text = .SelectedCells(0).Value
                FrmSaveUsers.TxtUsername.Text = .SelectedCells(1).Value
                FrmSaveUsers.TxtPassword.Text = "*******"
                FrmSaveUsers.CmbRole.Text = .SelectedCells(3).Value

                FrmSaveUsers.TxtUsername.Enabled = False
                FrmSaveUsers.TxtPassword.Enabled = False
            End With

            ' If the selected row is the logged-in user, the role box is locked, so nobody can
            ' change their own role.
            If FrmPrintCheck.LblUsername.Text = TblUserDataGridView.SelectedCells(1).Value Then
                FrmSaveUsers.CmbRole.Enabled = False
            Else : FrmSaveUsers.CmbRole.Enabled = True
            End If

            FrmSaveUsers.CmdSave.Tag = "EDIT"
            FrmSaveUsers.Text = "Modifier"
            FrmSaveUsers.ShowDialog()
        End If
    End Sub
    Private Sub CmdChangePass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChangePass.Click
        FrmChangePass.ShowDialog()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        If FrmPrintCheck.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
        Else
            ' The logged-in user's own row cannot be deleted, which is checked by comparing login
            ' names.
            If FrmPrintCheck.LblUsername.Text <> TblUserDataGridView.SelectedCells(1).Value Then
                Try
                    If MsgBox("Etes-vous sûr que vous voulez supprimer l'utilisateur ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Gestion d'utilisateurs") = MsgBoxResult.Yes Then
                        With mycommand
                            .Connection = sqlcon
                            ' The parameters are not cleared here; this statement has no
                            ' placeholders.
                            .CommandText = "Delete from TblUser where IDUser=" & TblUserDataGridView.SelectedCells(0).Value & ""
                            .ExecuteNonQuery()
                        End With
                        MsgBox("Utilisateur supprimé avec succès", MsgBoxStyle.Information, "Gestion d'utilisateurs")
                        Load_Data()
                    Else
                        ' Answering No leaves the grid and data unchanged.
                        Exit Sub
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
                End Try
            Else
                MsgBox("Vous n'avez pas le droit de supprimer l'utilisateur actuel", MsgBoxStyle.Exclamation, "Attention")
            End If
        End If
    End Sub
    Private Sub CmdInfos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInfos.Click
        Try
            With TblUserDataGridView
                FrmViewUsers.Text = .SelectedCells(1).Value
                FrmViewUsers.TxtCodeUser.Text = .SelectedCells(0).Value
                FrmViewUsers.TxtUsername.Text = .SelectedCells(1).Value
                FrmViewUsers.TxtType.Text = .SelectedCells(3).Value
            End With
            ' The label joins the navigator's position and count texts, for example "3" and "de
            ' 10" give "3 de 10".
            FrmViewUsers.LblNumberCount.Text = BindingNavigatorPositionItem.Text & " " & BindingNavigatorCountItem.Text
            FrmViewUsers.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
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
    Private Sub TblUserDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblUserDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text when the list is empty, so a double-click then
        ' opens nothing.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            ' The handler is called directly with Nothing arguments, which it never reads.
            CmdInfos_Click(Nothing, Nothing)
        End If
    End Sub
    Private Sub AnimationPendu(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        ' Each tick repaints the label and then advances the angle, so the gradient turns one
        ' degree per tick.
        GradientAngle = GradientAngle + 1
    End Sub
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim Rect As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' A new brush and font are created on every paint and disposed at the end, so each repaint
        ' releases its drawing objects.
        Dim linearbrush As New System.Drawing.Drawing2D.LinearGradientBrush(Rect, Color.White, Color.Red, System.Drawing.Drawing2D.LinearGradientMode.Vertical)
        linearbrush.RotateTransform(GradientAngle)
        Dim police As New Font("Calibri", 38, FontStyle.Bold)
        e.Graphics.DrawString("Utilisateurs", police, linearbrush, 0, 0)
        police.Dispose()
        linearbrush.Dispose()
        e.Graphics.RotateTransform(-90)
    End Sub
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' The same "de 0" empty-list text disables every button that needs a selected row, which
        ' keeps SelectedCells from being read on an empty grid.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdChangePass.Enabled = False
            CmdDelete.Enabled = False
            CmdInfos.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdChangePass.Enabled = True
            CmdDelete.Enabled = True
            CmdInfos.Enabled = True
        End If
    End Sub
    Private Sub FrmUsers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            ' Any exception is swallowed, so activating or leaving the form never shows an error
            ' from this call.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
End Class
