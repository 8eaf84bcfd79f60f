' Puts a shortcut to the program on the user's desktop: a .url file on Windows, a .desktop
' launcher (run by mono) elsewhere.
Module DesktopShortcut
    ''' <summary>
    ''' Writes the shortcut and reports the outcome in a message box, so any exception (no desktop
    ''' folder, access refused) is shown as its text instead of being raised.
    ''' </summary>
    Public Sub CheckShortcut()
        Try
            Dim strExe As String = System.Reflection.Assembly.GetExecutingAssembly().Location
            Dim strDesktop As String = Environment.GetFolderPath(Environment.SpecialFolder.DesktopDirectory)
            ' The link is named after the executable without its extension, e.g. C:\App\App.exe
            ' gives Desktop\App; the extension is added per platform below.
            Dim strLink As String = System.IO.Path.Combine(strDesktop, System.IO.Path.GetFileNameWithoutExtension(strExe))
            ' Creates the desktop folder if it is missing so WriteAllText can succeed; an existing
            ' folder is left as it is.
            System.IO.Directory.CreateDirectory(strDesktop)
            If Environment.OSVersion.Platform = PlatformID.Win32NT Then
                System.IO.File.WriteAllText(strLink & ".url", "[InternetShortcut]" & vbCrLf & "URL=file:///" & strExe.Replace("\", "/") & vbCrLf & "IconFile=" & strExe & vbCrLf & "IconIndex=0" & vbCrLf)
            Else
                ' The executable path is quoted so spaces survive, and Path makes the program
                ' folder the working directory.
                System.IO.File.WriteAllText(strLink & ".desktop", "[Desktop Entry]" & vbLf & "Type=Application" & vbLf & "Name=" & My.Application.Info.Title & vbLf & "Exec=env MONO_IOMAP=all mono """ & strExe & """" & vbLf & "Path=" & System.IO.Path.GetDirectoryName(strExe) & vbLf & "Terminal=false" & vbLf)
            End If
            MsgBox("Raccourci créé sur le bureau", MsgBoxStyle.Information, My.Application.Info.Title)
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
End Module
