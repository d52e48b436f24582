Imports System.Data.Common
Imports PrintBill.PrintBillDataSetTableAdapters

''' <summary>
''' The data layer: values sent as the program sends them come back typed, the history's date
''' filters work on them, UpdateAll saves the layout models, and the logo is saved through a
''' command builder.
''' </summary>
Public Class DataTests

    ''' <summary>
    ''' One issuer bill, written as FrmPrintBill.Insert_Bill writes it: comma amount, short date
    ''' strings, ids as strings, for the beneficiary and agency made here.
    ''' </summary>
    Private Shared Sub InsertBill(ByVal amount As String, ByVal issued As Date, ByVal due As Date)
        ' ClassCon.mycommand is one shared command, so parameters left on it by an earlier caller
        ' are cleared before these inserts, which carry none.
        Dim cmd = ClassCon.mycommand
        cmd.Connection = ClassCon.sqlcon
        cmd.Parameters.Clear()
        cmd.CommandText = "Insert into TblTier(nom_tier)values('Bénéficiaire')"
        cmd.ExecuteNonQuery()
        cmd.CommandText = "Insert into TblAgency(lib_agc,adr_agc,cod_devise,rib)values('Agence','Tunis','TND','12345678901234567890')"
        cmd.ExecuteNonQuery()
        ' The eight placeholders are filled by position, not by the @ names, so the AddWithValue
        ' calls below must stay in the same order as the column list.
        cmd.CommandText = "Insert into TblBill(mntbill,datebill,echbill,idtier,idagc,commenttier,iduser,cod_soc)" &
                          "values(?,?,?,?,?,?,?,?)"
        ' The amount goes in as text with a comma, as the program sends it: "1250.5" becomes
        ' "1250,5". The test then expects the view to hand it back as the Decimal 1250.5.
        cmd.Parameters.AddWithValue("@mntbill", Replace(amount, ".", ",") & "")
        ' Dates go in as short date strings of the current culture, and the assertions check that
        ' they come back as Date values, not as text.
        cmd.Parameters.AddWithValue("@datebill", issued.ToShortDateString)
        cmd.Parameters.AddWithValue("@echbill", due.ToShortDateString)
        ' max(idtier) and max(idagc) pick the rows just inserted above. Each id is sent as a
        ' string, as the program does.
        cmd.Parameters.AddWithValue("@idtier", TestSupport.Scalar("select max(idtier) from TblTier").ToString())
        cmd.Parameters.AddWithValue("@idagc", TestSupport.Scalar("select max(idagc) from TblAgency").ToString())
        cmd.Parameters.AddWithValue("@commenttier", "")
        cmd.Parameters.AddWithValue("@iduser", TestSupport.Scalar("select IDUser from TblUser where User_Login='admin'").ToString())
        cmd.Parameters.AddWithValue("@cod_soc", TestSupport.Scalar("select cod_soc from TblSociete").ToString())
        cmd.ExecuteNonQuery()
        ' Cleared again so the shared command is left without these eight parameters for its next
        ' user.
        cmd.Parameters.Clear()
    End Sub

    <Fact>
    Public Sub Bill_reads_back_with_exact_amount_and_dates()
        ' Starts from a fresh database so that exactly the two bills below exist; both the
        ' row-count and COUNT assertions depend on that.
        TestSupport.FreshDatabase()
        InsertBill("1250.5", New Date(2026, 12, 14), New Date(2027, 3, 1))
        InsertBill("333.333", New Date(2026, 12, 15), New Date(2027, 1, 5))

        Dim ds As New PrintBillDataSet()
        Dim adapter As New V_BillTableAdapter()
        adapter.Fill(ds.V_Bill)

        Assert.Equal(2, ds.V_Bill.Rows.Count)
        ' Assert.Equal on a boxed value compares both type and value, so this passes only if the
        ' column is typed Decimal. A string "1250,5" or a Double would not equal 1250.5D.
        Assert.Equal(1250.5D, ds.V_Bill.Rows(0)("mntbill"))
        Assert.Equal(New Date(2026, 12, 14), ds.V_Bill.Rows(0)("datebill"))
        Assert.Equal(New Date(2027, 3, 1), ds.V_Bill.Rows(0)("echbill"))
        ' 333.333 keeps all three decimals, so the millimes survive the round trip.
        Assert.Equal(333.333D, ds.V_Bill.Rows(1)("mntbill"))
        Assert.Equal(New Date(2027, 1, 5), ds.V_Bill.Rows(1)("echbill"))
        ' The trial limit reads the count into an Integer.
        Dim num As Integer = TestSupport.Scalar("select COUNT(idbill) from TblBill")
        Assert.Equal(2, num)
    End Sub

    <Fact>
    Public Sub Date_filters_and_sort_follow_the_calendar()
        TestSupport.FreshDatabase()
        ' Bill 1 is due 10 Feb 2027, past the upper bound; bills 2 and 3 are due 20 Dec 2026 and 5
        ' Jan 2027. Compared as dd/MM/yyyy text, "10/02/2027" <= "31/01/2027" would let bill 1
        ' through, and "05/01/2027" would sort before "20/12/2026", giving {3, 2}.
        InsertBill("1", New Date(2026, 12, 14), New Date(2027, 2, 10))
        InsertBill("2", New Date(2026, 12, 14), New Date(2026, 12, 20))
        InsertBill("3", New Date(2026, 12, 15), New Date(2027, 1, 5))
        Dim ds As New PrintBillDataSet()
        Dim adapter As New V_BillTableAdapter()
        adapter.Fill(ds.V_Bill)
        Dim view As DataView = ds.V_Bill.DefaultView

        ' As FrmReportBillsDetaille: due dates within the bounds, sorted by due date.
        view.RowFilter = "echbill >='" & New Date(2026, 12, 1).ToShortDateString & "'" &
                         " and echbill <='" & New Date(2027, 1, 31).ToShortDateString & "'" &
                         " and cod_soc ='01'"
        view.Sort = "echbill ASC"
        Assert.Equal({2D, 3D}, view.Cast(Of DataRowView).Select(Function(r) CDec(r("mntbill"))).ToArray())

        ' As FrmBill.Filter_Date: one issue date.
        view.RowFilter = "datebill = '" & New Date(2026, 12, 14).ToShortDateString() & "' and cod_soc ='01'"
        view.Sort = "idbill ASC"
        Assert.Equal({1D, 2D}, view.Cast(Of DataRowView).Select(Function(r) CDec(r("mntbill"))).ToArray())
    End Sub

    <Fact>
    Public Sub UpdateAll_saves_added_changed_and_deleted_layouts()
        TestSupport.FreshDatabase()
        Dim ds As New PrintBillDataSet()
        Dim adapter As New TblParamBillTableAdapter()
        Dim manager As New TableAdapterManager()
        manager.TblParamBillTableAdapter = adapter
        ' Within each UpdateAll call, inserts are sent first, then updates, then deletes.
        manager.UpdateOrder = TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        ' Rows(0) is taken to be the model stored under idparam 1, as the first Scalar check below
        ' reads it back.
        adapter.Fill(ds.TblParamBill)

        ds.TblParamBill.Rows(0)("msgxy") = "410/490"
        Dim added As DataRow = ds.TblParamBill.NewRow()
        added("lib_param") = "Modèle 2"
        added("ville1xy") = "700/130"
        ds.TblParamBill.Rows.Add(added)
        ' One call saves both the edited first model and the added one.
        manager.UpdateAll(ds)

        Assert.Equal("410/490", TestSupport.Scalar("select msgxy from TblParamBill where idparam=1"))
        Assert.Equal("700/130", TestSupport.Scalar("select ville1xy from TblParamBill where lib_param='Modèle 2'"))

        ' Reloads from the database so that the added model is present with its stored key before
        ' it is deleted.
        adapter.Fill(ds.TblParamBill)
        ds.TblParamBill.Select("lib_param = 'Modèle 2'")(0).Delete()
        manager.UpdateAll(ds)
        ' Only the starting model is left once the deletion is saved.
        Assert.Equal(1, TestSupport.Scalar("select count(*) from TblParamBill"))
    End Sub

    <Fact>
    Public Sub Logo_is_saved_through_the_command_builder()
        TestSupport.FreshDatabase()
        ' Arbitrary bytes; the test only checks that they come back unchanged.
        Dim logo As Byte() = {137, 80, 78, 71, 0, 1, 2, 255}

        ' As FrmCompany.CmdLogo_Click. The OleDb types are reached through the program's
        ' connection, since the test project also sees System.Data's own OleDb classes.
        Dim dt As New DataTable
        Dim cmd = ClassCon.sqlcon.CreateCommand()
        cmd.CommandText = "select * from TblSociete where cod_soc =?"
        cmd.Parameters.AddWithValue("@cod_soc", "01")
        Dim oleDb As Reflection.Assembly = cmd.GetType().Assembly
        Dim da = CType(Activator.CreateInstance(oleDb.GetType("System.Data.OleDb.OleDbDataAdapter"), cmd), DbDataAdapter)
        ' The builder is never used again by name. Constructed over the adapter, it supplies the
        ' UPDATE command that da.Update needs for the changed row; without it, Update would throw
        ' for lack of an update command.
        Dim cmdbl = CType(Activator.CreateInstance(oleDb.GetType("System.Data.OleDb.OleDbCommandBuilder"), da), DbCommandBuilder)
        da.Fill(dt)
        ' The query returns the row of company '01', and only its Logo column is changed.
        dt.Rows(0)("Logo") = logo
        da.Update(dt)

        Dim ds As New PrintBillDataSet()
        Dim adapter As New TblSocieteTableAdapter()
        adapter.Fill(ds.TblSociete)
        Assert.Equal(logo, CType(ds.TblSociete.Rows(0)("Logo"), Byte()))
        ' The other columns of that row are read back unchanged alongside the new logo.
        Assert.Equal("Société 1", ds.TblSociete.Rows(0)("Lib_Soc"))
    End Sub

End Class
