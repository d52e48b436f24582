Imports PrintBill.Bn.Classes
Imports Microsoft.VisualBasic
Imports System
Imports System.ComponentModel
Imports System.Linq
Imports System.Windows.Forms
Partial Public Class FrmDownloader
    Inherits Form
    Private WithEvents downloader As New FileDownloader(False)

    Public Sub btnStart_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStart.Click
        ' A non-empty stored update link replaces whatever is in the text box, so the stored link
        ' is what gets downloaded.
        If My.Settings.str_link_update <> "" Then txtFilesToDownload.Text = My.Settings.str_link_update
        ' The download goes straight to the configured startup path only when auto_update equals
        ' Nothing (its type's default value); otherwise the user picks the target folder.
        If My.Settings.auto_update = Nothing Then
            ' The startup path is created when missing so the downloader has a folder to write
            ' into.
            If (System.IO.Directory.Exists(My.Settings.str_startup_path)) Then
            Else
                System.IO.Directory.CreateDirectory(My.Settings.str_startup_path)
            End If
            With Me.downloader
                ' Clearing first keeps entries from an earlier run from being downloaded again.
                .Files.Clear()
                .LocalDirectory = My.Settings.str_startup_path
                ' Each line of the text box becomes one download entry, in the order the lines
                ' appear.
                For Each line As String In txtFilesToDownload.Lines
                    .Files.Add(New FileDownloader.FileInfo(line))
                Next
                .Start()
            End With
        Else
            Dim fbd As New FolderBrowserDialog
            With Me.downloader
                ' Cancelling the folder dialog leaves the downloader's file list and directory
                ' untouched, and nothing starts.
                If fbd.ShowDialog = Windows.Forms.DialogResult.OK Then
                    .Files.Clear()
                    .LocalDirectory = fbd.SelectedPath
                    For Each line As String In txtFilesToDownload.Lines
                        .Files.Add(New FileDownloader.FileInfo(line))
                    Next
                    .Start()
                End If
            End With
        End If

    End Sub

    Private Sub btnPauze_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnPause.Click
        downloader.Pause()
    End Sub

    Private Sub btnResume_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnResume.Click
        downloader.Resume()
    End Sub

    Private Sub btnStop_Click(ByVal sender As Object, ByVal e As EventArgs) Handles btnStop.Click
        downloader.Stop()
    End Sub

    Private Sub downloader_StateChanged(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.StateChanged
        ' Every state change rebuilds the button states from the downloader's own flags. While a
        ' run is busy, the file list becomes read-only and the progress option cannot be changed.
        btnStart.Enabled = downloader.CanStart
        btnStop.Enabled = downloader.CanStop
        btnPause.Enabled = downloader.CanPause
        btnResume.Enabled = downloader.CanResume
        txtFilesToDownload.ReadOnly = downloader.IsBusy
        cbUseProgress.Enabled = Not downloader.IsBusy
    End Sub

    Private Sub downloader_CalculationFileSizesStarted(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.CalculationFileSizesStarted
        lblStatus.Text = "Calcul de la taille des fichiers..."
    End Sub

    Private Sub downloader_CalculationFileSize(ByVal sender As Object, ByVal fileNumber As Integer) Handles downloader.CalculatingFileSize
        lblStatus.Text = String.Format("Calcul de la taille des fichiers - fichier {0} of {1}", fileNumber, downloader.Files.Count)
    End Sub

    Private Sub downloader_ProgressChanged(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.ProgressChanged
        ' If any assignment below fails, for example a value outside a progress bar's range,
        ' execution skips to the next statement and no error is raised.
        On Error Resume Next
        pBarFileProgress.Value = downloader.CurrentFilePercentage
        ' Remaining time is the unread part of the current file divided by the speed. For example,
        ' a size of 10,000,000 with 4,000,000 already read, at a speed of 2,000,000 per second,
        ' gives 3 passed to GetTime.
        lblFileProgressDetails.Text = String.Format("Téléchargé {0} of {1} ({2}%)", FileDownloader.FormatSizeBinary(downloader.CurrentFileProgress), FileDownloader.FormatSizeBinary(downloader.CurrentFileSize), downloader.CurrentFilePercentage) & vbCrLf & "Taux de transfert :" & String.Format(" {0}/s", FileDownloader.FormatSizeBinary(downloader.DownloadSpeed)) & vbCrLf & "Temps restant : " & GetTime((downloader.CurrentFileSize - downloader.CurrentFileProgress) / downloader.DownloadSpeed)
        ' Total figures exist only when progress support is on, which the cbUseProgress check box
        ' controls.
        If downloader.SupportsProgress Then
            pBarTotalProgress.Value = downloader.TotalPercentage
            lblTotalProgressDetails.Text = String.Format("Téléchargé {0} of {1} ({2}%)", FileDownloader.FormatSizeBinary(downloader.TotalProgress), FileDownloader.FormatSizeBinary(downloader.TotalSize), downloader.TotalPercentage)
            ' While this form is hidden, the main window's title shows the total progress. Once it
            ' is visible again, the title goes back to the plain application title.
            If Not Visible Then
                FrmPrintBill.Text = My.Application.Info.Title & " --- " & lblTotalProgressDetails.Text
            Else
                FrmPrintBill.Text = My.Application.Info.Title
            End If
        End If
    End Sub

    Private Sub downloader_FileDownloadAttempting(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.FileDownloadAttempting
        lblStatus.Text = String.Format("Préparation {0}", downloader.CurrentFile.Path)
    End Sub

    Private Sub downloader_FileDownloadStarted(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.FileDownloadStarted
        lblStatus.Text = String.Format("Téléchargé {0}", downloader.CurrentFile.Path)
        lblFileSize.Text = String.Format("Taille du fichier : {0}", FileDownloader.FormatSizeBinary(downloader.CurrentFileSize))
        lblTargetPath.Text = String.Format("Enregistrement dans {0}\{1}", downloader.LocalDirectory, downloader.CurrentFile.Name)
    End Sub

    Private Sub downloader_Completed(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.Completed
        lblStatus.Text = String.Format("Téléchargement terminé, téléchargé {0} fichiers.", downloader.Files.Count.ToString)
        ' The global parameters are saved and logged before any update step. A failure here
        ' reports the message and returns, so no extraction or install follows.
        Try
            Bn.Classes.ClassCon.Sauve_Param_Global()
            ' A new StreamWriter on this path replaces SauveParam.log in the application folder on
            ' each completion.
            Dim streamwriter3 As New IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            streamwriter3.Write(Bn.Classes.ClassCon.strSauveParam.ToString & Environment.NewLine)
            streamwriter3.Close()
        Catch ex As Exception
            lblStatus.Text = ex.Message
            MessageBox.Show(ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub
        End Try
        ' This uses the same auto_update test as the start button, so only downloads to the
        ' startup path go on to extract and install.
        If My.Settings.auto_update = Nothing Then
            If (System.IO.Directory.Exists(My.Settings.str_startup_path)) Then
            Else
                System.IO.Directory.CreateDirectory(My.Settings.str_startup_path)
            End If
            Dim running_processes As New Process
            running_processes.StartInfo.FileName = "winrar.exe"
            ' WinRAR's "x -y" extracts UPDATE-PRINTBILL.rar with full paths into the startup path
            ' and answers yes to every overwrite prompt.
            running_processes.StartInfo.Arguments = " x -y """ & My.Settings.str_startup_path & "\UPDATE-PRINTBILL.rar"" """ & My.Settings.str_startup_path & """"
            running_processes.StartInfo.WindowStyle = ProcessWindowStyle.Hidden
            running_processes.Start()
            ' Waiting for the extraction ensures the UPDATE-PRINTBILL folder exists before
            ' Install.bat is written into it.
            running_processes.WaitForExit()
            Create_Install_File()
            ' The batch file is launched, and then End stops this process at once. The batch's
            ' five-second timeout comes before xcopy overwrites the files in the startup path.
            Process.Start(My.Settings.str_startup_path & "\UPDATE-PRINTBILL\Install.bat")
            End
        End If
    End Sub
    ''' <summary>
    ''' Writes a batch file that waits 5 seconds, copies the UPDATE folder recursively over the
    ''' startup path with overwrite, restarts the program's executable, and exits. The
    ''' UPDATE-PRINTBILL folder must already exist, which the preceding extraction provides, and any
    ''' earlier Install.bat is replaced.
    ''' </summary>
    Public Sub Create_Install_File()
        Dim pathFileName As String = My.Settings.str_startup_path & "\UPDATE-PRINTBILL\Install.bat"
        Dim file As New IO.StreamWriter(pathFileName)
        file.WriteLine("timeout 5" & vbNewLine & "xcopy /E/Y " & """" & My.Settings.str_startup_path & "\UPDATE-PRINTBILL\UPDATE\*.*"" " & """" & My.Settings.str_startup_path & """" & vbNewLine & "START " & """Priteno PrintBill"" " & """" & My.Settings.str_startup_path & "\Priteno PrintBill.exe" & """" & vbNewLine & "exit")
        file.Close()
    End Sub
    Private Sub downloader_CancelRequested(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.CancelRequested
        lblStatus.Text = "Annulation de téléchargements..."
    End Sub

    Private Sub downloader_DeletingFilesAfterCancel(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.DeletingFilesAfterCancel
        lblStatus.Text = "Annulation de téléchargements - suppression des fichiers..."
    End Sub

    ''' <summary>
    ''' After a cancel, both progress bars and all detail labels are reset to their idle values.
    ''' </summary>
    Private Sub downloader_Canceled(ByVal sender As Object, ByVal e As EventArgs) Handles downloader.Canceled
        lblStatus.Text = "Téléchargement(s) annulé(s)"
        pBarFileProgress.Value = 0
        pBarTotalProgress.Value = 0
        lblFileProgressDetails.Text = "-"
        lblTotalProgressDetails.Text = "-"
        lblFileSize.Text = "-"
        lblTargetPath.Text = "-"
    End Sub

    Private Sub cbUseProgress_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbUseProgress.CheckedChanged
        ' The setting can only change between runs, because the state handler disables this check
        ' box while the downloader is busy.
        downloader.SupportsProgress = cbUseProgress.Checked
    End Sub

    Private Sub cbDeleteCompletedFiles_CheckedChanged(ByVal sender As Object, ByVal e As EventArgs) Handles cbDeleteCompletedFiles.CheckedChanged
        ' This decides whether files that finished downloading are also deleted when a run is
        ' cancelled.
        downloader.DeleteCompletedFilesAfterCancel = cbDeleteCompletedFiles.Checked
    End Sub

    Private Sub BtnExit_Click(ByVal sender As Object, ByVal e As EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub FrmDownloader_Load(ByVal sender As Object, ByVal e As EventArgs) Handles MyBase.Load
        ' This clears any progress text that the progress handler left in the main window's title
        ' while this form was hidden.
        If FrmPrintBill.Text <> My.Application.Info.Title Then
            FrmPrintBill.Text = My.Application.Info.Title
        End If
    End Sub

    ''' <summary>
    ''' SaveMemory runs each time the form gains or loses focus, and any exception it throws is
    ''' discarded.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

End Class
