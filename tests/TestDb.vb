' Test helper: each call writes the bundled database (My.Resources.PrintCheck) into a fresh temp
' folder, points str_db_path at it and opens it through ClassCon, as the program does at login.
Public Module TestDb

    Public Sub Open()
        Dim folder As String = Path.Combine(Path.GetTempPath(), "PrintCheckTest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        File.WriteAllBytes(Path.Combine(folder, "PrintCheck.mdb"), Global.PrintCheck.My.Resources.Resources.PrintCheck)
        ClassCon.CloseConnection()
        Global.PrintCheck.My.MySettings.Default.str_db_path = folder
        ClassCon.EstablishConnection()
    End Sub

    ' Runs the action and closes each message box it shows; returns their captions.
    Public Function CloseMessageBoxes(ByVal action As Action) As Collections.Generic.List(Of String)
        Dim captions As New Collections.Generic.List(Of String)
        Using closer As New Timer With {.Interval = 100}
            AddHandler closer.Tick, Sub()
                                        For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                                            If Application.OpenForms(i).GetType().Name = "MessageBoxForm" Then
                                                captions.Add(Application.OpenForms(i).Text)
                                                Application.OpenForms(i).Close()
                                            End If
                                        Next
                                    End Sub
            closer.Start()
            action()
        End Using
        Return captions
    End Function

End Module
