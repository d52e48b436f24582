''' <summary>
''' Collects a company's fields and, after checks and a confirmation, passes the save to
''' FrmCompany.Action_Save. The code box and the label box are mandatory. When one of them is empty,
''' it gets an ErrorProvider message, its PicMandatoryField icon is hidden and it takes focus.
''' Typing into either box clears all errors and shows both icons again. Enter moves focus along a
''' fixed chain (code, label, address, TxtVille, TinTextBox, phone, fax, mail, Resp, TxtAval,
''' TxtCinAval, TxtAdresseAval), and Enter in the last box runs the same save as the button; the Tag
''' of CmdSave, set by the caller, chooses which box gets focus when the form appears.
''' </summary>
Public Class FrmSaveCompany

    ''' <summary>
    ''' Checks run in order and stop at the first failure, so only one error is set per click, and
    ''' the code is checked before the label. Both values are trimmed first, so a code of three
    ''' spaces trims to empty and fails just like a blank box.
    ''' </summary>
    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click
        Dim StrTest As String
        StrTest = Trim(Cod_socTextBox.Text)
        If StrTest = String.Empty Then
            ' The icon is hidden while the ErrorProvider shows its error for this box; TextChanged
            ' or FormClosing later clear the error and show the icon again.
            PicMandatoryField1.Hide()
            Me.ErrorProvider1.SetError(Cod_socTextBox, "Ajouter le code société")
            Cod_socTextBox.Focus()
        Else
            StrTest = Trim(Lib_SocTextBox.Text)
            If StrTest = String.Empty Then
                PicMandatoryField2.Hide()
                Me.ErrorProvider1.SetError(Lib_SocTextBox, "Ajouter le libellé")
                Lib_SocTextBox.Focus()
            Else
                ' Only a Yes answer reaches the save; No leaves the form as it is, with the
                ' entered values kept.
                If MsgBox("Etes-vous sûr que vous voulez enregistrer la société ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Société") = MsgBoxResult.Yes Then
                    FrmCompany.Action_Save()
                Else
                    Exit Sub
                End If
            End If
        End If
    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Resets the validation display whether the form is closed by Cancel, Escape or otherwise, so
    ''' the boxes are left without error marks and with both mandatory icons visible.
    ''' </summary>
    Private Sub FrmSaveCompany_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        Me.ErrorProvider1.Clear()
        PicMandatoryField1.Show()
        PicMandatoryField2.Show()
    End Sub

    Private Sub Lib_SocTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Lib_SocTextBox.TextChanged
        ' In Visual Basic a string compared with Nothing is treated as compared with an empty
        ' string, so this holds for any non-empty text, including text made only of spaces.
        If Lib_SocTextBox.Text <> Nothing Then
            ' Clear removes the errors on every box, so every mandatory icon is shown again.
            Me.ErrorProvider1.Clear()
            PicMandatoryField1.Show()
            PicMandatoryField2.Show()
        End If
    End Sub

    Private Sub FrmSaveCompany_Shown(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Shown
        ' With a Tag of "ADD" focus starts at the code box; any other value, including an unset
        ' Tag, starts at the label box.
        If CmdSave.Tag = "ADD" Then
            Me.Cod_socTextBox.Focus()
        Else
            Me.Lib_SocTextBox.Focus()
        End If
    End Sub

    Private Sub FrmSaveCompany_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Escape closes the form the same way as Cancel, so FormClosing resets the error display
        ' here too.
        Select Case e.KeyCode
            '=================> Escape
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As EventArgs) Handles _
   MyBase.Deactivate, MyBase.Activated
        ' Runs on every activation and deactivation of the form; any exception from SaveMemory is
        ' caught and ignored, so switching windows is not interrupted.
        Try
            Call Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

    Private Sub Cod_socTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Cod_socTextBox.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                ' Enter moves on only when a code is present, and an empty box gets the same error
                ' as a failed save. No trim is done here, so spaces pass this check although the
                ' save button would reject them.
                If Me.Cod_socTextBox.Text <> Nothing Then
                    Me.Lib_SocTextBox.Focus()
                Else
                    PicMandatoryField1.Hide()
                    Me.ErrorProvider1.SetError(Cod_socTextBox, "Ajouter le code société")
                    Cod_socTextBox.Focus()
                End If
        End Select
    End Sub

    Private Sub Lib_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Lib_SocTextBox.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                ' Same rule as the code box: any non-empty label moves focus to the address box,
                ' otherwise the label error is set and focus stays.
                If Me.Lib_SocTextBox.Text <> Nothing Then
                    Me.Adr_SocTextBox.Focus()
                Else
                    PicMandatoryField2.Hide()
                    Me.ErrorProvider1.SetError(Lib_SocTextBox, "Ajouter le libellé")
                    Lib_SocTextBox.Focus()
                End If
        End Select
    End Sub

    Private Sub Adr_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Adr_SocTextBox.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                TxtVille.Focus()
        End Select
    End Sub

    Private Sub Tel_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Tel_SocTextBox.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                Fax_SocTextBox.Focus()
        End Select
    End Sub

    Private Sub Fax_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Fax_SocTextBox.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                Mail_SocTextBox.Focus()
        End Select
    End Sub

    Private Sub Mail_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Mail_SocTextBox.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                Resp_SocTextBox.Focus()
        End Select
    End Sub

    Private Sub Resp_SocTextBox_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Resp_SocTextBox.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                TxtAval.Focus()
        End Select
    End Sub

    Private Sub Cod_socTextBox_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cod_socTextBox.TextChanged
        ' Mirrors the label box handler: any text in the code box clears the errors of both boxes,
        ' not only its own.
        If Me.Cod_socTextBox.Text <> Nothing Then
            Me.ErrorProvider1.Clear()
            PicMandatoryField1.Show()
            PicMandatoryField2.Show()
        End If
    End Sub

    Private Sub TinTextBox_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TinTextBox.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                Tel_SocTextBox.Focus()
        End Select
    End Sub

    Private Sub TxtVille_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtVille.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                TinTextBox.Focus()
        End Select
    End Sub

    Private Sub TxtAval_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAval.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                TxtCinAval.Focus()
        End Select
    End Sub
    '=================> Ctrl A
    Private Sub Lib_SocTextBox_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles Lib_SocTextBox.KeyPress, TxtVille.KeyPress, _
        Tel_SocTextBox.KeyPress, Fax_SocTextBox.KeyPress, Adr_SocTextBox.KeyPress, Mail_SocTextBox.KeyPress, _
        Resp_SocTextBox.KeyPress, Cod_socTextBox.KeyPress, TinTextBox.KeyPress, TxtAval.KeyPress

        ' Ctrl+A arrives as the character with code 1. Marking it handled keeps that character
        ' from being typed into the box after the text is selected.
        If e.KeyChar = Convert.ToChar(1) Then
            ' One handler serves ten boxes, so the box to select is taken from sender; every box
            ' attached here is a TextBox.
            DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub

    Private Sub TxtCinAval_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtCinAval.KeyPress
        '=================> Ctrl A
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub
    Private Sub TxtAdresseAval_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtAdresseAval.KeyPress
        '=================> Ctrl A
        If e.KeyChar = Convert.ToChar(1) Then
            DirectCast(sender, System.Windows.Forms.TextBox).SelectAll()
            e.Handled = True
        End If
    End Sub
    Private Sub TxtCinAval_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtCinAval.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                TxtAdresseAval.Focus()
        End Select
    End Sub

    Private Sub TxtAdresseAval_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtAdresseAval.KeyDown
        Select Case e.KeyCode
            '=================> Enter
            Case Keys.Enter
                ' The event arguments are passed as Nothing because CmdSave_Click never reads
                ' them, so the full validation and confirmation run as if the button were clicked.
                Me.CmdSave_Click(Nothing, Nothing)
        End Select
    End Sub

End Class
