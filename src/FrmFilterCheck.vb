''' <summary>
''' Picks the date filter for FrmCheck: with ChkTwoDates checked it applies a date range, otherwise
''' a single date, then closes. DTP2 is editable only for a range, and Enter and Escape act as
''' Filter and Cancel.
''' </summary>
Public Class FrmFilterCheck

    Private Sub CmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFilter.Click
        ' One day, or every day from DTP1 to DTP2 inclusive.
        If ChkTwoDates.Checked Then
            FrmCheck.Filter_2_Dates()
        Else
            FrmCheck.Filter_Date()
        End If
        Me.Close()
    End Sub

    Private Sub ChkTwoDates_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ChkTwoDates.CheckedChanged
        ' The end date can only be changed when a range is chosen.
        DTP2.Enabled = ChkTwoDates.Checked
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmFilterCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Keys.Enter
                ' Enter applies the filter just as the button does.
                CmdFilter_Click(Nothing, Nothing)
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
End Class
