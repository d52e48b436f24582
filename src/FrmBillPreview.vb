''' <summary>
''' Bill preview window whose only code closes it.
''' </summary>
Public Class FrmBillPreview

    Private Sub BtnClose_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnClose.Click
        Me.Close()
    End Sub

End Class
