Public Class FrmSaveCompany

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        ' The code is the key of the WHERE clause and the label names the default company, so
        ' both are required; Trim refuses a value made only of spaces.
        If Trim(Cod_socTextBox.Text) = String.Empty Then
            ErrorProvider1.SetError(Cod_socTextBox, "Ajouter le code")
            Cod_socTextBox.Focus()
            Exit Sub
        End If
        If Trim(Lib_SocTextBox.Text) = String.Empty Then
            ErrorProvider1.SetError(Lib_SocTextBox, "Ajouter le libellé")
            Lib_SocTextBox.Focus()
            Exit Sub
        End If

        If MsgBox("Etes-vous sûr que vous voulez enregistrer la société ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Société") = MsgBoxResult.Yes Then
            ' The save runs on FrmCompany, which closes this dialog on success.
            FrmCompany.Action_Save()
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmSaveCompany_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ErrorProvider1.Clear()
    End Sub

    Private Sub Required_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_socTextBox.TextChanged, Lib_SocTextBox.TextChanged
        If Not CType(sender, TextBox).Text = Nothing Then
            ErrorProvider1.SetError(CType(sender, Control), "")
        End If
    End Sub

    Private Sub FrmSaveCompany_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        ' On edit the code is locked, so the label takes the focus.
        If Cod_socTextBox.Enabled Then
            Cod_socTextBox.Focus()
        Else
            Lib_SocTextBox.Focus()
        End If
    End Sub

    ''' <summary>
    ''' KeyPreview is on, so Escape closes the form and Enter saves, whichever control has focus.
    ''' </summary>
    Private Sub FrmSaveCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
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
