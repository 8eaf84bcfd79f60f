''' <summary>
''' Changes the password of the user selected in FrmUsers. Save checks that a new password is given
''' and typed the same twice, asks for confirmation, then Action_Save writes it through the shared
''' ClassCon command and refills FrmUsers' table so its grid shows the change. Enter and Escape in
''' the form's KeyDown act as Save and Cancel, and closing clears the boxes and error marks.
''' </summary>
Public Class FrmChangePass

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        ' Nothing equals an empty string in VB, so an empty box is caught here.
        If TxtNewPass.Text = Nothing Then
            ErrorProvider1.SetError(TxtNewPass, "Ajouter le mot de passe")
            TxtNewPass.Focus()
            Exit Sub
        End If
        If TxtConfirmPass.Text <> TxtNewPass.Text Then
            ErrorProvider1.SetError(TxtConfirmPass, "Les mots de passe ne sont pas identiques")
            TxtConfirmPass.Focus()
            Exit Sub
        End If

        If MsgBox("Etes-vous sûr que vous voulez changer le mot de passe ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Gestion d'utilisateurs") = MsgBoxResult.Yes Then
            Action_Save()
        End If
    End Sub

    ''' <summary>
    ''' Writes the new password of the user selected in FrmUsers (column 0 is IDUser).
    ''' </summary>
    Public Sub Action_Save()
        Try
            With ClassCon.mycommand
                .Connection = ClassCon.sqlcon
                ' The ? placeholders are filled in the order the parameters are added, so pass
                ' must come before IDUser.
                .CommandText = "Update TblUser set pass=? where IDUser=?"
                ' Cleared first so parameters left by another user of the shared command are not
                ' sent.
                .Parameters.Clear()
                .Parameters.AddWithValue("@pass", TxtNewPass.Text)
                .Parameters.AddWithValue("@IDUser", FrmUsers.TblUserDataGridView.SelectedCells(0).Value)
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With
            MessageBox.Show("Mot de passe modifié avec succès", "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Information)
            ' Refilled so FrmUsers' grid shows the stored data.
            FrmUsers.TblUserTableAdapter.Fill(FrmUsers.PrintCheckDataSet.TblUser)
            Me.Close()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmChangePass_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' The default instance is reused, so no password is left in the boxes.
        ErrorProvider1.Clear()
        TxtNewPass.Text = Nothing
        TxtConfirmPass.Text = Nothing
    End Sub

    Private Sub Required_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtNewPass.TextChanged, TxtConfirmPass.TextChanged
        ' The error mark is removed as soon as the box has text again.
        If Not CType(sender, TextBox).Text = Nothing Then
            ErrorProvider1.SetError(CType(sender, Control), "")
        End If
    End Sub

    Private Sub FrmChangePass_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TxtNewPass.Focus()
    End Sub

    Private Sub FrmChangePass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Enter
                ' Enter runs the same checks and confirmation as the Save button.
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        ' Any error from SaveMemory is ignored so a change of focus never shows a message.
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
End Class
