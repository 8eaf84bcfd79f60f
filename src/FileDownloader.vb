' Downloads FrmDownloader's list of files one after another on a background thread into
' LocalDirectory, with pause, resume and stop. Its events are raised on the thread that called
' Start (the form's thread).
Namespace Bn.Classes
    ''' <summary>
    ''' Shared across threads: the worker writes fileIndex, doneBytes and the progress properties,
    ''' and handlers posted through context read them; paused and canceling are set on the caller's
    ''' thread and read by the worker between buffers.
    ''' </summary>
    Public Class FileDownloader
        ''' <summary>
        ''' One file to download: its address, and the name it gets in LocalDirectory.
        ''' </summary>
        Public Class FileInfo
            Public Property Path As String
            Public Sub New(ByVal path As String)
                Me.Path = path
            End Sub
            Public ReadOnly Property Name As String
                Get
                    Return Path.Substring(Path.LastIndexOf("/") + 1)
                End Get
            End Property
        End Class

        Public Event StateChanged(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CalculationFileSizesStarted(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CalculatingFileSize(ByVal sender As Object, ByVal fileNumber As Integer)
        Public Event ProgressChanged(ByVal sender As Object, ByVal e As EventArgs)
        Public Event FileDownloadAttempting(ByVal sender As Object, ByVal e As EventArgs)
        Public Event FileDownloadStarted(ByVal sender As Object, ByVal e As EventArgs)
        Public Event Completed(ByVal sender As Object, ByVal e As EventArgs)
        Public Event CancelRequested(ByVal sender As Object, ByVal e As EventArgs)
        Public Event DeletingFilesAfterCancel(ByVal sender As Object, ByVal e As EventArgs)
        Public Event Canceled(ByVal sender As Object, ByVal e As EventArgs)

        ''' <summary>
        ''' The worker indexes this list during a run, and each For loop takes its bound once, when
        ''' it starts.
        ''' </summary>
        Public Property Files As New List(Of FileInfo)
        Public Property LocalDirectory As String
        ''' <summary>When set, the sizes of all files are asked first so that the totals are known.</summary>
        Public Property SupportsProgress As Boolean
        Public Property DeleteCompletedFilesAfterCancel As Boolean
        Public ReadOnly Property CurrentFileProgress As Long
        Public ReadOnly Property CurrentFileSize As Long
        Public ReadOnly Property TotalSize As Long
        ''' <summary>Bytes a second over the current file, pauses left out.</summary>
        Public ReadOnly Property DownloadSpeed As Long
        Public ReadOnly Property IsBusy As Boolean

        ''' <summary>
        ''' Read by the worker before each buffer, so a pause or stop takes effect at the next read.
        ''' </summary>
        Private paused, canceling As Boolean
        ''' <summary>
        ''' Index into Files of the file being fetched; CurrentFile reads it.
        ''' </summary>
        Private fileIndex As Integer
        ''' <summary>
        ''' Bytes of the files already finished in this run; TotalProgress adds the current file's
        ''' bytes to it.
        ''' </summary>
        Private doneBytes As Long
        ''' <summary>
        ''' Captured in Start; Post sends every event and Finish through it.
        ''' </summary>
        Private context As System.Threading.SynchronizationContext
        ''' <summary>
        ''' Latest request, kept so Stop can abort it from the other thread.
        ''' </summary>
        Private request As System.Net.WebRequest
        ''' <summary>
        ''' Signalled while not paused; the worker waits on it before each read, so Reset holds the
        ''' worker between buffers.
        ''' </summary>
        Private ReadOnly resumed As New System.Threading.ManualResetEvent(True)
        ''' <summary>
        ''' Restarted for each file and stopped during a pause, so DownloadSpeed leaves pauses out.
        ''' </summary>
        Private ReadOnly clock As New Stopwatch

        Public Sub New(ByVal supportsProgress As Boolean)
            Me.SupportsProgress = supportsProgress
        End Sub

        Public ReadOnly Property CurrentFile As FileInfo
            Get
                ' fileIndex starts at 0, so this is the first file before any download begins;
                ' with an empty Files it throws.
                Return Files(fileIndex)
            End Get
        End Property
        Public ReadOnly Property TotalProgress As Long
            Get
                ' E.g. finished files of 1000 and 500 bytes plus 200 bytes of the third give 1700.
                Return doneBytes + CurrentFileProgress
            End Get
        End Property
        Public ReadOnly Property CurrentFilePercentage As Integer
            Get
                Return Percentage(CurrentFileProgress, CurrentFileSize)
            End Get
        End Property
        Public ReadOnly Property TotalPercentage As Integer
            Get
                Return Percentage(TotalProgress, TotalSize)
            End Get
        End Property
        Public ReadOnly Property CanStart As Boolean
            Get
                Return Not IsBusy
            End Get
        End Property
        Public ReadOnly Property CanStop As Boolean
            Get
                Return IsBusy AndAlso Not canceling
            End Get
        End Property
        Public ReadOnly Property CanPause As Boolean
            Get
                Return CanStop AndAlso Not paused
            End Get
        End Property
        Public ReadOnly Property CanResume As Boolean
            Get
                Return CanStop AndAlso paused
            End Get
        End Property

        ''' <summary>
        ''' The caller's context is captured before the worker starts, so every posted event runs on
        ''' this thread.
        ''' </summary>
        Public Sub Start()
            context = System.ComponentModel.AsyncOperationManager.SynchronizationContext
            _IsBusy = True
            paused = False
            canceling = False
            ' Set again in case a pause from an earlier run left the event reset, which would
            ' block the new worker.
            resumed.Set()
            RaiseEvent StateChanged(Me, EventArgs.Empty)
            Dim worker As New System.Threading.Thread(AddressOf Work)
            ' A background thread does not keep the process alive when the program closes.
            worker.IsBackground = True
            worker.Start()
        End Sub

        Public Sub Pause()
            paused = True
            ' The worker blocks at its next WaitOne, so a read already under way finishes first.
            resumed.Reset()
            clock.Stop()
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub [Resume]()
            paused = False
            clock.Start()
            resumed.Set()
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub

        ''' <summary>
        ''' Asks the worker to stop; a download waiting on the network is aborted at once.
        ''' </summary>
        Public Sub [Stop]()
            canceling = True
            RaiseEvent CancelRequested(Me, EventArgs.Empty)
            RaiseEvent StateChanged(Me, EventArgs.Empty)
            ' Set releases a paused worker so it can see canceling; Abort makes a pending
            ' GetResponse or Read end with an exception, which Work handles as a stop.
            resumed.Set()
            If request IsNot Nothing Then request.Abort()
        End Sub

        ''' <summary>
        ''' Runs on the worker thread. A file that cannot be had ends the run as a stop does.
        ''' </summary>
        Private Sub Work()
            ' Paths of fully written files, given to Finish for deletion after a stop.
            Dim finished As New List(Of String)
            ' Path of the file being written; if the run ends inside a file it still names that
            ' partial file for Finish.
            Dim target As String = Nothing
            Try
                _TotalSize = 0
                doneBytes = 0
                _CurrentFileProgress = 0
                ' A HEAD request returns only headers; each ContentLength is added as reported,
                ' which is -1 when the server gives no length.
                If SupportsProgress Then
                    Post(Sub() RaiseEvent CalculationFileSizesStarted(Me, EventArgs.Empty))
                    For i As Integer = 0 To Files.Count - 1
                        Dim fileNumber As Integer = i + 1
                        ' Copied into a new variable on each pass so each posted lambda keeps its
                        ' own 1-based number.
                        Post(Sub() RaiseEvent CalculatingFileSize(Me, fileNumber))
                        request = System.Net.WebRequest.Create(Files(i).Path)
                        request.Method = "HEAD"
                        Using response As System.Net.WebResponse = request.GetResponse()
                            _TotalSize += response.ContentLength
                        End Using
                    Next
                End If
                For i As Integer = 0 To Files.Count - 1
                    fileIndex = i
                    Post(Sub() RaiseEvent FileDownloadAttempting(Me, EventArgs.Empty))
                    request = System.Net.WebRequest.Create(CurrentFile.Path)
                    Using response As System.Net.WebResponse = request.GetResponse(), input As System.IO.Stream = response.GetResponseStream()
                        ' CurrentFileProgress still holds the previous file's bytes here, so they
                        ' move into doneBytes before the reset; for the first file it is 0.
                        doneBytes += CurrentFileProgress
                        _CurrentFileProgress = 0
                        ' -1 when no length is given, which Percentage turns into 0.
                        _CurrentFileSize = response.ContentLength
                        target = System.IO.Path.Combine(LocalDirectory, CurrentFile.Name)
                        Post(Sub() RaiseEvent FileDownloadStarted(Me, EventArgs.Empty))
                        ' FileMode.Create overwrites a file of the same name.
                        Using output As New System.IO.FileStream(target, System.IO.FileMode.Create)
                            Dim buffer(65535) As Byte
                            Dim count As Integer
                            Dim reported As Long = 0
                            clock.Restart()
                            Do
                                resumed.WaitOne()
                                ' Exit For leaves both Using blocks, closing the file, and skips
                                ' finished.Add, so target still names the partial file.
                                If canceling Then Exit For
                                ' Read returns 0 at end of stream; writing 0 bytes changes nothing
                                ' and the loop then ends.
                                count = input.Read(buffer, 0, buffer.Length)
                                output.Write(buffer, 0, count)
                                _CurrentFileProgress += count
                                ' Bytes of this file over seconds on the clock, at least 1 ms to
                                ' avoid dividing by zero; e.g. 3,000,000 bytes after 2 s give
                                ' 1,500,000.
                                _DownloadSpeed = CLng(CurrentFileProgress / Math.Max(clock.Elapsed.TotalSeconds, 0.001))
                                ' Progress is posted at most every 200 ms of clock time, and once
                                ' more when a file ends.
                                If count = 0 OrElse clock.ElapsedMilliseconds - reported >= 200 Then
                                    reported = clock.ElapsedMilliseconds
                                    Post(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                                End If
                            Loop Until count = 0
                        End Using
                    End Using
                    finished.Add(target)
                    target = Nothing
                Next
            Catch ex As Exception
                ' Any failure, including an aborted request or a HEAD error, ends the run as a
                ' stop so Finish removes the partial file.
                canceling = True
            End Try
            ' Posted rather than called, so deletions and the final events run on the starting
            ' thread.
            Post(Sub() Finish(finished, target))
        End Sub

        ''' <summary>
        ''' Runs on the starting thread once the worker is done. After a stop the unfinished file is
        ''' removed, and the finished ones too when DeleteCompletedFilesAfterCancel is set.
        ''' </summary>
        Private Sub Finish(ByVal finished As List(Of String), ByVal unfinished As String)
            If canceling Then
                ' Only the file being written when the run ended is removed unless the setting
                ' below asks for more.
                If unfinished IsNot Nothing Then System.IO.File.Delete(unfinished)
                If DeleteCompletedFilesAfterCancel AndAlso finished.Count > 0 Then
                    RaiseEvent DeletingFilesAfterCancel(Me, EventArgs.Empty)
                    For Each path As String In finished
                        System.IO.File.Delete(path)
                    Next
                End If
            End If
            ' IsBusy is cleared before StateChanged so handlers already see CanStart as true.
            _IsBusy = False
            paused = False
            RaiseEvent StateChanged(Me, EventArgs.Empty)
            ' canceling stays set until the next Start, so it decides here between Canceled and
            ' Completed.
            If canceling Then
                RaiseEvent Canceled(Me, EventArgs.Empty)
            Else
                RaiseEvent Completed(Me, EventArgs.Empty)
            End If
        End Sub

        Private Sub Post(ByVal raise As Action)
            ' Post does not wait, so the worker goes on and a handler may read values newer than
            ' when the event was posted.
            context.Post(Sub(state) raise(), Nothing)
        End Sub

        Private Shared Function Percentage(ByVal part As Long, ByVal whole As Long) As Integer
            ' Guards an unknown (-1) or zero size.
            If whole <= 0 Then Return 0
            ' Integer division capped at 100; e.g. 1700 of 3000 gives 56.
            Return CInt(Math.Min(100, part * 100 \ whole))
        End Function

        ''' <summary>
        ''' A size in bytes written with binary units (1 Ko = 1024 octets).
        ''' </summary>
        Public Shared Function FormatSizeBinary(ByVal size As Long, ByVal decimals As Integer) As String
            Dim units() As String = {"octets", "Ko", "Mo", "Go", "To"}
            Dim value As Double = size
            Dim unit As Integer = 0
            ' Divides by 1024 until below 1024 or the last unit is reached; e.g. 1,572,864 gives
            ' 1.5 Mo.
            While Math.Abs(value) >= 1024 AndAlso unit < units.Length - 1
                value /= 1024
                unit += 1
            End While
            Return Math.Round(value, decimals).ToString() & " " & units(unit)
        End Function
    End Class

    Module DownloadTime
        ''' <summary>
        ''' A remaining time in seconds written for FrmDownloader's label as hours:minutes:seconds,
        ''' or "-" while the speed is not known yet.
        ''' </summary>
        Public Function GetTime(ByVal seconds As Double) As String
            ' A division by a zero speed gives Infinity or NaN, shown as "-".
            If Double.IsNaN(seconds) OrElse Double.IsInfinity(seconds) Then Return "-"
            ' Rounded up to whole seconds, e.g. 3725.2 gives 01:02:06; hh shows only the hours
            ' past whole days.
            Return TimeSpan.FromSeconds(Math.Ceiling(seconds)).ToString("hh\:mm\:ss")
        End Function
    End Module
End Namespace
