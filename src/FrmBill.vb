' Shows the bills of one company in a grid bound through V_BillBindingSource, where every filter
' is joined with "cod_soc" equal to FrmPrintBill.LblCompany.Tag. Load_Data resets the filter to
' that company alone and refills the dataset. The search box, the one-date and two-date filters
' and the refresh button each rewrite the same filter. Editing a comment is a round trip:
' CmdEdit_Click loads FrmSaveBill and tags its save button "EDIT", then Action_Save reads that tag
' and updates the row. Action_Save and CmdDelete_Click share ClassCon.mycommand and
' ClassCon.sqlcon, and the title animation shares ClassCon.GradientAngle.
Imports System.Text.RegularExpressions
Public Class FrmBill

    Private Sub FrmBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        ' Besides reloading, this clears the search text, the remembered column in CmbSearchBy.Tag
        ' and the combo text, so no search from a previous visit is still applied.
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing

    End Sub

    Private Sub Load_Data()
        ' The filter is set before the fill and stays on the binding source across fills. With a
        ' company tag of C1 it reads cod_soc ='C1'.
        V_BillBindingSource.Filter = "cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
        ' Refills the whole V_Bill table from the database. Rows from other companies are loaded
        ' but hidden by the filter.
        V_BillTableAdapter.Fill(PrintBillDataSet.V_Bill)
    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' Does the same reset as FrmBill_Load: the company-only filter, fresh data and an empty
        ' search.
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Public Sub Action_Save()

        Try
            Dim comment As String = FrmSaveBill.TxtComment.Text.Replace("'", "''")
            With FrmSaveBill.CmdSave
                ' Branches on the tag that the opening form set on FrmSaveBill's save button.
                ' CmdEdit_Click sets "EDIT" before it shows the dialog.
                Select Case .Tag
                    Case "ADD"

                    Case "EDIT"
                        'write code to edit a record

                        Dim mycommande As OleDb.OleDbCommand
                        ' Reuses the shared command object rather than creating a new one. That is
                        ' why its parameters are cleared before and after use, so that nothing
                        ' left over reaches the next caller.
                        mycommande = ClassCon.mycommand
                        mycommande.Connection = ClassCon.sqlcon
                        ' OleDb binds "?" placeholders by position, so the order of the
                        ' AddWithValue calls below must match: comment first, then id.
                        mycommande.CommandText = "Update TblBill set commenttier=? where idbill=?"
                        mycommande.Parameters.Clear()
                        mycommande.Parameters.AddWithValue("@commenttier", FrmSaveBill.TxtComment.Text)
                        ' The id is taken from the first entry of the grid's selected cells.
                        mycommande.Parameters.AddWithValue("@idbill", V_BillDataGridView.SelectedCells(0).Value)
                        mycommande.ExecuteNonQuery()
                        mycommande.Parameters.Clear()
                        ' This only drops the local reference. The shared ClassCon.mycommand stays
                        ' alive for later calls.
                        mycommande = Nothing
                        MessageBox.Show("Lettre de change modifiée avec succès", "Lettres de change", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Information)

                        'Refresh Data
                        Call Load_Data()
                        'Close Frame
                        FrmSaveBill.Close()
                End Select

            End With
        Catch ex As Exception
            ' Any failure, such as a lost connection or no selected cell, is shown as a message.
            ' The dialog then stays open because Close is never reached.
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub


    ''' <summary>
    ''' Each timer tick repaints the title label and turns the gradient one more degree, so the
    ''' colours appear to rotate.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        ClassCon.GradientAngle += 1
    End Sub
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim rect As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' The brush spans the label's full size and is rotated by the shared angle before the text
        ' is drawn.
        Using brush As New Drawing2D.LinearGradientBrush(rect, Color.White, Color.Red, Drawing2D.LinearGradientMode.Vertical)
            brush.RotateTransform(ClassCon.GradientAngle)
            Using fnt As New Font("Calibri", 38, FontStyle.Bold)
                e.Graphics.DrawString("Lettres de change", fnt, brush, 0, 0)
            End Using
        End Using
        e.Graphics.RotateTransform(-90)
    End Sub
    Private Sub FrmBill_KeyDown(ByVal sender As Object, ByVal e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Each item stores its column name in Tag for the filter. Code fields and the amount force the
    ''' "=" button and disable the partial-match buttons.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0 'Id Bill
                CmbSearchBy.Tag = "idbill"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1 'Montant
                CmbSearchBy.Tag = "mntbill"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 2 'Id Bénéficaire
                CmbSearchBy.Tag = "idtier"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            ' Text columns turn the partial-match buttons back on and default to Contains. Picking
            ' a column does not refilter by itself; the filter changes on the next edit of
            ' TxtSearch.
            Case 3 'Bénéficaire
                CmbSearchBy.Tag = "nom_tier"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 4 'Id Agence
                CmbSearchBy.Tag = "idagc"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 5 'Agence
                CmbSearchBy.Tag = "lib_agc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 6 'Id User
                CmbSearchBy.Tag = "iduser"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 7 'Username
                CmbSearchBy.Tag = "user_login"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 8 'commenttier
                CmbSearchBy.Tag = "commenttier"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub

    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            ' Emptying the box restores the company-only list through Load_Data, which also
            ' refetches the data.
            If TxtSearch.Text <> Nothing Then
                ' Doubling single quotes keeps the search text inside the quoted literal of the
                ' filter expression. For example, O'Brien becomes O''Brien.
                Dim Str As String = Regex.Replace(TxtSearch.Text, "'", "''")

                If CmbSearchBy.Text <> Nothing Then
                    ' These are the code and amount columns, so they always use "=" whatever radio
                    ' button is checked. This matches the buttons that
                    ' CmbSearchBy_SelectedIndexChanged disables.
                    If CmbSearchBy.SelectedIndex = 0 Or CmbSearchBy.SelectedIndex = 1 Or _
                        CmbSearchBy.SelectedIndex = 2 Or CmbSearchBy.SelectedIndex = 4 Or _
                        CmbSearchBy.SelectedIndex = 6 Then

                        V_BillBindingSource.Filter = CmbSearchBy.Tag & " = '" & Str & "'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"

                    ElseIf StartWithRadioButton.Checked = True Then

                        ' Starts-with match. Searching nom_tier for Du gives nom_tier like 'Du%'
                        ' and cod_soc ='C1'.
                        V_BillBindingSource.Filter = CmbSearchBy.Tag & " like '" & Str & "%'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"

                    ElseIf ContainsRadioButton.Checked = True Then

                        V_BillBindingSource.Filter = CmbSearchBy.Tag & " like '%" & Str & "%'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"

                    ElseIf ContainsExactRadioButton.Checked = True Then

                        ' LIKE without added wildcards matches the whole value. Any % or * the
                        ' user types still acts as a wildcard.
                        V_BillBindingSource.Filter = CmbSearchBy.Tag & " like '" & Str & "'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"

                    ElseIf EndWithRadioButton.Checked = True Then

                        V_BillBindingSource.Filter = CmbSearchBy.Tag & " like '%" & Str & "'" & " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"

                    End If
                Else
                    ' With text typed but no column chosen, this message appears on every
                    ' keystroke.
                    MessageBox.Show("Sélectionner un champ de recherche", "Lettres de change", _
                                        MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Call Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try

    End Sub
    ''' <summary>
    ''' Public so another form can apply it. Only the date from FrmFilterBill.DTP1 is used, written
    ''' in the current culture's short date format.
    ''' </summary>
    Public Sub Filter_Date()
        Dim Str1 As Date = FrmFilterBill.DTP1.Value
        V_BillBindingSource.Filter = "datebill = '" & Str1.ToShortDateString() & "'" & _
                                     " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
        V_BillTableAdapter.Fill(PrintBillDataSet.V_Bill)
    End Sub

    ''' <summary>
    ''' Both bounds are inclusive. The dates from DTP1 and DTP2 are compared as short date strings
    ''' against datebill, together with the company condition.
    ''' </summary>
    Public Sub Filter_2_Dates()
        Dim Str1 As Date = FrmFilterBill.DTP1.Value
        Dim Str2 As Date = FrmFilterBill.DTP2.Value
        V_BillBindingSource.Filter = "datebill >= '" & Str1.ToShortDateString() & "'" & _
                                    " And datebill <= '" & Str2.ToShortDateString() & "'" & _
                                    " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"

        V_BillTableAdapter.Fill(PrintBillDataSet.V_Bill)
    End Sub
    Private Sub CmdFilter_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdFilter.Click
        FrmFilterBill.ShowDialog()
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Runs on every focus gain and loss. Any exception is swallowed, so switching windows
            ' never shows an error.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            ' Nothing is deleted unless the user answers Yes. After a delete, the grid is reloaded
            ' so the removed row disappears.
            If MsgBox("Etes-vous sûr que vous voulez supprimer la lettre de change ?", _
                   MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Lettres de change") = MsgBoxResult.Yes Then
                Dim mycommande As OleDb.OleDbCommand
                mycommande = ClassCon.mycommand
                mycommande.Connection = ClassCon.sqlcon
                mycommande.CommandText = "Delete from TblBill where idbill=?"
                mycommande.Parameters.Clear()
                ' As in Action_Save, the first selected cell supplies the bill id for the single
                ' "?" placeholder.
                mycommande.Parameters.AddWithValue("@idbill", V_BillDataGridView.SelectedCells(0).Value)
                mycommande.ExecuteNonQuery()
                mycommande.Parameters.Clear()
                mycommande = Nothing
                MsgBox("Lettre de change supprimée avec succès", MsgBoxStyle.Information, "Lettres de change")

                'Refresh Data
                Call Load_Data()

            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' Disables Edit and Delete while the navigator's count text reads "de 0". This keeps both
        ' handlers from reading selected cells in an empty grid.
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

        With V_BillDataGridView
            ' Needs at least eleven selected cells, as when a whole row is selected. The eleventh
            ' supplies the current comment shown in the dialog.
            FrmSaveBill.TxtComment.Text = .SelectedCells(10).Value.ToString
        End With

        ' The tag must be set before ShowDialog, because Action_Save picks its branch from this
        ' value when the user saves.
        FrmSaveBill.CmdSave.Tag = "EDIT"
        FrmSaveBill.Text = "Modifier"
        FrmSaveBill.ShowDialog()
    End Sub

    Private Sub ÉtatDétailléDesLettresDeChangeToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÉtatDétailléDesLettresDeChangeToolStripMenuItem.Click
        ' Both report menu items only open their own filter dialogs modally; the grid and its
        ' filter are left as they are.
        FrmFilterRptBillsDetaille.ShowDialog()
    End Sub


    Private Sub ÉtatDeslettresdechangeÉchéancierToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ÉtatDeslettresdechangeÉchéancierToolStripMenuItem.Click
        FrmFilterRptBillsEcheancier.ShowDialog()
    End Sub
End Class
