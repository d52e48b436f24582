Imports System.Globalization
Imports System.IO
Imports System.Net
Imports System.Threading

''' <summary>
''' FileDownloader (FrmDownloader's download manager) against a small HTTP server on 127.0.0.1.
''' </summary>
Public Class DownloaderTests

    ''' <summary>
    ''' Serves the same 2 MB of bytes at every address, in 64 KB pieces; addresses containing "slow" wait 30 ms per piece,
    ''' addresses containing "cut" close the connection after half of them.
    ''' </summary>
    Private Class LocalServer
        Implements IDisposable

        ''' <summary>
        ''' 2 * 1024 * 1024 = 2,097,152 bytes, exactly 32 pieces of 65,536. Each Write in Answer
        ''' therefore stays within the array, and the halfway cut falls on a piece boundary at
        ''' 1,048,576.
        ''' </summary>
        Public ReadOnly Data(2 * 1024 * 1024 - 1) As Byte
        Public ReadOnly BaseUrl As String
        Private ReadOnly listener As New HttpListener

        Public Sub New()
            ' A fixed seed gives the same content on every run; the tests compare downloaded files
            ' with this Data array.
            Dim random As New Random(5)
            random.NextBytes(Data)
            ' Binding a TcpListener to port 0 lets the system choose a free port. It is stopped at
            ' once so that HttpListener can take the same port.
            Dim probe As New Sockets.TcpListener(IPAddress.Loopback, 0)
            probe.Start()
            Dim port As Integer = CType(probe.LocalEndpoint, IPEndPoint).Port
            probe.Stop()
            ' HttpListener prefixes must end with a slash.
            BaseUrl = "http://127.0.0.1:" & port & "/"
            listener.Prefixes.Add(BaseUrl)
            listener.Start()
            Dim loopThread As New Thread(AddressOf Serve)
            ' As a background thread, the serving loop never keeps the test process alive.
            loopThread.IsBackground = True
            loopThread.Start()
        End Sub

        Private Sub Serve()
            ' GetContext blocks until a request arrives. Once Dispose closes the listener it
            ' throws, and the Catch ends the loop.
            While listener.IsListening
                Dim context As HttpListenerContext
                Try
                    context = listener.GetContext()
                Catch
                    Return
                End Try
                ' Each request is answered on a pool thread, so a slow or cut response does not
                ' hold up the next one. context is declared inside the loop, so each lambda
                ' captures its own.
                ThreadPool.QueueUserWorkItem(Sub(state) Answer(context))
            End While
        End Sub

        Private Sub Answer(context As HttpListenerContext)
            Try
                ' Set before the method check so that a HEAD request also gets the full length,
                ' with no body.
                context.Response.ContentLength64 = Data.Length
                If context.Request.HttpMethod <> "HEAD" Then
                    Dim slow As Boolean = context.Request.Url.AbsolutePath.Contains("slow")
                    For i As Integer = 0 To Data.Length - 1 Step 65536
                        ' At i = 1,048,576, after 16 of the 32 pieces, an address containing "cut"
                        ' has its connection aborted. The client then receives fewer bytes than
                        ' the declared length.
                        If i = Data.Length \ 2 AndAlso context.Request.Url.AbsolutePath.Contains("cut") Then
                            context.Response.Abort()
                            Return
                        End If
                        context.Response.OutputStream.Write(Data, i, 65536)
                        ' With the pause, a slow address takes about 32 × 30 ms ≈ 1 s, leaving the
                        ' test time to call Stop partway through the file.
                        If slow Then Thread.Sleep(30)
                    Next
                End If
                context.Response.Close()
            Catch
                ' the client went away (canceled download)
            End Try
        End Sub

        Public Sub Dispose() Implements IDisposable.Dispose
            ' Closing the listener makes the blocked GetContext throw, which ends Serve.
            listener.Close()
        End Sub
    End Class

    Private Shared Function NewFolder() As String
        ' Each test gets its own folder (Guid "N" format: 32 hex digits, no dashes), which it
        ' deletes in its Finally.
        Dim folder As String = Path.Combine(Path.GetTempPath(), "printbill-dl-" & Guid.NewGuid().ToString("N"))
        Directory.CreateDirectory(folder)
        Return folder
    End Function

    <Fact>
    Public Sub DownloadsAWholeFileIntoTheLocalDirectory()
        Dim folder As String = NewFolder()
        Using server As New LocalServer
            Try
                Dim downloader As New FileDownloader(True)
                Dim finished As New ManualResetEvent(False)
                Dim completed As Boolean = False
                ' The events arrive off the test thread. Each handler sets its flag before
                ' signalling, so the value is in place when WaitOne returns.
                AddHandler downloader.Completed, Sub(s, e)
                                                     completed = True
                                                     finished.Set()
                                                 End Sub
                ' Canceled also signals, so a failed download ends the wait at once. The next
                ' assertion then fails instead of waiting out the 30 s.
                AddHandler downloader.Canceled, Sub(s, e) finished.Set()
                downloader.LocalDirectory = folder
                ' The %20 in the path does not reach the file name: the file is expected under the
                ' last segment, UPDATE-PRINTBILL.rar.
                downloader.Files.Add(New FileDownloader.FileInfo(server.BaseUrl & "Update%204/UPDATE-PRINTBILL.rar"))
                downloader.Start()

                Assert.True(finished.WaitOne(30000), "the download did not end within 30 s")
                Assert.True(completed)
                Dim target As String = Path.Combine(folder, "UPDATE-PRINTBILL.rar")
                Assert.Equal(server.Data, File.ReadAllBytes(target))
                ' TotalSize is the 2,097,152 bytes the server declared.
                Assert.Equal(CLng(server.Data.Length), downloader.TotalSize)
                Assert.Equal(100, downloader.TotalPercentage)
                Assert.False(downloader.IsBusy)
            Finally
                Directory.Delete(folder, True)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub StopRaisesCanceledAndDeletesTheFiles()
        Dim folder As String = NewFolder()
        Using server As New LocalServer
            Try
                Dim downloader As New FileDownloader(False)
                ' With this set, first.bin, already complete when Stop is called, must be deleted
                ' too; the empty-folder check depends on it.
                downloader.DeleteCompletedFilesAfterCancel = True
                Dim finished As New ManualResetEvent(False)
                Dim events As New List(Of String)
                Dim partialSeen As Boolean = False
                AddHandler downloader.ProgressChanged, Sub(s, e)
                                                           ' Stop is called only once slow.bin has started and
                                                           ' CanStop allows it. partialSeen records that both
                                                           ' files were on disk at that moment, so the final
                                                           ' empty folder shows they were deleted, not that
                                                           ' they were never written.
                                                           If downloader.CurrentFile.Name = "slow.bin" AndAlso downloader.CurrentFileProgress > 0 AndAlso downloader.CanStop Then
                                                               partialSeen = File.Exists(Path.Combine(folder, "slow.bin")) AndAlso File.Exists(Path.Combine(folder, "first.bin"))
                                                               downloader.Stop()
                                                           End If
                                                       End Sub
                AddHandler downloader.CancelRequested, Sub(s, e) events.Add("CancelRequested")
                AddHandler downloader.DeletingFilesAfterCancel, Sub(s, e) events.Add("DeletingFilesAfterCancel")
                AddHandler downloader.Completed, Sub(s, e)
                                                     events.Add("Completed")
                                                     finished.Set()
                                                 End Sub
                AddHandler downloader.Canceled, Sub(s, e)
                                                    events.Add("Canceled")
                                                    finished.Set()
                                                End Sub
                downloader.LocalDirectory = folder
                downloader.Files.Add(New FileDownloader.FileInfo(server.BaseUrl & "first.bin"))
                downloader.Files.Add(New FileDownloader.FileInfo(server.BaseUrl & "slow.bin"))
                downloader.Start()

                Assert.True(finished.WaitOne(30000), "the download did not end within 30 s")
                Assert.True(partialSeen, "Stop was not called during the second file")
                ' Each event is expected once and in this order, and Completed must not appear.
                Assert.Equal(New String() {"CancelRequested", "DeletingFilesAfterCancel", "Canceled"}, events.ToArray())
                Assert.Empty(Directory.GetFiles(folder))
                Assert.False(downloader.IsBusy)
            Finally
                Directory.Delete(folder, True)
            End Try
        End Using
    End Sub

    <Fact>
    Public Sub AFileCutOffByTheServerRaisesCanceledAndIsDeleted()
        Dim folder As String = NewFolder()
        Using server As New LocalServer
            Try
                Dim downloader As New FileDownloader(False)
                Dim finished As New ManualResetEvent(False)
                Dim ending As String = Nothing
                AddHandler downloader.Completed, Sub(s, e)
                                                     ending = "Completed"
                                                     finished.Set()
                                                 End Sub
                AddHandler downloader.Canceled, Sub(s, e)
                                                    ending = "Canceled"
                                                    finished.Set()
                                                End Sub
                downloader.LocalDirectory = folder
                ' The server aborts cut.bin halfway with no Stop call. The partial file must still
                ' be removed, although DeleteCompletedFilesAfterCancel is not set here.
                downloader.Files.Add(New FileDownloader.FileInfo(server.BaseUrl & "cut.bin"))
                downloader.Start()

                Assert.True(finished.WaitOne(30000), "the download did not end within 30 s")
                Assert.Equal("Canceled", ending)
                Assert.Empty(Directory.GetFiles(folder))
            Finally
                Directory.Delete(folder, True)
            End Try
        End Using
    End Sub

    <Theory>
    <InlineData(0L, "0 o")>
    <InlineData(512L, "512 o")>
    <InlineData(1536L, "1,5 Ko")>
    <InlineData(2621440L, "2,5 Mo")>
    <InlineData(5368709120L, "5 Go")>
    Public Sub FormatSizeBinaryUsesFrenchBinaryUnits(size As Long, expected As String)
        ' In fr-FR the decimal separator is a comma: 1536 = 1.5 × 1024 gives "1,5 Ko", 2621440 =
        ' 2.5 × 1024² gives "2,5 Mo", and 5368709120 = 5 × 1024³ gives "5 Go". The previous
        ' culture is restored in Finally so later tests on this thread keep their own.
        Dim previous As CultureInfo = Thread.CurrentThread.CurrentCulture
        Thread.CurrentThread.CurrentCulture = New CultureInfo("fr-FR")
        Try
            Assert.Equal(expected, FileDownloader.FormatSizeBinary(size))
        Finally
            Thread.CurrentThread.CurrentCulture = previous
        End Try
    End Sub

End Class
