' Loads every bill row from the view table, narrows it in memory to one company, a due-date range
' and optionally one beneficiary, then shows it in a local report with header parameters. All
' filter choices are read from the filter form's default instance, and the company and user from
' the bill form's, so both forms must still hold their selections when this form loads. The
' company name is also written to the shared ClassCon.str_company. Each activation or deactivation
' calls the memory helper, and Escape closes the form.
Imports Microsoft.Reporting.WinForms
Public Class FrmReportBillsDetaille
    Private Sub FrmReportBillsDetaille_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The whole table is filled first, and all narrowing below happens on its DataView rather
        ' than in the query.
        Me.V_BillTableAdapter.Fill(Me.PrintBillDataSet.V_Bill)
        Dim StrDateTime As String = "Edité le : " & Today.ToLongDateString() & " à " & TimeOfDay.ToShortTimeString

        Dim StrUsername As String = FrmPrintBill.LblUsername.Text

        Dim StrBill As String = Nothing

        Dim StrPeriode As String = Nothing
        StrPeriode = "Du " & FrmFilterRptBillsDetaille.DTP1.Value.ToShortDateString() & " Au " & FrmFilterRptBillsDetaille.DTP2.Value.ToShortDateString

        ' An unchecked box means a single beneficiary, so that beneficiary's visible name becomes
        ' the report subtitle; a checked box means all bills.
        If FrmFilterRptBillsDetaille.CheckBox1.Checked = False Then
            StrBill = FrmFilterRptBillsDetaille.CmbBenif.Text
        Else
            StrBill = "Tous les lettres de change"
        End If
        ' Both branches bound echbill by the two pickers' short date text and cod_soc by the
        ' company label's Tag. Only the single-beneficiary branch adds idtier, and it inserts the
        ' combo's Tag without quotes, so that Tag must hold numeric text.
        If FrmFilterRptBillsDetaille.CheckBox1.Checked = True Then
            PrintBillDataSet.V_Bill.DefaultView.RowFilter = "echbill >='" & FrmFilterRptBillsDetaille.DTP1.Value.ToShortDateString & "'" &
                                                                    " and echbill <='" & FrmFilterRptBillsDetaille.DTP2.Value.ToShortDateString & "'" &
                                                                    " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"

        Else
            PrintBillDataSet.V_Bill.DefaultView.RowFilter = "echbill >='" & FrmFilterRptBillsDetaille.DTP1.Value.ToShortDateString & "'" &
                                                                             " and echbill <='" & FrmFilterRptBillsDetaille.DTP2.Value.ToShortDateString & "'" &
                                                                             " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'" &
                                                                             " and idtier =" & FrmFilterRptBillsDetaille.CmbBenif.Tag & ""
        End If
        ' The two Tags are joined with a space, so they must hold a column name and a direction
        ' keyword that DataView.Sort accepts.
        PrintBillDataSet.V_Bill.DefaultView.Sort = FrmFilterRptBillsDetaille.CmbSort.Tag & " " & FrmFilterRptBillsDetaille.CmbSortType.Tag
        ' The binding source is given the same filter text, and then the filtered, sorted view as
        ' its data source.
        V_BillBindingSource.Filter = PrintBillDataSet.V_Bill.DefaultView.RowFilter
        V_BillBindingSource.DataSource = PrintBillDataSet.V_Bill.DefaultView

        ReportViewer1.ShowParameterPrompts = True
        ReportViewer1.ZoomMode = ZoomMode.Percent

        ' These names must match the parameters declared in the report definition, or
        ' SetParameters throws. Page_Number is passed empty.
        Dim Rp_Date_Time As ReportParameter = New ReportParameter("Date_Time", StrDateTime)
        Dim Rp_Page_Number As ReportParameter = New ReportParameter("Page_Number", "")
        ClassCon.str_company = FrmPrintBill.LblCompany.Text
        Dim Rp_str_company As ReportParameter = New ReportParameter("str_company", ClassCon.str_company)
        Dim Rp_str_user As ReportParameter = New ReportParameter("str_user", StrUsername)
        Dim Rp_str_bill As ReportParameter = New ReportParameter("str_bill", StrBill)
        Dim Rp_str_periode As ReportParameter = New ReportParameter("str_periode", StrPeriode)
        Dim Rp_str_img As ReportParameter = New ReportParameter("str_img", AppDomain.CurrentDomain.BaseDirectory & "logo.jpg")

        ' External images must be enabled because str_img is a file path to logo.jpg in the
        ' application's base directory.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Rp_Date_Time, Rp_Page_Number, Rp_str_company, Rp_str_user, Rp_str_bill, Rp_str_periode, Rp_str_img})
        ReportViewer1.RefreshReport()
    End Sub
    Private Sub FrmReportBillsDetaille_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Any exception from the memory helper is swallowed, so a focus change never fails because of
    ''' it.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        '1 reduce ram memory
        Try
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

End Class
