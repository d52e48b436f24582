' Lets an administrator view and change application settings kept in My.Settings: activation
' state, database location, splash-screen timeout, a number-or-letter choice, bill message,
' multiple bills and automatic update. Load copies each setting into its control, and each
' control's handler writes the setting back and calls Save at once, so there is no separate save
' step. Most on/off settings are plain strings: Nothing or an empty string means one state, and
' any marker text means the other. Apply_Product_Key handles activation and also reconfigures
' FrmPrintBill's header. The database links change the stored path, rebuild the database file, or
' set a flag and restart.
Imports System.IO
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Public Class FrmAdmin
    Private Sub FrmAdmin_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtTitle.Text = My.Application.Info.Title & " " & _
                         String.Format("Version {0}", "{" & My.Application.Info.Version.ToString().Substring(0, 3) & "}") & " " & _
                         My.Application.Info.Copyright
        ' VB compares a string equal to Nothing when it is Nothing or empty, so an unset or blank
        ' key both count as not activated. After that, any key containing "TR" is a trial key.
        If My.Settings.product_key = Nothing Then
            Me.LblVersion.Text = "Application non activée"
            Me.LblVersion.ForeColor = Color.Red
        ElseIf My.Settings.product_key.Contains("TR") = True Then
            Me.LblVersion.Text = "Version d'essai"
            Me.LblVersion.ForeColor = Color.Red
        Else
            Me.LblVersion.Text = "Version finale"
            Me.LblVersion.ForeColor = Color.Green
        End If

        ' An empty stored path means the database sits in the application folder, so the label
        ' shows StartupPath instead.
        If My.Settings.str_db_path = Nothing Then
            Me.LblDBLoacation.Text = Application.StartupPath
        Else
            Me.LblDBLoacation.Text = My.Settings.str_db_path
        End If
        ' Assigning these controls can raise their change handlers, which save the value just read
        ' back to settings.
        Me.NumericUpDown1.Value = My.Settings.splashscreen_timeout
        ' Nothing selects numbers and any stored text selects letters, matching what RDBNumber and
        ' RDBLetter write.
        If My.Settings.mnt_ltr = Nothing Then
            Me.RDBNumber.Checked = True
        Else
            Me.RDBLetter.Checked = True
        End If

        If My.Settings.bill_message = Nothing Then
            Me.LinkMessage.Enabled = False
        Else
            Me.LinkMessage.Enabled = True
        End If

        If My.Settings.multi_bill = Nothing Then
            Me.MultiBillCheckBox.Checked = False
        Else
            Me.MultiBillCheckBox.Checked = True
        End If

        ' This flag is inverted: Nothing means updates are on, and the marker text "auto_update"
        ' means they are off.
        If My.Settings.auto_update = Nothing Then
            Me.AutoUpdateCheckBox.Checked = True
        Else
            Me.AutoUpdateCheckBox.Checked = False
        End If

    End Sub
    Private Sub LinkProductKey_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkProductKey.LinkClicked
        Try
            ' InputBox returns an empty string on Cancel, which Apply_Product_Key rejects by
            ' returning False with no message.
            Dim str_product_key As String = InputBox("SVP insérer la clé de produit", "")
            Apply_Product_Key(str_product_key)
        Catch ex As Exception
        End Try
    End Sub
    ''' <summary>
    ''' Applies a product key with the rule of the "Clé de produit" link; FrmActivation calls it too.
    ''' True when the key was accepted.
    ''' </summary>
    Public Function Apply_Product_Key(ByVal str_product_key As String) As Boolean
        ' Exceptions are swallowed and the function reaches its end without a Return, so it yields
        ' False.
        Try

            ' g stays Nothing unless the key matches one of the two accepted literals. VB turns
            ' the integer 1 into "1" when it is stored in the String.
            Dim g As String = Nothing
            ' A null or empty key returns False at once, with no error message.
            If str_product_key <> Nothing Then
                If str_product_key = "DC28-73CL-NTR9-L490" Then
                    g = 1

                ElseIf str_product_key = "KM15-02KN-ZOR6-A732" Then
                    g = 1
                End If

                If g = "1" Then
                    ' The key is saved before the trial check, so the "TR" test reads the value
                    ' that was just stored.
                    My.Settings.product_key = str_product_key
                    My.Settings.Save()

                    If My.Settings.product_key.Contains("TR") = True Then

                        MsgBox("Application activée,Version d'essai", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Activation")
                        ' This uses FrmPrintBill's default instance, so an open main form switches
                        ' its header layout right away. A trial key shows the activate link and
                        ' sets a fixed 83-pixel title panel. A full key hides them and fills the
                        ' panel.
                        FrmPrintBill.PicBeta.Image = My.Resources.Vbeta
                        FrmPrintBill.LinkActivate.Show()
                        FrmPrintBill.PicBetaActivation.Show()
                        FrmPrintBill.PicPanelTitle.Dock = DockStyle.Top
                        FrmPrintBill.PicPanelTitle.Height = 83
                    Else
                        MsgBox("Application activée,Version finale", MsgBoxStyle.Information + MsgBoxStyle.OkOnly, "Activation")
                        FrmPrintBill.PicBeta.Image = My.Resources.Logo_Priteno_new
                        FrmPrintBill.LinkActivate.Hide()
                        FrmPrintBill.PicBetaActivation.Hide()
                        FrmPrintBill.PicPanelTitle.Dock = DockStyle.Fill
                    End If
                Else
                    MsgBox("vérifier la clé de produit !!!", MsgBoxStyle.Critical + MsgBoxStyle.OkOnly, "Activation")
                    Return False
                End If
            Else
                Return False
            End If


            ' Repeats the label logic from Load so this form shows the new activation state
            ' without reopening.
            If My.Settings.product_key = Nothing Then
                Me.LblVersion.Text = "Application non activée"
                Me.LblVersion.ForeColor = Color.Red
            ElseIf My.Settings.product_key.Contains("TR") = True Then
                Me.LblVersion.Text = "Version d'essai"
                Me.LblVersion.ForeColor = Color.Red
            Else

                Me.LblVersion.Text = "Version finale"
                Me.LblVersion.ForeColor = Color.Green
            End If
            Return True
        Catch ex As Exception
        End Try
    End Function
    Private Sub LinkDatabase_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDatabase.LinkClicked
        Try

            If MsgBox("Etes-vous sûr que vous voulez modifier l'emplacement de la base de données ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Base de données") = MsgBoxResult.Yes Then


                ' Any non-empty value marks the location as due for change. The startup code that
                ' acts on this flag is reached through the restart below.
                My.Settings.edit_db_location = "edit_db_location"
                My.Settings.Save()
                ' The next start reads SauveParam.log back, so the log must carry the flag too.
                ClassCon.Sauve_Param_Global()
                IO.File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log", ClassCon.strSauveParam & Environment.NewLine)

                MsgBox("Pour changer l'emplacement de la base données il faut redémarrer l'application", MsgBoxStyle.Information, "Base de données")
                ' Starts a new copy of this executable, then End ends the current process at once,
                ' with no form closing events.
                Process.Start(IO.Path.Combine(Application.StartupPath, My.Application.Info.AssemblyName & ".exe"))
                End
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
    Private Sub FrmAdmin_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub NumericUpDown1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles NumericUpDown1.ValueChanged
        My.Settings.splashscreen_timeout = Convert.ToInt32(Me.NumericUpDown1.Value)
        My.Settings.Save()
    End Sub

    Private Sub RDBLetter_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDBLetter.CheckedChanged
        My.Settings.mnt_ltr = "mnt_ltr"
        My.Settings.Save()
    End Sub

    Private Sub RDBNumber_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RDBNumber.CheckedChanged

        My.Settings.mnt_ltr = Nothing
        My.Settings.Save()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, MyBase.Deactivate
        Try
            ' Runs on both activation and deactivation. Any failure is ignored so that focus
            ' changes never show an error.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub



    Private Sub LinkMessage_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkMessage.LinkClicked
        My.Settings.bill_message = Nothing
        My.Settings.Save()
        Me.LinkMessage.Enabled = False
    End Sub

    Private Sub LinkSharedDB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSharedDB.LinkClicked
        Try
            Dim folderSharedDB As New FolderBrowserDialog()
            folderSharedDB.Description = "Choisissez l'emplacement de la base de données"
            If folderSharedDB.ShowDialog() = Windows.Forms.DialogResult.OK Then

                ' Trim strips spaces around the chosen folder before it is saved as the database
                ' path.
                Dim strSharedDB As String = Trim(folderSharedDB.SelectedPath)
                My.Settings.str_db_path = strSharedDB
                My.Settings.Save()
            End If
        Catch ex As Exception
            MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The label is refreshed even when the dialog is cancelled or fails, so it always shows
        ' the saved path or the StartupPath fallback.
        If My.Settings.str_db_path = Nothing Then
            Me.LblDBLoacation.Text = Application.StartupPath
        Else
            Me.LblDBLoacation.Text = My.Settings.str_db_path
        End If
    End Sub

    Private Sub LinkReset_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkReset.LinkClicked
        If MsgBox("Etes-vous sûr que vous voulez réinitialiser l'emplacement de la base de données ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Base de données") = MsgBoxResult.Yes Then
            ' Clearing the path makes the application folder the database location again, and the
            ' refresh below shows StartupPath.
            My.Settings.str_db_path = Nothing
            My.Settings.Save()
            If My.Settings.str_db_path = Nothing Then
                Me.LblDBLoacation.Text = Application.StartupPath
            Else
                Me.LblDBLoacation.Text = My.Settings.str_db_path
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub LinkCreateDB_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCreateDB.LinkClicked
        If MsgBox("Etes-vous sûr que vous voulez créer une base de données ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Base de données") = MsgBoxResult.Yes Then
            Try
                ' Writes the embedded PrintBill resource as PrintBill.mdb in the base directory.
                ' Append set to False replaces any existing file there, data included.
                My.Computer.FileSystem.WriteAllBytes(System.AppDomain.CurrentDomain.BaseDirectory & "PrintBill.mdb", My.Resources.PrintBill, False)
                ' The new file is in the application folder, so the custom path is cleared to
                ' point the program at it.
                My.Settings.str_db_path = Nothing
                My.Settings.Save()
                Me.LblDBLoacation.Text = Application.StartupPath

            Catch ex As Exception
                MessageBox.Show(ex.Message, "Base de données", MessageBoxButtons.OK, MessageBoxIcon.Error)
            End Try
        Else
            Exit Sub
        End If
    End Sub

    Private Sub LinkSauveParam_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSauveParam.LinkClicked
        Try
            ' Sauve_Param_Global fills ClassCon.strSauveParam, which is read on the next line, so
            ' it must run first.
            ClassCon.Sauve_Param_Global()

            ' This StreamWriter constructor overwrites SauveParam.log and does not append, so only
            ' the latest snapshot is kept.
            Dim objWriter As New System.IO.StreamWriter(System.AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            objWriter.Write(ClassCon.strSauveParam.ToString & System.Environment.NewLine)
            objWriter.Close()
            MsgBox("Paramètres sauvegardée avec succès", MsgBoxStyle.Information, My.Application.Info.Title)

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

    End Sub


    Private Sub LinkShortCut_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkShortCut.LinkClicked
        DesktopShortcut.CheckShortcut()
    End Sub

    Private Sub AutoUpdateCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles AutoUpdateCheckBox.CheckedChanged
        ' Checked stores Nothing, matching Load, where Nothing means updates are on.
        If Me.AutoUpdateCheckBox.Checked Then
            My.Settings.auto_update = Nothing
            My.Settings.Save()
        Else
            My.Settings.auto_update = "auto_update"
            My.Settings.Save()
        End If
    End Sub

    Private Sub MultiBillCheckBox_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiBillCheckBox.CheckedChanged
        ' Checked stores the marker text, and Load reads any non-empty value as checked.
        If Me.MultiBillCheckBox.Checked Then
            My.Settings.multi_bill = "multi_bill"
            My.Settings.Save()
        Else
            My.Settings.multi_bill = Nothing
            My.Settings.Save()
        End If
    End Sub

    Private Sub TxtStartupPath_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtStartupPath.TextChanged

    End Sub

End Class
