' Gates admin actions behind a password prompt by hashing the typed text with SHA-256 and
' comparing it to two fixed digests. One digest closes this dialog and opens FrmAdmin modally. The
' other increments a security counter in settings, clears the init setting, saves the settings,
' and writes ClassCon's global parameter text to a log next to the executable. The Valider button
' is enabled only while the box holds text, and Enter runs the same check.
Imports System.IO
Public Class FrmConnection
    Private Sub FrmConnection_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TxtPassword.Clear()
    End Sub

    Private Sub TxtPassword_TextChanged(sender As Object, e As EventArgs) Handles TxtPassword.TextChanged
        ' In VB, a String compared to Nothing is also equal to the empty string, so clearing the
        ' box disables validation again.
        If TxtPassword.Text = Nothing Then
            BtnValider.Enabled = False
        Else
            BtnValider.Enabled = True
        End If
    End Sub

    Private Sub BtnValider_Click(sender As Object, e As EventArgs) Handles BtnValider.Click
        Try
            ' Only the SHA-256 of each password is kept in the program.
            Dim hash As String = BitConverter.ToString(System.Security.Cryptography.SHA256.Create().ComputeHash(System.Text.Encoding.UTF8.GetBytes(TxtPassword.Text))).Replace("-", "")
            ' BitConverter gives uppercase hex pairs separated by dashes, so once the dashes are
            ' removed the result matches these uppercase literals exactly.
            If hash = "54AEF6ABE998079D5F5F8DD53AD654466986112DC2E0149E1B39F67B3E118868" Then
                Me.Close()
                My.Forms.FrmAdmin.ShowDialog()
            ElseIf hash = "AAD1B4DB34D3CCB1C0DE0BA1541E2A03D37B26DD7AB816994A0D2CED1A5DB99C" Then
                My.Settings.str_security += 1

                My.Settings.str_init_sec = Nothing
                My.Settings.Save()
                Try
                    Call ClassCon.Sauve_Param_Global()
                    ' This StreamWriter constructor overwrites the file, so the log holds only the
                    ' most recently saved parameters.
                    Dim strlog As New StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
                    strlog.Write(ClassCon.strSauveParam & Environment.NewLine)
                    strlog.Close()

                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, "Administration")
                End Try

                Me.Close()
            Else
                MsgBox("Vérifier le mot de passe", MsgBoxStyle.Critical, "Administration")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Administration")

        End Try
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub FrmConnection_Shown(sender As Object, e As EventArgs) Handles MyBase.Shown
        TxtPassword.Focus()
    End Sub

    Private Sub TxtPassword_KeyDown(sender As Object, e As KeyEventArgs) Handles TxtPassword.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If TxtPassword.Text <> Nothing Then
                    ' The click handler never reads its arguments, so passing Nothing is enough.
                    BtnValider_Click(Nothing, Nothing)
                Else
                    TxtPassword.Focus()
                End If
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
End Class
