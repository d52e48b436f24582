' Runs the main bill-printing window. On load it fills the client, company, tier and agency
' tables, restores saved defaults, and shows either the beneficiary picker or the client picker
' according to the saved type. Each edit of the amount sets strInsert and calls Envoyer, which
' writes the amount in words using the culture separator held in Sep. BtnPrint_Click checks the
' printer, amount, party, dates and installment count, then either prints one bill after inserting
' it or hands off to Print_Multi_Bill. Closing the form saves and logs the global parameters, then
' ends the application.
Imports CloudToolkitN6
Imports CloudToolkitN6.MathematicsL

Imports System.Math

Imports System.Drawing.Printing
Imports System.Windows.Forms
Imports System.Drawing
Imports System.Runtime.InteropServices
Imports System.Security
Imports System.Threading
Imports System.IO
Imports System.Data.Odbc
Imports System.Data.SqlClient
Imports System.Data.OleDb
Imports System.Object


Partial Public Class FrmPrintBill
    Inherits System.Windows.Forms.Form

    'Listing: FrmPrintBill
    Private Sub FrmPrintBill_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Any failure while saving or logging is swallowed, so the application still exits.
        Try
            Call Sauve_Param_Global()
            ' The log sits beside the executable, and this StreamWriter overwrites it on each
            ' close, so it keeps only the last saved parameters.
            Dim strbw As New StreamWriter(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log")
            strbw.Write(strSauveParam.ToString & Environment.NewLine)
            strbw.Close()
        Catch ex As Exception
        End Try
        ' Ends the whole application, not only this form. Mono's Application.Exit closes this form
        ' again, so the handler is taken off first.
        RemoveHandler Me.FormClosing, AddressOf FrmPrintBill_FormClosing
        Application.Exit()
    End Sub

    Private Sub FrmPrintBill_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblClientTableAdapter.Fill(Me.PrintBillDataSet.TblClient)
        ' The company list is narrowed to the name picked at login; single quotes are doubled so
        ' that an apostrophe in the name cannot break the filter expression.
        Me.TblSocieteBindingSource.Filter = "Lib_Soc ='" & LoginForm.CmbCompany.Text.Replace("'", "''") & "'"
        Me.TblSocieteTableAdapter.Fill(Me.PrintBillDataSet.TblSociete)
        Me.Text = My.Application.Info.Title
        Me.TxtTitle.Text = My.Application.Info.Title & " " & String.Format("Version {0}", "{" & CStr(My.Application.Info.Version.ToString.Substring(0, 3)) & "}")
        Me.TxtCopyright.Text = My.Application.Info.Copyright
        Me.TblTierTableAdapter.Fill(Me.PrintBillDataSet.TblTier)
        Me.TblAgencyTableAdapter.Fill(Me.PrintBillDataSet.TblAgency)
        Me.LblDateTime.Text = Today.ToLongDateString.ToUpper & " - " & TimeOfDay.ToShortTimeString
        ' Envoyer and BtnPrint_Click swap "." and "," for Sep before their numeric checks and
        ' conversions.
        Sep = System.Windows.Forms.Application.CurrentCulture.NumberFormat.NumberDecimalSeparator
        ' Envoyer passes these three values unchanged to EnTexte.
        Py = 0
        Monnaie = 2
        DCI = 1
        If My.Settings.single_multi_bill = Nothing Then
            Me.SingleBillRB.Checked = True
        Else
            Me.MultiBillRB.Checked = True
        End If
        CmbPeriodicity.SelectedIndex = 0
        ' version de teste
        If My.Settings.product_key.Contains("TR") Then
            Me.PicBeta.Image = My.Resources.Vbeta
            Me.LinkActivate.Show()
            Me.PicBetaActivation.Show()
        Else
            Me.PicBeta.Image = My.Resources.Logo_Priteno_new
            Me.PicPanelTitle.Dock = DockStyle.Fill
        End If
        ' FindStringExact returns -1 when the saved name is no longer listed, which leaves the
        ' combo unselected; the Try keeps a bad setting from stopping the load.
        Try
            If My.Settings.default_agency <> Nothing Then CmbAgency.SelectedIndex = Me.CmbAgency.FindStringExact(My.Settings.default_agency)
        Catch ex As Exception
        End Try
        Try
            If My.Settings.default_tier <> Nothing Then CmbTier.SelectedIndex = Me.CmbTier.FindStringExact(My.Settings.default_tier)
        Catch ex As Exception
        End Try
        Try
            If My.Settings.default_client <> Nothing Then CmbClient.SelectedIndex = Me.CmbClient.FindStringExact(My.Settings.default_client)
        Catch ex As Exception
        End Try
        ' On first run a default layout model is written and saved, so later reads find an id.
        If My.Settings.id_param = Nothing Then
            My.Settings.id_param = "1"
            My.Settings.lib_param = "Modèle 1"
            My.Settings.Save()
        End If
        ' The saved type decides which party is asked for. As issuer, the beneficiary list and
        ' agency are used; otherwise only the client list is used. BtnPrint_Click validates the
        ' same fields with the same test.
        If My.Settings.str_type = "Émetteur" Then
            Me.LblBenifClt.Text = "&Bénéficiaire :"
            Me.CmbTier.Show()
            Me.CmbClient.Hide()
            Me.CmbAgency.Enabled = True
            Me.CmdClients.Enabled = False
            Me.CmdTiers.Enabled = True
            Me.CmdAgency.Enabled = True
        Else
            Me.LblBenifClt.Text = "&Client :"
            Me.CmbTier.Hide()
            Me.CmbClient.Show()
            Me.CmbAgency.Enabled = False
            Me.CmdClients.Enabled = True
            Me.CmdTiers.Enabled = False
            Me.CmdAgency.Enabled = False
        End If
        strGlobalXY = My.Settings.str_globalxy.ToString.Split("/")
    End Sub

    Sub Envoyer()
        Dim Montant As String
        Dim out() As String
        ' When mnt_ltr is unset, only the part before "." is spelled out and StrDec is appended
        ' after Get_Dec; "125.750" gives Montant "125". When it is set, the whole amount is
        ' converted, so with Sep "," it becomes "125,750".
        If My.Settings.mnt_ltr = Nothing Then
            out = Me.TxtMontant.Text.Split(".")
            Montant = Replace(out(0), ".", Sep)
        Else
            Montant = (Replace(Me.TxtMontant.Text, ".", Sep))
        End If
        ' Commas are also mapped to Sep, so either separator is accepted in any culture.
        Montant = (Replace(Montant, ",", Sep))
        ' Empty or non-numeric text clears the words instead of letting CDbl raise an error.
        If Not IsNumeric(Montant) Then
            Me.TxtMontantLetter.Text = ""
            Exit Sub
        End If

        If My.Settings.mnt_ltr = Nothing Then
            Get_Dec()
            Me.TxtMontantLetter.Text = EnTexte(CDbl(Montant), Py, Monnaie, DCI) & StrDec
        Else
            Me.TxtMontantLetter.Text = EnTexte(CDbl(Montant), Py, Monnaie, DCI)
        End If
        ' Errors from giving focus back are ignored.
        On Error Resume Next
        Me.TxtMontant.Focus()
    End Sub

    Public Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        If My.Settings.printer_default = Nothing Then
            MsgBox("Vous devez choisir l'imprimante !!!", MsgBoxStyle.Information, My.Application.Info.Title)
            Exit Sub
        End If
        ' Printing stops on empty text, on a value that Val reads as zero, or on text that is not
        ' numeric once "." is mapped to Sep.
        If Me.TxtMontant.Text = Nothing Or Val(TxtMontant.Text) = "0" Or Not IsNumeric(Replace(TxtMontant.Text, ".", Sep)) Then
            MsgBox("Ajouter le montant", MsgBoxStyle.Information, My.Application.Info.Title)
            Me.TxtMontant.Focus()
            Exit Sub
        End If
        If My.Settings.str_type = "Émetteur" Then
            If Me.CmbAgency.Text = Nothing Then
                MsgBox("Ajouter l'agence", MsgBoxStyle.Information, My.Application.Info.Title)
                Me.CmbAgency.Focus()
                Exit Sub
            End If
            If Me.CmbTier.Text = Nothing Then
                MsgBox("Ajouter le bénéficiaire", MsgBoxStyle.Information, My.Application.Info.Title)
                Me.CmbTier.Focus()
                Exit Sub
            End If
        Else
            If Me.CmbClient.Text = Nothing Then
                MsgBox("Ajouter le client", MsgBoxStyle.Information, My.Application.Info.Title)
                Me.CmbClient.Focus()
                Exit Sub
            End If
        End If
        Dim nombreJours As Integer
        Dim DateBill As Date
        Dim DateEch As Date
        Try
            ' ToShortDateString drops the time of day, so only whole days are compared: a due date
            ' equal to the bill date gives 0 and passes, while the day before gives -1 and is
            ' refused. Errors in this check are swallowed and printing goes on.
            DateBill = CDate(Me.DTPDate.Value.ToShortDateString)
            DateEch = CDate(Me.DTPEch.Value.ToShortDateString)
            nombreJours = DateEch.Subtract(DateBill).TotalDays
            If nombreJours < 0 Then
                MsgBox("Vérifier la date", MsgBoxStyle.Information, My.Application.Info.Title)
                Me.DTPDate.Focus()
                Exit Sub
            End If
        Catch ex As Exception
        End Try

        If Me.SingleBillRB.Checked = True Then
        Else
            If Me.TxtNbrEch.Text = Nothing Then
                MsgBox("Ajouter le nombre d'échéances", MsgBoxStyle.Information, My.Application.Info.Title)
                Me.TxtNbrEch.Focus()
                Exit Sub
            End If
            ' Multiple installments need a numeric count above one, so "1" or "abc" is refused.
            If Not IsNumeric(Me.TxtNbrEch.Text) OrElse CDbl(Me.TxtNbrEch.Text) <= 1 Then
                MsgBox("Nombre d'échéances insuffisant", MsgBoxStyle.Information, My.Application.Info.Title)
                Me.TxtNbrEch.Focus()
                Exit Sub
            End If
        End If
        'version de teste
        If My.Settings.product_key.Contains("TR") Then
            ' In the trial build the stored bills in TblBill are counted through the shared
            ' command and connection. With 7 stored, the message says 13 remain; from 20 on,
            ' printing is refused.
            Dim num As Integer = 0
            With mycommand
                .Connection = sqlcon
                .CommandText = "select COUNT(idbill) from TblBill"

                SQLread = mycommand.ExecuteReader
                While SQLread.Read
                    num = SQLread.Item(0)
                End While
                SQLread.Close()
            End With
            If num >= "20" Then
                MsgBox("Version d'essai,Vous pouvez pas ajouter d'autres lettres de change", MsgBoxStyle.Information, "Information")
                Exit Sub
            Else
                MsgBox("Version d'essai,Il reste " & CStr(20 - num) & " lettre(s) de change", MsgBoxStyle.Information, "Information")
            End If
        End If
        ' end version de teste 
        If Me.SingleBillRB.Checked = True Then
            If MsgBox("Etes-vous sûr que vous voulez imprimer la lettre de change ?", vbQuestion + MsgBoxStyle.YesNo, My.Application.Info.Title) = MsgBoxResult.Yes Then
                If My.Settings.bill_message = Nothing Then
                    FrmMessage.ShowDialog()
                End If
                Me.Refresh()
                If FrmBillPreview.Visible = True Then
                    FrmBillPreview.Refresh()
                End If
                ' Replacing a lone separator fires TxtMontant_TextChanged, which sets strInsert
                ' and refreshes the words.
                If Me.TxtMontant.Text = Sep Then
                    Me.TxtMontant.Text = "0" & Sep
                ElseIf Not IsNumeric(Trim(Me.TxtMontant.Text)) Then
                    If Len(Me.TxtMontant.Text) < 1 Then
                    Else
                    End If
                End If
                ' The bill and its words take the amount rounded to millimes, as the figure is printed.
                Dim N As Decimal = Replace(Me.TxtMontant.Text, ".", Sep)
                ' The write-back uses "." as separator, e.g. 12.34567 becomes "12.346"; it fires
                ' TextChanged again, and Envoyer is then called explicitly to spell the rounded
                ' figure.
                If N <> Decimal.Round(N, 3) Then Me.TxtMontant.Text = Decimal.Round(N, 3).ToString("f3", Globalization.CultureInfo.InvariantCulture)
                Call Envoyer()
                ' StandardPrintController prints without the progress dialog that the default
                ' controller shows.
                Dim c As New System.Drawing.Printing.StandardPrintController()
                Me.PrintBill.PrintController = c
                Me.PrintBill.PrinterSettings.PrinterName = My.Settings.printer_default
                Dim ts As New System.Drawing.Printing.PaperSize
                ts.PaperName = PaperKind.MonarchEnvelope
                Me.PrintBill.PrinterSettings.DefaultPageSettings.PaperSize = ts
                Me.PrintBill.DefaultPageSettings.Landscape = True
                ' strInsert is set by every amount edit and cleared here, so printing the same
                ' amount again inserts no second bill. Insert_Bill runs before Print, so the
                ' record exists even if printing then fails.
                If strInsert = True Then
                    Insert_Bill()
                    strInsert = False
                End If
                Me.PrintBill.Print()
            Else
                Exit Sub
            End If
        Else
            ' Multi-installment bills pass the checks above but are printed by Print_Multi_Bill,
            ' without the confirmation asked for single bills.
            Print_Multi_Bill()
        End If
    End Sub

    Private Sub TxtMontant_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMontant.TextChanged
        ' Any edit marks the amount as a new bill to insert at the next print.
        strInsert = True
        If Me.TxtMontant.Text = Sep Then
            ' A lone separator becomes "0" plus Sep with the caret at the end. The assignment
            ' re-enters this handler once, and because "0," no longer equals Sep, it stops there.
            Me.TxtMontant.Text = "0" & Sep
            Me.TxtMontant.SelectionStart = Me.TxtMontant.Text.Length
        ElseIf Not IsNumeric(Trim(Me.TxtMontant.Text)) Then
            If Len(Me.TxtMontant.Text) < 1 Then
            Else
            End If
        End If
        ' The words are refreshed on every keystroke.
        Call Envoyer()
    End Sub

End Class
