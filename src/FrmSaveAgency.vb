''' <summary>
''' Dialog for entering a bank agency. It checks the libellé and asks for confirmation;
''' FrmAgency.Action_Save does the saving and closes this dialog on success.
''' </summary>
Public Class FrmSaveAgency

    ''' <summary>
    ''' The red mark stays until TxtLibelle_TextChanged sees text or FormClosing clears it, and
    ''' focus returns so the user can type at once.
    ''' </summary>
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        ' A libellé made only of spaces counts as missing.
        If Trim(TxtLibelle.Text) = String.Empty Then
            ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
            TxtLibelle.Focus()
        ElseIf MsgBox("Etes-vous sûr que vous voulez enregistrer l'agence ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Agences bancaires") = MsgBoxResult.Yes Then
            FrmAgency.Action_Save()
        Else
            ' Answering No keeps the dialog open with every entry unchanged, so nothing is saved
            ' and the user can still edit.
            Exit Sub
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    Private Sub FrmSaveAgency_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clears every error mark, from CmdSave_Click or the Enter check, whichever way the dialog
        ' closes.
        ErrorProvider1.Clear()
    End Sub

    Private Sub FrmSaveAgency_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' Focus is set on Shown rather than Load because a control takes focus only once the form
        ' is visible.
        TxtLibelle.Focus()
    End Sub

    Private Sub TxtLibelle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLibelle.TextChanged
        ' A string compared <> Nothing is True for any non-empty text, spaces included, so one
        ' space clears the mark although CmdSave_Click still counts spaces as missing.
        If TxtLibelle.Text <> Nothing Then
            ErrorProvider1.Clear()
        End If
    End Sub

    Private Sub FrmSaveAgency_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                ' Escape closes without saving, like CmdCancel.
                Me.Close()
        End Select
    End Sub

    '=================> Ctrl A
    Private Sub TextBoxes_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLibelle.KeyPress, _
        TxtAdrAgency.KeyPress, TxtDevise.KeyPress, TxtRIB.KeyPress
        ' Ctrl+A arrives as character 1; Handled keeps that control character from being typed
        ' into the box after the text is selected.
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Enter moves focus in this order: libellé, adresse, devise, RIB, then save. The libellé
    ''' refuses to move on while empty.
    ''' </summary>
    Private Sub TxtLibelle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtLibelle.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' Same empty test as TextChanged, so spaces alone let focus move on; CmdSave_Click
                ' checks again with Trim.
                If TxtLibelle.Text <> Nothing Then
                    TxtAdrAgency.Focus()
                Else
                    ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
                    TxtLibelle.Focus()
                End If
        End Select
    End Sub

    Private Sub TxtAdrAgency_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdrAgency.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtDevise.Focus()
        End Select
    End Sub

    Private Sub TxtDevise_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDevise.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                TxtRIB.Focus()
        End Select
    End Sub

    Private Sub TxtRIB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtRIB.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' CmdSave_Click reads neither sender nor e, so Nothing is passed; Enter here runs
                ' the same checks and confirmation as the button.
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

End Class
