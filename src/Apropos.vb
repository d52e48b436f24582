Public Class Apropos

    ''' <summary>
    ''' Closing is the only action here; no dialog result is set first.
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub

End Class
