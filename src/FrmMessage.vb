''' <summary>
''' Shows a message with an OK button and a checkbox that stores the user's choice in settings.
''' Checking the box saves a fixed marker string in check_message, and unchecking it sets that
''' setting to Nothing and saves. The box is reset to unchecked each time the form loads.
''' </summary>
Public Class FrmMessage

    Private Sub BtnOk_Click(sender As Object, e As EventArgs) Handles BtnOk.Click
        Me.Close()
    End Sub

    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            My.Settings.check_message = "check_message"
            My.Settings.Save()
        Else
            My.Settings.check_message = Nothing
            My.Settings.Save()
        End If
    End Sub

    Private Sub FrmMessage_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        CheckBox1.Checked = False
    End Sub
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
End Class
