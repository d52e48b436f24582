Imports System.IO
Imports System.Net
Imports System.Threading

Namespace Bn.Classes

    ''' <summary>
    ''' The program's download manager (used by FrmDownloader). It downloads the Files over HTTP into LocalDirectory
    ''' in a background thread and raises its events on the thread that called Start, through that thread's
    ''' SynchronizationContext (the UI thread for FrmDownloader), so the handlers may touch controls.
    ''' The constructor's Boolean is the starting value of SupportsProgress: FrmDownloader passes False, then its
    ''' "Calculer la progression totale" check box sets the property.
    ''' A download that fails (network error, bad address, file cut short of its announced length) ends as a cancel: the partial file is deleted and Canceled is raised.
    ''' </summary>
    Public Class FileDownloader

        ''' <summary>
        ''' Path is the full address used for requests. Name is the unescaped text after the last
        ''' "/", used as the local file name, e.g. ".../Mise%20a%20jour.rar" gives "Mise a
        ''' jour.rar". A path with no "/" keeps its whole text, since LastIndexOf gives -1.
        ''' </summary>
        Public Class FileInfo
            Public Sub New(path As String)
                Me.Path = path
                Me.Name = Uri.UnescapeDataString(path.Substring(path.LastIndexOf("/"c) + 1))
            End Sub

            Public ReadOnly Property Path As String
            Public ReadOnly Property Name As String
        End Class

        ''' <summary>
        ''' Start, Pause, Resume and Stop raise StateChanged and CancelRequested directly on their
        ''' caller's thread. The worker raises the other events through Raise, and the final
        ''' StateChanged with Canceled or Completed through Post.
        ''' </summary>
        Public Event StateChanged(sender As Object, e As EventArgs)
        Public Event CalculationFileSizesStarted(sender As Object, e As EventArgs)
        Public Event CalculatingFileSize(sender As Object, fileNumber As Integer)
        Public Event ProgressChanged(sender As Object, e As EventArgs)
        Public Event FileDownloadAttempting(sender As Object, e As EventArgs)
        Public Event FileDownloadStarted(sender As Object, e As EventArgs)
        Public Event Completed(sender As Object, e As EventArgs)
        Public Event CancelRequested(sender As Object, e As EventArgs)
        Public Event DeletingFilesAfterCancel(sender As Object, e As EventArgs)
        Public Event Canceled(sender As Object, e As EventArgs)

        ''' <summary>
        ''' The worker reads Files and LocalDirectory while it runs. Changing Files mid-run makes
        ''' its For Each throw, which ends the run as a cancel.
        ''' </summary>
        Public ReadOnly Property Files As New List(Of FileInfo)
        Public Property LocalDirectory As String = ""
        Public Property SupportsProgress As Boolean
        Public Property DeleteCompletedFilesAfterCancel As Boolean

        ''' <summary>
        ''' These are written through their backing fields only by Start and the worker.
        ''' CurrentFileSize is -1 when the server announces no length.
        ''' </summary>
        Public ReadOnly Property CurrentFile As FileInfo
        Public ReadOnly Property CurrentFileProgress As Long
        Public ReadOnly Property CurrentFileSize As Long
        Public ReadOnly Property DownloadSpeed As Long
        Public ReadOnly Property TotalProgress As Long
        Public ReadOnly Property TotalSize As Long
        Public ReadOnly Property IsBusy As Boolean

        ''' <summary>
        ''' _paused and _cancel drive the Can* properties. The worker waits on _gate before each
        ''' read: Pause resets it, while Resume, Stop and Start set it. _watch times the current
        ''' file for DownloadSpeed.
        ''' </summary>
        Private _paused As Boolean
        Private _cancel As Boolean
        Private ReadOnly _gate As New ManualResetEvent(True)
        Private ReadOnly _watch As New Stopwatch
        Private _context As SynchronizationContext

        Public Sub New(supportsProgress As Boolean)
            Me.SupportsProgress = supportsProgress
        End Sub

        ''' <summary>
        ''' Each method checks its Can* property first, so a call in the wrong state does nothing,
        ''' e.g. a second Pause.
        ''' </summary>
        Public ReadOnly Property CanStart As Boolean
            Get
                Return Not IsBusy
            End Get
        End Property

        Public ReadOnly Property CanStop As Boolean
            Get
                Return IsBusy AndAlso Not _cancel
            End Get
        End Property

        Public ReadOnly Property CanPause As Boolean
            Get
                Return IsBusy AndAlso Not _cancel AndAlso Not _paused
            End Get
        End Property

        Public ReadOnly Property CanResume As Boolean
            Get
                Return IsBusy AndAlso Not _cancel AndAlso _paused
            End Get
        End Property

        Public ReadOnly Property CurrentFilePercentage As Integer
            Get
                Return Percent(CurrentFileProgress, CurrentFileSize)
            End Get
        End Property

        Public ReadOnly Property TotalPercentage As Integer
            Get
                Return Percent(TotalProgress, TotalSize)
            End Get
        End Property

        ''' <summary>
        ''' Multiplying before the integer divide keeps small parts from rounding to 0: 150 of 600
        ''' gives 25, and 700 of 600 is clamped to 100. An unknown or zero size gives 0.
        ''' </summary>
        Private Shared Function Percent(part As Long, whole As Long) As Integer
            If whole <= 0 Then Return 0
            Return CInt(Math.Min(100, part * 100 \ whole))
        End Function

        ''' <summary>Size with binary units in French: "512 o", "1,5 Ko", "2 Mo", "1,25 Go" (current culture's decimal separator).</summary>
        Public Shared Function FormatSizeBinary(size As Long) As String
            Dim units() As String = {"o", "Ko", "Mo", "Go", "To"}
            Dim value As Double = size
            Dim i As Integer = 0
            ' The loop stops at "To", so larger sizes stay in To instead of running past the
            ' array.
            While Math.Abs(value) >= 1024 AndAlso i < units.Length - 1
                value /= 1024
                i += 1
            End While
            Return value.ToString("0.##") & " " & units(i)
        End Function

        Public Sub Start()
            If Not CanStart Then Return
            ' Without a UI context, a plain SynchronizationContext is used. Its Send runs handlers
            ' on the worker, and its Post queues them to the thread pool.
            _context = If(SynchronizationContext.Current, New SynchronizationContext())
            _cancel = False
            _paused = False
            _gate.Set()
            _CurrentFile = Nothing
            _CurrentFileProgress = 0
            _CurrentFileSize = 0
            _DownloadSpeed = 0
            _TotalProgress = 0
            _TotalSize = 0
            _IsBusy = True
            RaiseEvent StateChanged(Me, EventArgs.Empty)
            ' As a background thread, the worker does not keep the process alive if the program
            ' exits mid-download.
            Dim worker As New Thread(AddressOf Work)
            worker.IsBackground = True
            worker.Start()
        End Sub

        Public Sub Pause()
            If Not CanPause Then Return
            _paused = True
            ' The worker blocks before its next read; a read already under way still finishes and
            ' is written.
            _gate.Reset()
            _watch.Stop()
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub [Resume]()
            If Not CanResume Then Return
            _paused = False
            ' The stopwatch restarts before the gate opens, so paused time is left out of
            ' DownloadSpeed.
            _watch.Start()
            _gate.Set()
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub

        Public Sub [Stop]()
            If Not CanStop Then Return
            _cancel = True
            _paused = False
            ' Opening the gate wakes a paused worker so it can see _cancel and leave its loop.
            ' Cleanup and the Canceled event then follow on the worker.
            _gate.Set()
            RaiseEvent CancelRequested(Me, EventArgs.Empty)
            RaiseEvent StateChanged(Me, EventArgs.Empty)
        End Sub

        ' Runs an event raiser on the thread that called Start.
        Private Sub Raise(raiser As Action)
            ' Send blocks the worker until the handler returns, so the handler sees the values
            ' that went with its event.
            _context.Send(Sub(state) raiser(), Nothing)
        End Sub

        Private Sub Work()
            Dim downloaded As New List(Of String)
            Dim partialFile As String = Nothing
            Try
                ' One HEAD request per file sums the announced lengths into TotalSize. A file
                ' without a length adds nothing, so TotalPercentage can reach 100 early. A failed
                ' HEAD throws and cancels the run. Without this pass, TotalSize stays 0 and
                ' TotalPercentage stays 0.
                If SupportsProgress Then
                    Raise(Sub() RaiseEvent CalculationFileSizesStarted(Me, EventArgs.Empty))
                    For i As Integer = 0 To Files.Count - 1
                        If _cancel Then Exit For
                        Dim number As Integer = i + 1
                        Raise(Sub() RaiseEvent CalculatingFileSize(Me, number))
                        Dim request As WebRequest = WebRequest.Create(Files(i).Path)
                        request.Method = "HEAD"
                        Using response As WebResponse = request.GetResponse()
                            If response.ContentLength > 0 Then _TotalSize += response.ContentLength
                        End Using
                    Next
                End If

                ' One 64 KiB buffer (indices 0 to 65535) is reused for every read of every file.
                Dim buffer(65535) As Byte
                For Each file As FileInfo In Files
                    If _cancel Then Exit For
                    _CurrentFile = file
                    _CurrentFileProgress = 0
                    _CurrentFileSize = 0
                    _DownloadSpeed = 0
                    Raise(Sub() RaiseEvent FileDownloadAttempting(Me, EventArgs.Empty))
                    ' Local_Folder creates the folder with this system's separators.
                    ' FileMode.Create overwrites any file of the same name.
                    Dim target As String = Path.Combine(Local_Folder(LocalDirectory), file.Name)
                    Using response As WebResponse = WebRequest.Create(file.Path).GetResponse()
                        _CurrentFileSize = response.ContentLength
                        Raise(Sub() RaiseEvent FileDownloadStarted(Me, EventArgs.Empty))
                        ' From here the target counts as partial, so a failure or cancel deletes
                        ' it.
                        partialFile = target
                        Using input As Stream = response.GetResponseStream(), output As New FileStream(target, FileMode.Create)
                            _watch.Restart()
                            Dim lastRaise As Long = 0
                            Do
                                _gate.WaitOne()
                                If _cancel Then Exit Do
                                Dim count As Integer = input.Read(buffer, 0, buffer.Length)
                                If count = 0 Then Exit Do
                                output.Write(buffer, 0, count)
                                _CurrentFileProgress += count
                                _TotalProgress += count
                                ' Bytes per second over the current file, e.g. 1,048,576 bytes
                                ' after 2000 ms gives 524288.
                                If _watch.ElapsedMilliseconds > 0 Then _DownloadSpeed = CLng(_CurrentFileProgress * 1000 / _watch.ElapsedMilliseconds)
                                ' At most about five ProgressChanged events per second; each file
                                ' gets one more after its loop.
                                If _watch.ElapsedMilliseconds - lastRaise >= 200 Then
                                    lastRaise = _watch.ElapsedMilliseconds
                                    Raise(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                                End If
                            Loop
                        End Using
                    End Using
                    ' A file shorter than announced counts as failed. With an unknown length of
                    ' -1, this check never fires.
                    If _CurrentFileProgress < _CurrentFileSize Then _cancel = True
                    If _cancel Then Exit For
                    downloaded.Add(target)
                    ' The finished file leaves the partial slot and joins the list that a later
                    ' cancel may delete.
                    partialFile = Nothing
                    Raise(Sub() RaiseEvent ProgressChanged(Me, EventArgs.Empty))
                Next
            Catch ex As Exception
                ' Any request, read or write error ends the run as a cancel.
                _cancel = True
            End Try
            _watch.Stop()

            If _cancel Then
                ' The file being written is always deleted. Finished files are deleted only when
                ' DeleteCompletedFilesAfterCancel is set.
                If partialFile IsNot Nothing AndAlso IO.File.Exists(partialFile) Then IO.File.Delete(partialFile)
                If DeleteCompletedFilesAfterCancel Then
                    Raise(Sub() RaiseEvent DeletingFilesAfterCancel(Me, EventArgs.Empty))
                    For Each f As String In downloaded
                        If IO.File.Exists(f) Then IO.File.Delete(f)
                    Next
                End If
            End If
            ' The last events are posted, not sent: the worker ends here, and an error in a handler
            ' (FrmDownloader's Completed runs winrar.exe) then stays on the UI thread instead of ending
            ' the program (Mono's UI thread drops it without a message).
            _IsBusy = False
            ' Copying the flag first lets the queued callback report this run's outcome even if
            ' Start resets _cancel before the callback runs.
            Dim canceledRun As Boolean = _cancel
            _context.Post(Sub(state)
                              RaiseEvent StateChanged(Me, EventArgs.Empty)
                              If canceledRun Then
                                  RaiseEvent Canceled(Me, EventArgs.Empty)
                              Else
                                  RaiseEvent Completed(Me, EventArgs.Empty)
                              End If
                          End Sub, Nothing)
        End Sub

    End Class

End Namespace
