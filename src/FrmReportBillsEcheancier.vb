' Shows the bill due-schedule report: every bill row is loaded, then narrowed to one company, due
' dates from a start date onward and optionally one beneficiary, and bound to a local report with
' header parameters. Filter choices come from the filter form's default instance and the company
' and user from the bill form's, so both must be open with their selections. The company name is
' also stored in ClassCon.str_company.
Imports Microsoft.Reporting.WinForms
Public Class FrmReportBillsEcheancier
    Private Sub FrmReportBillsEcheancier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.V_BillTableAdapter.Fill(Me.PrintBillDataSet.V_Bill)
        Dim StrDateTime As String = "Edité le : " & Today.ToLongDateString() & " à " & TimeOfDay.ToShortTimeString

        Dim StrUsername As String = FrmPrintBill.LblUsername.Text

        Dim StrBill As String = Nothing

        Dim StrPeriode As String = Nothing
        ' There is only a lower bound here, so the period text is "À partir de" followed by the
        ' start date.
        StrPeriode = "À partir de " & FrmFilterRptBillsEcheancier.DTP1.Value.ToShortDateString

        If FrmFilterRptBillsEcheancier.CheckBox1.Checked = False Then
            StrBill = FrmFilterRptBillsEcheancier.CmbBenif.Text
        Else
            StrBill = "Tous les lettres de change"
        End If
        ' Unlike the detailed report, neither branch has an upper echbill bound. When a single
        ' beneficiary is chosen, idtier is compared with the combo's Tag without quotes, so that
        ' Tag must be numeric text.
        If FrmFilterRptBillsEcheancier.CheckBox1.Checked = True Then
            PrintBillDataSet.V_Bill.DefaultView.RowFilter = "echbill >='" & FrmFilterRptBillsEcheancier.DTP1.Value.ToShortDateString & "'" &
                                                                    " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
        Else
            PrintBillDataSet.V_Bill.DefaultView.RowFilter = "echbill >='" & FrmFilterRptBillsEcheancier.DTP1.Value.ToShortDateString & "'" &
                                                                             " and cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'" &
                                                                             " and idtier =" & FrmFilterRptBillsEcheancier.CmbBenif.Tag & ""
        End If
        ' The sort string is the column Tag and the direction Tag joined by a space, and it must
        ' be valid for DataView.Sort.
        PrintBillDataSet.V_Bill.DefaultView.Sort = FrmFilterRptBillsEcheancier.CmbSort.Tag & " " & FrmFilterRptBillsEcheancier.CmbSortType.Tag
        ' The binding source takes the same filter, then the sorted view as its source.
        V_BillBindingSource.Filter = PrintBillDataSet.V_Bill.DefaultView.RowFilter
        V_BillBindingSource.DataSource = PrintBillDataSet.V_Bill.DefaultView

        ReportViewer1.ShowParameterPrompts = True
        ReportViewer1.ZoomMode = ZoomMode.Percent

        ' Each name must match a parameter declared in the report, or SetParameters throws.
        Dim Rp_Date_Time As ReportParameter = New ReportParameter("Date_Time", StrDateTime)
        Dim Rp_Page_Number As ReportParameter = New ReportParameter("Page_Number", "")
        ClassCon.str_company = FrmPrintBill.LblCompany.Text
        Dim Rp_str_company As ReportParameter = New ReportParameter("str_company", ClassCon.str_company)
        Dim Rp_str_user As ReportParameter = New ReportParameter("str_user", StrUsername)
        Dim Rp_str_bill As ReportParameter = New ReportParameter("str_bill", StrBill)
        Dim Rp_str_periode As ReportParameter = New ReportParameter("str_periode", StrPeriode)
        Dim Rp_str_img As ReportParameter = New ReportParameter("str_img", AppDomain.CurrentDomain.BaseDirectory & "logo.jpg")

        ' Enabling external images lets the report load the logo from the file path in str_img.
        ReportViewer1.LocalReport.EnableExternalImages = True
        ReportViewer1.LocalReport.SetParameters(New ReportParameter() {Rp_Date_Time, Rp_Page_Number, Rp_str_company, Rp_str_user, Rp_str_bill, Rp_str_periode, Rp_str_img})
        ReportViewer1.RefreshReport()
    End Sub

    ''' <summary>
    ''' Escape is the only key handled here, and it closes the report form.
    ''' </summary>
    Private Sub FrmReportBillsEcheancier_KeyDown(sender As Object, e As KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Exceptions from the memory helper are caught and ignored, so activation and deactivation
    ''' continue normally.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        '1 reduce ram memory
        Try
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
End Class
