''' <summary>
''' Collects a bank's label and the X/Y positions of its amount, sharp, letter, order and date
''' fields plus a sharp count, then asks for confirmation and hands off to FrmBank.Action_Save. Key
''' filters on the boxes admit only digits (and a minus sign for the eight position boxes) plus
''' backspace and Ctrl-A. CmdSave_Click does the final check: a non-blank label, empty numbers set
''' to zero, numeric position text, then each box rewritten in CInt form. The ErrorProvider and
''' PicMandatoryField2 work as a pair: the picture is hidden whenever an error is set on the label,
''' and shown again when the error is cleared or the form closes.
''' </summary>
Public Class FrmSaveBank


    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        Dim result As String

        'To verify content for each control
        result = Trim(TxtLibelle.Text)
        If result = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
            TxtLibelle.Focus()
            Exit Sub
        End If

        ' In VB, comparing a String with Nothing by = is also true for an empty string, so a
        ' cleared box becomes "0" too.
        If TxtMntX.Text = Nothing Then TxtMntX.Text = "0"
        If TxtMntY.Text = Nothing Then TxtMntY.Text = "0"
        If TxtSharpX.Text = Nothing Then TxtSharpX.Text = "0"
        If TxtSharpY.Text = Nothing Then TxtSharpY.Text = "0"
        If TxtLetterX.Text = Nothing Then TxtLetterX.Text = "0"
        If TxtLetterY.Text = Nothing Then TxtLetterY.Text = "0"
        If TxtOrderX.Text = Nothing Then TxtOrderX.Text = "0"
        If TxtOrderY.Text = Nothing Then TxtOrderY.Text = "0"
        If TxtDateX.Text = Nothing Then TxtDateX.Text = "0"
        If TxtDateY.Text = Nothing Then TxtDateY.Text = "0"
        If TxtSharpNumber.Text = Nothing Then TxtSharpNumber.Text = "0"
        ' A position box may hold minus signs that make no number, such as "-" or "1-2".
        For Each position As TextBox In {TxtMntX, TxtMntY, TxtSharpX, TxtSharpY, TxtLetterX, TxtLetterY, TxtOrderX, TxtOrderY}
            If Not IsNumeric(position.Text) Then
                ErrorProvider1.SetError(position, "Saisir un nombre entier")
                position.Focus()
                Exit Sub
            End If
        Next
        ' CInt normalises the text before saving: "007" becomes "7" and "-0" becomes "0", and the
        ' Integer result is turned back into a string on assignment.
        TxtMntX.Text = CInt(TxtMntX.Text)
        TxtMntY.Text = CInt(TxtMntY.Text)
        TxtSharpX.Text = CInt(TxtSharpX.Text)
        TxtSharpY.Text = CInt(TxtSharpY.Text)
        TxtLetterX.Text = CInt(TxtLetterX.Text)
        TxtLetterY.Text = CInt(TxtLetterY.Text)
        TxtOrderX.Text = CInt(TxtOrderX.Text)
        TxtOrderY.Text = CInt(TxtOrderY.Text)
        TxtDateX.Text = CInt(TxtDateX.Text)
        TxtDateY.Text = CInt(TxtDateY.Text)
        TxtSharpNumber.Text = CInt(TxtSharpNumber.Text)


       
        ' Only a Yes answer saves; this handler does not close the form itself, and the boxes keep
        ' their normalised values on No.
        If MsgBox("Etes-vous sûr que vous voulez enregistrer la banque ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Banques") = MsgBoxResult.Yes Then
            'Call method to save
            FrmBank.Action_Save()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub
    Private Sub FrmSaveBank_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        ' Clears any error and restores the mandatory-field picture, undoing what a failed save
        ' attempt left behind.
        ErrorProvider1.Clear()
        PicMandatoryField2.Show()
    End Sub
    Private Sub TxtLibelle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLibelle.TextChanged
        ' Clears the error as soon as the label has any text, even spaces only; CmdSave_Click sets
        ' it again if the trimmed label is blank.
        If Not TxtLibelle.Text = Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If
    End Sub

    Private Sub FrmSaveBank_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TxtLibelle.Focus()
    End Sub
    Private Sub TxtLibelle_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLibelle.KeyPress
        ' Character 1 is what a TextBox receives for Ctrl-A; marking it handled keeps the control
        ' from processing it further.
        If e.KeyChar = Convert.ToChar(1) Then ' Ctrl-A
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub
    Private Sub FrmSaveBank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select

    End Sub
    Private Sub TxtLibelle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtLibelle.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Example: a label of two spaces passes this test and reaches CmdSave_Click, where
                ' the trimmed text is empty and the same error is set. Passing Nothing works
                ' because CmdSave_Click does not use its arguments.
                If Not (TxtLibelle.Text = Nothing) Then
                    CmdSave_Click(Nothing, Nothing)
                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
                    TxtLibelle.Focus()
                End If
        End Select

    End Sub

    Private Sub LinkDefaultSettings_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDefaultSettings.LinkClicked
        ' Overwrites every position box and the sharp count with preset values; the label is not
        ' touched, so a save still needs one.
        TxtMntX.Text = "400"
        TxtMntY.Text = "170"
        TxtSharpX.Text = "577"
        TxtSharpY.Text = "227"
        TxtLetterX.Text = "370"
        TxtLetterY.Text = "253"
        TxtOrderX.Text = "370"
        TxtOrderY.Text = "283"
        TxtDateX.Text = "370"
        TxtDateY.Text = "373"
        TxtSharpNumber.Text = "3"

    End Sub

    Private Sub TxtPosition_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSharpY.KeyPress, TxtSharpX.KeyPress, TxtOrderY.KeyPress, TxtOrderX.KeyPress, TxtMntY.KeyPress, TxtMntX.KeyPress, TxtLetterY.KeyPress, TxtLetterX.KeyPress
        Dim KeyAscii As Short
        ' Ctrl-A selects everything; the check below then also finds character 1 outside the
        ' allowed set, which leaves Handled true.
        Select Case e.KeyChar = Convert.ToChar(1)
            Case True
                CType(sender, TextBox).SelectAll()
                e.Handled = True
        End Select
        KeyAscii = CShort(Asc(e.KeyChar))
        ' InStr returns 0 when the typed character is not in the allowed set, and Handled = True
        ' then drops it. Only digits, minus and backspace get through, so "12a" can't be typed but
        ' "1-2" can, which the IsNumeric check in CmdSave_Click then refuses.
        Select Case InStr("-0123456789" & vbBack, Chr(KeyAscii))
            Case 0
                e.Handled = True
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Runs on every activation and deactivation; any exception is discarded, so switching
            ' focus never raises an error from here.
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub TxtSharpNumber_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtSharpNumber.KeyPress
        Dim KeyAscii As Short
        Select Case e.KeyChar = Convert.ToChar(1)
            Case True
                CType(sender, TextBox).SelectAll()
                e.Handled = True
        End Select
        KeyAscii = CShort(Asc(e.KeyChar))
        ' Same filter as the position boxes without the minus sign, so the sharp count can't be
        ' typed negative.
        Select Case InStr("0123456789" & vbBack, Chr(KeyAscii))
            Case 0
                e.Handled = True
        End Select
    End Sub

    Private Sub TxtDateX_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDateX.KeyPress
        Dim KeyAscii As Short
        Select Case e.KeyChar = Convert.ToChar(1)
            Case True
                CType(sender, TextBox).SelectAll()
                e.Handled = True
        End Select
        KeyAscii = CShort(Asc(e.KeyChar))
        ' The date positions use the digit-only filter as well, unlike the other position boxes.
        Select Case InStr("0123456789" & vbBack, Chr(KeyAscii))
            Case 0
                e.Handled = True
        End Select
    End Sub

    Private Sub TxtDateY_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDateY.KeyPress
        Dim KeyAscii As Short
        Select Case e.KeyChar = Convert.ToChar(1)
            Case True
                CType(sender, TextBox).SelectAll()
                e.Handled = True
        End Select
        KeyAscii = CShort(Asc(e.KeyChar))
        ' Identical to the TxtDateX filter; each date box has its own handler instead of sharing
        ' TxtPosition_KeyPress, which would admit a minus.
        Select Case InStr("0123456789" & vbBack, Chr(KeyAscii))
            Case 0
                e.Handled = True
        End Select
    End Sub

End Class
