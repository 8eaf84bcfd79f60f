' Checks for a newer version of the application and shows the result in this form. Load fills the
' labels and starts BackgroundWorker1. DoWork downloads a remote check file into the startup
' folder. RunWorkerCompleted reads that file, deletes it, and compares its text with the running
' version. If the versions differ, BtnUpdate is shown and blinks through Timer2; clicking it
' slides the form off screen with Timer1 and then opens FrmDownloader.
Imports System.Text
Imports System.IO
Imports System.Net.WebClient
Imports System.ComponentModel
Imports System.Net
Public Class FrmCheckUpdates
    ''' <summary>
    ''' Runs on the worker thread. Each failure path sets the error image and text and returns
    ''' early, so the file is never written and RunWorkerCompleted takes its "no Version" branch.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim worker As New BackgroundWorker
        BackgroundProcessLogicMethod(worker)
        Try
            If My.Computer.Network.IsAvailable = True AndAlso My.Computer.Network.Ping("www.bing.com") = True Then

            End If
        Catch ex As Exception
            LogoPictureBox.Image = My.Resources.dislike128
            BtnUpdate.Hide()
            TextUpdates.Text = "Pas de connexion internet."
            Exit Sub
        End Try

        Dim client As WebClient
        Try
            client = New WebClient
            ' The file name must match the one RunWorkerCompleted reads and deletes.
            client.DownloadFile(My.Settings.str_link_check, My.Settings.str_startup_path + "\" + "Check_Updates_PrintCheck.LOG")
        Catch ex As Exception
            ' An error whose message starts with this prefix is not reported here. With no file
            ' written, the form keeps its waiting text, which has no "Version", so completion
            ' shows the no-connection message.
            If ex.Message.StartsWith("Le nom distant") Then

            Else
                LogoPictureBox.Image = My.Resources.dislike128
                BtnUpdate.Hide()
                TextUpdates.Text = ex.Message
                Exit Sub
            End If
        Finally
            If client IsNot Nothing Then client.Dispose()
        End Try
    End Sub
    ''' <summary>
    ''' Sleeps one second on the calling thread. The returned 0 is ignored by DoWork.
    ''' </summary>
    Public Function BackgroundProcessLogicMethod(ByVal bw As System.ComponentModel.BackgroundWorker) As Short
        System.Threading.Thread.Sleep(1000)
        Return 0
    End Function
    ''' <summary>
    ''' Back on the UI thread after DoWork ends.
    ''' </summary>
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, _
    ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) _
    Handles BackgroundWorker1.RunWorkerCompleted
        Try
            Dim fs As StreamReader
            ' The file is read line by line in the system default encoding, then deleted so an old
            ' result cannot be read on the next check.
            If File.Exists(My.Settings.str_startup_path & "\Check_Updates_PrintCheck.LOG") Then
                TextUpdates.Text = vbNullString
                fs = New StreamReader(My.Settings.str_startup_path & "\Check_Updates_PrintCheck.LOG", System.Text.Encoding.Default)

                While Not fs.EndOfStream
                    TextUpdates.Text = TextUpdates.Text & fs.ReadLine & vbNewLine

                End While
                fs.Close()
                File.Delete(My.Settings.str_startup_path & "\Check_Updates_PrintCheck.LOG")
            End If

            If TextUpdates.Text.Contains("Version") Then
                If TextUpdates.Text.Contains(String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")) Then
                    LogoPictureBox.Image = My.Resources.like128
                    BtnUpdate.Hide()
                    TextUpdates.Text = "C'est la version la plus récente."

                Else
                    ' A different version was found: the file text stays visible, and Timer2
                    ' starts making the button blink.
                    Timer2.Start()
                    LogoPictureBox.Image = My.Resources.like128
                    BtnUpdate.Show()
                End If
            Else
                LogoPictureBox.Image = My.Resources.dislike128
                BtnUpdate.Hide()
                TextUpdates.Text = "Pas de connexion internet."
            End If
        Catch ex As Exception
            ' File.Delete does not throw when the file is already gone.
            File.Delete(My.Settings.str_startup_path & "\Check_Updates_PrintCheck.LOG")
            MsgBox(ex.Message, MsgBoxStyle.Information, My.Application.Info.Title)
        End Try

    End Sub
    Private Sub FrmCheckUpdates_FormClosing(ByVal sender As Object, ByVal e As FormClosingEventArgs) Handles MyBase.FormClosing
        Timer2.Stop()
        ' Stops the blinking and resets the button to its normal image, whichever phase Timer2 was
        ' in.
        BtnUpdate.Image = My.Resources.miseajour32
    End Sub
    Private Sub FrmCheckUpdates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Form.CheckForIllegalCrossThreadCalls = False
        BtnUpdate.Hide()

        Me.LogoPictureBox.Image = My.Resources.animatedcat_updates
        Me.TextUpdates.Text = "Veuillez patientez,vérification des mises à jour en cours..."
        Me.LabelProductName.Text = My.Application.Info.Title
        Me.LabelVersion.Text = String.Format("Version {0}", "{" & My.Application.Info.Version.ToString(2) & "}")
        Me.LabelCopyright.Text = My.Application.Info.Copyright
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName
        Me.TextBoxDescription.Text = My.Application.Info.Description

        BackgroundWorker1.RunWorkerAsync(2000)
    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        FrmDownloader.btnStart_Click(Nothing, Nothing)
        Me.Timer1.Start()
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Moves the form 10 pixels left on each tick. Once its left edge is more than one form
        ' width off screen, the form closes and FrmDownloader opens modally, owned by
        ' FrmPrintCheck.
        Me.Location = New System.Drawing.Point(Me.Location.X - 10, Me.Location.Y)
        If Me.Location.X < -Me.Size.Width Then
            Timer1.Stop()
            Me.Close()
            FrmDownloader.ShowDialog(FrmPrintCheck)

        End If

    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            ' Called on both activation and deactivation. Any exception is discarded so focus
            ' changes never show an error.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try

    End Sub
    ''' <summary>
    ''' Blink phase for Timer2. It is 0 for the normal image and 1 for the light image, and it flips
    ''' on every tick.
    ''' </summary>
    Dim j As Integer
    Private Sub Timer2_Tick(sender As Object, e As EventArgs) Handles Timer2.Tick
        If j = 0 Then
            BtnUpdate.Image = My.Resources.miseajourlight32
            j = 1
        Else
            j = 0
            BtnUpdate.Image = My.Resources.miseajour32
        End If
    End Sub
End Class
