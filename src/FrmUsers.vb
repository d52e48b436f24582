Imports System.Drawing.Drawing2D
Imports System.Text.RegularExpressions

Public Class FrmUsers

    Private Sub FrmUsers_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    ''' <summary>
    ''' Clears the filter before refilling, so the rows loaded from the database are all visible
    ''' again whatever search was active.
    ''' </summary>
    Private Sub Load_Data()
        TblUserBindingSource.Filter = Nothing
        TblUserTableAdapter.Fill(LocationDataSet.TblUser)
    End Sub

    ''' <summary>
    ''' Public so FrmSaveUsers can use it; it depends on CmdSave.Tag being set by CmdAdd_Click or
    ''' CmdEdit_Click before the dialog opens.
    ''' </summary>
    Public Sub Action_Save()
        Try
            Select Case FrmSaveUsers.CmdSave.Tag
                Case "ADD"
                    Dim cmd As OleDb.OleDbCommand
                    ' cmd is the shared mycommand, not a new object, so its parameter list is
                    ' cleared before use and again in Finally so no values carry over to its next
                    ' use.
                    cmd = mycommand
                    cmd.Connection = sqlcon
                    ' OleDb binds ? placeholders by position, not by the names given to
                    ' AddWithValue, so the three parameters must be added in the column order
                    ' user_login, pass, ty_pe.
                    cmd.CommandText = "Insert into TblUser(user_login,pass,ty_pe)" & _
                                        "values(?,?,?)"
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("user_login", FrmSaveUsers.TxtUsername.Text)
                    cmd.Parameters.AddWithValue("pass", FrmSaveUsers.TxtPassword.Text)
                    cmd.Parameters.AddWithValue("ty_pe", FrmSaveUsers.CmbRole.Text)
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        cmd.Parameters.Clear()
                    End Try
                    ' Only drops the local reference; mycommand itself stays assigned and is
                    ' reused just below.
                    cmd = Nothing
                    Dim codeutilisateur As String = Nothing
                    ' select @@IDENTITY runs on the same connection right after the insert and
                    ' returns the autonumber just generated; it takes no parameters, which is why
                    ' the list being cleared above does no harm.
                    Try
                        mycommand.Connection = sqlcon
                        mycommand.CommandText = "select @@IDENTITY"
                        SQLread = mycommand.ExecuteReader
                        ' Only the last row read is kept; the query gives one value.
                        While SQLread.Read
                            codeutilisateur = SQLread(0).ToString
                        End While
                        SQLread.Close()
                    Catch ex As Exception

                    End Try
                    ' If the identity query failed, its error is ignored and codeutilisateur stays
                    ' Nothing, so the message shows an empty code.
                    MessageBox.Show("Utilisateur ajouté avec succès" & vbNewLine & "Code Utilisateur : " & codeutilisateur, "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveUsers.Close()
                Case "EDIT"
                    Dim cmd As OleDb.OleDbCommand
                    cmd = mycommand
                    cmd.Connection = sqlcon
                    ' Only the role is updated; the username and password boxes are disabled for
                    ' EDIT. CInt throws on non-numeric text such as the "Code automatique"
                    ' placeholder, and the outer Catch shows that message.
                    cmd.CommandText = "Update TblUser set ty_pe=?" & _
                    " where IDUser=" & CInt(FrmSaveUsers.TxtCodeUser.Text) & ""
                    cmd.Parameters.Clear()
                    cmd.Parameters.AddWithValue("ty_pe", FrmSaveUsers.CmbRole.Text)
                    Try
                        cmd.ExecuteNonQuery()
                    Finally
                        cmd.Parameters.Clear()
                    End Try
                    cmd = Nothing
                    MessageBox.Show("Utilisateur modifié avec succès", "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveUsers.Close()
                ' Any other Tag value does nothing, and the dialog stays open.
                Case Else

            End Select
        Catch ex As Exception
            ' The dialog is closed only after a successful write, so on an error it stays open
            ' with its entries.
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Also handles SelectedIndexChanged, because the role search turns TxtSearch into a drop-down
    ''' list where choosing an item is the input.
    ''' </summary>
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged, TxtSearch.SelectedIndexChanged
        Try
            If TxtSearch.Text <> Nothing Then
                ' Doubling quotes keeps the text inside the quoted literal of the filter
                ' expression, e.g. O'Neil becomes 'O''Neil'.
                Dim txtreplace As String = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' Indexes 0 (IDUser) and 3 (ty_pe) use equality; the others build a LIKE
                    ' pattern from the checked radio button. E.g. user_login with "adm" and
                    ' StartWith gives user_login like 'adm%'.
                    If CmbSearchBy.SelectedIndex = 0 Or CmbSearchBy.SelectedIndex = 3 Then
                        ' IDUser is compared with a quoted literal; text that cannot be converted
                        ' to the column's type makes setting the filter throw, and the Catch below
                        ' shows the error.
                        TblUserBindingSource.Filter = CmbSearchBy.Tag & " = '" & txtreplace & "'"
                    Else
                        ' If no radio button is checked, the previous filter stays in place.
                        If StartWithRadioButton.Checked = True Then
                            TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '" & txtreplace & "%'"
                        ElseIf ContainsRadioButton.Checked = True Then
                            TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '%" & txtreplace & "%'"
                        ElseIf ContainsExactRadioButton.Checked = True Then
                            TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '" & txtreplace & "'"
                        ElseIf EndWithRadioButton.Checked = True Then
                            TblUserBindingSource.Filter = CmbSearchBy.Tag & " like '%" & txtreplace & "'"
                        End If
                    End If
                Else
                    ' With no column chosen, this message appears again on every keystroke.
                    MessageBox.Show("Sélectionner un champ de recherche", "Gestion d'utilisateurs", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                ' Empty search text resets the view; Load_Data also clears the filter.
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' The SelectedIndex values must follow the item order in CmbSearchBy, since each maps to the
    ''' column name stored in Tag. The ID and role searches allow only exact match and disable the
    ''' other radio buttons; login and pass default to Contains.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "IDUser"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "user_login"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "pass"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 3
                CmbSearchBy.Tag = "ty_pe"
                TxtSearch.Items.Clear()
                TxtSearch.Items.Add("Administrateur")
                TxtSearch.Items.Add("Utilisateur")
                ' DropDownList restricts the role search to the two listed values; picking one
                ' raises SelectedIndexChanged on TxtSearch, which filters at once.
                TxtSearch.DropDownStyle = ComboBoxStyle.DropDownList
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            ' Index -1 (cleared selection) leaves Tag and the search controls as they were.
            Case Else
        End Select
    End Sub

    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        ' Changes are blocked only when the role label on FrmPrintBill reads exactly
        ' "Utilisateur"; any other text allows them.
        If FrmPrintBill.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
        Else
            FrmSaveUsers.CmdSave.Tag = "ADD"
            Set_Dialog_Icon(FrmSaveUsers, "\addico.ico")
            ' The code box shows a placeholder, since the ID comes from the database and is shown
            ' after the insert.
            FrmSaveUsers.TxtCodeUser.Text = "Code automatique"
            FrmSaveUsers.TxtUsername.Text = Nothing
            FrmSaveUsers.TxtPassword.Text = Nothing
            FrmSaveUsers.TxtUsername.Enabled = True
            FrmSaveUsers.TxtPassword.Enabled = True
            FrmSaveUsers.CmbRole.Text = Nothing
            FrmSaveUsers.CmbRole.Enabled = True
            FrmSaveUsers.Text = "Ajouter"
            FrmSaveUsers.ShowDialog()
        End If
    End Sub

    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        If FrmPrintBill.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
        Else
            Set_Dialog_Icon(FrmSaveUsers, "\editico.ico")
            With Me.TblUserDataGridView
                ' Reads the selected cells by position: 0 for the code, 1 for the login, 3 for the
                ' role; position 2 is not used.
                FrmSaveUsers.TxtCodeUser.Text = .SelectedCells(0).Value.ToString
                FrmSaveUsers.TxtUsername.Text = .SelectedCells(1).Value.ToString
                ' The password box gets a fixed mask and is disabled, and the EDIT branch writes
                ' only ty_pe, so the stored password is neither shown nor changed here.
                FrmSaveUsers.TxtPassword.Text = "*******"
                FrmSaveUsers.CmbRole.Text = .SelectedCells(3).Value.ToString
                FrmSaveUsers.TxtUsername.Enabled = False
                FrmSaveUsers.TxtPassword.Enabled = False
                ' When the selected row is the logged-in user, as shown by
                ' FrmPrintBill.LblUsername, the role box is locked so that user cannot change
                ' their own role.
                If FrmPrintBill.LblUsername.Text = TblUserDataGridView.SelectedCells(1).Value Then
                    FrmSaveUsers.CmbRole.Enabled = False
                Else
                    FrmSaveUsers.CmbRole.Enabled = True
                End If
                FrmSaveUsers.CmdSave.Tag = "EDIT"
                FrmSaveUsers.Text = "Modifier"
                FrmSaveUsers.ShowDialog()
            End With
        End If
    End Sub

    Private Sub CmdChangePass_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdChangePass.Click
        ' Unlike Add, Edit and Delete, this button does not check the role.
        FrmChangePass.ShowDialog()
    End Sub

    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        If FrmPrintBill.LblRole.Text = "Utilisateur" Then
            MsgBox("Seuls les administrateurs peuvent effectuer des modifications", MsgBoxStyle.Critical, "Attention")
        Else
            ' Comparing the logged-in name with the login cell blocks deleting the account now in
            ' use.
            If FrmPrintBill.LblUsername.Text <> TblUserDataGridView.SelectedCells(1).Value Then
                Try
                    If MsgBox("Etes-vous sûr que vous voulez supprimer l'utilisateur ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Gestion d'utilisateurs") = MsgBoxResult.Yes Then
                        Dim cmd As OleDb.OleDbCommand
                        cmd = mycommand
                        cmd.Connection = sqlcon
                        cmd.CommandText = "Delete from TblUser where IDUser=" & TblUserDataGridView.SelectedCells(0).Value & ""
                        cmd.ExecuteNonQuery()
                        cmd = Nothing
                        MsgBox("Utilisateur supprimé avec succès", MsgBoxStyle.Information, "Gestion d'utilisateurs")
                        Load_Data()
                    Else
                        ' Answering No returns without reloading.
                        Exit Sub
                    End If
                Catch ex As Exception
                    MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
                End Try
            Else
                MsgBox("Vous n'avez pas le droit de supprimer l'utilisateur actuel", MsgBoxStyle.Exclamation, "Attention")
            End If
        End If
    End Sub

    Private Sub CmdInfos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInfos.Click
        Try
            With TblUserDataGridView
                FrmViewUsers.Text = .SelectedCells(1).Value
                FrmViewUsers.TxtCodeUser.Text = .SelectedCells(0).Value
                FrmViewUsers.TxtUsername.Text = .SelectedCells(1).Value
                FrmViewUsers.TxtType.Text = .SelectedCells(3).Value
            End With
            ' Joins the navigator texts with a space, e.g. "3" and "de 10" give "3 de 10".
            FrmViewUsers.LblNumberCount.Text = BindingNavigatorPositionItem.Text & " " & BindingNavigatorCountItem.Text
            FrmViewUsers.ShowDialog()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub TblUserDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblUserDataGridView.CellDoubleClick
        ' "de 0" is the count item's text when there are no rows; checking it avoids reading
        ' SelectedCells from an empty grid. The same text is tested in
        ' BindingNavigatorCountItem_TextChanged.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdInfos_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Each tick repaints the title label and turns the gradient one degree further for the next
    ''' paint.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        GradientAngle += 1
    End Sub

    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim rect As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' The brush covers the label's bounds and is rotated by the current GradientAngle; Using
        ' disposes both brush and font after each paint.
        Using brush As New LinearGradientBrush(rect, Color.White, Color.Red, LinearGradientMode.Vertical)
            brush.RotateTransform(GradientAngle)
            Using fnt As New Font("Calibri", 38, FontStyle.Bold)
                e.Graphics.DrawString("Utilisateurs", fnt, brush, 0, 0)
            End Using
        End Using
        ' Applied after the text is drawn, so it does not change the text drawn above.
        e.Graphics.RotateTransform(-90)
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' Disables the row-based buttons while the grid is empty, so none of them reads a selected
        ' cell that does not exist.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdChangePass.Enabled = False
            CmdDelete.Enabled = False
            CmdInfos.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdChangePass.Enabled = True
            CmdDelete.Enabled = True
            CmdInfos.Enabled = True
        End If
    End Sub

    Private Sub FrmUsers_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        ' The form gets keys while a child control has focus only when KeyPreview is set.
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' SaveMemory runs each time the form gains or loses focus; any error it raises is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            SaveMemory()
        Catch ex As Exception

        End Try
    End Sub

End Class
