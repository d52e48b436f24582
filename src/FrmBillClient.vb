' Shows a company's client bills of exchange in a bound grid, always restricted to the company
' code held in FrmPrintBill.LblCompany.Tag. Searching and date filtering work by rebuilding the
' binding source's Filter string. Editing and deleting run SQL through the shared
' ClassCon.mycommand and ClassCon.sqlcon, then call Load_Data to refill the grid. Editing is a
' round trip: CmdEdit_Click fills FrmSaveBill and tags it "EDIT", and Action_Save reads that tag
' and the dialog's comment. Both edit and delete take the bill id from the grid's first selected
' cell.
Imports System.Text.RegularExpressions
Imports System.Drawing.Drawing2D
Imports System.Data.OleDb
Public Class FrmBillClient

    ''' <summary>
    ''' Setting TxtSearch.Text to Nothing while it holds text raises TxtSearch_TextChanged with
    ''' empty text, which just calls Load_Data again, so the search field is reset to a company-only
    ''' view.
    ''' </summary>
    Private Sub FrmBillClient_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub Load_Data()
        ' The filter is set before Fill so the refilled rows are already limited to the current
        ' company. This also replaces any search or date filter still active.
        V_Bill_ClientBindingSource.Filter = "cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
        V_Bill_ClientTableAdapter.Fill(PrintBillDataSet.V_Bill_Client)
    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Sub Action_Save()
        Try
            Dim Comment As String = FrmSaveBill.TxtComment.Text
            ' Only "EDIT" does anything; a tag of "ADD" falls through with no action and no
            ' message.
            Select Case FrmSaveBill.CmdSave.Tag
                Case "ADD"

                Case "EDIT"
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        ' OleDb binds "?" placeholders by position, not by name, so the comment
                        ' value must be added before the id.
                        .CommandText = "Update TblBillClient set commentclient=? where idbill=?"
                        .Parameters.Clear()
                        Try
                            .Parameters.AddWithValue("@commentclient", Comment)
                            ' The first selected cell's value is sent as idbill.
                            .Parameters.AddWithValue("@idbill", V_Bill_ClientDataGridView.SelectedCells(0).Value)
                            .ExecuteNonQuery()
                        Finally
                            ' The command object is shared through ClassCon, so its parameters are
                            ' cleared even on failure to keep them out of the next statement.
                            .Parameters.Clear()
                        End Try
                    End With
                    MessageBox.Show("Lettre de change modifiée avec succès", "Lettres de change", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveBill.Close()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Each tick repaints the title label and advances the shared gradient angle by one degree, so
    ''' the colours appear to turn over time.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        Me.EtiPendu.Refresh()
        ClassCon.GradientAngle += 1
    End Sub

    Private Sub Rafraichisement(ByVal sender As Object, ByVal e As PaintEventArgs) Handles EtiPendu.Paint
        Dim rec As Rectangle = New Rectangle(0, 0, Me.EtiPendu.Width, Me.EtiPendu.Height)
        Dim brushColor As New System.Drawing.Drawing2D.LinearGradientBrush(rec, Color.White, Color.Red, LinearGradientMode.Vertical)
        ' Rotating the brush by the growing angle moves the white-to-red gradient across the text
        ' on each repaint.
        brushColor.RotateTransform(ClassCon.GradientAngle)
        Dim myfont = New Font("Calibri", 38, FontStyle.Bold)
        e.Graphics.DrawString("Lettres de change", myfont, brushColor, 0, 0)
        myfont.Dispose()
        brushColor.Dispose()
        e.Graphics.RotateTransform(-90)

    End Sub

    Private Sub FrmBillClient_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        ' Maps the chosen item to the column used in the filter. Id, amount, client code and user
        ' id columns (items 0, 1, 2 and 5) force an exact match and disable the pattern options.
        ' Name, bank, login and comment columns default to "contains".
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "idbill"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "mntbill"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 2
                CmbSearchBy.Tag = "cod_client"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 3
                CmbSearchBy.Tag = "nom_client"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 4
                CmbSearchBy.Tag = "bank_client"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 5
                CmbSearchBy.Tag = "iduser"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 6
                CmbSearchBy.Tag = "user_login"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 7
                CmbSearchBy.Tag = "commentclient"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub

    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged

        Try
            If TxtSearch.Text <> Nothing Then
                ' Doubling single quotes keeps the user's text inside the quoted literal of the
                ' filter expression; for example, O'Brien becomes O''Brien.
                Dim Rech__Text As String = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' These indices (idbill, mntbill, cod_client, iduser) always use an exact match,
                    ' whatever radio button is checked. This list must follow the item order of CmbSearchBy.
                    If CmbSearchBy.SelectedIndex = 0 Or CmbSearchBy.SelectedIndex = 1 Or CmbSearchBy.SelectedIndex = 2 Or CmbSearchBy.SelectedIndex = 5 Then
                        ' For example, with Tag "mntbill", text 150 and company code X, this
                        ' builds "mntbill = '150' and cod_soc ='X'".
                        V_Bill_ClientBindingSource.Filter = CmbSearchBy.Tag & " = '" & Rech__Text & "'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
                    Else
                        If StartWithRadioButton.Checked = True Then
                            V_Bill_ClientBindingSource.Filter = CmbSearchBy.Tag & " like '" & Rech__Text & "%'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
                        ElseIf ContainsRadioButton.Checked = True Then
                            V_Bill_ClientBindingSource.Filter = CmbSearchBy.Tag & " like '%" & Rech__Text & "%'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
                        ElseIf ContainsExactRadioButton.Checked = True Then
                            ' ContainsExactRadioButton is never disabled, so it can be chosen for
                            ' text columns. LIKE with no wildcard then matches only the whole
                            ' value.
                            V_Bill_ClientBindingSource.Filter = CmbSearchBy.Tag & " like '" & Rech__Text & "'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
                        ElseIf EndWithRadioButton.Checked = True Then
                            V_Bill_ClientBindingSource.Filter = CmbSearchBy.Tag & " like '%" & Rech__Text & "'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
                        End If
                    End If
                Else
                    ' Because this runs on every text change, the message appears for each
                    ' keystroke typed while no search field is chosen.
                    MessageBox.Show("Sélectionner un champ de recherche", "Lettres de change", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' Clearing the search box restores the company-only view.
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Sub Filter_Date()
        Dim DTP1 As Date = FrmFilterBill.DTP1.Value
        ' The date is written as a short date string, so the text that reaches the filter follows
        ' the machine's culture settings.
        V_Bill_ClientBindingSource.Filter = "datebill = '" & DTP1.ToShortDateString & "'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
        V_Bill_ClientTableAdapter.Fill(PrintBillDataSet.V_Bill_Client)
    End Sub

    Sub Filter_2_Dates()
        Dim DTP1 As Date = FrmFilterBill.DTP1.Value
        Dim DTP2 As Date = FrmFilterBill.DTP2.Value
        ' Both bounds are inclusive: a bill dated exactly DTP1 or DTP2 is kept.
        V_Bill_ClientBindingSource.Filter = "datebill >= '" & DTP1.ToShortDateString & "' And datebill <= '" & DTP2.ToShortDateString & "'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
        V_Bill_ClientTableAdapter.Fill(PrintBillDataSet.V_Bill_Client)
    End Sub

    Private Sub CmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFilter.Click
        FrmFilterBill.ShowDialog()
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Any exception from the memory call is swallowed, so activating or leaving the form
            ' never shows an error.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            ' The delete runs only on Yes; any other answer leaves the method with nothing
            ' changed.
            If MsgBox("Etes-vous sûr que vous voulez supprimer la lettre de change ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Lettres de change") = MsgBoxResult.Yes Then
                With ClassCon.mycommand
                    .Connection = ClassCon.sqlcon
                    .CommandText = "Delete from TblBillClient where idbill=?"
                    .Parameters.Clear()
                    Try
                        ' The row deleted is the one whose id is in the first selected cell, as in
                        ' Action_Save.
                        .Parameters.AddWithValue("@idbill", V_Bill_ClientDataGridView.SelectedCells(0).Value)
                        .ExecuteNonQuery()
                    Finally
                        .Parameters.Clear()
                    End Try
                End With
                MsgBox("Lettre de change supprimée avec succès", MsgBoxStyle.Information, "Lettres de change")
                ' The grid is refilled so the deleted row disappears and the navigator count
                ' updates, which feeds the button state below.
                Load_Data()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' The navigator shows "de 0" when the bound list is empty, so edit and delete are disabled
        ' while there is no row to act on.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
        End If
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        Set_Dialog_Icon(FrmSaveBill, "\editico.ico")
        With V_Bill_ClientDataGridView
            ' Selected cell index 9 is read as the client comment, so the selection must contain
            ' at least ten cells or this throws.
            FrmSaveBill.TxtComment.Text = .SelectedCells(9).Value.ToString
        End With
        ' The "EDIT" tag is what Action_Save switches on when the dialog saves.
        FrmSaveBill.CmdSave.Tag = "EDIT"
        FrmSaveBill.Text = "Modifier"
        FrmSaveBill.ShowDialog()
    End Sub

End Class
