''' <summary>
''' Puts the picked date, in short date format, into the third column of the selected row of the
''' multi-bill list, or closes without change on exit.
''' </summary>
Public Class FrmEditDate
    Private Sub BtnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValider.Click
        ' Expects a row to be selected, since it reads the first selected index.
        FrmMultiBill.LVMultiBill.Items(FrmMultiBill.LVMultiBill.SelectedIndices(0)).SubItems(2).Text = DTP.Value.ToShortDateString
        Me.Close()
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
End Class
