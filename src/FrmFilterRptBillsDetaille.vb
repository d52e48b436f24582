''' <summary>
''' Filter screen for the detailed bills report. On load it fills the tier table and picks default
''' sort choices. Each sort combo then keeps its chosen column name or direction in its own Tag.
''' Validate opens the report form modally.
''' </summary>
Public Class FrmFilterRptBillsDetaille


    Private Sub FrmFilterRptBillsDetaille_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblTierTableAdapter.Fill(Me.PrintBillDataSet.TblTier)
        ' Setting these indexes raises SelectedIndexChanged, so the Tags start as "echbill" and
        ' "ASC" before the user picks anything.
        CmbSort.SelectedIndex = 2
        CmbSortType.SelectedIndex = 0
    End Sub

    Private Sub BtnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValider.Click
        Try
            ' ShowDialog blocks until the report form closes; any exception is shown with the
            ' application title.
            My.Forms.FrmReportBillsDetaille.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub CmbSort_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSort.SelectedIndexChanged
        ' An index outside 0–3, such as -1 after clearing, leaves the previous Tag unchanged.
        Select Case CmbSort.SelectedIndex
            Case 0
                CmbSort.Tag = "idbill"
            Case 1
                CmbSort.Tag = "datebill"
            Case 2
                CmbSort.Tag = "echbill"
            Case 3
                CmbSort.Tag = "nom_tier"
        End Select
    End Sub
    Private Sub CmbSortType_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSortType.SelectedIndexChanged
        Select Case CmbSortType.SelectedIndex
            Case 0
                CmbSortType.Tag = "ASC"
            Case 1
                CmbSortType.Tag = "DESC"
        End Select
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Runs on every activation and deactivation; failures are ignored.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub

    ''' <summary>
    ''' Wired to CheckBox1 despite its name; checking disables CmbBenif, unchecking re-enables it.
    ''' </summary>
    Private Sub CheckBox3_CheckedChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        If Me.CheckBox1.Checked Then
            Me.CmbBenif.Enabled = False
        Else
            Me.CmbBenif.Enabled = True
        End If
    End Sub
End Class
