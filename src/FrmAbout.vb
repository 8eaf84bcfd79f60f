Public Class FrmAbout
    Private Sub FrmAbout_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Text = String.Format("À propos de {0}", My.Application.Info.Title)
        LblTitle.Text = My.Application.Info.Title
        LblVersion.Text = String.Format("Version {0}", My.Application.Info.Version.ToString)
        LblCopyright.Text = My.Application.Info.Copyright
        LblCompany.Text = My.Application.Info.CompanyName
        TxtDescription.Text = My.Application.Info.Description
    End Sub

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        Me.Close()
    End Sub
End Class
