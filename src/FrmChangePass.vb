Imports System.Data.OleDb

''' <summary>
''' Changes the password of the user who is logged in (FrmPrintBill.LblUsername.Tag holds the
''' IDUser). Any role may use it.
''' </summary>
Public Class FrmChangePass

    ''' <summary>
    ''' Reads the stored password for the logged-in IDUser, then checks the three fields in order.
    ''' Only the first failing field gets an ErrorProvider mark and focus, and the new password is
    ''' written only when every check passes. A database error is shown in a message box and leaves
    ''' the form open.
    ''' </summary>
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        Try
            ' The current password is read back from TblUser for the logged-in user.
            Dim CurrentPass As String = Nothing
            With mycommand
                .Connection = sqlcon
                .CommandText = "select pass from TblUser where IDUser=?"
                .Parameters.Clear()
                ' Convert.ToString turns a Nothing tag into an empty string, so no row matches and
                ' CurrentPass stays Nothing.
                .Parameters.AddWithValue("IDUser", Convert.ToString(FrmPrintBill.LblUsername.Tag))
                Try
                    SQLread = .ExecuteReader
                    ' If several rows matched, the last one read would win.
                    While SQLread.Read
                        CurrentPass = SQLread(0).ToString
                    End While
                    SQLread.Close()
                Finally
                    ' Clearing in Finally leaves the shared command without stale parameters for
                    ' the next form that reuses it, even when the read throws.
                    .Parameters.Clear()
                End Try
            End With

            ' The Is Nothing test must come first: VB compares Nothing as "", so an empty
            ' old-password box would otherwise pass for a missing user.
            If CurrentPass Is Nothing OrElse TxtOldPassword.Text <> CurrentPass Then
                ErrorProvider1.SetError(TxtOldPassword, "Vérifier le mot de passe actuel")
                TxtOldPassword.Focus()
            ElseIf TxtNewPassword.Text = String.Empty Then
                ErrorProvider1.SetError(TxtNewPassword, "Ajouter le nouveau mot de passe")
                TxtNewPassword.Focus()
            ElseIf TxtConfirmPassword.Text <> TxtNewPassword.Text Then
                ErrorProvider1.SetError(TxtConfirmPassword, "Les mots de passe ne sont pas identiques")
                TxtConfirmPassword.Focus()
            Else
                With mycommand
                    .Connection = sqlcon
                    ' OleDb binds the ? marks by position: the password first, then IDUser.
                    .CommandText = "Update TblUser set pass=? where IDUser=?"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("pass", TxtNewPassword.Text)
                    .Parameters.AddWithValue("IDUser", Convert.ToString(FrmPrintBill.LblUsername.Tag))
                    Try
                        .ExecuteNonQuery()
                    Finally
                        .Parameters.Clear()
                    End Try
                End With
                MessageBox.Show("Mot de passe modifié avec succès", "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                Me.Close()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' The fields are emptied on close, so the default instance opens blank the next time.
    ''' </summary>
    Private Sub FrmChangePass_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ErrorProvider1.Clear()
        TxtOldPassword.Text = Nothing
        TxtNewPassword.Text = Nothing
        TxtConfirmPassword.Text = Nothing
    End Sub

    Private Sub FrmChangePass_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        TxtOldPassword.Focus()
    End Sub

    Private Sub Fields_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtOldPassword.TextChanged, _
        TxtNewPassword.TextChanged, TxtConfirmPassword.TextChanged
        ' Only a field that now holds text loses its mark; emptying a field keeps any error shown.
        If CType(sender, Control).Text <> Nothing Then
            ErrorProvider1.SetError(CType(sender, Control), Nothing)
        End If
    End Sub

    ''' <summary>
    ''' KeyPreview lets the form see Escape whichever control has focus.
    ''' </summary>
    Private Sub FrmChangePass_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Enter moves focus in this order: current, new, confirmation, then save.
    ''' </summary>
    Private Sub TxtOldPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtOldPassword.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtNewPassword.Focus()
        End Select
    End Sub

    Private Sub TxtNewPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtNewPassword.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtConfirmPassword.Focus()
        End Select
    End Sub

    Private Sub TxtConfirmPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtConfirmPassword.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Enter on the confirmation runs the same save as the button; the handler ignores
                ' its arguments, so Nothing is passed.
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

End Class
