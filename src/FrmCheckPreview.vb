' A check preview form: Print closes it, then runs FrmPrintCheck's print handler, and Exit only
' closes it; each activation or deactivation calls Reduce_RAM_Memory.SaveMemory.
Imports System.Windows.Forms
Public Class FrmCheckPreview
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        Me.Close()

        ' Sender and event args are passed as Nothing, so that handler must not depend on them.
        FrmPrintCheck.BtnPrint_Click(Nothing, Nothing)
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub FrmCheckPreview_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles Me.Activated, Me.Deactivate
        Try

            ' The empty Catch swallows any exception raised here.
            Reduce_RAM_Memory.SaveMemory()

        Catch ex As Exception

        End Try
    End Sub
End Class
