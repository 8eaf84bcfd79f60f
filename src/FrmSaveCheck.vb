' Dialog that asks for a check number and a second text field before saving, with the save itself
' done by FrmCheck.Action_Save after a Yes/No confirmation. Pressing Enter in TxtNumCheck moves to
' TxtProp, Enter in TxtProp runs the save path, and Escape closes the form. TxtNumCheck accepts
' only digits and backspace, and both boxes select all their text on Ctrl+A.
Imports CloudToolkitN6

Public Class FrmSaveCheck

    Private Sub FrmSaveCheck_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        ' Only a Yes answer saves; with either answer the form stays open.
        If MsgBox("Etes-vous sûr que vous voulez enregistrer le chèque ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Chèques") = MsgBoxResult.Yes Then
            FrmCheck.Action_Save()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Focus goes to the number field when the form is first displayed, and any earlier error marks
    ''' are cleared.
    ''' </summary>
    Private Sub FrmSaveCheck_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TxtNumCheck.Focus()
        ErrorProvider1.Clear()
    End Sub

    Private Sub FrmSaveCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Runs on both Activated and Deactivate; any exception from SaveMemory is ignored so focus
    ''' changes never surface an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TxtNumCheck_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNumCheck.KeyPress
        Dim keyAscii As Short = 0
        ' Character code 1 is what Ctrl+A produces in KeyPress; all text is selected and the
        ' character itself is suppressed.
        If (e.KeyChar = Convert.ToChar(1)) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
        keyAscii = CShort(Asc(e.KeyChar))
        ' Any character other than a digit or backspace is marked handled and dropped, so "a" or
        ' "-" never reaches the box.
        If InStr("0123456789" & vbBack, Chr(keyAscii)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtProp_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtProp.KeyPress
        ' Same Ctrl+A select-all as TxtNumCheck, but with no character filter, so any text is
        ' accepted.
        If (e.KeyChar = Convert.ToChar(1)) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub


    Private Sub TxtNumCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNumCheck.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtProp.Focus()
        End Select
    End Sub

    Private Sub TxtProp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtProp.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Calls the click handler directly with Nothing arguments, which it does not use,
                ' so Enter goes through the same confirmation.
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub
End Class
