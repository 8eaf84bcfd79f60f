' Administration, activation, About and desktop shortcut, driven through the program's own forms.
Public Class AdminTests

    <Fact>
    Public Sub Activation_RefusesWrongKey_AcceptedKeySwitchesMainWindowAndIsSavedForTheNextStart()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        Dim oldKey As String = settings.product_key
        ' The log sits in the base directory and is deleted first, so its absence after a refused
        ' key shows that nothing was written.
        Dim log As String = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"
        Try
            File.Delete(log)
            settings.product_key = "TRIAL-KEY-PLACEHOLDER"
            Using frm As New FrmActivation
                frm.Show()
                frm.TxtProductKey.Text = "TR-WRONG-KEY"
                ' A wrong key is answered with Cancel; the returned list must be exactly one
                ' Activation entry, and the stored key, the form's visibility and the missing log
                ' must all stay as they were.
                Assert.Equal({"Activation"}, Answer(DialogResult.Cancel, Sub() frm.BtnValider.PerformClick()))
                Assert.Equal("TRIAL-KEY-PLACEHOLDER", settings.product_key)
                Assert.True(frm.Visible)
                Assert.False(File.Exists(log))

                frm.TxtProductKey.Text = "FULL-KEY-PLACEHOLDER"
                Assert.Equal({"Activation"}, Answer(DialogResult.Cancel, Sub() frm.BtnValider.PerformClick()))
                Assert.Equal("FULL-KEY-PLACEHOLDER", settings.product_key)
                ' An accepted key is seen through the main window, whose title picture panel is
                ' docked to fill, and through the activation form being hidden.
                Assert.Equal(DockStyle.Fill, Global.PrintCheck.My.MyProject.Forms.FrmPrintCheck.PicPanelTitle.Dock)
                Assert.False(frm.Visible)
                ' The log line is split on pipes, and its seventh field, index 6, must hold the
                ' key just accepted.
                Assert.Equal("FULL-KEY-PLACEHOLDER", File.ReadAllText(log).Split("|"c)(6))
            End Using
        Finally
            File.Delete(log)
            ' The key is restored and saved so the user settings on disk keep the previous value.
            settings.product_key = oldKey
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub Administration_SecondPassword_SavesSettingsThatStartRestores()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        Dim log As String = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"
        Dim oldSecurity As Integer = settings.str_security
        Dim oldTimeout As Integer = settings.splashscreen_timeout
        Try
            settings.splashscreen_timeout = 7
            Using frm As New FrmConnection
                frm.Show()
                frm.TxtPassword.Text = "appsecurity"
                ' The password "appsecurity" on the connection form must raise str_security by
                ' exactly one, as checked below.
                frm.BtnValider.PerformClick()
            End Using
            Assert.Equal(oldSecurity + 1, settings.str_security)

            ' A start restores the saved file over changed settings.
            settings.str_security = oldSecurity
            settings.splashscreen_timeout = 2
            ' With both values changed in memory, only a restore from the saved file can bring
            ' back oldSecurity + 1 and 7 below.
            Dim app As New Global.PrintCheck.My.MyApplication
            ' OnInitialize is non-public, so it is invoked through reflection with the "/nosplash"
            ' argument.
            GetType(Global.PrintCheck.My.MyApplication).GetMethod("OnInitialize", Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic) _
                .Invoke(app, {New ObjectModel.ReadOnlyCollection(Of String)({"/nosplash"})})
            Assert.Equal(oldSecurity + 1, settings.str_security)
            Assert.Equal(7, settings.splashscreen_timeout)
        Finally
            File.Delete(log)
            settings.str_security = oldSecurity
            settings.splashscreen_timeout = oldTimeout
            settings.Save()
        End Try
    End Sub

    <Fact>
    Public Sub About_ShowsApplicationInfo()
        Dim info = Global.PrintCheck.My.MyProject.Application.Info
        Using frm As New FrmAbout
            frm.Show()
            Assert.Equal(info.Title, frm.LblTitle.Text)
            ' Contains rather than Equal, since the label may hold text around the version number.
            Assert.Contains(info.Version.ToString, frm.LblVersion.Text)
            Assert.Equal(info.Copyright, frm.LblCopyright.Text)
            Assert.Equal(info.CompanyName, frm.LblCompany.Text)
            Assert.Equal(info.Description, frm.TxtDescription.Text)
        End Using
    End Sub

    <Fact>
    Public Sub Shortcut_IsCreatedOnDesktop()
        Dim desktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
        ' Existing PrintCheck.* files are removed first so Assert.Single counts only the link made
        ' now; a missing desktop folder gives an empty list.
        For Each f As String In If(Directory.Exists(desktop), Directory.GetFiles(desktop, "PrintCheck.*"), New String() {})
            File.Delete(f)
        Next
        Answer(DialogResult.Cancel, Sub() DesktopShortcut.CheckShortcut())
        Dim links As String() = Directory.GetFiles(desktop, "PrintCheck.*")
        Assert.Single(links)
        ' The link's file text must name the executable.
        Assert.Contains("PrintCheck.exe", File.ReadAllText(links(0)))
        File.Delete(links(0))
    End Sub
End Class
