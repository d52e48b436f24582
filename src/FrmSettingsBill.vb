''' <summary>
''' Edits stored print-position records, where each field's position is held as "x/y" text, through
''' a binding source and table adapter. Saving pushes every bound box into the current row, writes
''' all pending changes back through the table adapter manager, and then stores a global offset in
''' application settings, split into ClassCon.strGlobalXY. A record can be made the default by
''' saving its id and label in settings. On closing, the agency list on FrmPrintBill is reloaded and
''' its selection restored from ClassCon.LastAgency.
''' </summary>
Public Class FrmSettingsBill

    Private Sub TblParamBillBindingNavigatorSaveItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TblParamBillBindingNavigatorSaveItem.Click
        Me.Validate()
        ' Mono's EndEdit does not pull the boxes filled in code (default positions) into the row.
        For Each b As Binding In Me.TblParamBillBindingSource.CurrencyManager.Bindings
            ' Writing each binding copies the box's current text into the row, so positions set in
            ' code, such as the default-positions link, are included in the row before UpdateAll.
            b.WriteValue()
        Next
        Me.TblParamBillBindingSource.EndEdit()
        Me.TableAdapterManager.UpdateAll(Me.PrintBillDataSet)
        ' An empty global offset is stored as "0/0", so the split below still yields two parts.
        If GlobalxyTextBox.Text = "" Then
            GlobalxyTextBox.Text = "0/0"
        End If
        My.Settings.str_globalxy = GlobalxyTextBox.Text
        My.Settings.Save()
        ' The stored text is split on the slash, so "12/-5" gives {"12", "-5"}.
        ClassCon.strGlobalXY = My.Settings.str_globalxy.ToString.Split("/"c)
    End Sub

    Private Sub FrmSettingsBill_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's BindingSource refuses a sort before its list is bound, and matches the column's case.
        Me.TblParamBillBindingSource.Sort = "idparam asc"
        Me.TblParamBillTableAdapter.Fill(Me.PrintBillDataSet.TblParamBill)
        ' The global offset is not a bound column, so it is shown from settings rather than from
        ' the row.
        GlobalxyTextBox.Text = My.Settings.str_globalxy
    End Sub

    Private Sub TblParamBillBindingSource_ListChanged(ByVal sender As System.Object, ByVal e As System.ComponentModel.ListChangedEventArgs) Handles TblParamBillBindingSource.ListChanged
        ' Mono stays on the current row when a model is added, or saved and sorted elsewhere: show
        ' that model, as Windows does.
        If e.ListChangedType = System.ComponentModel.ListChangedType.ItemAdded Then
            Me.TblParamBillBindingSource.Position = e.NewIndex
        End If
    End Sub

    Private Sub CmdDefaultParamBill_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDefaultParamBill.Click
        ' Blank ids and -1 are never stored as the default.
        If IdparamTextBox.Text <> "-1" And IdparamTextBox.Text <> "" Then
            My.Settings.id_param = IdparamTextBox.Text
            My.Settings.lib_param = Lib_paramTextBox.Text
            My.Settings.Save()
            ' The button caption shows the label of the record now set as default.
            CmdDefaultParamBill.Text = Lib_paramTextBox.Text
        End If
    End Sub


    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Me.TblParamBillTableAdapter.Fill(Me.PrintBillDataSet.TblParamBill)
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub FrmAgency_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The print form's agency table is refilled so its list reflects the current data.
        FrmPrintBill.TblAgencyTableAdapter.Fill(FrmPrintBill.PrintBillDataSet.TblAgency)
        ' Any exception from restoring the index, for example a stored index beyond the reloaded
        ' list, is ignored and closing continues.
        Try
            If FrmPrintBill.CmbAgency.Items.Count <> 0 Then
                FrmPrintBill.CmbAgency.SelectedIndex = ClassCon.LastAgency
            End If
        Catch ex As Exception
        End Try
    End Sub

    Private Sub FrmSettingsBill_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        'En appuyant sur Echap la fenetre se ferme 

        Select Case e.KeyCode
            Case Keys.Escape
                Close()
            Case Else
        End Select
    End Sub

    Private Sub LinkDefaultSettings_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkDefaultSettings.LinkClicked
        ' These fixed positions only fill the boxes; they reach the row and the database when the
        ' save button runs its WriteValue loop.
        Ville1xyTextBox.Text = "710/135"
        Ech1xyTextBox.Text = "580/155"
        Date1xyTextBox.Text = "710/155"
        Rib1xyTextBox.Text = "565/190"
        Mnt1xyTextBox.Text = "640/190"
        Tier1xyTextBox.Text = "395/240"
        Tier2xyTextBox.Text = "560/255"
        Mnt2xyTextBox.Text = "640/245"
        LtrxyTextBox.Text = "390/280"
        Ville2xyTextBox.Text = "400/315"
        Date2xyTextBox.Text = "490/315"
        Ech2xyTextBox.Text = "590/315"
        Libsoc1xyTextBox.Text = "710/315"
        DevisexyTextBox.Text = "700/340"
        Rib2xyTextBox.Text = "395/360"
        LibagcxyTextBox.Text = "835/360"
        AdragcxyTextBox.Text = "835/380"
        Libsoc2xyTextBox.Text = "677/385"
        AdrsocxyTextBox.Text = "677/405"
        AvalxyTextBox.Text = "540/410"
        CinavalxyTextBox.Text = "540/428"
        AdravalxyTextBox.Text = "540/442"
        MsgxyTextBox.Text = "400/480"
    End Sub
End Class
