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

    ' Runs the action, answering each message box it shows with the given button (Cancel closes
    ' it); returns the message boxes' captions.
    Public Function Answer(ByVal button As DialogResult, ByVal action As Action) As Collections.Generic.List(Of String)
        Dim captions As New Collections.Generic.List(Of String)
        Using answerer As New Timer With {.Interval = 100}
            AddHandler answerer.Tick, Sub()
                                          For i As Integer = Application.OpenForms.Count - 1 To 0 Step -1
                                              Dim box As Form = Application.OpenForms(i)
                                              If box.GetType().Name = "MessageBoxForm" AndAlso box.Visible Then
                                                  captions.Add(box.Text)
                                                  box.DialogResult = button
                                              End If
                                          Next
                                      End Sub
            answerer.Start()
            action()
        End Using
        Return captions
    End Function

End Module
