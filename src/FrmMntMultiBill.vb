''' <summary>
''' Takes one amount, spells it out and writes both into the checked rows of
''' FrmMultiBill.LVMultiBill. Each text change runs Envoyer, which gives the integer part to EnTexte
''' and, through Get_Dec, adds a millimes suffix. Load must run first, because it sets Sep and the
''' byte arguments for EnTexte. OK fills and unchecks those rows, then recomputes
''' FrmMultiBill.LblDiff as TxtMnt minus all rows. Shown offers that remainder as the next amount.
''' </summary>
Public Class FrmMntMultiBill
    ''' <summary>
    ''' Monnaie, Py and DCI are fixed in Load (2, 0, 1) and only passed through to EnTexte.
    ''' </summary>
    Dim Monnaie As Byte
    Dim Py As Byte
    Dim DCI As Byte

    ''' <summary>
    ''' Millimes suffix built by Get_Dec, e.g. " 500 MILLIMES". It stays Nothing when the decimal
    ''' part is zero or absent.
    ''' </summary>
    Dim StrDec As String = Nothing

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Dim l As ListViewItem
        Dim lst As ListViewItem
        Dim _mnt As Decimal
        Dim Resultat As Decimal
        ' The dot becomes the decimal separator of the current culture before parsing with that
        ' culture.
        If Not Decimal.TryParse(Replace(TxtMontant.Text.ToString, ".", Sep), _mnt) Then Exit Sub
        ' With more than three decimals the box is rewritten with the rounded value. This raises
        ' TextChanged and so regenerates the words before they are copied.
        If _mnt <> Decimal.Round(_mnt, 3) Then Me.TxtMontant.Text = Decimal.Round(_mnt, 3).ToString("f3", Globalization.CultureInfo.InvariantCulture)
        _mnt = Decimal.Round(_mnt, 3).ToString("f3")

        ' SubItems(0) is the row's own text. Every checked row gets the same amount and words and
        ' is unchecked, so the next amount goes to other rows.
        For Each l In FrmMultiBill.LVMultiBill.CheckedItems
            l.SubItems(0).Text = _mnt
            l.SubItems(1).Text = TxtMontantLetter.Text
            l.Checked = False
        Next

        ' The sum covers every row, not just the ones set now: a total of 100 with rows 30 and
        ' 45.5 leaves a remainder of 24.5.
        For Each lst In FrmMultiBill.LVMultiBill.Items
            Resultat = Resultat + lst.SubItems(0).Text
        Next
        Resultat = My.Forms.FrmMultiBill.TxtMnt.Text - Resultat

        FrmMultiBill.LblDiff.Text = Decimal.Round(Resultat, 3).ToString("f3")

        Me.Close()
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub FrmMntMultiBill_Shown(sender As Object, e As System.EventArgs) Handles Me.Shown
        ' An empty or zero remainder is not offered. "0,000" is how f3 shows zero under a
        ' comma-decimal culture.
        If FrmMultiBill.LblDiff.Text <> Nothing And FrmMultiBill.LblDiff.Text <> "0,000" And FrmMultiBill.LblDiff.Text <> "0" Then
            Me.TxtMontant.Text = FrmMultiBill.LblDiff.Text
        Else
            Me.TxtMontant.Text = Nothing
        End If
        TxtMontant.Focus()
    End Sub
    Private Sub TxtMontant_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtMontant.TextChanged
        If Me.TxtMontant.Text = Nothing Then
            Me.BtnOK.Enabled = False
        Else
            Me.BtnOK.Enabled = True
        End If
        Try
            ' A negative value clears the words and skips Envoyer. Text that cannot be converted
            ' is ignored here.
            If CDbl(Replace(TxtMontant.Text, ".", ",")) < 0 Then
                TxtMontantLetter.Text = Nothing

                Exit Sub
            End If
        Catch ex As Exception
        End Try
        ' A lone separator becomes "0" plus the separator. This assignment raises TextChanged
        ' again, so Envoyer also runs in that inner call.
        If (Me.TxtMontant.Text = Sep) Then
            Me.TxtMontant.Text = "0" + Sep
            Me.TxtMontant.SelectionStart = Me.TxtMontant.Text.Length
        Else
            If Not IsNumeric(Trim(Me.TxtMontant.Text)) Then
                If Len(Me.TxtMontant.Text) < 1 Then
                Else
                End If
            End If
        End If
        Envoyer()
    End Sub
    Private Sub FrmMntMultiBill_Load(sender As Object, e As System.EventArgs) Handles MyBase.Load
        Sep = Application.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Py = 0
        Monnaie = 2
        DCI = 1
    End Sub

    Sub Envoyer()


        Dim Entier As String


        ' With mnt_ltr empty, only the integer part goes to EnTexte and Get_Dec spells the
        ' decimals. Otherwise the whole amount is passed with its separator.
        If My.Settings.mnt_ltr = Nothing Then
            Dim result() As String = Me.TxtMontant.Text.Split(".")
            Entier = Replace(result(0), ".", Sep)
        Else
            Entier = Replace(Me.TxtMontant.Text, ".", Sep)
        End If

        ' EnTrois and ActivSub are reset before every EnTexte call.
        Entier = Replace(Entier, ",", Sep) : EnTrois = 0 : ActivSub = False

        If My.Settings.mnt_ltr = Nothing Then
            Get_Dec()
            Me.TxtMontantLetter.Text = EnTexte(Entier, Py, Monnaie, DCI) + Me.StrDec
        Else
            Me.TxtMontantLetter.Text = EnTexte(Entier, Py, Monnaie, DCI)
        End If
        On Error Resume Next
        Me.TxtMontant.Focus()
    End Sub
    Sub Get_Dec()
        Me.StrDec = Nothing
        If Me.TxtMontant.Text.Contains(".") Then
            Dim Result() As String = Me.TxtMontant.Text.Split(".")
            ' Decimals are padded or cut to three digits: "05" gives " 050 MILLIMES", and "001"
            ' gives " 001 MILLIME". A zero part such as "000" adds nothing.
            If Result(1) <> Nothing Then If Val(Result(1)) <> "0" Then Me.StrDec = " " + Result(1).PadRight(3, "0").Substring(0, 3) + If(Result(1).PadRight(3, "0") = "001", " MILLIME", " MILLIMES")
        End If
    End Sub

    Private Sub TxtMontant_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtMontant.KeyDown
        Select Case e.KeyCode

            Case Keys.Enter
                If Me.TxtMontant.Text <> Nothing Then
                    BtnOK_Click(Nothing, Nothing)
                Else
                    MsgBox("Ajouter le montant", MsgBoxStyle.Information, My.Application.Info.Title)
                    TxtMontant.Focus()
                End If

        End Select
    End Sub
    Private Sub TxtMontant_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtMontant.KeyPress
        Dim KeyAscii As Short

        ' Char 1 is Ctrl+A, which selects all the text instead of being typed.
        If (e.KeyChar = Convert.ToChar(1)) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
        KeyAscii = CShort(Asc(e.KeyChar))
        ' Only digits, the dot and backspace can be typed, so the dot is the decimal key whatever
        ' the culture.
        If InStr("0123456789." + Chr(8), Chr(KeyAscii)) = 0 Then
            e.Handled = True

        End If

    End Sub

    Private Sub LinkCalc_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkCalc.LinkClicked
        Calculatrice.ShowDialog()
    End Sub
End Class
