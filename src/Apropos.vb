Public Class Apropos

    Private Sub Apropos_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Me.Text = "À propos de " & My.Application.Info.Title
        LblTitle.Text = My.Application.Info.Title
        LblVersion.Text = String.Format("Version {0}.{1}", My.Application.Info.Version.Major, My.Application.Info.Version.Minor)
        LblCopyright.Text = My.Application.Info.Copyright
        LblDescription.Text = My.Application.Info.Description
    End Sub

    ''' <summary>
    ''' Closing is the only action here; no dialog result is set first.
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Me.Close()
    End Sub

End Class
