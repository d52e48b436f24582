' Runs the bill-entry form: Enter-key handlers walk focus from the amount through dates, delay,
' beneficiary, agency and comment, checking required fields as they go. My.Settings.str_type picks
' the mode: "Émetteur" works with a beneficiary and agency and writes to TblBill, while any other
' value works with a client and writes to TblBillClient. The preview handler checks the input,
' rounds the amount to three decimals, reads the party and bank details through the shared
' mycommand and SQLread objects, and fills FrmBillPreview before showing it. The insert methods
' reuse that same command, so parameters are cleared before and after each statement.
Imports System.Data.OleDb
Imports System.Drawing.Printing
Imports System.Windows.Forms.LinkLabel
Imports System.DBNull
Imports System.Math
Imports System.Windows.Forms
Imports System.Drawing.SystemIcons
Partial Public Class FrmPrintBill
    Inherits System.Windows.Forms.Form

    Private Sub CmdSettings_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdSettings.Click
        ' Only the exact role text "Utilisateur" is blocked, so any other label text opens the
        ' print settings.
        If LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
            Exit Sub
        End If
        FrmPrint.ShowDialog()
    End Sub

    Private Sub CmdUsers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdUsers.Click
        FrmUsers.ShowDialog()
    End Sub

    Private Sub CmdAgency_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAgency.Click
        ' Stores the current agency index before the dialog opens; with an empty list LastAgency
        ' keeps its previous value.
        If Not CmbAgency.Items.Count = 0 Then LastAgency = CmbAgency.SelectedIndex
        FrmAgency.ShowDialog()
    End Sub

    Private Sub CmdBill_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdBill.Click
        If My.Settings.str_type = "Émetteur" Then
            FrmBill.ShowDialog()
        Else
            FrmBillClient.ShowDialog()
        End If
    End Sub

    Private Sub CmdExit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        End
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' The label is rewritten only on a tick that falls in second 00, so the clock changes once
        ' per minute; other ticks do nothing.
        If TimeOfDay.Second.ToString("00") = "00" Then LblDateTime.Text = Today.ToLongDateString.ToUpper & " - " & TimeOfDay.ToShortTimeString
    End Sub

    Private Sub FrmPrintBill_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        Me.TxtMontant.Focus()
    End Sub

    Private Sub TxtMontant_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtMontant.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' For strings, comparing with Nothing is the same as comparing with "", so an
                ' empty box shows the message and keeps focus.
                If Not Me.TxtMontant.Text = Nothing Then
                    Me.DTPDate.Focus()
                Else
                    MsgBox("Ajouter le montant", MsgBoxStyle.Information, My.Application.Info.Title)
                    Me.TxtMontant.Focus()
                End If
        End Select
    End Sub

    Private Sub CmbAgency_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbAgency.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If Not Me.CmbAgency.Text = Nothing Then
                    Me.TxtComment.Focus()
                Else
                    MsgBox("Ajouter l'agence", MsgBoxStyle.Information, My.Application.Info.Title)
                    Me.CmbAgency.Focus()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' OleDb binds "?" placeholders by position, so the AddWithValue calls must follow the column
    ''' order of the INSERT; the "@" names are not used for matching. Every value, including dates
    ''' and IDs taken from control Tags, is sent as a string.
    ''' </summary>
    Private Sub Insert_Bill()
        With mycommand
            .Connection = sqlcon
            .Parameters.Clear()
            If My.Settings.str_type = "Émetteur" Then
                .CommandText = "Insert into TblBill(mntbill,datebill,echbill,idtier,idagc,commenttier,iduser,cod_soc)" &
                 "values(?,?,?,?,?,?,?,?)"
                ' Dots become commas before sending, so a typed "12.5" is sent as "12,5".
                .Parameters.AddWithValue("@mntbill", Replace(TxtMontant.Text, ".", ",") & "")
                .Parameters.AddWithValue("@datebill", DTPDate.Value.ToShortDateString)
                .Parameters.AddWithValue("@echbill", DTPEch.Value.ToShortDateString)
                .Parameters.AddWithValue("@idtier", Convert.ToString(CmbTier.Tag))
                .Parameters.AddWithValue("@idagc", Convert.ToString(CmbAgency.Tag))
                .Parameters.AddWithValue("@commenttier", TxtComment.Text)
                .Parameters.AddWithValue("@iduser", Convert.ToString(LblUsername.Tag))
                .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
            Else
                .CommandText = "Insert into TblBillClient(mntbill,datebill,echbill,cod_client,commentclient,iduser,cod_soc)" &
                 "values(?,?,?,?,?,?,?)"
                .Parameters.AddWithValue("@mntbill", Replace(TxtMontant.Text, ".", ",") & "")
                .Parameters.AddWithValue("@datebill", DTPDate.Value.ToShortDateString)
                .Parameters.AddWithValue("@echbill", DTPEch.Value.ToShortDateString)
                .Parameters.AddWithValue("@cod_client", Convert.ToString(CmbClient.Tag))
                .Parameters.AddWithValue("@commentclient", TxtComment.Text)
                .Parameters.AddWithValue("@iduser", Convert.ToString(LblUsername.Tag))
                .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
            End If
            .ExecuteNonQuery()
            .Parameters.Clear()
        End With
    End Sub

    ''' <summary>
    ''' Writes one row per line of FrmMultiBill.LVMultiBill: the amount comes from column 0 and the
    ''' due date from column 2 as its text stands, while issue date, parties, comment, user and
    ''' company come from this form, so every row shares them.
    ''' </summary>
    Sub Insert_Multi_Bill()
        For Each itm As ListViewItem In FrmMultiBill.LVMultiBill.Items
            With mycommand
                .Connection = sqlcon
                .Parameters.Clear()
                If My.Settings.str_type = "Émetteur" Then
                    .CommandText = "Insert into TblBill(mntbill,datebill,echbill,idtier,idagc,commenttier,iduser,cod_soc)" &
                     "values(?,?,?,?,?,?,?,?)"
                    .Parameters.AddWithValue("@mntbill", Replace(itm.SubItems(0).Text, ".", ",") & "")
                    .Parameters.AddWithValue("@datebill", DTPDate.Value.ToShortDateString)
                    .Parameters.AddWithValue("@echbill", itm.SubItems(2).Text)
                    .Parameters.AddWithValue("@idtier", Convert.ToString(CmbTier.Tag))
                    .Parameters.AddWithValue("@idagc", Convert.ToString(CmbAgency.Tag))
                    .Parameters.AddWithValue("@commenttier", TxtComment.Text)
                    .Parameters.AddWithValue("@iduser", Convert.ToString(LblUsername.Tag))
                    .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
                Else
                    .CommandText = "Insert into TblBillClient(mntbill,datebill,echbill,cod_client,commentclient,iduser,cod_soc)" &
                     "values(?,?,?,?,?,?,?)"
                    .Parameters.AddWithValue("@mntbill", Replace(itm.SubItems(0).Text, ".", ",") & "")
                    .Parameters.AddWithValue("@datebill", DTPDate.Value.ToShortDateString)
                    .Parameters.AddWithValue("@echbill", itm.SubItems(2).Text)
                    .Parameters.AddWithValue("@cod_client", Convert.ToString(CmbClient.Tag))
                    .Parameters.AddWithValue("@commentclient", TxtComment.Text)
                    .Parameters.AddWithValue("@iduser", Convert.ToString(LblUsername.Tag))
                    .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
                End If
                .ExecuteNonQuery()
                .Parameters.Clear()
            End With
        Next
    End Sub

    Private Sub BtnPreviewBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPreviewBill.Click
        ' Val reads only the leading number, so "0", "0.000" or "." all count as zero; IsNumeric
        ' runs after the dot is swapped for Sep so it follows the culture.
        If Me.TxtMontant.Text = Nothing Or Val(Me.TxtMontant.Text) = "0" Or Not IsNumeric(Replace(Me.TxtMontant.Text, ".", Sep)) Then
            MsgBox("Ajouter le montant", MsgBoxStyle.Information, My.Application.Info.Title)
            Me.TxtMontant.Focus()
            Exit Sub
        End If

        ' Agency is checked before beneficiary, so the first missing field gets focus; client mode
        ' needs only the client.
        If My.Settings.str_type = "Émetteur" Then
            If Me.CmbAgency.Text = Nothing Then
                MsgBox("Ajouter l'agence", MsgBoxStyle.Information, My.Application.Info.Title)
                Me.CmbAgency.Focus()
                Exit Sub
            ElseIf Me.CmbTier.Text = Nothing Then
                MsgBox("Ajouter le bénéficiaire", MsgBoxStyle.Information, My.Application.Info.Title)
                CmbTier.Focus()
                Exit Sub
            End If
        Else
            If Me.CmbClient.Text = Nothing Then
                MsgBox("Ajouter le client", MsgBoxStyle.Information, My.Application.Info.Title)
                Me.CmbClient.Focus()
                Exit Sub
            End If
        End If

        If Me.TxtMontant.Text = Sep Then
            Me.TxtMontant.Text = "0" & Sep
        End If
        ' Envoyer runs before the rounding below, so it sees the amount as typed.
        Envoyer()
        ' The implicit String-to-Decimal conversion follows the current culture, so the dot typed
        ' in the box is swapped for the culture's separator first.
        Dim N As Decimal = Replace(TxtMontant.Text.ToString, ".", Sep)
        ' Decimal.Round uses banker's rounding by default: 12.34567 becomes 12.346 and the box
        ' shows "12.346", while 1.0005 becomes 1.000. Values with three or fewer decimals leave
        ' the box untouched.
        Dim R As Decimal = Decimal.Round(N, 3)
        If R <> N Then Me.TxtMontant.Text = R.ToString("f3", Globalization.CultureInfo.InvariantCulture)
        ' The round trip through "f3" gives N a scale of three, so N.ToString always prints three
        ' decimals: 12.5 becomes "12,500" in a comma culture.
        N = R.ToString("f3")
        ' Longer strings use a format whose literal space splits off the last three integer
        ' digits, then the culture's comma is swapped for a dot: 1000 gives "#1 000.000", while
        ' 100 (7 characters) gives "#100.000".
        If N.ToString.Length > 7 Then
            FrmBillPreview.LblMontant.Text = "#" & Replace(N.ToString("####### ##0.000"), ",", ".")
            FrmBillPreview.LblMontant2.Text = "#" & Replace(N.ToString("####### ##0.000"), ",", ".")
        ElseIf N.ToString.Length <= 7 Then
            FrmBillPreview.LblMontant.Text = "#" & Replace(N.ToString, ",", ".")
            FrmBillPreview.LblMontant2.Text = "#" & Replace(N.ToString, ",", ".")
        End If
        FrmBillPreview.LblMontantLetter.Text = Me.TxtMontantLetter.Text
        ' In client mode the payee on the bill is the company, so the tier labels take
        ' LblCompany's text.
        If My.Settings.str_type = "Émetteur" Then
            FrmBillPreview.LblTier.Text = Me.CmbTier.Text
            FrmBillPreview.LblTier2.Text = Me.CmbTier.Text
        Else
            FrmBillPreview.LblTier.Text = LblCompany.Text
            FrmBillPreview.LblTier2.Text = LblCompany.Text
        End If
        FrmBillPreview.LblDate.Text = Me.DTPDate.Value.ToShortDateString
        FrmBillPreview.LblDate2.Text = Me.DTPDate.Value.ToShortDateString
        FrmBillPreview.LblDateEch.Text = Me.DTPEch.Value.ToShortDateString
        FrmBillPreview.LblDateEch2.Text = Me.DTPEch.Value.ToShortDateString

        ' These stay Nothing when a query returns no row, and assigning Nothing to a Label's Text
        ' shows it as empty.
        Dim strLibSocProp, strAdrSocProp, strVilleSocProp As String
        Dim strLibAgcProp, strAdrAgcProp, strDeviseProp, strRIBProp As String
        Dim strAvalProp, strCinAvalProp, strAdresseAvalProp As String

        ' Both queries return the same six columns in the same order, so one read loop serves both
        ' modes.
        With mycommand
            .Connection = sqlcon
            .Parameters.Clear()
            If My.Settings.str_type = "Émetteur" Then
                .CommandText = "select Lib_Soc,Adr_Soc,ville_soc,aval,cinaval,adraval from TblSociete where cod_soc=?"
                .Parameters.AddWithValue("@cod_soc", Convert.ToString(LblCompany.Tag))
            Else
                .CommandText = "select nom_client,adr_client,ville,aval,cinaval,adraval from TblClient where cod_client=?"
                .Parameters.AddWithValue("@cod_client", CmbClient.Tag)
            End If
        End With
        ' If several rows match, the last one read wins; the reader is closed before the shared
        ' command runs the next query.
        SQLread = mycommand.ExecuteReader
        Do While SQLread.Read
            strLibSocProp = SQLread(0).ToString
            strAdrSocProp = SQLread(1).ToString
            strVilleSocProp = SQLread(2).ToString
            strAvalProp = SQLread(3).ToString
            strCinAvalProp = SQLread(4).ToString
            strAdresseAvalProp = SQLread(5).ToString
        Loop
        SQLread.Close()
        mycommand.Parameters.Clear()

        With mycommand
            .Connection = sqlcon
            .Parameters.Clear()
            If My.Settings.str_type = "Émetteur" Then
                .CommandText = "select adr_agc,cod_devise,rib from TblAgency where idagc=?"
                .Parameters.AddWithValue("@idagc", CmbAgency.Tag)
            Else
                .CommandText = "select adr_bank,cod_devise,rib,bank_client from TblClient where cod_client=?"
                .Parameters.AddWithValue("@cod_client", CmbClient.Tag)
            End If
        End With
        SQLread = mycommand.ExecuteReader
        Do While SQLread.Read
            strAdrAgcProp = SQLread(0).ToString
            strDeviseProp = SQLread(1).ToString
            strRIBProp = SQLread(2).ToString
            ' Only client mode asks for the fourth column; its bank name replaces the agency name
            ' shown below.
            If Not My.Settings.str_type = "Émetteur" Then strBank = SQLread(3).ToString
        Loop
        SQLread.Close()
        mycommand.Parameters.Clear()
        If Not strRIBProp = Nothing Then
            ' Only a 20-character value is regrouped, into blocks of 2, 3, 5, 2, 5, 1 and 2
            ' characters (summing to 20) separated by fixed runs of spaces; any other length is
            ' shown unchanged.
            If strRIBProp.Length = 20 Then
                strRIBProp = strRIBProp.Substring(0, 2) & "     " & _
                             strRIBProp.Substring(2, 3) & "      " & _
                             strRIBProp.Substring(5, 5) & "    " & _
                             strRIBProp.Substring(10, 2) & "     " & _
                             strRIBProp.Substring(12, 5) & "     " & _
                             strRIBProp.Substring(17, 1) & "          " & _
                             strRIBProp.Substring(18, 2)
            End If
        End If
        FrmBillPreview.LblLibSoc.Text = strLibSocProp
        FrmBillPreview.LblLibSoc2.Text = strLibSocProp
        FrmBillPreview.LblAdrSoc.Text = strAdrSocProp
        FrmBillPreview.LblVille.Text = strVilleSocProp
        FrmBillPreview.LblVille2.Text = strVilleSocProp
        If My.Settings.str_type = "Émetteur" Then
            FrmBillPreview.LblLibAgc.Text = CmbAgency.Text
        Else
            FrmBillPreview.LblLibAgc.Text = strBank
        End If
        FrmBillPreview.LblAdrAgc.Text = strAdrAgcProp
        FrmBillPreview.LblDevise.Text = strDeviseProp
        FrmBillPreview.LblRIB.Text = strRIBProp
        FrmBillPreview.LblRIB2.Text = strRIBProp
        FrmBillPreview.LblAval.Text = strAvalProp
        FrmBillPreview.LblCinAval.Text = strCinAvalProp
        FrmBillPreview.LblAdresseAval.Text = strAdresseAvalProp
        FrmBillPreview.LblMsg.Text = My.Settings.str_msg
        ' Opened modally, so this handler returns only after the preview is closed.
        FrmBillPreview.ShowDialog()
    End Sub

    ''' <summary>
    ''' Ctrl+A arrives as character 1 and selects the whole text. The filter then lets through only
    ''' digits, the dot and backspace (Chr 8); several dots can still be typed, and the preview's
    ''' IsNumeric check is what rejects such text.
    ''' </summary>
    Private Sub TxtMontant_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtMontant.KeyPress
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()
            e.Handled = True
        End If
        Dim intKeyCode As Int16 = Asc(e.KeyChar)
        If InStr("0123456789." & Chr(8), Chr(intKeyCode)) = 0 Then e.Handled = True
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub CmdAbout_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdAbout.Click
        Apropos.ShowDialog()
    End Sub

    Private Sub LinkActivate_LinkClicked(ByVal sender As Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkActivate.LinkClicked
        FrmActivation.ShowDialog()
    End Sub

    ''' <summary>
    ''' Builds StrDec from the part after the first dot, padded on the right to three digits and cut
    ''' to three. ".5" gives " 500 MILLIMES", ".12345" gives " 123 MILLIMES", and only a value
    ''' reading exactly "001" takes the singular. With no dot, nothing after it, or an all-zero
    ''' part, StrDec stays Nothing.
    ''' </summary>
    Sub Get_Dec()
        StrDec = Nothing
        If Me.TxtMontant.Text.Contains(".") Then
            Dim Dec() As String = Me.TxtMontant.Text.Split(".")
            If Not Dec(1) = Nothing AndAlso Not Val(Dec(1)) = "0" Then
                If Dec(1).PadRight(3, "0") = "001" Then
                    StrDec = " " & Dec(1).PadRight(3, "0").Substring(0, 3) & " MILLIME"
                Else
                    StrDec = " " & Dec(1).PadRight(3, "0").Substring(0, 3) & " MILLIMES"
                End If
            End If
        End If
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Any exception from SaveMemory is dropped, so a failure never stops the form from
            ' activating or deactivating.
            SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtProp_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtComment.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Called with Nothing for both arguments, so BtnPrint_Click must not depend on
                ' sender or e.
                BtnPrint_Click(Nothing, Nothing)
        End Select
    End Sub

    Private Sub CmdTiers_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdTiers.Click
        ' Same index-remembering rule as for the agency list, kept in LastTier.
        If Not CmbTier.Items.Count = 0 Then LastTier = CmbTier.SelectedIndex
        Frmtiers.ShowDialog()
    End Sub

    Private Sub TxtDelai_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtDelai.KeyPress
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()
            e.Handled = True
        End If
        Dim intKeyCode As Int16 = Asc(e.KeyChar)
        ' Unlike the amount box, no dot is allowed here, so a typed delay is always a whole number
        ' of days.
        If InStr("0123456789" & Chr(8), Chr(intKeyCode)) = 0 Then e.Handled = True
    End Sub

    Private Sub TxtDelai_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtDelai.TextChanged
        Try
            ' Adds the delay to the issue date to get the due date, so a delay of 30 puts the due
            ' date 30 days after the issue date. Passing through ToShortDateString drops the time
            ' of day. Text that cannot be converted, or a result outside the picker's range,
            ' throws and is ignored. Setting DTPEch fires its ValueChanged handler, which writes
            ' the delay back.
            If Not Me.TxtDelai.Text = Nothing Then
                Dim dateEch As Date = Me.DTPDate.Value.AddDays(Me.TxtDelai.Text)
                Me.DTPEch.Value = dateEch.ToShortDateString
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DTPDate_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTPDate.ValueChanged
        ' Both pickers raise the shared strInsert flag on any change.
        strInsert = True
        Try
            ' Both values go through ToShortDateString so only whole dates are compared; time of
            ' day cannot leave a fractional day. A due date before the issue date writes a
            ' negative delay, which the KeyPress filter would not let the user type.
            Dim D1 As Date = Me.DTPDate.Value.ToShortDateString
            Dim D2 As Date = Me.DTPEch.Value.ToShortDateString
            Dim subDate2 As TimeSpan = D2.Subtract(D1)
            Dim days As Integer = subDate2.TotalDays
            Me.TxtDelai.Text = days
        Catch ex As Exception
        End Try
    End Sub

    Private Sub DTPEch_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DTPEch.ValueChanged
        ' Same computation as DTPDate_ValueChanged, so the delay stays current whichever picker
        ' changes.
        strInsert = True
        Try
            Dim D1 As Date = Me.DTPDate.Value.ToShortDateString
            Dim D2 As Date = Me.DTPEch.Value.ToShortDateString
            Dim subDate2 As TimeSpan = D2.Subtract(D1)
            Dim days As Integer = subDate2.TotalDays
            Me.TxtDelai.Text = days
        Catch ex As Exception
        End Try
    End Sub

    Private Sub TxtDelai_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDelai.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.DTPEch.Focus()
        End Select
    End Sub

    Private Sub DTPEch_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles DTPEch.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                Me.CmbTier.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Enter moves focus along the chain delay, due date, beneficiary, agency, comment, print.
    ''' DTPEch always sends focus here, even in client mode.
    ''' </summary>
    Private Sub CmbTier_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbTier.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If Not Me.CmbTier.Text = Nothing Then
                    Me.CmbAgency.Focus()
                Else
                    MsgBox("Ajouter le bénéficiaire", MsgBoxStyle.Information, My.Application.Info.Title)
                    Me.CmbTier.Focus()
                End If
        End Select
    End Sub
End Class
