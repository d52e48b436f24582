''' <summary>
''' Dialog for entering a user. It checks the user name, the password (only when it can be
''' typed, that is when adding) and the role, then asks for confirmation; FrmUsers.Action_Save
''' does the saving and closes this dialog on success.
''' </summary>
Public Class FrmSaveUsers

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        If Trim(TxtUsername.Text) = String.Empty Then
            ErrorProvider1.SetError(TxtUsername, "Ajouter le nom d'utilisateur")
            TxtUsername.Focus()
        ElseIf TxtPassword.Enabled AndAlso TxtPassword.Text = String.Empty Then
            ErrorProvider1.SetError(TxtPassword, "Ajouter le mot de passe")
            TxtPassword.Focus()
        ElseIf CmbRole.Text = String.Empty Then
            ErrorProvider1.SetError(CmbRole, "Ajouter le rôle")
            CmbRole.Focus()
        ElseIf MsgBox("Etes-vous sûr que vous voulez enregistrer l'utilisateur ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Gestion d'utilisateurs") = MsgBoxResult.Yes Then
            FrmUsers.Action_Save()
        Else
            Exit Sub
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmSaveUsers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ErrorProvider1.Clear()
    End Sub

    ''' <summary>
    ''' When editing, the user name and password are locked, so focus starts on the role, or on
    ''' the save button when the role is locked too (editing oneself).
    ''' </summary>
    Private Sub FrmSaveUsers_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        If TxtUsername.Enabled Then
            TxtUsername.Focus()
        ElseIf CmbRole.Enabled Then
            CmbRole.Focus()
        Else
            CmdSave.Focus()
        End If
    End Sub

    Private Sub Fields_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtUsername.TextChanged, _
        TxtPassword.TextChanged, CmbRole.SelectedIndexChanged
        If CType(sender, Control).Text <> Nothing Then
            ErrorProvider1.SetError(CType(sender, Control), Nothing)
        End If
    End Sub

    ''' <summary>
    ''' KeyPreview lets the form see Escape whichever control has focus.
    ''' </summary>
    Private Sub FrmSaveUsers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    '=================> Ctrl A
    Private Sub TextBoxes_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtUsername.KeyPress, TxtPassword.KeyPress
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus in this order: user name, password, role, then save.
    ''' </summary>
    Private Sub TxtUsername_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtUsername.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If TxtUsername.Text <> Nothing Then
                    TxtPassword.Focus()
                Else
                    ErrorProvider1.SetError(TxtUsername, "Ajouter le nom d'utilisateur")
                    TxtUsername.Focus()
                End If
        End Select
    End Sub

    Private Sub TxtPassword_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtPassword.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                If TxtPassword.Text <> Nothing Then
                    CmbRole.Focus()
                Else
                    ErrorProvider1.SetError(TxtPassword, "Ajouter le mot de passe")
                    TxtPassword.Focus()
                End If
        End Select
    End Sub

    Private Sub CmbRole_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles CmbRole.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

End Class
