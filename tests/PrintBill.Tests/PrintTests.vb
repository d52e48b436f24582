Imports System.Drawing.Printing
Imports System.Reflection

''' <summary>
''' Printing one bill and a series from the main window: the checks before printing, the bill
''' recorded once, the page drawn at the layout's positions, the series plan.
''' </summary>
Public Class PrintTests

    ''' <summary>
    ''' Logs in with one beneficiary and one agency in the database, both selected. UI thread.
    ''' </summary>
    Private Shared Function MainWithTierAndAgency() As PrintBill.FrmPrintBill
        ' Index 0 in both combos below relies on these two inserted rows being the first entries
        ' once the fresh database is loaded.
        TestSupport.FreshDatabase()
        TestSupport.Scalar("insert into TblTier(nom_tier) values('Ben Salah')")
        TestSupport.Scalar("insert into TblAgency(lib_agc,adr_agc,cod_devise,rib) values('BIAT Ariana','Rue 1','TND','12345678901234567890')")
        ' The inserts come before Login, so any lists the form fills at login already contain
        ' them.
        Dim main = TestSupport.Login()
        main.CmbTier.SelectedIndex = 0
        main.CmbAgency.SelectedIndex = 0
        Return main
    End Function

    ''' <summary>
    ''' Scans the rectangle column by column and returns True at the first pixel whose red channel
    ''' is below 128. On a page cleared to white, that means something dark was drawn there. Right
    ''' and Bottom are exclusive, so a 60 by 10 area tests 600 pixels, and an empty area gives
    ''' False.
    ''' </summary>
    Private Shared Function HasInk(ByVal page As Bitmap, ByVal area As Rectangle) As Boolean
        For x As Integer = area.Left To area.Right - 1
            For y As Integer = area.Top To area.Bottom - 1
                If page.GetPixel(x, y).R < 128 Then Return True
            Next
        Next
        Return False
    End Function

    <Fact>
    Public Sub Print_page_draws_the_fields_at_the_layout_positions_shifted_by_the_offset()
        ' Two canvases of the same size. The first pass draws onto page with no PageSettings and
        ' margin bounds at the corner. The second draws onto printed with a PageSettings and
        ' margins starting at 100,100, which is the printer case described by the comment inside
        ' the lambda.
        Dim page As New Bitmap(1000, 600)
        Dim printed As New Bitmap(1000, 600)
        TestSupport.OnUi(Sub()
                             Dim main = MainWithTierAndAgency()
                             main.TxtMontant.Text = "1250.750"
                             ' The amount's stored position becomes x=100, y=400 in parameter row
                             ' 1, and strGlobalXY adds a vertical offset of 30. The amount should
                             ' therefore appear at 100/430, which the first assertion probes at
                             ' rows 432 to 441.
                             TestSupport.Scalar("update TblParamBill set mnt1xy='100/400' where idparam=1")
                             ClassCon.strGlobalXY = {"0", "30"}
                             ' A printer's page (with page settings) on Mono is drawn in points from the paper's corner.
                             For Each args In {Tuple.Create(page, New Rectangle(0, 0, 1000, 600), CType(Nothing, PageSettings)),
                                               Tuple.Create(printed, New Rectangle(100, 100, 969, 627), New PageSettings())}
                                 Using g = Graphics.FromImage(args.Item1)
                                     g.Clear(Color.White)
                                     ' PrintBill_PrintPage is not public, so it is reached through
                                     ' reflection, with the form's PrintBill document as sender.
                                     ' Both passes use page bounds of 1169 by 827, which is A4
                                     ' landscape in hundredths of an inch.
                                     GetType(PrintBill.FrmPrintBill).GetMethod("PrintBill_PrintPage", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(main,
                                         New Object() {main.PrintBill, New PrintPageEventArgs(g, args.Item2, New Rectangle(0, 0, 1169, 827), args.Item3)})
                                 End Using
                             Next
                             ' strGlobalXY is a shared field on ClassCon, so the 30-unit offset is
                             ' put back to 0/0 before other tests draw.
                             ClassCon.strGlobalXY = {"0", "0"}
                         End Sub)
        ' The next check proves the offset was applied rather than ignored: without it, the amount
        ' would sit at y=400, inside the blank band from 380 to 427 left of x=380.
        Assert.True(HasInk(page, New Rectangle(100, 432, 60, 10)))
        Assert.False(HasInk(page, New Rectangle(0, 380, 380, 48)))
        ' The agency's name at its default position 835/360, shifted.
        Assert.True(HasInk(page, New Rectangle(835, 392, 40, 10)))
        ' There the fields land where Windows prints them: 1-inch margins plus 0.72 points per unit.
        Assert.True(HasInk(printed, New Rectangle(144, 382, 40, 10)))
        ' On the printer page the margin is 100 hundredths, which is 72 points. The amount lands
        ' at x = 72 + 100 × 0.72 = 144 and y = 72 + 430 × 0.72 ≈ 382. The agency lands at x = 72 +
        ' 835 × 0.72 ≈ 673 and y = 72 + 390 × 0.72 ≈ 353.
        Assert.True(HasInk(printed, New Rectangle(673, 353, 30, 10)))
        ' In a 9-point font there too: "BIAT Ariana" ends before x=725 (a third larger, it reaches 736).
        Assert.False(HasInk(printed, New Rectangle(725, 340, 30, 30)))
    End Sub

    <Fact>
    Public Sub Print_checks_answer_with_their_messages_and_record_nothing()
        ' Every message box is answered No, and the texts come back in order. Each of the eight
        ' clicks is expected to stop at exactly one check, so the eight expected texts pair
        ' one-to-one with the clicks.
        Dim texts = TestSupport.Dialogs(MsgBoxResult.No,
            Sub()
                Dim main = MainWithTierAndAgency()
                main.TxtMontant.Text = "10"
                ' The printer setting is still empty at this first click, so the printer message
                ' comes first. The setting is filled only afterwards so that later clicks reach
                ' the other checks.
                main.BtnPrint.PerformClick()
                PrintBill.My.MySettings.Default.printer_default = "PDF"
                ' Zero and the unparsable "1.2.3" both produce "Ajouter le montant", so a zero
                ' amount is refused like a malformed one.
                main.TxtMontant.Text = "0"
                main.BtnPrint.PerformClick()
                ' Two dots are no amount.
                main.TxtMontant.Text = "1.2.3"
                main.BtnPrint.PerformClick()
                main.TxtMontant.Text = "10"
                ' Clearing the agency selection gives "Ajouter l'agence". It is restored before
                ' the next click so that only the date can fail there.
                main.CmbAgency.SelectedIndex = -1
                main.BtnPrint.PerformClick()
                main.CmbAgency.SelectedIndex = 0
                ' A due date one day before the issue date gives "Vérifier la date". Setting it
                ' equal to the issue date passes, as the later checks show.
                main.DTPEch.Value = main.DTPDate.Value.AddDays(-1)
                main.BtnPrint.PerformClick()
                main.DTPEch.Value = main.DTPDate.Value
                ' In series mode an empty count and a count of 1 are both refused, each with its
                ' own message.
                main.MultiBillRB.Checked = True
                main.TxtNbrEch.Text = ""
                main.BtnPrint.PerformClick()
                main.TxtNbrEch.Text = "1"
                main.BtnPrint.PerformClick()
                main.SingleBillRB.Checked = True
                ' Twenty recorded bills plus a TR- key exhaust the trial allowance. The next test
                ' shows 20 remaining when there are 0 bills, so 20 − 20 leaves none. The final
                ' count of 20 confirms that none of the eight refused clicks inserted a row.
                For i As Integer = 1 To 20
                    TestSupport.Scalar("insert into TblBill(mntbill,datebill,echbill,idtier,idagc,commenttier,iduser,cod_soc) values('1','01/01/2026','01/02/2026',1,1,'',1,'01')")
                Next
                PrintBill.My.MySettings.Default.product_key = "TR-TEST"
                main.BtnPrint.PerformClick()
            End Sub)
        Assert.Equal(New String() {"Vous devez choisir l'imprimante !!!", "Ajouter le montant", "Ajouter le montant", "Ajouter l'agence", "Vérifier la date",
                                   "Ajouter le nombre d'échéances", "Nombre d'échéances insuffisant",
                                   "Version d'essai,Vous pouvez pas ajouter d'autres lettres de change"}, texts.ToArray())
        Assert.Equal(20, CInt(TestSupport.Scalar("select count(*) from TblBill")))
    End Sub

    <Fact>
    Public Sub Print_records_the_bill_once_per_amount_and_prints_it()
        ' Each click shows three boxes, all answered Yes: the trial count, the confirmation, then
        ' FrmMessage's text. The remaining count drops from 20 to 19 between the clicks.
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim main = MainWithTierAndAgency()
                PrintBill.My.MySettings.Default.printer_default = "PDF"
                PrintBill.My.MySettings.Default.product_key = "TR-TEST"
                main.TxtMontant.Text = "1250.750"
                main.TxtComment.Text = "Loyer"
                main.BtnPrint.PerformClick()
                main.BtnPrint.PerformClick()
            End Sub)
        Assert.Equal(New String() {"Version d'essai,Il reste 20 lettre(s) de change", "Etes-vous sûr que vous voulez imprimer la lettre de change ?",
                                   PrintBill.My.MyProject.Forms.FrmMessage.Text,
                                   "Version d'essai,Il reste 19 lettre(s) de change", "Etes-vous sûr que vous voulez imprimer la lettre de change ?",
                                   PrintBill.My.MyProject.Forms.FrmMessage.Text}, texts.ToArray())
        ' Two clicks with the same amount leave a single row, so the second click prints without
        ' recording the bill again.
        Assert.Equal(1, CInt(TestSupport.Scalar("select count(*) from TblBill")))
        Dim bills As New PrintBill.PrintBillDataSet.V_BillDataTable()
        ' The table adapter is filled on the UI thread. The columns read from V_Bill bring the
        ' bill together with its beneficiary, agency, user and company names.
        TestSupport.OnUi(Sub() Call New PrintBill.PrintBillDataSetTableAdapters.V_BillTableAdapter().Fill(bills))
        Assert.Equal(1250.75D, CDec(bills(0)("mntbill")))
        ' DTPEch was never changed in this test, so the recorded due date is expected to be today.
        Assert.Equal(Today, CDate(bills(0)("echbill")))
        Assert.Equal("Ben Salah", bills(0)("nom_tier"))
        Assert.Equal("BIAT Ariana", bills(0)("lib_agc"))
        Assert.Equal("admin", bills(0)("User_Login"))
        Assert.Equal("Société 1", bills(0)("Lib_Soc"))
        Assert.Equal("Loyer", bills(0)("commenttier"))
    End Sub

    <Fact>
    Public Sub Series_plan_splits_the_amount_tracks_the_difference_and_asks_for_a_row_to_redate()
        Dim rows As New List(Of String())
        Dim difference As String = Nothing
        Dim edited As String() = Nothing
        Dim refused As List(Of String) = Nothing
        ' The second delegate receives each form that is shown. Only FrmMultiBill is acted on, and
        ' every other form returns at once.
        TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                Dim main = MainWithTierAndAgency()
                PrintBill.My.MySettings.Default.printer_default = "PDF"
                ' This setting unlocks series printing. The last test shows BtnPrint refusing a
                ' series while it is unset.
                PrintBill.My.MySettings.Default.multi_bill = "multi_bill"
                main.MultiBillRB.Checked = True
                main.TxtMontant.Text = "1000"
                main.TxtNbrEch.Text = "3"
                ' Periodicity 0 is monthly from 31/01/2027. The expected dates clamp February to
                ' the 28th and then return to 31/03, so every date is counted from the start date,
                ' not from the previous one.
                main.CmbPeriodicity.SelectedIndex = 0
                main.DTPEch.Value = New Date(2027, 1, 31)
                main.BtnPrint.PerformClick()
            End Sub,
            Sub(f)
                Dim series = TryCast(f, PrintBill.FrmMultiBill)
                If series Is Nothing Then Return
                ' Captures the amount, the amount in words and the due date of each row before
                ' anything is edited.
                For Each item As ListViewItem In series.LVMultiBill.Items
                    rows.Add({item.SubItems(0).Text, item.SubItems(1).Text, item.SubItems(2).Text})
                Next
                ' Checking the third row makes BtnEdit edit it. The nested Dialogs call fills
                ' FrmMntMultiBill with 299.9996, which rounds to 300,000 millimes.
                series.LVMultiBill.Items(2).Checked = True
                TestSupport.Dialogs(MsgBoxResult.Ok, Sub() series.BtnEdit.PerformClick(),
                    Sub(amount)
                        Dim edit = TryCast(amount, PrintBill.FrmMntMultiBill)
                        If edit Is Nothing Then Return
                        edit.TxtMontant.Text = "299.9996"
                        edit.BtnOK.PerformClick()
                    End Sub)
                edited = {series.LVMultiBill.Items(2).SubItems(0).Text, series.LVMultiBill.Items(2).SubItems(1).Text}
                ' The difference works out as 1000 − (333,333 + 333,333 + 300,000) = 33,334.
                difference = series.LblDiff.Text
                ' Both clicks are expected to be refused, and BtnPrint refuses while the amounts
                ' no longer add up. That is why TblBill stays empty at the end.
                refused = TestSupport.Dialogs(MsgBoxResult.Ok, Sub()
                                                                   series.BtnEditDate.PerformClick()
                                                                   series.BtnPrint.PerformClick()
                                                               End Sub)
            End Sub)
        ' 1000 split in three gives 333,333 twice, with the leftover millime on the last row, so
        ' the three rows total exactly 1000.
        Assert.Equal({"333,333", "333,333", "333,334"}, rows.Select(Function(r) r(0)).ToArray())
        Assert.StartsWith("TROIS CENT TRENTE-TROIS DINARS 333 MILLIMES", rows(0)(1))
        Assert.Equal({"31/01/2027", "28/02/2027", "31/03/2027"}, rows.Select(Function(r) r(2)).ToArray())
        ' The amount is rounded to millimes, and its words with it.
        Assert.Equal({"300,000", "TROIS CENTS DINARS"}, edited)
        Assert.Equal("33,334", difference)
        Assert.Equal({"Selectionner la date à modifier", "Vérifier les montants"}, refused.ToArray())
        Assert.Equal(0, CInt(TestSupport.Scalar("select count(*) from TblBill")))
    End Sub

    <Fact>
    Public Sub Series_amount_calculator_computes_the_expression_and_answers_an_invalid_one()
        Dim results As New List(Of String)
        Dim messages As New List(Of String)
        ' The calculator is opened modally and driven through the form callback. Every message box
        ' is answered Ok.
        TestSupport.Dialogs(MsgBoxResult.Ok, Sub() PrintBill.My.MyProject.Forms.Calculatrice.ShowDialog(),
            Sub(f)
                Dim calc = TryCast(f, PrintBill.Calculatrice)
                If calc Is Nothing Then Return
                ' 1250.75 × 3 = 3752.25, shown with three decimals. The incomplete "12+" is
                ' expected to raise the only message and leave the result empty. 1000 / 3 is cut
                ' to 333,333.
                For Each expression In {"1250.75*3", "12+", "1000/3"}
                    calc.TxtCalcul.Text = expression
                    messages.AddRange(TestSupport.Dialogs(MsgBoxResult.Ok, Sub() calc.BtnCalculer.PerformClick()))
                    results.Add(calc.LblResultat.Text)
                Next
            End Sub)
        Assert.Equal({"3752,250", "", "333,333"}, results.ToArray())
        Assert.Single(messages)
    End Sub

    <Fact>
    Public Sub Series_prints_one_page_per_row_and_records_each_row()
        Dim refused As List(Of String) = Nothing
        TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim main = MainWithTierAndAgency()
                PrintBill.My.MySettings.Default.printer_default = "PDF"
                main.MultiBillRB.Checked = True
                main.TxtMontant.Text = "1000"
                main.TxtNbrEch.Text = "3"
                ' Periodicity 1 steps 15 days at a time: 10/01, 25/01 and 09/02/2027.
                main.CmbPeriodicity.SelectedIndex = 1
                main.DTPEch.Value = New Date(2027, 1, 10)
                main.BtnPrint.PerformClick()
            End Sub,
            Sub(f)
                Dim series = TryCast(f, PrintBill.FrmMultiBill)
                If series Is Nothing Then Return
                ' The first BtnPrint runs before multi_bill is set and is refused. The second runs
                ' after it is set and records one bill per row, in row order.
                refused = TestSupport.Dialogs(MsgBoxResult.Yes, Sub() series.BtnPrint.PerformClick())
                PrintBill.My.MySettings.Default.multi_bill = "multi_bill"
                TestSupport.Dialogs(MsgBoxResult.Yes, Sub() series.BtnPrint.PerformClick())
            End Sub)
        Assert.Equal({"Version 'Multiple lettres de change' n'est pas activée"}, refused.ToArray())
        Dim bills As New PrintBill.PrintBillDataSet.V_BillDataTable()
        TestSupport.OnUi(Sub() Call New PrintBill.PrintBillDataSetTableAdapters.V_BillTableAdapter().Fill(bills))
        Assert.Equal({333.333D, 333.333D, 333.334D}, bills.Select(Function(b) CDec(b("mntbill"))).ToArray())
        Assert.Equal({New Date(2027, 1, 10), New Date(2027, 1, 25), New Date(2027, 2, 9)}, bills.Select(Function(b) CDate(b("echbill"))).ToArray())
    End Sub

End Class
