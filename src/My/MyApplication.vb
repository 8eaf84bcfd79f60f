' Prepares the application before startup by restoring a bundled database file when none is
' configured, reloading saved settings from a pipe-delimited file, correcting the startup path and
' setting the splash screen duration. The steps run in this order, so the later ones read settings
' that the reload step may have just written. Errors in the first two steps are swallowed so that
' startup always goes on.
Namespace My

    Partial Friend Class MyApplication

        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean
            Try
                ' The database is written only when it is missing beside the executable and no
                ' database path is set. The empty Then branch leaves an existing file untouched.
                If System.IO.File.Exists(System.AppDomain.CurrentDomain.BaseDirectory & "PrintCheck.mdb") Then
                Else
                    ' In VB, comparing a string to Nothing with = is also true for an empty
                    ' string, so a blank path triggers the copy.
                    If My.Settings.str_db_path = Nothing Then
                        My.Computer.FileSystem.WriteAllBytes(System.AppDomain.CurrentDomain.BaseDirectory & "PrintCheck.mdb", My.Resources.PrintCheck, False)
                    End If
                End If
            Catch ex As Exception

            End Try

            Try
                If System.IO.File.Exists(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log") Then
                    Dim fields As String() = Nothing

                    Using sr As New System.IO.StreamReader(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
                        Dim line As String = sr.ReadToEnd()
                        ' The whole file is one record with fixed field positions. For example,
                        ' index 8 is the splash timeout in seconds and index 16 is the startup
                        ' path.
                        fields = line.Split(New Char() {"|"c})
                        sr.Close()
                    End Using
                    ' Fields are assigned in order with a save after each one. If the file has
                    ' fewer than 21 fields or a conversion fails, the exception is caught and only
                    ' the settings before that point keep their new values.
                    My.Settings.printer_default = fields(0)
                    My.Settings.Save()
                    My.Settings.str_db_path = fields(1)
                    My.Settings.Save()
                    My.Settings.order_check = fields(2)
                    My.Settings.Save()
                    My.Settings.order_activ = fields(3)
                    My.Settings.Save()
                    My.Settings.check_message = fields(4)
                    My.Settings.Save()
                    My.Settings.logo_sizemode = fields(5)
                    My.Settings.Save()
                    My.Settings.product_key = fields(6)
                    My.Settings.Save()
                    My.Settings.edit_db_location = fields(7)
                    My.Settings.Save()
                    My.Settings.splashscreen_timeout = CInt(fields(8))
                    My.Settings.Save()
                    My.Settings.mnt_ltr = fields(9)
                    My.Settings.Save()
                    My.Settings.default_bank = fields(10)
                    My.Settings.Save()
                    My.Settings.banks_list = fields(11)
                    My.Settings.Save()
                    My.Settings.str_security = CInt(fields(12))
                    My.Settings.Save()
                    My.Settings.str_init_sec = fields(13)
                    My.Settings.Save()
                    My.Settings.default_company = fields(14)
                    My.Settings.Save()
                    My.Settings.auto_update = fields(15)
                    My.Settings.Save()
                    My.Settings.str_startup_path = fields(16)
                    My.Settings.Save()
                    My.Settings.str_place = fields(17)
                    My.Settings.Save()
                    My.Settings.bl_activ_date = CBool(fields(18))
                    My.Settings.Save()
                    My.Settings.str_link_check = fields(19)
                    My.Settings.Save()
                    My.Settings.str_link_update = fields(20)
                    My.Settings.Save()
                End If
            Catch ex As Exception

            End Try

            ' A path with neither a drive colon nor a backslash is replaced by the default.
            If My.Settings.str_startup_path.Contains(":") Or My.Settings.str_startup_path.Contains("\") Then

            Else
                My.Settings.str_startup_path = "C:\PRINTCHECK"
                My.Settings.Save()
            End If

            ' The setting is in seconds and the property takes milliseconds, so 3 becomes 3000.
            MinimumSplashScreenDisplayTime = My.Settings.splashscreen_timeout * 1000


            ' The base call comes after the splash time is set, so base startup uses it.
            Return MyBase.OnInitialize(commandLineArgs)
        End Function

    End Class


End Namespace
