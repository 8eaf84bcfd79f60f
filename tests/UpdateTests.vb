' Updates: the check against the note at str_link_check (FrmCheckUpdates) and the download of the
' update (Bn.Classes.FileDownloader, as FrmDownloader runs it), both from an HTTP server on
' 127.0.0.1 that each test starts for itself.
Public Class UpdateTests

    ' Serves Files (path -> bytes) on a free loopback port, Delay ms between 64 KB pieces.
    Private Class UpdateServer
        Implements IDisposable
        Private ReadOnly listener As New System.Net.HttpListener
        Public ReadOnly Url As String
        ''' <summary>
        ''' Keys are the request's AbsolutePath, so they begin with "/" and keep escapes as sent,
        ''' e.g. "/Update%204%20PrintCheck/UPDATE-PRINTCHECK.rar".
        ''' </summary>
        Public ReadOnly Files As New Collections.Generic.Dictionary(Of String, Byte())
        ''' <summary>
        ''' Delay is zero unless a test sets it, and then the pieces go out back to back.
        ''' </summary>
        Public Delay As Integer

        Public Sub New()
            ' A TcpListener on port 0 gets a free loopback port from the system. It is stopped at
            ' once so the HttpListener can bind that port.
            Dim probe As New System.Net.Sockets.TcpListener(System.Net.IPAddress.Loopback, 0)
            probe.Start()
            Url = "http://127.0.0.1:" & CType(probe.LocalEndpoint, System.Net.IPEndPoint).Port & "/"
            probe.Stop()
            listener.Prefixes.Add(Url)
            listener.Start()
            Dim server As New Threading.Thread(AddressOf Serve)
            ' A background thread does not keep the test process alive after the listener closes.
            server.IsBackground = True
            server.Start()
        End Sub

        Private Sub Serve()
            Try
                Do
                    Dim context As System.Net.HttpListenerContext = listener.GetContext()
                    ' Each request goes to the thread pool, so a slow download never blocks the
                    ' next GetContext. Because context is declared inside the loop, each lambda
                    ' captures its own request.
                    Threading.ThreadPool.QueueUserWorkItem(Sub() Answer(context))
                Loop
            Catch ex As Exception
                ' The listener was stopped.
            End Try
        End Sub

        Private Sub Answer(ByVal context As System.Net.HttpListenerContext)
            Try
                Dim body As Byte() = Nothing
                ' An unknown path gets a 404 with no body.
                If Not Files.TryGetValue(context.Request.Url.AbsolutePath, body) Then
                    context.Response.StatusCode = 404
                ElseIf context.Request.HttpMethod = "HEAD" Then
                    ' A HEAD request learns only the length, with no body sent.
                    context.Response.ContentLength64 = body.Length
                Else
                    context.Response.ContentLength64 = body.Length
                    ' For example, 300000 bytes go out at offsets 0, 65536, 131072, 196608 and
                    ' 262144. The last piece is 300000 - 262144 = 37856 bytes, and each of the
                    ' five pieces is followed by a sleep.
                    For offset As Integer = 0 To body.Length - 1 Step 65536
                        context.Response.OutputStream.Write(body, offset, Math.Min(65536, body.Length - offset))
                        Threading.Thread.Sleep(Delay)
                    Next
                End If
                context.Response.Close()
            Catch ex As Exception
                ' The client went away.
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Closing the listener makes the blocked GetContext throw, which ends Serve's loop
            ' through its Catch.
            listener.Close()
        End Sub
    End Class

    ' Lets posted work and the forms run until the condition holds (30 s at most).
    Private Shared Sub Pump(ByVal condition As Func(Of Boolean))
        Dim clock As Stopwatch = Stopwatch.StartNew()
        ' DoEvents lets the BackgroundWorker's completion and the downloader's events run on this
        ' thread. After 30 s the loop gives up, and the caller's assertions report the failure.
        Do Until condition() OrElse clock.Elapsed.TotalSeconds > 30
            Application.DoEvents()
            Threading.Thread.Sleep(20)
        Loop
    End Sub

    Private Shared Function RandomBytes(ByVal count As Integer) As Byte()
        Dim bytes(count - 1) As Byte
        ' Seeding with count gives the same bytes for the same size on every run.
        Call New Random(count).NextBytes(bytes)
        Return bytes
    End Function

    <Fact>
    Public Sub CheckUpdates_SameVersionIsLatest_OtherVersionOffersUpdate()
        Dim settings = Global.PrintCheck.My.MySettings.Default
        Dim oldLink As String = settings.str_link_check
        Dim oldPath As String = settings.str_startup_path
        Dim own As String = GetType(FrmCheckUpdates).Assembly.GetName().Version.ToString().Substring(0, 3)
        Using server As New UpdateServer
            server.Files("/same.txt") = Text.Encoding.Default.GetBytes("Version {" & own & "}" & vbCrLf & "- corrections")
            server.Files("/other.txt") = Text.Encoding.Default.GetBytes("Version {9.9}" & vbCrLf & "- nouvelle version")
            Try
                ' The form runs with str_startup_path pointing at a new empty temp folder. Finally
                ' puts both settings back.
                settings.str_startup_path = NewFolder()
                For Each note As String In {"same.txt", "other.txt"}
                    settings.str_link_check = server.Url & note
                    Using frm As New FrmCheckUpdates
                        Dim done As Boolean = False
                        ' The handler is attached before Show, so a completion raised soon after
                        ' the form shows is not missed.
                        AddHandler frm.BackgroundWorker1.RunWorkerCompleted, Sub() done = True
                        frm.Show()
                        Pump(Function() done)
                        If note = "same.txt" Then
                            Assert.Equal("C'est la version la plus récente.", frm.TextUpdates.Text)
                            Assert.False(frm.BtnUpdate.Visible)
                        Else
                            Assert.Contains("Version {9.9}", frm.TextUpdates.Text)
                            Assert.True(frm.BtnUpdate.Visible)
                        End If
                    End Using
                Next
                ' This path is not in Files, so the server answers 404 and the form reports no
                ' internet connection.
                settings.str_link_check = server.Url & "nothing-here.txt"
                Using frm As New FrmCheckUpdates
                    Dim done As Boolean = False
                    AddHandler frm.BackgroundWorker1.RunWorkerCompleted, Sub() done = True
                    frm.Show()
                    Pump(Function() done)
                    Assert.Equal("Pas de connexion internet.", frm.TextUpdates.Text)
                    Assert.False(frm.BtnUpdate.Visible)
                End Using
            Finally
                settings.str_link_check = oldLink
                settings.str_startup_path = oldPath
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub Downloader_FetchesTheArchiveWithTotals()
        Using server As New UpdateServer
            Dim archive As Byte() = RandomBytes(300000)
            server.Files("/Update%204%20PrintCheck/UPDATE-PRINTCHECK.rar") = archive
            Dim folder As String = NewFolder()
            Dim downloader As New Bn.Classes.FileDownloader(True)
            Dim completed As Boolean = False
            AddHandler downloader.Completed, Sub() completed = True
            downloader.LocalDirectory = folder
            downloader.Files.Add(New Bn.Classes.FileDownloader.FileInfo(server.Url & "Update%204%20PrintCheck/UPDATE-PRINTCHECK.rar"))
            downloader.Start()
            Pump(Function() completed)

            Assert.True(completed)
            Assert.Equal(archive, File.ReadAllBytes(Path.Combine(folder, "UPDATE-PRINTCHECK.rar")))
            ' TotalSize matches the bytes served, 300000 here.
            Assert.Equal(archive.Length, downloader.TotalSize)
            Assert.Equal(100, downloader.TotalPercentage)
        End Using
    End Sub

    <Fact>
    Public Sub Downloader_PauseHolds_StopRemovesFiles_DeadAddressCancels()
        Using server As New UpdateServer
            server.Files("/small.bin") = RandomBytes(1000)
            ' 4000000 bytes make 62 pieces of up to 65536 bytes. With 20 ms after each piece, the
            ' download takes over a second, so Pause lands mid-file.
            server.Files("/big.bin") = RandomBytes(4000000)
            server.Delay = 20
            Dim folder As String = NewFolder()
            Dim downloader As New Bn.Classes.FileDownloader(False)
            Dim ended As String = Nothing
            AddHandler downloader.Completed, Sub() ended = "Completed"
            AddHandler downloader.Canceled, Sub() ended = "Canceled"
            downloader.LocalDirectory = folder
            downloader.DeleteCompletedFilesAfterCancel = True
            downloader.Files.Add(New Bn.Classes.FileDownloader.FileInfo(server.Url & "small.bin"))
            downloader.Files.Add(New Bn.Classes.FileDownloader.FileInfo(server.Url & "big.bin"))
            downloader.Start()
            ' The wait lasts until small.bin is done and big.bin has started receiving bytes.
            Pump(Function() downloader.CurrentFile.Name = "big.bin" AndAlso downloader.CurrentFileProgress > 0)
            downloader.Pause()
            ' The first sleep lets data already in flight settle. An unchanged count 300 ms later
            ' shows the pause holds.
            Threading.Thread.Sleep(300)
            Dim heldAt As Long = downloader.CurrentFileProgress
            Threading.Thread.Sleep(300)
            Assert.Equal(heldAt, downloader.CurrentFileProgress)
            Assert.True(downloader.CanResume)
            ' With DeleteCompletedFilesAfterCancel set, Stop must raise Canceled and remove even
            ' the finished small.bin, leaving the folder empty.
            downloader.Stop()
            Pump(Function() ended IsNot Nothing)

            Assert.Equal("Canceled", ended)
            Assert.Empty(Directory.GetFiles(folder))

            ended = Nothing
            downloader.Files.Clear()
            ' The same downloader is reused with a single address on port 1. Failing to reach it
            ' must end in Canceled rather than Completed.
            downloader.Files.Add(New Bn.Classes.FileDownloader.FileInfo("http://127.0.0.1:1/UPDATE-PRINTCHECK.rar"))
            downloader.Start()
            Pump(Function() ended IsNot Nothing)
            Assert.Equal("Canceled", ended)
        End Using
    End Sub
End Class
