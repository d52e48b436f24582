<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmDownloader
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmDownloader))
        Me.cbDeleteCompletedFiles = New System.Windows.Forms.CheckBox()
        Me.cbUseProgress = New System.Windows.Forms.CheckBox()
        Me.lblFileProgressDetails = New System.Windows.Forms.Label()
        Me.lblTotalProgressDetails = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.pBarFileProgress = New System.Windows.Forms.ProgressBar()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.pBarTotalProgress = New System.Windows.Forms.ProgressBar()
        Me.lblFileSize = New System.Windows.Forms.Label()
        Me.lblTargetPath = New System.Windows.Forms.Label()
        Me.lblStatus = New System.Windows.Forms.Label()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFilesToDownload = New System.Windows.Forms.RichTextBox()
        Me.TmrCount = New System.Windows.Forms.Timer(Me.components)
        Me.Label2 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.btnStop = New System.Windows.Forms.Button()
        Me.btnResume = New System.Windows.Forms.Button()
        Me.btnPause = New System.Windows.Forms.Button()
        Me.btnStart = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'cbDeleteCompletedFiles
        '
        Me.cbDeleteCompletedFiles.AutoSize = True
        Me.cbDeleteCompletedFiles.Checked = True
        Me.cbDeleteCompletedFiles.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbDeleteCompletedFiles.Location = New System.Drawing.Point(26, 394)
        Me.cbDeleteCompletedFiles.Name = "cbDeleteCompletedFiles"
        Me.cbDeleteCompletedFiles.Size = New System.Drawing.Size(258, 17)
        Me.cbDeleteCompletedFiles.TabIndex = 33
        Me.cbDeleteCompletedFiles.Text = "Supprimer tous les téléchargements à l'annulation"
        Me.cbDeleteCompletedFiles.UseVisualStyleBackColor = True
        '
        'cbUseProgress
        '
        Me.cbUseProgress.AutoSize = True
        Me.cbUseProgress.Checked = True
        Me.cbUseProgress.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbUseProgress.Location = New System.Drawing.Point(26, 366)
        Me.cbUseProgress.Name = "cbUseProgress"
        Me.cbUseProgress.Size = New System.Drawing.Size(161, 17)
        Me.cbUseProgress.TabIndex = 32
        Me.cbUseProgress.Text = "Calculer la progression totale"
        Me.cbUseProgress.UseVisualStyleBackColor = True
        '
        'lblFileProgressDetails
        '
        Me.lblFileProgressDetails.Location = New System.Drawing.Point(11, 316)
        Me.lblFileProgressDetails.Name = "lblFileProgressDetails"
        Me.lblFileProgressDetails.Size = New System.Drawing.Size(729, 40)
        Me.lblFileProgressDetails.TabIndex = 27
        Me.lblFileProgressDetails.Text = "-"
        '
        'lblTotalProgressDetails
        '
        Me.lblTotalProgressDetails.Location = New System.Drawing.Point(11, 229)
        Me.lblTotalProgressDetails.Name = "lblTotalProgressDetails"
        Me.lblTotalProgressDetails.Size = New System.Drawing.Size(729, 20)
        Me.lblTotalProgressDetails.TabIndex = 26
        Me.lblTotalProgressDetails.Text = "-"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 264)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(108, 13)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "Progression du fichier"
        '
        'pBarFileProgress
        '
        Me.pBarFileProgress.Location = New System.Drawing.Point(11, 283)
        Me.pBarFileProgress.Name = "pBarFileProgress"
        Me.pBarFileProgress.Size = New System.Drawing.Size(729, 27)
        Me.pBarFileProgress.TabIndex = 24
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 176)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(91, 13)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "Progression totale"
        '
        'pBarTotalProgress
        '
        Me.pBarTotalProgress.Location = New System.Drawing.Point(11, 196)
        Me.pBarTotalProgress.Name = "pBarTotalProgress"
        Me.pBarTotalProgress.Size = New System.Drawing.Size(729, 27)
        Me.pBarTotalProgress.TabIndex = 22
        '
        'lblFileSize
        '
        Me.lblFileSize.ForeColor = System.Drawing.Color.Green
        Me.lblFileSize.Location = New System.Drawing.Point(11, 121)
        Me.lblFileSize.Name = "lblFileSize"
        Me.lblFileSize.Size = New System.Drawing.Size(729, 20)
        Me.lblFileSize.TabIndex = 21
        Me.lblFileSize.Text = "-"
        '
        'lblTargetPath
        '
        Me.lblTargetPath.Location = New System.Drawing.Point(11, 148)
        Me.lblTargetPath.Name = "lblTargetPath"
        Me.lblTargetPath.Size = New System.Drawing.Size(729, 20)
        Me.lblTargetPath.TabIndex = 20
        Me.lblTargetPath.Text = "-"
        '
        'lblStatus
        '
        Me.lblStatus.AutoEllipsis = True
        Me.lblStatus.Location = New System.Drawing.Point(11, 77)
        Me.lblStatus.Name = "lblStatus"
        Me.lblStatus.Size = New System.Drawing.Size(729, 35)
        Me.lblStatus.TabIndex = 19
        Me.lblStatus.Text = "-"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(8, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(108, 13)
        Me.Label1.TabIndex = 18
        Me.Label1.Text = "&Fichiers à télécharger"
        '
        'txtFilesToDownload
        '
        Me.txtFilesToDownload.Enabled = False
        Me.txtFilesToDownload.Location = New System.Drawing.Point(620, 24)
        Me.txtFilesToDownload.Name = "txtFilesToDownload"
        Me.txtFilesToDownload.ReadOnly = True
        Me.txtFilesToDownload.Size = New System.Drawing.Size(120, 45)
        Me.txtFilesToDownload.TabIndex = 17
        Me.txtFilesToDownload.Text = "http://updates.example/Update%204%20PrintBill/UPDATE-PRINTBILL.rar"
        Me.txtFilesToDownload.Visible = False
        '
        'TmrCount
        '
        Me.TmrCount.Enabled = True
        Me.TmrCount.Interval = 1000
        '
        'Label2
        '
        Me.Label2.AutoEllipsis = True
        Me.Label2.Location = New System.Drawing.Point(11, 32)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(729, 35)
        Me.Label2.TabIndex = 35
        Me.Label2.Text = "UPDATE-PRINTBILL"
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Image = My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(584, 419)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(130, 40)
        Me.BtnExit.TabIndex = 34
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'btnStop
        '
        Me.btnStop.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStop.Enabled = False
        Me.btnStop.Image = My.Resources.Resources.cancel32
        Me.btnStop.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStop.Location = New System.Drawing.Point(448, 419)
        Me.btnStop.Name = "btnStop"
        Me.btnStop.Size = New System.Drawing.Size(130, 40)
        Me.btnStop.TabIndex = 31
        Me.btnStop.Text = "&Annuler"
        Me.btnStop.UseVisualStyleBackColor = True
        '
        'btnResume
        '
        Me.btnResume.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnResume.Enabled = False
        Me.btnResume.Image = My.Resources.Resources.resume32
        Me.btnResume.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnResume.Location = New System.Drawing.Point(312, 419)
        Me.btnResume.Name = "btnResume"
        Me.btnResume.Size = New System.Drawing.Size(130, 40)
        Me.btnResume.TabIndex = 30
        Me.btnResume.Text = "&Reprendre"
        Me.btnResume.UseVisualStyleBackColor = True
        '
        'btnPause
        '
        Me.btnPause.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnPause.Enabled = False
        Me.btnPause.Image = My.Resources.Resources.pause32
        Me.btnPause.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnPause.Location = New System.Drawing.Point(176, 419)
        Me.btnPause.Name = "btnPause"
        Me.btnPause.Size = New System.Drawing.Size(130, 40)
        Me.btnPause.TabIndex = 29
        Me.btnPause.Text = "&Pause"
        Me.btnPause.UseVisualStyleBackColor = True
        '
        'btnStart
        '
        Me.btnStart.Cursor = System.Windows.Forms.Cursors.Hand
        Me.btnStart.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.btnStart.Image = My.Resources.Resources.miseajour32
        Me.btnStart.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.btnStart.Location = New System.Drawing.Point(40, 419)
        Me.btnStart.Name = "btnStart"
        Me.btnStart.Size = New System.Drawing.Size(130, 40)
        Me.btnStart.TabIndex = 28
        Me.btnStart.Text = "&Démarrer"
        Me.btnStart.UseVisualStyleBackColor = True
        '
        'FrmDownloader
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(753, 466)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.cbDeleteCompletedFiles)
        Me.Controls.Add(Me.cbUseProgress)
        Me.Controls.Add(Me.btnStop)
        Me.Controls.Add(Me.btnResume)
        Me.Controls.Add(Me.btnPause)
        Me.Controls.Add(Me.btnStart)
        Me.Controls.Add(Me.lblFileProgressDetails)
        Me.Controls.Add(Me.lblTotalProgressDetails)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.pBarFileProgress)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.pBarTotalProgress)
        Me.Controls.Add(Me.lblFileSize)
        Me.Controls.Add(Me.lblTargetPath)
        Me.Controls.Add(Me.lblStatus)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFilesToDownload)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmDownloader"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Gestionnaire de téléchargement"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents cbDeleteCompletedFiles As System.Windows.Forms.CheckBox
    Friend WithEvents cbUseProgress As System.Windows.Forms.CheckBox
    Friend WithEvents btnStop As System.Windows.Forms.Button
    Friend WithEvents btnResume As System.Windows.Forms.Button
    Friend WithEvents btnPause As System.Windows.Forms.Button
    Friend WithEvents btnStart As System.Windows.Forms.Button
    Friend WithEvents lblFileProgressDetails As System.Windows.Forms.Label
    Friend WithEvents lblTotalProgressDetails As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents pBarFileProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents pBarTotalProgress As System.Windows.Forms.ProgressBar
    Friend WithEvents lblFileSize As System.Windows.Forms.Label
    Friend WithEvents lblTargetPath As System.Windows.Forms.Label
    Friend WithEvents lblStatus As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents txtFilesToDownload As System.Windows.Forms.RichTextBox
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents TmrCount As System.Windows.Forms.Timer
    Friend WithEvents Label2 As System.Windows.Forms.Label
End Class
