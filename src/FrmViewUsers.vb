''' <summary>
''' Viewing window whose only code closes it through CmdExit.
''' </summary>
Public Class FrmViewUsers
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub
End Class
