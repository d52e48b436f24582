Imports System.Reflection

''' <summary>
''' The printed-bill history (issuer and client modes) with its date filters, search and delete,
''' the two reports, and the layout models' settings window, driven as a user drives them.
''' </summary>
Public Class HistoryTests

    ''' <summary>
    ''' Records one bill through the main window's own Insert_Bill, with the window's fields set
    ''' as a user sets them before printing. UI thread.
    ''' </summary>
    Private Shared Sub AddBill(ByVal main As PrintBill.FrmPrintBill, ByVal amount As String, ByVal party As String,
                               ByVal issued As Date, ByVal due As Date)
        ' Callers type amounts with a dot or a comma ("200.5", "75,25"), as a user would.
        main.TxtMontant.Text = amount
        main.DTPDate.Value = issued
        main.DTPEch.Value = due
        ' The str_type setting picks the mode: "Émetteur" needs a beneficiary and an agency, and
        ' any other value needs a client.
        If PrintBill.My.MySettings.Default.str_type = "Émetteur" Then
            ' FindStringExact gives -1 for a name that is not in the list, which leaves the combo
            ' with no selection.
            main.CmbTier.SelectedIndex = main.CmbTier.FindStringExact(party)
            main.CmbAgency.SelectedIndex = 0
        Else
            main.CmbClient.SelectedIndex = main.CmbClient.FindStringExact(party)
        End If
        ' Insert_Bill is not public, so it is found by reflection and invoked with no arguments.
        ' If it were renamed, GetMethod would return Nothing and Invoke would throw
        ' NullReferenceException.
        GetType(PrintBill.FrmPrintBill).GetMethod("Insert_Bill", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main, Nothing)
    End Sub

    ''' <summary>
    ''' Logs in (issuer mode) and records four bills of Société 1 and one of Société 2. Their dates
    ''' are chosen so that comparing them as "dd/MM/yyyy" text would give other answers. UI thread.
    ''' </summary>
    Private Shared Function MainWithBills() As PrintBill.FrmPrintBill
        ' Scalar also runs plain inserts here; its result is ignored.
        TestSupport.FreshDatabase()
        TestSupport.Scalar("insert into TblTier(nom_tier) values('Ben Salah')")
        TestSupport.Scalar("insert into TblTier(nom_tier) values('Trabelsi')")
        TestSupport.Scalar("insert into TblAgency(lib_agc,adr_agc,cod_devise,rib) values('BIAT Ariana','Rue 1','TND','12345678901234567890')")
        ' A second company, so the history and the reports must leave out its bill.
        TestSupport.Scalar("insert into TblSociete(cod_soc,Lib_Soc) values('02','Société 2')")
        Dim main = TestSupport.Login()
        ' Issued 10 Jan, 10 Jan, 25 Jan and 5 Feb, and due 15 Feb, 20 Mar, 5 Mar and 10 Apr. As
        ' "dd/MM/yyyy" text, "05/02/2026" sorts before "10/01/2026".
        AddBill(main, "100", "Ben Salah", New Date(2026, 1, 10), New Date(2026, 2, 15))
        AddBill(main, "200.5", "Trabelsi", New Date(2026, 1, 10), New Date(2026, 3, 20))
        AddBill(main, "300", "Ben Salah", New Date(2026, 1, 25), New Date(2026, 3, 5))
        AddBill(main, "400", "Trabelsi", New Date(2026, 2, 5), New Date(2026, 4, 10))
        ' LblCompany.Tag holds the company code each bill is recorded under. It is switched to
        ' "02" for one bill and then put back.
        Dim own As Object = main.LblCompany.Tag
        main.LblCompany.Tag = "02"
        AddBill(main, "999", "Ben Salah", New Date(2026, 1, 10), New Date(2026, 3, 1))
        main.LblCompany.Tag = own
        Return main
    End Function

    ''' <summary>The values a grid shows in the column bound to the given field, top to bottom.</summary>
    Private Shared Function Column(ByVal grid As DataGridView, ByVal field As String) As Object()
        ' First throws if no column is bound to the field, so a renamed binding fails the test
        ' here.
        Dim col = grid.Columns.Cast(Of DataGridViewColumn)().First(Function(c) c.DataPropertyName = field)
        ' The placeholder row for new entries is skipped, and values are returned as the cells
        ' hold them.
        Return grid.Rows.Cast(Of DataGridViewRow)().Where(Function(r) Not r.IsNewRow).Select(Function(r) r.Cells(col.Index).Value).ToArray()
    End Function

    Private Shared Function Amounts(ByVal grid As DataGridView) As Decimal()
        Return Column(grid, "mntbill").Select(Function(v) CDec(v)).ToArray()
    End Function

    ''' <summary>Chooses a search field; then whether "=" is checked and whether each partial-match
    ''' button can be chosen.</summary>
    Private Shared Function SearchOptions(ByVal search As ComboBox, ByVal field As Integer, ByVal exact As RadioButton, ByVal ParamArray partialMatch As RadioButton()) As Boolean()
        ' Choosing the field runs the form's handler that sets the radio buttons, which are read
        ' straight after.
        search.SelectedIndex = field
        ' The result is {exact checked, then each partial button's Enabled}. {True, False, False,
        ' False} means "=" is forced and no partial match can be chosen.
        Return {exact.Checked}.Concat(partialMatch.Select(Function(b) b.Enabled)).ToArray()
    End Function

    ''' <summary>Clicks OK in the "Filtrage" dialog with one date, or with two.</summary>
    Private Shared Sub FilterDates(ByVal first As Date, Optional ByVal last As Date? = Nothing)
        Dim forms = PrintBill.My.MyProject.Forms
        ' Setting a My.Forms entry to Nothing disposes the default instance, so the next read
        ' creates a fresh dialog with its controls in their initial state.
        forms.FrmFilterBill = Nothing
        Dim f = forms.FrmFilterBill
        f.Show()
        ' With two dates, the between-dates option is chosen and the upper bound set; with one
        ' date, the single-date option is chosen. Either way DTP1 is set afterwards.
        If last.HasValue Then
            f.BetweenDatesRadioButton.Checked = True
            f.DTP2.Value = last.Value
        Else
            f.DateRadioButton.Checked = True
        End If
        f.DTP1.Value = first
        TestSupport.ClickOn(f.CmdOK)
        f.Close()
    End Sub

    <Fact>
    Public Sub Issuer_history_shows_the_company_bills_filters_searches_and_deletes()
        ' Results are gathered in these locals inside the callback and asserted once Dialogs has
        ' returned.
        Dim all As Decimal() = Nothing, issued As Object() = Nothing, due As Object() = Nothing
        Dim oneDay As Decimal() = Nothing, between As Decimal() = Nothing, found As Decimal() = Nothing
        Dim afterDelete As Decimal() = Nothing, codeOptions As Boolean()() = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim main = MainWithBills()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmBill = Nothing
                Dim f = forms.FrmBill
                f.Show()
                Try
                    Dim grid = f.V_BillDataGridView
                    all = Amounts(grid)
                    issued = Column(grid, "datebill")
                    due = Column(grid, "echbill")

                    ' Issue date 10 Jan 2026 gives the bills of 100 and 200.5; Société 2's 999,
                    ' issued the same day, stays out.
                    FilterDates(New Date(2026, 1, 10))
                    oneDay = Amounts(grid)
                    ' Issue dates from 11 Jan to 5 Feb inclusive give 25 Jan (300) and 5 Feb
                    ' (400).
                    FilterDates(New Date(2026, 1, 11), New Date(2026, 2, 5))
                    between = Amounts(grid)

                    ' Refresh drops the date filter so that the search runs over all the company's
                    ' bills.
                    f.CmdRefresh.PerformClick()
                    f.CmbSearchBy.SelectedIndex = 3 ' Bénéficiaire, "contient"
                    ' "rabel" is inside "Trabelsi", so the contains search gives 200.5 and 400.
                    f.TxtSearch.Text = "rabel"
                    found = Amounts(grid)
                    codeOptions = {1, 6}.Select(Function(i) SearchOptions(f.CmbSearchBy, i, f.ContainsExactRadioButton, f.StartWithRadioButton, f.ContainsRadioButton, f.EndWithRadioButton)).ToArray() ' Montant, Code Utilisateur

                    f.CmdRefresh.PerformClick()
                    ' DataBoundItem is the bound row, indexed late by field name. The 300 row is
                    ' made current and selected before Delete is clicked.
                    Dim row = grid.Rows.Cast(Of DataGridViewRow)().First(Function(r) CDec(r.DataBoundItem("mntbill")) = 300D)
                    grid.CurrentCell = row.Cells(0)
                    row.Selected = True
                    ' The confirmation is answered with the Yes given to Dialogs, so the bill is
                    ' deleted and the success message follows.
                    f.CmdDelete.PerformClick()
                    afterDelete = Amounts(grid)
                Finally
                    f.Close()
                    main.Hide()
                End Try
            End Sub)

        ' Unfiltered, the grid lists Société 1's four bills in the order they were recorded, with
        ' dates returned as Date values.
        Assert.Equal({100D, 200.5D, 300D, 400D}, all)
        Assert.Equal(New Object() {New Date(2026, 1, 10), New Date(2026, 1, 10), New Date(2026, 1, 25), New Date(2026, 2, 5)}, issued)
        Assert.Equal(New Object() {New Date(2026, 2, 15), New Date(2026, 3, 20), New Date(2026, 3, 5), New Date(2026, 4, 10)}, due)
        Assert.Equal({100D, 200.5D}, oneDay)
        Assert.Equal({300D, 400D}, between)
        Assert.Equal({200.5D, 400D}, found)
        Assert.All(codeOptions, Sub(o) Assert.Equal({True, False, False, False}, o))
        Assert.Equal({100D, 200.5D, 400D}, afterDelete)
        Assert.Equal(New String() {"Etes-vous sûr que vous voulez supprimer la lettre de change ?",
                                   "Lettre de change supprimée avec succès"}, texts.ToArray())
        ' The database agrees: the 300 bill is gone and four remain, three of Société 1 plus the
        ' 999 of Société 2.
        Assert.Equal(0L, CLng(TestSupport.Scalar("select count(*) from TblBill where mntbill = 300")))
        Assert.Equal(4L, CLng(TestSupport.Scalar("select count(*) from TblBill")))
    End Sub

    <Fact>
    Public Sub Client_history_lists_the_company_client_bills_filters_and_searches_them()
        Dim all As Decimal() = Nothing, names As Object() = Nothing, between As Decimal() = Nothing
        Dim byUser As Decimal() = Nothing, byBank As Decimal() = Nothing, codeOptions As Boolean()() = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                TestSupport.FreshDatabase()
                ' Any str_type other than "Émetteur" makes AddBill use the client combo.
                PrintBill.My.MySettings.Default.str_type = "Récepteur"
                TestSupport.Scalar("insert into TblClient(nom_client,bank_client) values('Gharbi','STB')")
                TestSupport.Scalar("insert into TblClient(nom_client,bank_client) values('Jaziri','BNA')")
                TestSupport.Scalar("insert into TblSociete(cod_soc,Lib_Soc) values('02','Société 2')")
                Dim main = TestSupport.Login()
                ' Typed with a comma here and expected back as 75.25.
                AddBill(main, "75,25", "Gharbi", New Date(2026, 5, 2), New Date(2026, 6, 30))
                AddBill(main, "80", "Jaziri", New Date(2026, 5, 20), New Date(2026, 7, 1))
                AddBill(main, "90", "Gharbi", New Date(2026, 6, 3), New Date(2026, 7, 15))
                Dim own As Object = main.LblCompany.Tag
                main.LblCompany.Tag = "02"
                ' Same client and dates as the 80 bill but under company "02", so only the company
                ' filter keeps it out of the list.
                AddBill(main, "999", "Jaziri", New Date(2026, 5, 20), New Date(2026, 7, 1))
                main.LblCompany.Tag = own

                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmBillClient = Nothing
                Dim f = forms.FrmBillClient
                f.Show()
                Try
                    all = Amounts(f.V_Bill_ClientDataGridView)
                    names = Column(f.V_Bill_ClientDataGridView, "nom_client")
                    ' Issue dates from 10 May to 3 June give 20 May (80) and 3 June (90); 2 May
                    ' falls before the range.
                    FilterDates(New Date(2026, 5, 10), New Date(2026, 6, 3))
                    between = Amounts(f.V_Bill_ClientDataGridView)
                    f.CmdRefresh.PerformClick()
                    f.CmbSearchBy.SelectedIndex = 5 ' Code Utilisateur
                    f.TxtSearch.Text = "1"
                    byUser = Amounts(f.V_Bill_ClientDataGridView)
                    f.CmbSearchBy.SelectedIndex = 4 ' Agence, "contient"
                    ' STB, Gharbi's bank, contains "ST" and BNA does not, so the 80 bill drops
                    ' out.
                    f.TxtSearch.Text = "ST"
                    byBank = Amounts(f.V_Bill_ClientDataGridView)
                    codeOptions = {1, 5}.Select(Function(i) SearchOptions(f.CmbSearchBy, i, f.ContainsExactRadioButton, f.StartWithRadioButton, f.ContainsRadioButton, f.EndWithRadioButton)).ToArray() ' Montant, Code Utilisateur
                Finally
                    f.Close()
                    main.Hide()
                End Try
            End Sub)
        ' No message box is shown during the whole client run.
        Assert.Empty(texts)
        Assert.Equal({75.25D, 80D, 90D}, all)
        Assert.Equal(New Object() {"Gharbi", "Jaziri", "Gharbi"}, names)
        Assert.Equal({80D, 90D}, between)
        Assert.Equal({75.25D, 80D, 90D}, byUser)
        Assert.Equal({75.25D, 90D}, byBank)
        Assert.All(codeOptions, Sub(o) Assert.Equal({True, False, False, False}, o))
    End Sub

    ''' <summary>The report window's grid and parameter lines, read while it is open.</summary>
    Private Class ReportSeen
        Public Amounts As Decimal()
        Public Lines As String()
    End Class

    ''' <summary>
    ''' Reads the viewer's first grid and first text box, the two controls the ReportViewer class
    ''' builds. It must run while the report window is open.
    ''' </summary>
    Private Shared Function ReadReport(ByVal viewer As Control) As ReportSeen
        Return New ReportSeen With {
            .Amounts = Amounts(viewer.Controls.OfType(Of DataGridView)().First()),
            .Lines = viewer.Controls.OfType(Of TextBox)().First().Lines}
    End Function

    <Fact>
    Public Sub Detailed_report_shows_the_bills_due_between_the_dates_in_the_chosen_order()
        Dim seen As New List(Of ReportSeen)
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Cancel,
            Sub()
                Dim main = MainWithBills()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmFilterRptBillsDetaille = Nothing
                forms.FrmReportBillsDetaille = Nothing
                Dim f = forms.FrmFilterRptBillsDetaille
                f.Show()
                Try
                    ' All beneficiaries, default sort: due date ascending.
                    f.DTP1.Value = New Date(2026, 3, 1)
                    f.DTP2.Value = New Date(2026, 3, 31)
                    f.BtnValider.PerformClick()
                    ' One beneficiary, due date descending. (A fresh report window each time only
                    ' because Dialogs answers each window once; the program reloads it anyway.)
                    forms.FrmReportBillsDetaille = Nothing
                    ' February to April for Trabelsi only, descending, gives 400 (10 Apr) then
                    ' 200.5 (20 Mar).
                    f.DTP1.Value = New Date(2026, 2, 1)
                    f.DTP2.Value = New Date(2026, 4, 30)
                    f.CheckBox1.Checked = False
                    f.CmbBenif.SelectedIndex = f.CmbBenif.FindStringExact("Trabelsi")
                    f.CmbSortType.SelectedIndex = 1
                    f.BtnValider.PerformClick()
                    ' All again, by beneficiary then ascending.
                    forms.FrmReportBillsDetaille = Nothing
                    ' The dates stay at 1 Feb to 30 Apr from the previous run.
                    f.CheckBox1.Checked = True
                    f.CmbSort.SelectedIndex = 3
                    f.CmbSortType.SelectedIndex = 0
                    f.BtnValider.PerformClick()
                Finally
                    f.Close()
                    main.Hide()
                End Try
            End Sub,
            Sub(modal) If TypeOf modal Is PrintBill.FrmReportBillsDetaille Then seen.Add(ReadReport(CType(modal, PrintBill.FrmReportBillsDetaille).ReportViewer1)))

        Assert.Equal(3, texts.Count)
        Assert.Equal({300D, 200.5D}, seen(0).Amounts)
        Assert.Contains("str_bill : Tous les lettres de change", seen(0).Lines)
        Assert.Contains("str_periode : Du 01/03/2026 Au 31/03/2026", seen(0).Lines)
        Assert.Contains("str_company : Société 1", seen(0).Lines)
        Assert.Equal({400D, 200.5D}, seen(1).Amounts)
        Assert.Contains("str_bill : Trabelsi", seen(1).Lines)
        ' Ben Salah's 100 and 300, then Trabelsi's 200,5 and 400: the whole span February to April.
        Assert.Equal({100D, 300D, 200.5D, 400D}, seen(2).Amounts)
    End Sub

    <Fact>
    Public Sub Schedule_report_shows_the_bills_due_from_the_date()
        Dim seen As New List(Of ReportSeen)
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Cancel,
            Sub()
                Dim main = MainWithBills()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmFilterRptBillsEcheancier = Nothing
                forms.FrmReportBillsEcheancier = Nothing
                Dim f = forms.FrmFilterRptBillsEcheancier
                f.Show()
                Try
                    ' Due on or after 1 Mar, ascending: 300 (5 Mar), 200.5 (20 Mar), 400 (10 Apr).
                    ' The 100 due 15 Feb falls before the date.
                    f.DTP1.Value = New Date(2026, 3, 1)
                    f.BtnValider.PerformClick()
                    forms.FrmReportBillsEcheancier = Nothing
                    ' Ben Salah only, from 1 Feb, descending: 300 (5 Mar) then 100 (15 Feb).
                    f.CheckBox1.Checked = False
                    f.CmbBenif.SelectedIndex = f.CmbBenif.FindStringExact("Ben Salah")
                    f.DTP1.Value = New Date(2026, 2, 1)
                    f.CmbSort.SelectedIndex = 0
                    f.CmbSortType.SelectedIndex = 1
                    f.BtnValider.PerformClick()
                Finally
                    f.Close()
                    main.Hide()
                End Try
            End Sub,
            Sub(modal) If TypeOf modal Is PrintBill.FrmReportBillsEcheancier Then seen.Add(ReadReport(CType(modal, PrintBill.FrmReportBillsEcheancier).ReportViewer1)))

        Assert.Equal(2, texts.Count)
        Assert.Equal({300D, 200.5D, 400D}, seen(0).Amounts)
        Assert.Contains("str_periode : À partir de 01/03/2026", seen(0).Lines)
        Assert.Equal({300D, 100D}, seen(1).Amounts)
        Assert.Contains("str_bill : Ben Salah", seen(1).Lines)
    End Sub

    <Fact>
    Public Sub Layout_settings_set_the_default_model_fill_default_positions_and_save_the_offset()
        Dim caption As String = Nothing, newCode As String = Nothing
        Dim idAfterNew As String = Nothing, shown As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                TestSupport.FreshDatabase()
                ' A second model with only two positions set. The fresh database already holds
                ' Modèle 1, so this one is stored as idparam 2.
                TestSupport.Scalar("insert into TblParamBill(lib_param,ville1xy,msgxy) values('Modèle 2','1/1','2/2')")
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmSettingsBill = Nothing
                Dim f = forms.FrmSettingsBill
                f.Show()
                Try
                    ' Moving to the second record and clicking the default button makes Modèle 2
                    ' the default: the button then shows its name, and the lib_param setting holds
                    ' it.
                    f.BindingNavigatorMoveNextItem.PerformClick()
                    f.CmdDefaultParamBill.PerformClick()
                    caption = f.CmdDefaultParamBill.Text

                    ' The global offset typed here is saved to str_globalxy and split into
                    ' ClassCon.strGlobalXY as {"12", "-7"}.
                    f.GlobalxyTextBox.Text = "12/-7"
                    ' OnLinkClicked is protected, so it is invoked by reflection with the first
                    ' link to raise LinkClicked as a click would. This fills Modèle 2 with the
                    ' default positions, replacing "1/1" and "2/2"; for example, ville1xy becomes
                    ' "710/135".
                    GetType(LinkLabel).GetMethod("OnLinkClicked", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(
                        f.LinkDefaultSettings, New Object() {New LinkLabelLinkClickedEventArgs(f.LinkDefaultSettings.Links(0))})
                    f.TblParamBillBindingNavigatorSaveItem.PerformClick()

                    ' A model not saved yet has no code of its own and cannot become the default.
                    f.BindingNavigatorAddNewItem.PerformClick()
                    newCode = f.IdparamTextBox.Text
                    f.CmdDefaultParamBill.PerformClick()
                    idAfterNew = PrintBill.My.MySettings.Default.id_param
                    ' What is typed then goes into the new model, which stays shown once saved.
                    f.Lib_paramTextBox.Text = "Modèle 3"
                    f.TblParamBillBindingNavigatorSaveItem.PerformClick()
                    shown = f.Lib_paramTextBox.Text
                Finally
                    f.Close()
                End Try
            End Sub)
        ' ClassCon.strGlobalXY is shared. It is copied and reset to {"0", "0"} before any
        ' assertion, so a failure cannot leave the offset set for later tests.
        Dim globalXY = ClassCon.strGlobalXY
        ClassCon.strGlobalXY = {"0", "0"}

        Assert.Empty(texts)
        Assert.Equal("Modèle 2", caption)
        Assert.Equal("-1", newCode)
        Assert.Equal("2", idAfterNew)
        Assert.Equal("Modèle 2", PrintBill.My.MySettings.Default.lib_param)
        Assert.Equal("710/135", TestSupport.Scalar("select ville1xy from TblParamBill where idparam=2"))
        Assert.Equal("400/480", TestSupport.Scalar("select msgxy from TblParamBill where idparam=2"))
        Assert.Equal("835/380", TestSupport.Scalar("select adragcxy from TblParamBill where idparam=2"))
        Assert.Equal("Modèle 3", shown)
        ' Once saved, all three models exist: the starting Modèle 1, Modèle 2 and the new Modèle
        ' 3.
        Assert.Equal(3, TestSupport.Count("select count(*) from TblParamBill where lib_param in ('Modèle 1','Modèle 2','Modèle 3')"))
        Assert.Equal("12/-7", PrintBill.My.MySettings.Default.str_globalxy)
        Assert.Equal({"12", "-7"}, globalXY)
    End Sub

End Class
