''' <summary>
''' Dialog for editing the comment of a bill. It is shared by FrmBill (issuer mode) and
''' FrmBillClient (receiver mode); the interface type setting decides which history saves it.
''' The Action_Save called closes this dialog on success.
''' </summary>
Public Class FrmSaveBill

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        If MsgBox("Etes-vous sûr que vous voulez enregistrer la lettre de change ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Lettres de change") = MsgBoxResult.Yes Then
            If My.Settings.str_type = "Émetteur" Then
                FrmBill.Action_Save()
            Else
                FrmBillClient.Action_Save()
            End If
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmSaveBill_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        TxtComment.Focus()
    End Sub

    ''' <summary>
    ''' KeyPreview lets the form see Escape whichever control has focus.
    ''' </summary>
    Private Sub FrmSaveBill_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    '=================> Ctrl A
    Private Sub TxtComment_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtComment.KeyPress
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtComment_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtComment.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

End Class
