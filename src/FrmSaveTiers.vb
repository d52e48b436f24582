' A dialog asks for a beneficiary's name and, after a Yes/No confirmation, hands the save to
' Frmtiers.Action_Save. When the name is empty, the mandatory-field picture is hidden and an
' ErrorProvider message appears on the text box instead. Typing text or closing the form clears
' that error and shows the picture again. Pressing Enter in the box follows the same path as the
' Save button, and Cancel or Escape closes the form.
Imports System.Data.SqlClient
Imports System.Data.OleDb

Public Class FrmSaveTiers

    Private Sub CmdSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdSave.Click


        'Vérifier le libellé de tiers
        Dim Libelle = Trim(TxtLibelle.Text)
        ' The trim comes first, so a name of only spaces counts as empty and gets the error rather
        ' than the confirmation.
        If Libelle = String.Empty Then
            PicMandatoryField2.Hide()
            ErrorProvider1.SetError(TxtLibelle, "Ajouter le nom du bénéficiaire")
            TxtLibelle.Focus()
        ElseIf MsgBox(Prompt:="Etes-vous sûr que vous voulez enregistrer le bénéficiaire ?", _
                         Buttons:=MsgBoxStyle.Question + MsgBoxStyle.YesNo, _
                         Title:="Bénéficiaires") = MsgBoxResult.Yes Then


            ' This runs only on a Yes answer. A No answer exits and leaves the typed text in
            ' place.
            Frmtiers.Action_Save()
        Else
            Exit Sub
        End If

    End Sub

    Private Sub FrmSaveTiers_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing

        ErrorProvider1.Clear()
        PicMandatoryField2.Show()

    End Sub

    Private Sub FrmSaveTiers_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Shown

        TxtLibelle.Focus()

    End Sub

    Private Sub CmdCancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdCancel.Click

        Me.Close()

    End Sub

    Private Sub TxtLibelle_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtLibelle.TextChanged
        ' In VB, a string compared with Nothing is compared with "", so any non-empty text clears
        ' the error, even spaces.
        If TxtLibelle.Text <> Nothing Then
            ErrorProvider1.Clear()
            PicMandatoryField2.Show()
        End If

    End Sub

    Private Sub TxtLibelle_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TxtLibelle.KeyPress
        ' Ctrl+A arrives in KeyPress as character code 1. Setting Handled stops the default
        ' handling of that key after selecting all the text.
        If e.KeyChar = Convert.ToChar(1) Then
            CType(sender, TextBox).SelectAll()
            e.Handled = True
        End If

    End Sub

    Private Sub TxtNum_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs)


    End Sub

    Private Sub FrmSaveTiers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()

        End Select

    End Sub

    Private Sub TxtLibelle_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtLibelle.KeyDown
        Select Case e.KeyCode
            Case Keys.Enter
                ' This check does not trim, so " " gets through. CmdSave_Click then trims it to
                ' empty and shows the error. Neither of the Nothing arguments is read there.
                If TxtLibelle.Text <> Nothing Then
                    CmdSave_Click(Nothing, Nothing)
                Else
                    PicMandatoryField2.Hide()
                    ErrorProvider1.SetError(TxtLibelle, "Ajouter le nom du bénéficiaire")
                    TxtLibelle.Focus()
                End If
        End Select
    End Sub
End Class
