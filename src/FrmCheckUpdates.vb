' Checks online for a newer release of the application and shows the result on this form. Loading
' the form starts a background worker, which waits one second, tests the network and downloads a
' remote text file into the local folder. The completion handler reads that file into the text
' box, deletes it and compares its text with the running version. If the versions differ, Timer2
' makes the update button blink. Clicking the button starts the download on FrmDownloader, and
' Timer1 slides this form off screen before showing that downloader.
Imports System.IO
Imports System.Net
Imports System.ComponentModel
Public Class FrmCheckUpdates
    Private Sub BackgroundWorker1_DoWork(sender As Object, _
               e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        Dim _BackgroundWorker As New BackgroundWorker
        ' Holds the worker thread for one second before the connection check.
        BackgroundProcessLogicMethod(_BackgroundWorker)
        Try
            ' Only an exception from this check ends the work here. A False result still goes on
            ' to the download.
            If My.Computer.Network.IsAvailable AndAlso My.Computer.Network.Ping("www.bing.com") Then
            End If
        Catch ex As Exception
            LogoPictureBox.Image = My.Resources.dislike128
            Me.BtnUpdate.Hide()
            Me.TextUpdates.Text = "Pas de connexion internet."
            Exit Sub
        End Try
        Try
            Dim client As New WebClient()
            ' Saves the remote file under a fixed name, which the completion handler reads and
            ' deletes.
            client.DownloadFile(My.Settings.str_link_check, IO.Path.Combine(Local_Folder(My.Settings.str_startup_path), "Check_Updates_PrintBill.LOG"))
        Catch ex As Exception
            ' An error with this message prefix is ignored and leaves no file. The text box then
            ' still shows the waiting message, which lacks "Version", so completion reports no
            ' connection.
            If ex.Message.StartsWith("Le nom distant") Then
                Exit Try
            End If
            LogoPictureBox.Image = My.Resources.dislike128
            Me.BtnUpdate.Hide()
            Me.TextUpdates.Text = ex.Message
            Exit Sub
        End Try
    End Sub
    ''' <summary>
    ''' Blocks the calling thread for one second and returns 0 in every case.
    ''' </summary>
    Function BackgroundProcessLogicMethod(ByVal bw As BackgroundWorker) As Short
        Threading.Thread.Sleep(1000)
        Return 0
    End Function
    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Try
            If IO.File.Exists(IO.Path.Combine(Local_Folder(My.Settings.str_startup_path), "Check_Updates_PrintBill.LOG")) = True Then
                TextUpdates.Text = Nothing
                ' Reads the file with the system default encoding and appends each line plus a
                ' newline.
                Dim objReader As New IO.StreamReader(IO.Path.Combine(Local_Folder(My.Settings.str_startup_path), "Check_Updates_PrintBill.LOG"), System.Text.Encoding.Default)
                Do While objReader.EndOfStream = False
                    TextUpdates.Text = TextUpdates.Text & objReader.ReadLine & vbNewLine
                Loop
                objReader.Close()
                ' The file is deleted after reading, so a later check cannot read stale content.
                IO.File.Delete(IO.Path.Combine(Local_Folder(My.Settings.str_startup_path), "Check_Updates_PrintBill.LOG"))
            End If
            ' Any text without "Version" is taken to mean that the download failed.
            If TextUpdates.Text.Contains("Version") Then
                If TextUpdates.Text.Contains($"Version {("{" + My.Application.Info.Version.ToString.Substring(0, 3) + "}")}") Then
                    LogoPictureBox.Image = My.Resources.like128
                    Me.BtnUpdate.Hide()
                    Me.TextUpdates.Text = "C'est la version la plus récente."
                Else
                    ' Starts the button blinking to draw attention to the available update.
                    Me.Timer2.Start()
                    LogoPictureBox.Image = My.Resources.like128
                    Me.BtnUpdate.Show()
                End If
            Else
                LogoPictureBox.Image = My.Resources.dislike128
                Me.BtnUpdate.Hide()
                Me.TextUpdates.Text = "Pas de connexion internet."
            End If
        Catch ex As Exception
            ' File.Delete does not throw when the file is absent, so this cleanup is harmless
            ' after an early failure.
            IO.File.Delete(IO.Path.Combine(Local_Folder(My.Settings.str_startup_path), "Check_Updates_PrintBill.LOG"))
            MsgBox(ex.Message, MsgBoxStyle.Information, My.Application.Info.Title)
        End Try
    End Sub
    Private Sub FrmCheckUpdates_FormClosing(sender As Object, _
        e As System.Windows.Forms.FormClosingEventArgs) _
        Handles Me.FormClosing
        ' Stops the blinking and restores the normal image, so the button looks the same the next
        ' time the form opens.
        Me.Timer2.Stop()
        Me.BtnUpdate.Image = My.Resources.miseajour32
    End Sub

    Private Sub FrmCheckUpdates_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Control.CheckForIllegalCrossThreadCalls = False
        Me.BtnUpdate.Hide()
        LogoPictureBox.Image = My.Resources.animatedcat_updates
        Me.TextUpdates.Text = "Veuillez patientez,vérification des mises à jour en cours..."
        'Set the title for the check update
        Me.LabelProductName.Text = My.Application.Info.Title
        'Set the version for the check update
        Me.LabelVersion.Text = $"Version {("{" + My.Application.Info.Version.ToString.Substring(0, 3) + "}")}"

        'Set the copyright year for the check update
        Me.LabelCopyright.Text = My.Application.Info.Copyright

        'Set the company name for the check update
        Me.LabelCompanyName.Text = My.Application.Info.CompanyName

        'Set the Description for the check update
        Me.TextBoxDescription.Text = My.Application.Info.Description
        ' Runs DoWork on a worker thread, and RunWorkerCompleted updates the form afterwards.
        Me.BackgroundWorker1.RunWorkerAsync(2000)

    End Sub

    Private Sub BtnUpdate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnUpdate.Click
        ' Calls the downloader's start handler directly, then begins the slide-out animation.
        FrmDownloader.btnStart_Click(Nothing, Nothing)
        Timer1.Start()
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Me.Location = New Drawing.Point(Me.Location.X - 10, Me.Location.Y)
        ' Stops once the whole form is past the left edge. For a width of 400, this happens when X
        ' drops below -400.
        If Me.Location.X < (Me.Size.Width * -1) Then
            Timer1.Stop()
            Me.Close()
            ' Shows the downloader modally, with FrmPrintBill as its owner.
            FrmDownloader.ShowDialog(FrmPrintBill)
        End If
    End Sub
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Any exception is swallowed, so changes of focus never surface an error.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' Holds the blink phase for Timer2: 0 means the light image comes next.
    ''' </summary>
    Dim j As Integer
    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        If j = 0 Then
            Me.BtnUpdate.Image = My.Resources.miseajourlight32
            j = 1
        Else
            j = 0
            Me.BtnUpdate.Image = My.Resources.miseajour32
        End If
    End Sub
End Class
