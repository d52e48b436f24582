' Lets the user choose a printer and an interface type, and saves each choice, plus a message
' text, to application settings as soon as it changes. On load it fills the printer list from the
' installed printers and restores the saved printer and type. Changing the type reconfigures
' controls on the FrmPrintBill default instance, so that form's layout follows this one. The links
' open other dialogs modally, and closing the form writes ClassCon's saved parameters to a log
' file next to the executable.
Imports System.IO
Imports System.Drawing.Printing
Imports System.Environment

Public Class FrmPrint
    'Save Session Param in Log File 
    Private Sub FrmPrint_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Try
            ClassCon.Sauve_Param_Global()
            Dim fsSauveParam As StreamWriter
            ' The path-only StreamWriter constructor overwrites the file, so each close keeps only
            ' the latest parameter snapshot; any error is swallowed so closing is never blocked.
            fsSauveParam = New StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            fsSauveParam.Write(ClassCon.strSauveParam.ToString & System.Environment.NewLine)
            fsSauveParam.Close()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub FrmPrint_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Try
            CmbPrinters.Items.Clear()
            For Each printer As String In PrinterSettings.InstalledPrinters
                CmbPrinters.Items.Add(printer)
            Next
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
        ' The saved printer is restored only if it is still installed; otherwise nothing is
        ' selected. Setting SelectedItem raises CmbPrinters_SelectedIndexChanged, which saves the
        ' same value again.
        If My.Settings.printer_default <> Nothing Then
            If CmbPrinters.Items.Contains(My.Settings.printer_default) Then
                CmbPrinters.SelectedItem = My.Settings.printer_default
            End If
        End If

        Try
            ' FindStringExact returns -1 when no item matches. When an item does match, the
            ' selection raises CmbType_SelectedIndexChanged, so FrmPrintBill is switched to the
            ' saved mode during load.
            If My.Settings.str_type <> Nothing Then CmbType.SelectedIndex = CmbType.FindStringExact(My.Settings.str_type)
        Catch ex As Exception
        End Try
    End Sub
    Private Sub CmbPrinters_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPrinters.SelectedIndexChanged
        Try
            ' The early exit avoids saving a printer while the list is still empty.
            If CmbPrinters.Items.Count = 0 Then Exit Sub
            My.Settings.printer_default = CStr(CmbPrinters.SelectedItem)
            My.Settings.Save()
        Catch ex As Exception
            MessageBox.Show(ex.Message, My.Application.Info.Title, MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub LinkDownloadAgencyList_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDownloadAgencyList.LinkClicked
    End Sub

    Private Sub LinkAdmin_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkAdmin.LinkClicked
        FrmConnection.ShowDialog()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try

    End Sub

    Private Sub LinkCompany_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCompany.LinkClicked
        FrmCompany.ShowDialog()
    End Sub

    Private Sub LinkSettingsBill_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkSettingsBill.LinkClicked
        FrmSettingsBill.ShowDialog()
    End Sub

    Private Sub LinkUpdates_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkUpdates.LinkClicked
        ' Access is decided by the role label text on FrmPrintBill; only "Utilisateur" is refused.
        If FrmPrintBill.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical + MsgBoxStyle.ApplicationModal, My.Application.Info.Title)
            Exit Sub
        End If
        ' When FrmPrintBill's caption equals the application title, the update-check dialog opens;
        ' any other caption opens the downloader.
        If FrmPrintBill.Text = My.Application.Info.Title Then
            FrmCheckUpdates.ShowDialog()
            Exit Sub
        End If
        FrmDownloader.ShowDialog()
    End Sub

    Private Sub CmbType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbType.SelectedIndexChanged
        ' Only index 0 selects issuer mode. Any other index, including -1, falls to the Else
        ' branch and sets receiver mode. The chosen label text is also saved in settings so
        ' FrmPrint_Load can restore it.
        If CmbType.SelectedIndex = 0 Then
            FrmPrintBill.LblBenifClt.Text = "&Bénéficiaire :"
            FrmPrintBill.CmbTier.Show()
            FrmPrintBill.CmbClient.Hide()
            FrmPrintBill.CmbAgency.Enabled = True
            FrmPrintBill.CmdClients.Enabled = False
            FrmPrintBill.CmdTiers.Enabled = True
            FrmPrintBill.CmdAgency.Enabled = True
            My.Settings.str_type = "Émetteur"
            My.Settings.Save()
            FrmPrintBill.LblInterface.Text = "Émetteur"
        Else
            FrmPrintBill.LblBenifClt.Text = "&Client :"
            FrmPrintBill.CmbTier.Hide()
            FrmPrintBill.CmbClient.Show()
            FrmPrintBill.CmbAgency.Enabled = False
            FrmPrintBill.CmdClients.Enabled = True
            FrmPrintBill.CmdTiers.Enabled = False
            FrmPrintBill.CmdAgency.Enabled = False
            My.Settings.str_type = "Récepteur"
            My.Settings.Save()
            FrmPrintBill.LblInterface.Text = "Récepteur"
        End If
    End Sub

    Private Sub FrmPrint_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.F12
                ' F12 toggles the type: index 0 becomes 1, and 1 or -1 becomes 0. The change runs
                ' CmbType_SelectedIndexChanged.
                If CmbType.SelectedIndex = 0 Then CmbType.SelectedIndex = 1 Else CmbType.SelectedIndex = 0
                Exit Sub
        End Select
    End Sub

    Private Sub TxtMessage_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMessage.TextChanged
        ' Settings are saved on every keystroke, so the message persists even if the form closes
        ' abnormally.
        My.Settings.str_msg = TxtMessage.Text
        My.Settings.Save()
    End Sub


End Class
