''' <summary>
''' Add or edit dialog for a user. Save checks name, password and role in that order, stopping at
''' the first missing one with an error mark and focus on it, and after confirmation calls
''' FrmUsers.Action_Save. Typing into a marked field clears its mark, and closing clears all marks.
''' </summary>
Public Class FrmSaveUsers

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        ' On edit the name and password boxes are locked and already filled, so only the role
        ' can be missing.
        If Trim(TxtUsername.Text) = String.Empty Then
            ' Trim makes a name of only spaces count as missing; the password below is checked
            ' without Trim, so spaces count as a value.
            ErrorProvider1.SetError(TxtUsername, "Ajouter le nom d'utilisateur")
            TxtUsername.Focus()
            Exit Sub
        End If
        If TxtPassword.Text = Nothing Then
            ErrorProvider1.SetError(TxtPassword, "Ajouter le mot de passe")
            TxtPassword.Focus()
            Exit Sub
        End If
        ' CmbRole.Text stays empty until a role is chosen.
        If CmbRole.Text = Nothing Then
            ErrorProvider1.SetError(CmbRole, "Choisir le rôle")
            CmbRole.Focus()
            Exit Sub
        End If

        If MsgBox("Etes-vous sûr que vous voulez enregistrer l'utilisateur ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Gestion d'utilisateurs") = MsgBoxResult.Yes Then
            FrmUsers.Action_Save()
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmSaveUsers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ErrorProvider1.Clear()
    End Sub

    ''' <summary>
    ''' The role box is watched through SelectedIndexChanged, and the cast to Control covers both
    ''' text boxes and the combo box.
    ''' </summary>
    Private Sub Required_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtUsername.TextChanged, TxtPassword.TextChanged, CmbRole.SelectedIndexChanged
        If Not CType(sender, Control).Text = Nothing Then
            ErrorProvider1.SetError(CType(sender, Control), "")
        End If
    End Sub

    Private Sub FrmSaveUsers_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' A locked name box means an edit, so focus goes to the role.
        If TxtUsername.Enabled Then
            TxtUsername.Focus()
        Else
            CmbRole.Focus()
        End If
    End Sub

    Private Sub FrmSaveUsers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Enter
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
End Class
