' Test helpers. Open writes the bundled database (My.Resources.PrintCheck) into a fresh temp
' folder, points str_db_path at it and opens it through ClassCon, as the program does at login;
' the others answer message boxes, run the forms' handlers and reach that database.
Public Module TestDb

    Public Function NewFolder() As String
        Dim folder As String = Path.Combine(Path.GetTempPath(), "PrintCheckTest-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    Public Sub Open()
        Dim folder As String = NewFolder()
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
    ' Sets the culture for the thread and for Application, which under Mono keeps its own copy;
    ' returns the thread's culture before.
    Public Function UseCulture(ByVal name As String) As Globalization.CultureInfo
        Dim old As Globalization.CultureInfo = Threading.Thread.CurrentThread.CurrentCulture
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo(name)
        Application.CurrentCulture = Threading.Thread.CurrentThread.CurrentCulture
        Return old
    End Function
    ' Runs a form's private event handler, as a click on the control does.
    Public Sub Click(ByVal form As Form, ByVal handler As String)
        form.GetType().GetMethod(handler, Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Invoke(form, {Nothing, EventArgs.Empty})
    End Sub

    Public Function Scalar(ByVal sql As String) As Object
        With ClassCon.mycommand
            .Connection = ClassCon.sqlcon
            .Parameters.Clear()
            .CommandText = sql
            ClassCon.SQLread = .ExecuteReader()
        End With
        Dim value As Object = Nothing
        If ClassCon.SQLread.Read() Then value = ClassCon.SQLread(0)
        ClassCon.SQLread.Close()
        Return value
    End Function

    Public Sub Execute(ByVal sql As String, ByVal ParamArray values() As Object)
        With ClassCon.mycommand
            .Connection = ClassCon.sqlcon
            .Parameters.Clear()
            .CommandText = sql
            For i As Integer = 0 To values.Length - 1
                .Parameters.AddWithValue("@p" & i, values(i))
            Next
            .ExecuteNonQuery()
            .Parameters.Clear()
        End With
    End Sub

    Public Sub SelectRow(ByVal grid As DataGridView, ByVal column As Integer, ByVal value As String)
        For Each row As DataGridViewRow In grid.Rows
            If CStr(row.Cells(column).Value) = value Then grid.CurrentCell = row.Cells(1)
        Next
        Application.DoEvents()
    End Sub

End Module
