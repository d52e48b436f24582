''' <summary>
''' Computes the expression typed beside the amount box (DataTable.Compute reads the dot as the
''' decimal separator) and shows the result with three decimals, as the amounts are shown.
''' </summary>
Public Class Calculatrice

    Private Sub BtnCalculer_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnCalculer.Click
        Try
            LblResultat.Text = Decimal.Round(CDec(New DataTable().Compute(TxtCalcul.Text, Nothing)), 3).ToString("f3")
        Catch ex As Exception
            LblResultat.Text = Nothing
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
        TxtCalcul.Focus()
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
End Class
