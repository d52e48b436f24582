''' <summary>
''' Lets the user pick sort and filter options before opening the due-date bills report form as a
''' modal dialog. Each sort combo box handler stores a column name or a direction in that combo
''' box's Tag. Setting the indexes on load raises those handlers, so both tags hold values before
''' the user clicks anything.
''' </summary>
Public Class FrmFilterRptBillsEcheancier
    Private Sub FrmFilterRptBillsEcheancier_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.TblTierTableAdapter.Fill(Me.PrintBillDataSet.TblTier)
        ' Index 2 puts "echbill" in CmbSort.Tag, and index 0 puts "ASC" in CmbSortType.Tag.
        Me.CmbSort.SelectedIndex = 2
        Me.CmbSortType.SelectedIndex = 0
    End Sub

    Private Sub BtnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValider.Click
        Try
            ' Any exception is shown in a critical message box titled with the application name.
            FrmReportBillsEcheancier.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

    Private Sub CmbSort_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSort.SelectedIndexChanged

        ' An index outside 0 to 3, such as -1, leaves the previous Tag unchanged.
        Select Case Me.CmbSort.SelectedIndex
            Case 0
                Me.CmbSort.Tag = "idbill"
            Case 1
                Me.CmbSort.Tag = "datebill"
            Case 2
                Me.CmbSort.Tag = "echbill"
            Case 3
                Me.CmbSort.Tag = "nom_tier"
        End Select

    End Sub

    Private Sub CmbSortType_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSortType.SelectedIndexChanged
        Select Case Me.CmbSortType.SelectedIndex
            Case 0
                Me.CmbSortType.Tag = "ASC"
            Case 1
                Me.CmbSortType.Tag = "DESC"
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            ' Errors are ignored, so activating or deactivating the form never fails.
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub CheckBox3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBox1.CheckedChanged
        ' While CheckBox1 is checked, CmbBenif cannot be changed.
        If Me.CheckBox1.Checked Then
            Me.CmbBenif.Enabled = False
        Else
            Me.CmbBenif.Enabled = True
        End If
    End Sub
End Class
