Imports PrintCheck.Bn.Classes

Public Class FrmDownloader
    ''' <summary>
    ''' WithEvents lets the Handles clauses below bind to the downloader's events, so every status,
    ''' progress and completion update reaches this form through those handlers.
    ''' </summary>
    Private WithEvents downloader As New FileDownloader(False)

    Public Sub btnStart_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStart.Click
        ' A stored update link, when set, replaces whatever the text box holds, so the download
        ' list comes from settings rather than from typing.
        If My.Settings.str_link_update <> Nothing Then Me.txtFilesToDownload.Text = My.Settings.str_link_update
        ' With auto_update at its default value, files go straight to the startup path, and that
        ' folder is created first if it is absent. Otherwise the user picks a target folder.
        If My.Settings.auto_update = Nothing Then
            If Not System.IO.Directory.Exists(My.Settings.str_startup_path) Then
                System.IO.Directory.CreateDirectory(My.Settings.str_startup_path)
            End If
            With downloader
                ' The list is cleared before refilling, so a second start does not queue the
                ' earlier entries again.
                .Files.Clear()
                .LocalDirectory = My.Settings.str_startup_path
                ' Each text box line becomes one download entry, in the order shown.
                For Each path As String In Me.txtFilesToDownload.Lines
                    .Files.Add(New FileDownloader.FileInfo(path))
                Next
                .Start()
            End With
        Else
            Dim fbd As New FolderBrowserDialog
            With downloader
                ' Cancelling the dialog leaves the downloader untouched and starts nothing.
                If fbd.ShowDialog = DialogResult.OK Then
                    .Files.Clear()
                    .LocalDirectory = fbd.SelectedPath
                    For Each path As String In Me.txtFilesToDownload.Lines
                        .Files.Add(New FileDownloader.FileInfo(path))
                    Next
                    .Start()
                End If
            End With
        End If
    End Sub

    Private Sub btnPause_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnPause.Click
        Me.downloader.Pause()
    End Sub

    Private Sub btnResume_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnResume.Click
        Me.downloader.Resume()
    End Sub

    Private Sub btnStop_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnStop.Click
        Me.downloader.Stop()
    End Sub

    ''' <summary>
    ''' Buttons follow the downloader's own Can* flags. The list and the progress checkbox are
    ''' locked while busy, so SupportsProgress cannot change mid-run.
    ''' </summary>
    Private Sub downloader_StateChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.StateChanged
        Me.btnStart.Enabled = Me.downloader.CanStart
        Me.btnStop.Enabled = Me.downloader.CanStop
        Me.btnPause.Enabled = Me.downloader.CanPause
        Me.btnResume.Enabled = Me.downloader.CanResume
        Me.txtFilesToDownload.ReadOnly = Me.downloader.IsBusy
        Me.cbUseProgress.Enabled = Not Me.downloader.IsBusy
    End Sub

    Private Sub downloader_CalculationFileSizesStarted(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.CalculationFileSizesStarted
        lblStatus.Text = "Calcul de la taille des fichiers..."
    End Sub

    Private Sub downloader_CalculationFileSize(ByVal sender As Object, ByVal fileNumber As Integer) Handles downloader.CalculatingFileSize
        ' fileNumber comes from the event, while the total is the current count of queued files.
        Me.lblStatus.Text = String.Format("Calcul de la taille des fichiers - fichier {0} of {1}", fileNumber, downloader.Files.Count)
    End Sub

    Private Sub downloader_ProgressChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.ProgressChanged
        ' Errors are skipped line by line, so one failing assignment does not stop the rest of the
        ' display from updating. ProgressBar.Value, for example, throws outside Minimum..Maximum.
        On Error Resume Next
        Me.pBarFileProgress.Value = downloader.CurrentFilePercentage
        ' Remaining time is bytes left divided by speed. For example, 10,000,000 − 4,000,000 bytes
        ' at 1,500,000 per second gives 4, which GetTime formats.
        Me.lblFileProgressDetails.Text = String.Format("Téléchargé {0} of {1} ({2}%)", FileDownloader.FormatSizeBinary(downloader.CurrentFileProgress, 2), FileDownloader.FormatSizeBinary(downloader.CurrentFileSize, 2), downloader.CurrentFilePercentage) & ControlChars.NewLine & "Taux de transfert :" & String.Format(" {0}/s", FileDownloader.FormatSizeBinary(downloader.DownloadSpeed, 2)) & ControlChars.NewLine & "Temps restant : " & GetTime((downloader.CurrentFileSize - downloader.CurrentFileProgress) / downloader.DownloadSpeed)
        ' Totals are shown only when progress support is on, as set from cbUseProgress.
        If downloader.SupportsProgress Then
            Me.pBarTotalProgress.Value = downloader.TotalPercentage
            Me.lblTotalProgressDetails.Text = String.Format("Téléchargé {0} of {1} ({2}%)", FileDownloader.FormatSizeBinary(downloader.TotalProgress, 2), FileDownloader.FormatSizeBinary(downloader.TotalSize, 2), downloader.TotalPercentage)
            ' While the main form is hidden, its title carries the total progress text. Once it is
            ' visible, the plain application title is restored.
            If FrmPrintCheck.Visible = False Then
                FrmPrintCheck.Text = My.Application.Info.Title & " --- " & lblTotalProgressDetails.Text
            Else
                FrmPrintCheck.Text = My.Application.Info.Title
            End If
        End If
    End Sub

    Private Sub downloader_FileDownloadAttempting(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.FileDownloadAttempting
        Me.lblStatus.Text = String.Format("Préparation {0}", downloader.CurrentFile.Path)
    End Sub

    Private Sub downloader_FileDownloadStarted(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.FileDownloadStarted
        Me.lblStatus.Text = String.Format("Téléchargé {0}", downloader.CurrentFile.Path)
        Me.lblFileSize.Text = String.Format("Taille du fichier : {0}", FileDownloader.FormatSizeBinary(downloader.CurrentFileSize, 2))

        Me.lblTargetPath.Text = String.Format("Enregistrement dans {0}\{1}", downloader.LocalDirectory, downloader.CurrentFile.Name)
    End Sub

    Private Sub downloader_Completed(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.Completed
        Me.lblStatus.Text = String.Format("Téléchargement terminé, téléchargé {0} fichiers.", downloader.Files.Count.ToString)
        Try
            ' Global parameters are saved and copied into SauveParam.log beside the executable
            ' before any install step. StreamWriter(path) overwrites the file rather than
            ' appending to it.
            ClassCon.Sauve_Param_Global()
            Dim strFicherSauveParam As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            strFicherSauveParam.Write(ClassCon.strSauveParam & Environment.NewLine)
            strFicherSauveParam.Close()
        Catch ex As Exception
            ' Installing now would lose the settings that could not be saved.
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            Exit Sub
        End Try
        ' Only the default auto_update mode installs. The folder-picker mode ends after the
        ' download, since the archive is expected in the startup path.
        If My.Settings.auto_update = Nothing Then
            If Not System.IO.Directory.Exists(My.Settings.str_startup_path) Then
                System.IO.Directory.CreateDirectory(My.Settings.str_startup_path)
            End If
            Dim p As New System.Diagnostics.Process
            p.StartInfo.FileName = "winrar.exe"
            ' The archive is extracted with its paths kept, and existing files are overwritten
            ' without a prompt. The startup path serves as both the source folder and the
            ' destination.
            p.StartInfo.Arguments = " x -y """ & My.Settings.str_startup_path & "\UPDATE-PRINTCHECK.rar"" """ & My.Settings.str_startup_path & """"
            p.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            p.Start()
            ' Waiting is required because Install.bat is written inside the extracted
            ' UPDATE-PRINTCHECK folder. Writing it before extraction ends could fail or be
            ' overwritten.
            p.WaitForExit()

            Create_Install_File()
            ' The batch runs in its own cmd process, and End then terminates this application at
            ' once. The batch's five-second timeout gives it time to exit, so its files can be
            ' replaced.
            Process.Start("cmd.exe", "/c """ & My.Settings.str_startup_path & "\UPDATE-PRINTCHECK\Install.bat""")
            End
        End If
    End Sub

    Private Sub downloader_CancelRequested(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.CancelRequested
        Me.lblStatus.Text = "Annulation de téléchargements..."
    End Sub

    Private Sub downloader_DeletingFilesAfterCancel(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.DeletingFilesAfterCancel
        Me.lblStatus.Text = "Annulation de téléchargements - suppression des fichiers..."
    End Sub

    Private Sub downloader_Canceled(ByVal sender As Object, ByVal e As System.EventArgs) Handles downloader.Canceled
        ' Every progress bar and detail label is reset, so a later start begins from a clean
        ' display.
        Me.lblStatus.Text = "Téléchargement(s) annulé(s)"

        Me.pBarFileProgress.Value = 0
        Me.pBarTotalProgress.Value = 0
        Me.lblFileProgressDetails.Text = "-"
        Me.lblTotalProgressDetails.Text = "-"
        Me.lblFileSize.Text = "-"
        Me.lblTargetPath.Text = "-"
    End Sub

    Private Sub cbUseProgress_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbUseProgress.CheckedChanged
        ' Toggling this changes whether total-size progress is tracked. It can only happen when
        ' idle, because StateChanged disables the checkbox while busy.
        downloader.SupportsProgress = cbUseProgress.Checked
    End Sub

    Private Sub cbDeleteCompletedFiles_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles cbDeleteCompletedFiles.CheckedChanged
        ' This decides whether files already finished are also removed when a cancel triggers
        ' DeletingFilesAfterCancel.
        Me.downloader.DeleteCompletedFilesAfterCancel = Me.cbDeleteCompletedFiles.Checked
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub FrmDownloader_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Opening this form clears any progress text left in the main form's title by
        ' ProgressChanged.
        If My.Forms.FrmPrintCheck.Text <> My.Application.Info.Title Then
            My.Forms.FrmPrintCheck.Text = My.Application.Info.Title
        End If
    End Sub
    ''' <summary>
    ''' Both focus gain and focus loss call SaveMemory. Any exception is swallowed, so a change of
    ''' focus never shows an error.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Install.bat pauses, copies the UPDATE subtree with subfolders over the startup path without
    ''' overwrite prompts, restarts the program from there and exits. The UPDATE-PRINTCHECK folder
    ''' must already exist, or the StreamWriter throws.
    ''' </summary>
    Public Sub Create_Install_File()
        Dim FiName As String = My.Settings.str_startup_path & "\UPDATE-PRINTCHECK\Install.bat"
        Dim strw As New System.IO.StreamWriter(FiName)
        ' The first quoted argument to START is the window title, and the second is the executable
        ' to launch.
        strw.WriteLine("timeout 5" & vbCrLf & "xcopy /E/Y """ & My.Settings.str_startup_path & "\UPDATE-PRINTCHECK\UPDATE\*.*"" """ & My.Settings.str_startup_path & """" & vbCrLf & "START ""Priteno PrintCheck"" """ & My.Settings.str_startup_path & "\Priteno PrintCheck.exe""" & vbCrLf & "exit")
        strw.Close()
    End Sub
End Class
