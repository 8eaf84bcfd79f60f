' Provides the administration window, where the user reads and changes persisted application
' settings: activation state, database location, splash screen delay, amount display mode, message
' reminder and automatic updates. Most options live in My.Settings as string markers, where an
' unset value means one state and any fixed text means the other, and every handler saves right
' after changing one. On load the form reads these settings into its controls, and the change
' handlers write them back. Product key checking is shared with FrmActivation and also restyles
' the header of FrmPrintCheck. Changing the database location saves the parameters to
' SauveParam.log and restarts the process.
Imports System.Data.SqlClient
Imports System.IO
Imports System.Drawing.Printing
Imports System.Data.OleDb


Public Class FrmAdmin
    'Form load 
    Private Sub FrmAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtTitle.Text = My.Application.Info.Title + " " + String.Format("Version {0}", "{" + My.Application.Info.Version.ToString(2) + "}") + " " + My.Application.Info.Copyright
        ' A key containing "TR" counts as a trial, and any other stored key counts as the final
        ' version; the same test is repeated after activation.
        If My.Settings.product_key = Nothing Then
            LblVersion.Text = "Application non activée"
            LblVersion.ForeColor = Color.Red
        ElseIf My.Settings.product_key.Contains("TR") Then
            LblVersion.Text = "Version d'essai"
            LblVersion.ForeColor = Color.Red
        Else
            LblVersion.Text = "Version finale"
            LblVersion.ForeColor = Color.Green
        End If
        ' An unset path means the database is expected in the application's startup folder.
        If My.Settings.str_db_path = Nothing Then
            LblDBLocation.Text = Application.StartupPath
        Else
            LblDBLocation.Text = My.Settings.str_db_path
        End If
        ' Assigning the value here raises ValueChanged, which saves the same value straight back.
        NumericUpDown1.Value = My.Settings.splashscreen_timeout
        ' Setting a radio button here fires its CheckedChanged handler, which rewrites mnt_ltr to
        ' match.
        If My.Settings.mnt_ltr = Nothing Then
            RDBNumber.Checked = True
        Else
            RDBLetter.Checked = True
        End If
        If My.Settings.check_message = Nothing Then
            LinkMessage.Enabled = False
        Else
            LinkMessage.Enabled = True
        End If
        ' The meaning is inverted: an unset auto_update means updates are on, and the marker text
        ' means they were turned off.
        If My.Settings.auto_update = Nothing Then
            AutoUpdateCheckBox.Checked = True
        Else
            AutoUpdateCheckBox.Checked = False
        End If
    End Sub
    'LinkProductKey cliqued
    Private Sub LinkProductKey_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkProductKey.LinkClicked
        ' InputBox returns an empty string on Cancel, which ends the check further down
        ' without a message.
        Call Check_Product_Key(InputBox("SVP insérer la clé de produit", ))
    End Sub
    'Product key checked, also for FrmActivation
    Friend Sub Check_Product_Key(ByVal strProductKey As String)
        Try
            Dim strProductKeyIsValid As String = Nothing

            ' The key must exactly match one of two fixed strings; only the "TR" test below tells
            ' trial from final.
            If strProductKey <> Nothing AndAlso strProductKey = "TRIAL-KEY-PLACEHOLDER" Then
                ' The integer 1 is stored as the string "1", which is what the test below compares
                ' against.
                strProductKeyIsValid = 1
            ElseIf strProductKey <> Nothing AndAlso strProductKey = "FULL-KEY-PLACEHOLDER" Then
                strProductKeyIsValid = 1
            End If

            ' A valid key is saved before any UI change, so a failure further down still leaves
            ' the application activated.
            If strProductKeyIsValid = "1" Then
                My.Settings.product_key = strProductKey
                My.Settings.Save()
                If My.Settings.product_key.Contains("TR") Then
                    MsgBox("Application activée,Version d'essai", MsgBoxStyle.Information, "Activation")
                    ' FrmPrintCheck is reached through its default instance, so this changes the
                    ' instance the application shows.
                    FrmPrintCheck.PicBeta.Image = My.Resources.Vbeta
                    FrmPrintCheck.LinkActivate.Show()
                    FrmPrintCheck.PicBetaActivation.Show()
                    ' In trial mode the title panel is docked to the top at a fixed 83-pixel
                    ' height, which leaves room for the activation link and picture shown above.
                    FrmPrintCheck.PicPanelTitle.Dock = DockStyle.Top
                    FrmPrintCheck.PicPanelTitle.Height = 83
                Else
                    MsgBox("Application activée,Version finale", MsgBoxStyle.Information, "Activation")
                    FrmPrintCheck.PicBeta.Image = My.Resources.Logo_Priteno
                    FrmPrintCheck.LinkActivate.Hide()
                    FrmPrintCheck.PicBetaActivation.Hide()
                    ' In the final version the activation items are hidden, and the title panel
                    ' fills its container.
                    FrmPrintCheck.PicPanelTitle.Dock = DockStyle.Fill
                End If
            ElseIf strProductKey = Nothing Then
                Exit Sub
            Else
                MsgBox("vérifier la clé de produit !!!", MsgBoxStyle.Critical, "Activation")
                Exit Sub
            End If
            ' Refreshes the label with the same rules as form load, so the dialog reflects the new
            ' key without reopening.
            If My.Settings.product_key = Nothing Then
                LblVersion.Text = "Application non activée"
                LblVersion.ForeColor = Color.Red
            ElseIf My.Settings.product_key.Contains("TR") Then
                LblVersion.Text = "Version d'essai"
                LblVersion.ForeColor = Color.Red
            Else
                LblVersion.Text = "Version finale"
                LblVersion.ForeColor = Color.Green
            End If

        Catch ex As Exception

        End Try

    End Sub
    'LinkDatabase cliqued
    Private Sub LinkDatabase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDatabase.LinkClicked
        Try
            If MsgBox("Etes-vous sûr que vous voulez modifier l'emplacement de la base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données") = MsgBoxResult.Yes Then
                ' This flag must be saved before End, because End stops the process at once and
                ' unsaved settings would be lost. It also goes into SauveParam.log, which the next
                ' start restores.
                My.Settings.edit_db_location = "edit_db_location"
                My.Settings.Save()
                ' Sauve_Param_Global fills ClassCon.strSauveParam, which is then written to the
                ' log file.
                Call ClassCon.Sauve_Param_Global()
                Dim myFile As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
                myFile.Write(ClassCon.strSauveParam & Environment.NewLine)
                myFile.Close()
                MsgBox("Pour changer l'emplacement de la base données il faut redémarrer l'application", MsgBoxStyle.Information, "Base de données")
                ' A new copy of the executable is started before End, so the application comes
                ' back up and can act on edit_db_location.
                Process.Start(Application.StartupPath & Path.DirectorySeparatorChar & My.Application.Info.AssemblyName & ".exe")
                End
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub
    'Keydown 
    Private Sub FrmAdmin_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub
    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        ' The Decimal value of the control is converted to the setting's type on assignment.
        My.Settings.splashscreen_timeout = NumericUpDown1.Value
        My.Settings.Save()
    End Sub
    Private Sub RDBLetter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDBLetter.CheckedChanged
        My.Settings.mnt_ltr = "mnt_ltr"
        My.Settings.Save()
    End Sub
    Private Sub RDBNumber_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDBNumber.CheckedChanged
        My.Settings.mnt_ltr = Nothing
        My.Settings.Save()
    End Sub
    ''' <summary>
    ''' Runs on both Activated and Deactivate; any error from the memory routine is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub LinkMessage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkMessage.LinkClicked
        ' Clearing the setting turns the reminder off, and this form only re-enables the link on a
        ' later load where the setting is set again.
        My.Settings.check_message = Nothing
        My.Settings.Save()
        LinkMessage.Enabled = False
    End Sub
    'LinkSharedDB cliqued
    Private Sub LinkSharedDB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSharedDB.LinkClicked
        Try
            Dim FolderBrowser As New FolderBrowserDialog
            FolderBrowser.Description = "Choisissez l'emplacement de la base de données"
            If FolderBrowser.ShowDialog = DialogResult.OK Then
                ' Surrounding spaces are trimmed from the selected folder before it is stored as
                ' the database folder.
                Dim strdbpath As String = Trim(FolderBrowser.SelectedPath)
                My.Settings.str_db_path = strdbpath
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' Runs even after Cancel or an error, so the label always shows the currently saved
        ' location.
        If My.Settings.str_db_path = Nothing Then
            LblDBLocation.Text = Application.StartupPath
        Else
            LblDBLocation.Text = My.Settings.str_db_path
        End If

    End Sub
    'LinkReset cliqued 
    Private Sub LinkReset_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkReset.LinkClicked
        If MsgBox("Etes-vous sûr que vous voulez réinitialiser l'emplacement de la base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données") = MsgBoxResult.Yes Then

            ' Clearing the path makes the startup folder the database location again.
            My.Settings.str_db_path = Nothing
            My.Settings.Save()
            If My.Settings.str_db_path = Nothing Then
                LblDBLocation.Text = Application.StartupPath
            Else
                LblDBLocation.Text = My.Settings.str_db_path
            End If
        Else
            Exit Sub
        End If
    End Sub
    'LinkCreateDB cliqued
    Private Sub LinkCreateDB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCreateDB.LinkClicked
        If MsgBox("Etes-vous sûr que vous voulez créer une base de données ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Base de données") = MsgBoxResult.Yes Then
            Try
                ' The embedded database template is written to the base directory, replacing any
                ' existing PrintCheck.mdb because append is False. The path is then cleared so the
                ' new file is used.
                My.Computer.FileSystem.WriteAllBytes(AppDomain.CurrentDomain.BaseDirectory & "PrintCheck.mdb", My.Resources.PrintCheck, False)
                My.Settings.str_db_path = Nothing
                My.Settings.Save()
                LblDBLocation.Text = Application.StartupPath
            Catch ex As Exception
                MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            Exit Sub
        End If
    End Sub
    'LinkSauveParam cliqued 
    Private Sub LinkSauveParam_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSauveParam.LinkClicked
        Try
            Call ClassCon.Sauve_Param_Global()
            ' The StreamWriter replaces any earlier SauveParam.log instead of appending, so only
            ' the latest parameters are kept.
            Dim myFile As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            myFile.Write(ClassCon.strSauveParam & Environment.NewLine)
            myFile.Close()
            MsgBox("Paramètres sauvegardée avec succès", MsgBoxStyle.Information, My.Application.Info.Title)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    'Link shortcut cliqued 
    Private Sub LinkShortCut_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkShortCut.LinkClicked
        ' Creating or checking the desktop shortcut is left to DesktopShortcut.
        Call DesktopShortcut.CheckShortcut()
    End Sub

    Private Sub AutoUpdateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUpdateCheckBox.CheckedChanged
        ' Checked stores an unset value, which load reads as auto update on; unchecked stores the
        ' marker.
        If AutoUpdateCheckBox.Checked = True Then
            My.Settings.auto_update = Nothing
            My.Settings.Save()
        Else
            My.Settings.auto_update = "auto_update"
            My.Settings.Save()
        End If

    End Sub

    Private Sub TxtStartupPath_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtStartupPath.TextChanged

    End Sub
End Class
