''' <summary>
''' Collects a product key. The validate button is enabled only while the box holds text, and the
''' key goes to FrmAdmin.Apply_Product_Key. The form closes on acceptance; otherwise the text stays
''' selected for retyping.
''' </summary>
Public Class FrmActivation

    Private Sub FrmActivation_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtKey.Clear()
    End Sub

    Private Sub TxtKey_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtKey.TextChanged
        ' An empty box compares equal to Nothing here, so clearing the key disables validation.
        If TxtKey.Text = Nothing Then
            BtnValider.Enabled = False
        Else
            BtnValider.Enabled = True
        End If
    End Sub

    ''' <summary>
    ''' The key goes through FrmAdmin's rule; the form closes only when that rule accepted it.
    ''' </summary>
    Private Sub BtnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValider.Click
        If FrmAdmin.Apply_Product_Key(TxtKey.Text) Then
            Me.Close()
        Else
            TxtKey.Focus()
            TxtKey.SelectAll()
        End If
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
