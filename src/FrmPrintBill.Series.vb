' Handles the single versus multi-installment modes of a bill printing form and builds the
' installment schedule for the multi mode. The radio-button handlers store the chosen mode in
' My.Settings, swap labels and visible inputs, and Enter keys move focus through date, count,
' periodicity and first due date. Print_Multi_Bill splits the amount into installments. For each
' one it sets the shared fields str_Mnt, Sep, Py, Monnaie and DCI, then calls Envoyer_Multi_Bill,
' which reads them and leaves the amount in words in str_total. Get_Dec_Multi_Bill supplies the
' millimes suffix through StrDec, so both depend on str_Mnt being set first.
Imports CloudToolkitN6.CCCIS
Imports System.Drawing.Printing
Imports Microsoft.Reporting.WinForms
Partial Public Class FrmPrintBill
    Inherits System.Windows.Forms.Form

    Private Sub DTPDate_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DTPDate.KeyDown
        ' Enter jumps to the delay box in single mode and to the installment count in multi mode,
        ' matching the fields each mode shows.
        Select Case e.KeyCode
            Case Keys.Enter
                If SingleBillRB.Checked = True Then
                    TxtDelai.Focus()
                Else
                    TxtNbrEch.Focus()
                End If
        End Select
    End Sub
    Private Sub SingleBillRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SingleBillRB.CheckedChanged
        strInsert = True
        ' An empty setting marks single mode, while the multi handler stores a non-empty marker;
        ' Save keeps the choice for the next session.
        My.Settings.single_multi_bill = Nothing
        My.Settings.Save()
        LblMnt.Text = "&Montant :"
        LblEch.Text = "&Échéance :"
        LblNbrEch.Hide()
        TxtNbrEch.Hide()
        LblPeriodicity.Hide()
        CmbPeriodicity.Hide()
        LblDelai.Show()
        TxtDelai.Show()
        BtnPreviewBill.Enabled = True
    End Sub
    Private Sub MultiBillRB_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MultiBillRB.CheckedChanged
        strInsert = True
        My.Settings.single_multi_bill = "single_multi_bill"
        My.Settings.Save()
        LblMnt.Text = "&Montant Global :"
        LblEch.Text = "&1ère Échéance :"
        LblNbrEch.Show()
        TxtNbrEch.Show()
        LblPeriodicity.Show()
        CmbPeriodicity.Show()
        LblDelai.Hide()
        TxtDelai.Hide()
        BtnPreviewBill.Enabled = False
    End Sub
    Private Sub TxtNbrEch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNbrEch.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                CmbPeriodicity.Focus()
        End Select
    End Sub
    Private Sub CmbPeriodicity_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbPeriodicity.KeyDown

        Select Case e.KeyCode
            Case Keys.Enter
                DTPEch.Focus()
        End Select
    End Sub

    Private Sub Print_Multi_Bill()
        FrmMultiBill.LVMultiBill.Items.Clear()
        Dim total_NewOp As DateTime
        Dim total_int_st As Decimal
        Dim int_st As Decimal
        Dim d_temp As Decimal
        Dim temp As Decimal
        ' CDec follows the current culture, so a typed dot is turned into the culture's decimal
        ' separator before parsing.
        temp = CDec(Replace(TxtMontant.Text.ToString, ".", Sep, 1, -1, CompareMethod.Binary))

        FrmMultiBill.TxtMnt.Text = Decimal.Round(temp, 3).ToString("f3")
        FrmMultiBill.TxtDate.Text = DTPDate.Value.ToLongDateString

        If My.Settings.str_type = "Émetteur" Then
            FrmMultiBill.LblBenifClt.Text = "&Bénéficiaire"
            FrmMultiBill.TxtBeneficiaire.Text = CmbTier.Text
        Else
            FrmMultiBill.LblBenifClt.Text = "&Client"
            FrmMultiBill.TxtBeneficiaire.Text = CmbClient.Text
        End If

        If My.Settings.str_type = "Émetteur" Then
            FrmMultiBill.TxtAgency.Text = CmbAgency.Text
        Else
            FrmMultiBill.TxtAgency.Text = strBank
        End If
        FrmMultiBill.TxtComment.Text = TxtComment.Text
        For j As Integer = 0 To TxtNbrEch.Text - 1

            ' Each installment is the amount divided by the count, rounded to three decimals. The
            ' rounded values are summed so the last installment can absorb the rounding gap.
            int_st = temp / TxtNbrEch.Text
            int_st = CDec(Decimal.Round(int_st, 3).ToString("f3"))
            total_int_st = total_int_st + int_st
            ' Index 0 steps monthly, 1 every 15 days and 2 every 10 days, counted from the first
            ' due date; with 15 days the third installment (j = 2) falls 30 days after it.
            If CmbPeriodicity.SelectedIndex = 0 Then
                total_NewOp = DTPEch.Value.AddMonths(j)
            ElseIf CmbPeriodicity.SelectedIndex = 1 Then
                total_NewOp = DTPEch.Value.AddDays(j * 15)
            ElseIf CmbPeriodicity.SelectedIndex = 2 Then
                total_NewOp = DTPEch.Value.AddDays(j * 10)
            End If
            ' Worked case: 100 over 3 gives 33.333 each, for a total of 99.999. d_temp is then
            ' 0.001, and the last installment becomes 33.334, so the schedule adds up to the exact
            ' amount.
            If j = TxtNbrEch.Text - 1 Then
                d_temp = temp - total_int_st
                Sep = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator
                Py = 0
                Monnaie = 2
                DCI = 1
                ' The amount is rewritten with a dot as separator, the form that
                ' Envoyer_Multi_Bill and Get_Dec_Multi_Bill split on.
                str_Mnt = Replace(Decimal.Round(int_st + d_temp, 3).ToString("f3"), ",", ".", 1, -1, CompareMethod.Binary)
                ' An amount reduced to a bare separator gets a leading zero.
                If str_Mnt = Sep Then str_Mnt = "0" & Sep
                Envoyer_Multi_Bill()
                With FrmMultiBill.LVMultiBill
                    .Items.Add(Decimal.Round(int_st + d_temp, 3).ToString("f3"))
                    ' Each row holds the figure, then the amount in words from str_total, then the
                    ' due date.
                    With .Items(.Items.Count - 1).SubItems
                        .Add(str_total)
                        .Add(total_NewOp.ToShortDateString)
                    End With
                End With
            Else
                Sep = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator
                Py = 0
                Monnaie = 2
                DCI = 1
                ' Here the Decimal is turned into text with the current culture before any comma
                ' is replaced by a dot.
                str_Mnt = Replace(int_st, ",", ".", 1, -1, CompareMethod.Binary)
                If str_Mnt = Sep Then str_Mnt = "0" & Sep
                Envoyer_Multi_Bill()
                With FrmMultiBill.LVMultiBill
                    .Items.Add(int_st)
                    With .Items(.Items.Count - 1).SubItems
                        .Add(str_total)
                        .Add(total_NewOp.ToShortDateString)
                    End With
                End With
            End If

        Next
        ' Every row gets the first image of the list view's image list before the dialog is shown
        ' modally.
        If Not FrmMultiBill.LVMultiBill.Items.Count = 0 Then

            For Each itm As ListViewItem In FrmMultiBill.LVMultiBill.Items
                itm.ImageIndex = 0
            Next
        End If
        FrmMultiBill.ShowDialog()

    End Sub
    Sub Envoyer_Multi_Bill()
        Dim num As String
        ' Without the mnt_ltr setting, only the integer part before the dot is spelled out and the
        ' millimes are appended as digits. With it, the whole amount, separator included, goes to
        ' EnTexte.
        If My.Settings.mnt_ltr = Nothing Then
            Dim Strarray() As String
            Strarray = str_Mnt.Split(".")
            num = Replace(Strarray(0), ".", Sep)
        Else
            num = Replace(str_Mnt, ".", Sep)
        End If
        num = Replace(num, ",", Sep)

        If My.Settings.mnt_ltr = Nothing Then
            ' For "33.334" this gives num "33" and a str_total ending in " 334 MILLIMES".
            Get_Dec_Multi_Bill()
            str_total = EnTexte(num, Py, Monnaie, DCI) & StrDec
        Else
            str_total = EnTexte(num, Py, Monnaie, DCI)
        End If
        On Error Resume Next
    End Sub
    Sub Get_Dec_Multi_Bill()
        'on récupère dans une chaine, le numérique Dec de la variable str_Mnt qui
        'contient le montant en latin
        'On exploite ensuite la chaine précédente et la traiter

        'première étape consiste à diviser la chaine str_Mnt en deux variables, la première doit
        'contenir les entiers, la deuxième doit contenir les décimaux

        StrDec = Nothing
        Dim tableauStr() As String
        Dim tabChar() As Char
        Dim StrStop As Integer

        'on divise la chaine sur le char "."
        If str_Mnt.Contains(".") Then
            tabChar = "."
            tableauStr = str_Mnt.Split(tabChar)
            'si la partie des décimaux sont superieurs à zero alors on continue sinon on arrete le traitement
            If tableauStr(1) = Nothing OrElse Val(tableauStr(1)) = "0" Then
                StrStop = 0
            Else
                StrStop = 1
            End If
            'on save les décimaux 
            If StrStop <> 0 Then
                ' The decimal part is padded to three digits, so "5" reads as 500 millimes.
                ' Exactly one millime takes the singular, and Substring drops any digits past the
                ' third.
                If tableauStr(1).PadRight(3, "0") = "001" Then
                    StrDec = " " & tableauStr(1).PadRight(3, "0").Substring(0, 3) & " MILLIME"
                Else
                    StrDec = " " & tableauStr(1).PadRight(3, "0").Substring(0, 3) & " MILLIMES"
                End If
            End If
        End If
    End Sub
    Private Sub TxtNbrEch_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtNbrEch.KeyPress
        Dim iAsc As Short
        Dim CarIntrouvable As Boolean
        ' Character code 1 is Ctrl+A, which selects the whole box.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        iAsc = Asc(e.KeyChar)
        ' Only digits and backspace get through; any other key, Ctrl+A included, is swallowed,
        ' which keeps typed count text to digits for the loop in Print_Multi_Bill.
        CarIntrouvable = InStr("0123456789" & Chr(8), Chr(iAsc)) = 0
        If CarIntrouvable Then e.Handled = True
    End Sub
End Class
