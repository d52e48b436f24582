' Stands in for Microsoft.Reporting.WinForms (assembly Microsoft.ReportViewer.WinForms), the report
' renderer, which is not available here. It is not rebuilt: RefreshReport shows the report's
' parameters and the rows of its data source so that the report's content can be read. Written
' from its callers: FrmReportBillsDetaille(.Designer).vb and FrmReportBillsEcheancier(.Designer).vb.

Namespace Global.Microsoft.Reporting.WinForms

    Public Enum ZoomMode
        Percent
    End Enum

    Public Class ReportParameter
        Public Sub New(name As String, value As String)
            Me.Name = name
            Me.Value = value
        End Sub

        Public ReadOnly Property Name As String
        Public ReadOnly Property Value As String
    End Class

    Public Class ReportDataSource
        Public Property Name As String
        ''' <summary>The rows; the callers give a BindingSource.</summary>
        Public Property Value As Object
    End Class

    Public Class LocalReport
        Public ReadOnly Property DataSources As New List(Of ReportDataSource)
        Public Property ReportEmbeddedResource As String
        ' The logo the report would show is not drawn; only its path appears among the parameters.
        Public Property EnableExternalImages As Boolean

        Friend ReadOnly Parameters As New List(Of ReportParameter)

        ''' <summary>Adds the parameters, replacing any already set under the same name.</summary>
        Public Sub SetParameters(parameters() As ReportParameter)
            For Each p As ReportParameter In parameters
                Me.Parameters.RemoveAll(Function(old) old.Name = p.Name)
                Me.Parameters.Add(p)
            Next
        End Sub
    End Class

    ''' <summary>
    ''' A box listing the report's name and parameters above a read-only grid bound to the first
    ''' data source, so the grid follows the BindingSource's filter and sort.
    ''' </summary>
    Public Class ReportViewer
        Inherits Control

        Private ReadOnly _parameters As New TextBox
        Private ReadOnly _grid As New DataGridView

        Public Sub New()
            _parameters.Multiline = True
            _parameters.ReadOnly = True
            _parameters.ScrollBars = ScrollBars.Vertical
            _parameters.Dock = DockStyle.Top
            _grid.Dock = DockStyle.Fill
            _grid.ReadOnly = True
            _grid.AllowUserToAddRows = False
            _grid.AllowUserToDeleteRows = False
            Controls.Add(_grid)
            Controls.Add(_parameters)
        End Sub

        Public ReadOnly Property LocalReport As New LocalReport
        ' Parameters are only shown, never asked for, and the grid has no zoom: both are kept unused.
        Public Property ShowParameterPrompts As Boolean
        Public Property ZoomMode As ZoomMode

        Public Sub RefreshReport()
            Dim lines As New List(Of String)
            lines.Add("Rapport : " & LocalReport.ReportEmbeddedResource)
            For Each p As ReportParameter In LocalReport.Parameters
                lines.Add(p.Name & " : " & p.Value)
            Next
            _parameters.Lines = lines.ToArray()
            _parameters.Height = (lines.Count + 1) * _parameters.Font.Height
            If LocalReport.DataSources.Count > 0 Then
                _grid.DataSource = LocalReport.DataSources(0).Value
            End If
        End Sub
    End Class

End Namespace
