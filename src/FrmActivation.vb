Public Class FrmActivation
    Private Sub BtnValider_Click(sender As Object, e As EventArgs) Handles BtnValider.Click
        ' The administration screen checks and saves the key and updates the main window.
        My.Forms.FrmAdmin.Check_Product_Key(TxtProductKey.Text)
        If My.Settings.product_key = TxtProductKey.Text Then
            ' SauveParam.log is restored at each start, so it takes the accepted key.
            Call ClassCon.Sauve_Param_Global()
            Dim strlog As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            strlog.Write(ClassCon.strSauveParam & Environment.NewLine)
            strlog.Close()
            Me.Close()
        End If
    End Sub

    Private Sub BtnExit_Click(sender As Object, e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
