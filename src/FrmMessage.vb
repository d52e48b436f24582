Public Class FrmMessage

    Private Sub FrmMessage_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ChkNoMessage.Checked = False
    End Sub

    ''' <summary>
    ''' A checked box stores bill_message, so the reminder no longer shows before printing;
    ''' FrmAdmin "Activer le message" clears it again.
    ''' </summary>
    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        If ChkNoMessage.Checked = True Then
            My.Settings.bill_message = "bill_message"
            My.Settings.Save()
        End If
        Me.Close()
    End Sub

End Class
