''' <summary>
''' Login window. At load it may ask for a new database folder, then opens the connection through
''' ClassCon, fills the company list and preselects the default company. Validate looks the user
''' name and password up in TblUser with the shared command; on a match it fills FrmPrintCheck's
''' user name, ID and role labels, shows that form and hides this one.
''' </summary>
Public Class LoginForm

    Private Sub LoginForm_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FrmAdmin sets edit_db_location and restarts the program: the new folder is asked here,
        ' before the database is opened, and the request is then cleared.
        If My.Settings.edit_db_location <> Nothing Then
            Try
                Dim FolderBrowser As New FolderBrowserDialog
                FolderBrowser.Description = "Choisissez l'emplacement de la base de données"
                ' On Cancel the stored path is kept, but the request is still cleared below.
                If FolderBrowser.ShowDialog = DialogResult.OK Then
                    My.Settings.str_db_path = Trim(FolderBrowser.SelectedPath)
                End If
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
            My.Settings.edit_db_location = Nothing
            ' Saved at once so the next start does not ask for the folder again.
            My.Settings.Save()
            ' SauveParam.log is restored at each start, so it takes the new path and cleared flag.
            Call ClassCon.Sauve_Param_Global()
            Dim strlog As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            strlog.Write(ClassCon.strSauveParam & Environment.NewLine)
            strlog.Close()
        End If

        Try
            ' The connection must be open before the fill and any login; if it fails the error is
            ' only shown and the company list stays empty.
            ClassCon.EstablishConnection()
            TblSocieteTableAdapter.Fill(PrintCheckDataSet.TblSociete)
            If My.Settings.default_company <> Nothing Then
                ' FindStringExact gives -1 when the saved name is not in the list, which leaves
                ' nothing selected.
                CmbCompany.SelectedIndex = CmbCompany.FindStringExact(My.Settings.default_company)
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BtnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValider.Click
        Try
            ' Or evaluates all three tests; any empty field stops the login with a message.
            If CmbCompany.Text = Nothing Or TxtUsername.Text = Nothing Or TxtPassword.Text = Nothing Then
                MsgBox("Choisir la société et saisir le nom d'utilisateur et le mot de passe", MsgBoxStyle.Information, My.Application.Info.Title)
                Exit Sub
            End If

            Dim Found As Boolean = False
            With ClassCon.mycommand
                .Connection = ClassCon.sqlcon
                .Parameters.Clear()
                .CommandText = "select IDUser,User_Login,Ty_pe from TblUser where User_Login=? and Pass=?"
                .Parameters.AddWithValue("@user_login", TxtUsername.Text)
                .Parameters.AddWithValue("@pass", TxtPassword.Text)
            End With
            ' SQLread is shared, so it must be closed before the command is used again.
            ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
            ' If several rows match, the labels keep the values of the last one.
            While ClassCon.SQLread.Read
                Found = True
                FrmPrintCheck.LblUsername.Text = ClassCon.SQLread.Item("User_Login").ToString
                FrmPrintCheck.LblUsername.Tag = ClassCon.SQLread.Item("IDUser")
                FrmPrintCheck.LblRole.Text = ClassCon.SQLread.Item("Ty_pe").ToString
            End While
            ClassCon.SQLread.Close()
            ' Cleared so the next user of the shared command starts with no parameters.
            ClassCon.mycommand.Parameters.Clear()

            If Found Then
                FrmPrintCheck.Show()
                ' Hidden rather than closed, so this form and its company choice stay loaded.
                Me.Hide()
            Else
                MsgBox("Nom d'utilisateur ou mot de passe incorrect", MsgBoxStyle.Critical, My.Application.Info.Title)
                ' Only the password is cleared, so the user name is kept for another try.
                TxtPassword.Clear()
                TxtPassword.Focus()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        ' Exit closes every form, including this one if it is hidden.
        Application.Exit()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

End Class
