''' <summary>
''' Collects a new client's details and saves them only after checking the label and the RIB field
''' and getting the user's confirmation. The Enter key moves focus from field to field in a fixed
''' order: label, client address, city, bank, bank address, currency, RIB, then the Aval, CinAval
''' and AdresseAval fields. Enter on the last field starts the same save as the button. The RIB
''' checks read the length text that TxtRIB_TextChanged keeps up to date, so that handler must run
''' before any validation can see a correct count. PicMandatoryField2 is hidden while the
''' ErrorProvider shows its icon on the label and shown again once the error is cleared.
''' </summary>
Public Class FrmSaveClient
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        ' Trim strips leading and trailing spaces, so a label typed as only spaces still counts as
        ' empty.
        Dim Libelle As String = Trim(TxtLibelle.Text)

        If (Libelle = String.Empty) Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
            TxtLibelle.Focus()
            Exit Sub

        ElseIf (Not (TxtRIBLength.Text = "20" Or TxtRIBLength.Text = "0")) Then
            MsgBox("Vérifier RIB", MsgBoxStyle.Critical, "Clients")
            TxtRIB.Focus()
            Exit Sub

        ElseIf (TxtRIBLength.Text = "0") Then
            MsgBox("Ajouter RIB", MsgBoxStyle.Critical, "Clients")
            TxtRIB.Focus()
            Exit Sub

        Else
            ' The actual save is handed to FrmClient.Action_Save, and only on Yes. This form does
            ' not close itself after saving.
            If (MsgBox("Etes-vous sûr que vous voulez enregistrer le client ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Clients") = MsgBoxResult.Yes) Then
                FrmClient.Action_Save()
            Else
                Exit Sub
            End If

        End If

    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Clearing the error state when the form closes means the form starts clean the next time it
    ''' is opened.
    ''' </summary>
    Private Sub FrmSaveClient_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ErrorProvider1.Clear()
        PicMandatoryField2.Show()
    End Sub

    Private Sub TxtLibelle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLibelle.TextChanged
        ' VB compares a string against Nothing as if it were an empty string, so any non-empty
        ' text removes the label error as soon as the user types.
        If (TxtLibelle.Text <> Nothing) Then
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If
    End Sub

    Private Sub FrmSaveClient_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown
        TxtLibelle.Focus()
    End Sub

    Private Sub TxtLibelle_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLibelle.KeyPress
        ' Character 1 is what Ctrl+A produces in KeyPress. Marking it handled stops the character
        ' from being processed further after the text is selected.
        If (e.KeyChar = Convert.ToChar(1)) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub FrmSaveClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' On Enter, an empty label shows the same error as CmdSave_Click and keeps the focus on the
    ''' label, so the user cannot move past it.
    ''' </summary>
    Private Sub TxtLibelle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtLibelle.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                If (TxtLibelle.Text <> Nothing) Then
                    TxtAdrClient.Focus()
                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(TxtLibelle, "Ajouter le libellé")
                    TxtLibelle.Focus()
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Runs on both activation and deactivation. Any exception is discarded, so the memory call
    ''' never interrupts focus changes.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch exp As Exception
        End Try
    End Sub

    Private Sub TxtRIB_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtRIB.TextChanged
        ' TextLength is an Integer that is converted to text here, for example "20". The save
        ' check and the Enter check compare against these strings.
        TxtRIBLength.Text = TxtRIB.TextLength

        ' Green marks a RIB of exactly 20 characters. Red marks any other length, including an
        ' empty field.
        If (TxtRIB.TextLength = 20) Then
            TxtRIBLength.ForeColor = Color.Green
        Else
            TxtRIBLength.ForeColor = Color.Red
        End If
    End Sub

    Private Sub TxtVille_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtVille.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                TxtBank.Focus()
        End Select
    End Sub

    Private Sub TxtDevise_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtDevise.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                TxtRIB.Focus()
        End Select
    End Sub

    ''' <summary>
    ''' Applies the same two RIB checks as CmdSave_Click. Enter moves on to TxtAval only when the
    ''' length is exactly 20.
    ''' </summary>
    Private Sub TxtRIB_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtRIB.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                If (Not (TxtRIBLength.Text = "20" Or TxtRIBLength.Text = "0")) Then
                    MsgBox("Vérifier RIB", MsgBoxStyle.Critical, "Clients")
                    TxtRIB.Focus()
                    Exit Sub

                ElseIf (TxtRIBLength.Text = "0") Then
                    MsgBox("Ajouter RIB", MsgBoxStyle.Critical, "Clients")
                    TxtRIB.Focus()
                    Exit Sub
                Else
                    TxtAval.Focus()
                    Exit Sub
                End If
        End Select
    End Sub

    Private Sub TxtRIB_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtRIB.KeyPress
        If (e.KeyChar = Convert.ToChar(1)) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

        ' After the Ctrl+A check, only digits and backspace are let through, and every other typed
        ' character is marked handled. Character 1 is not in that list either, so it stays
        ' handled.
        Dim KeyAscii As Int16 = CType(Asc(e.KeyChar), Int16)
        If InStr("0123456789" & vbBack, Chr(KeyAscii)) = 0 Then
            e.Handled = True
        End If
    End Sub

    Private Sub TxtAdrClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdrClient.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                TxtVille.Focus()
        End Select
    End Sub

    Private Sub TxtBank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtBank.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                TxtAdrBank.Focus()
        End Select
    End Sub

    Private Sub TxtAdrBank_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdrBank.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                TxtDevise.Focus()
        End Select
    End Sub

    Private Sub TxtAval_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtAval.KeyPress
        If (e.KeyChar = Convert.ToChar(1)) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtAval_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAval.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                TxtCinAval.Focus()
        End Select
    End Sub

    Private Sub TxtCinAval_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCinAval.KeyPress
        If (e.KeyChar = Convert.ToChar(1)) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtAdresseAval_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtAdresseAval.KeyPress
        If (e.KeyChar = Convert.ToChar(1)) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtCinAval_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCinAval.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                TxtAdresseAval.Focus()
        End Select
    End Sub

    Private Sub TxtAdresseAval_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdresseAval.KeyDown
        Select Case (e.KeyCode)
            Case System.Windows.Forms.Keys.Enter
                ' Enter on the last field runs the full validation and confirmation. Nothing is
                ' passed for both arguments because the handler uses neither of them.
                CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

End Class
