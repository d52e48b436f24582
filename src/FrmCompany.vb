' Manages the company records in TblSociete. Rows are shown in a bound grid and can be narrowed
' with a search filter. Adding and editing use the FrmSaveCompany dialog, and the public
' Action_Save reads that dialog's fields to run a parameterized insert or update through the
' shared mycommand on sqlcon. FrmSaveCompany.CmdSave.Tag carries the mode ("ADD" or "EDIT")
' between the two forms, so it must be set before the dialog is shown. Delete, logo upload and the
' default-company choice all act on the grid's selected row. The default company is kept by name
' in My.Settings and mirrored in CmdDefaultCompany's text.
Imports System.Drawing.Drawing2D
Imports System.IO
Imports System.Text.RegularExpressions

Public Class FrmCompany


    ''' <summary>
    ''' Re-filters FrmPrintBill's company binding to the code held in its LblCompany.Tag and refills
    ''' that table, so edits made here show up there once this form closes.
    ''' </summary>
    Private Sub FrmCompany_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        FrmPrintBill.TblSocieteBindingSource.Filter = "cod_soc ='" & FrmPrintBill.LblCompany.Tag & "'"
        FrmPrintBill.TblSocieteTableAdapter.Fill(FrmPrintBill.PrintBillDataSet.TblSociete)
    End Sub
    Private Sub FrmAgency_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Mono's BindingSource refuses a sort before its list is bound, and an empty logo without
        ' a null image.
        TblSocieteBindingSource.Sort = "cod_soc"
        LOGOPictureBox.DataBindings("Image").NullValue = New Bitmap(1, 1)
        Load_Data()
        ' If the box held text, clearing it raises TxtSearch_TextChanged, which sees an empty box
        ' and reloads with no filter. Tag and Text of the combo are both cleared so that no column
        ' stays selected for the next search.
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing : CmbSearchBy.Text = Nothing

    End Sub

    ''' <summary>
    ''' Drops any search filter before refilling SlipChecksDataSet.TblSociete. This is the table the
    ''' grid's binding source reads, which is a different dataset from FrmPrintBill's
    ''' PrintBillDataSet.
    ''' </summary>
    Private Sub Load_Data()
        TblSocieteBindingSource.Filter = Nothing
        TblSocieteTableAdapter.Fill(SlipChecksDataSet.TblSociete)
    End Sub

    ''' <summary>
    ''' Reads every field from FrmSaveCompany and branches on CmdSave.Tag. A tag other than "ADD" or
    ''' "EDIT" does nothing. On an exception, the message is shown and the Close calls are skipped,
    ''' so the dialog stays open with the user's input intact.
    ''' </summary>
    Public Sub Action_Save()
        Try

            Dim lib_soc As String = FrmSaveCompany.Lib_SocTextBox.Text
            Dim adr_soc As String = FrmSaveCompany.Adr_SocTextBox.Text
            Dim aval As String = FrmSaveCompany.TxtAval.Text
            Dim adraval As String = FrmSaveCompany.TxtAdresseAval.Text

            Select Case FrmSaveCompany.CmdSave.Tag
                Case "ADD"

                    With mycommand
                        .Connection = sqlcon
                        .CommandText = "Insert into TblSociete(cod_soc,Lib_Soc,Adr_Soc,ville_soc,Tin,Tel_Soc,Fax_Soc,Mail_Soc,Resp_Soc,aval,cinaval,adraval)" &
                            "values(?,?,?,?,?,?,?,?,?,?,?,?)"
                        ' mycommand is shared with other handlers, so leftover parameters must be
                        ' cleared. OleDb binds "?" placeholders by position and ignores the "@"
                        ' names, so the AddWithValue order must match the column list exactly.
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@cod_soc", FrmSaveCompany.Cod_socTextBox.Text)
                        .Parameters.AddWithValue("@Lib_Soc", lib_soc)
                        .Parameters.AddWithValue("@Adr_Soc", adr_soc)
                        .Parameters.AddWithValue("@ville_soc", FrmSaveCompany.TxtVille.Text)
                        .Parameters.AddWithValue("@Tin", FrmSaveCompany.TinTextBox.Text)
                        .Parameters.AddWithValue("@Tel_Soc", FrmSaveCompany.Tel_SocTextBox.Text)
                        .Parameters.AddWithValue("@Fax_Soc", FrmSaveCompany.Fax_SocTextBox.Text)
                        .Parameters.AddWithValue("@Mail_Soc", FrmSaveCompany.Mail_SocTextBox.Text)
                        .Parameters.AddWithValue("@Resp_Soc", FrmSaveCompany.Resp_SocTextBox.Text)
                        .Parameters.AddWithValue("@aval", aval)
                        .Parameters.AddWithValue("@cinaval", FrmSaveCompany.TxtCinAval.Text)
                        .Parameters.AddWithValue("@adraval", adraval)

                        ' cod_soc comes from the user in this mode, so a key the database rejects,
                        ' such as a duplicate, throws here and falls to the catch block.
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    MessageBox.Show("Société ajoutée avec succès", "Société", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveCompany.Close()

                Case "EDIT"
                    ' Captures the old name from grid column 1 before the update, so the
                    ' default-company setting can follow a rename.
                    Dim [lib] As String = TblSocieteDataGridView.SelectedCells(1).Value

                    With mycommand
                        .Connection = sqlcon
                        .CommandText = "Update TblSociete set Lib_Soc=?,Adr_Soc=?,ville_soc=?,Tin=?,Tel_Soc=?,Fax_Soc=?," &
                            "Mail_Soc=?,Resp_Soc=?,aval=?,cinaval=?,adraval=? where cod_soc=?"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@Lib_Soc", lib_soc)
                        .Parameters.AddWithValue("@Adr_Soc", adr_soc)
                        .Parameters.AddWithValue("@ville_soc", FrmSaveCompany.TxtVille.Text)
                        .Parameters.AddWithValue("@Tin", FrmSaveCompany.TinTextBox.Text)
                        .Parameters.AddWithValue("@Tel_Soc", FrmSaveCompany.Tel_SocTextBox.Text)
                        .Parameters.AddWithValue("@Fax_Soc", FrmSaveCompany.Fax_SocTextBox.Text)
                        .Parameters.AddWithValue("@Mail_Soc", FrmSaveCompany.Mail_SocTextBox.Text)
                        .Parameters.AddWithValue("@Resp_Soc", FrmSaveCompany.Resp_SocTextBox.Text)
                        .Parameters.AddWithValue("@aval", aval)
                        .Parameters.AddWithValue("@cinaval", FrmSaveCompany.TxtCinAval.Text)
                        .Parameters.AddWithValue("@adraval", adraval)
                        ' Added last because it fills the WHERE placeholder, which comes after the
                        ' eleven SET placeholders.
                        .Parameters.AddWithValue("@cod_soc", FrmSaveCompany.Cod_socTextBox.Text)

                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    ' The default company is stored by name. If the renamed row was the default,
                    ' the setting and the button text take the new name. For example, with the
                    ' default "Alpha" renamed to "Alpha SA", the setting becomes "Alpha SA".
                    If My.Settings.default_company = [lib] Then
                        My.Settings.default_company = FrmSaveCompany.Lib_SocTextBox.Text
                        My.Settings.Save()
                        CmdDefaultCompany.Text = FrmSaveCompany.Lib_SocTextBox.Text
                    End If

                    MessageBox.Show("Société modifiée avec succès", "Société", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveCompany.Close()

            End Select


        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub
    ''' <summary>
    ''' Rebuilds the binding source filter on every keystroke. The column name comes from
    ''' CmbSearchBy.Tag and the pattern comes from the chosen match mode.
    ''' </summary>
    Private Sub TxtSearch_TextChanged(sender As System.Object, e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            If TxtSearch.Text <> vbNullString Then
                ' Doubles each single quote so the key can sit inside the quoted literal of the
                ' filter expression. For example, l'Est becomes l''Est.
                Dim key As String = Regex.Replace(TxtSearch.Text, "'", "''")
                ' In VB, a string compared with Nothing is compared with "", so an empty combo
                ' text takes the Else branch. For example, Tag "Lib_Soc", key "ab" and Contains
                ' give the filter "Lib_Soc like '%ab%'".
                If CmbSearchBy.Text <> Nothing Then
                    If StartWithRadioButton.Checked = True Then
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag & " like '" & key & "%'"
                    ElseIf ContainsRadioButton.Checked = True Then
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag & " like '%" & key & "%'"
                    ElseIf ContainsExactRadioButton.Checked = True Then
                        ' Without wildcards, LIKE matches the whole value, so this mode is an
                        ' exact match.
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag & " like '" & key & "'"
                    ElseIf EndWithRadioButton.Checked = True Then
                        TblSocieteBindingSource.Filter = CmbSearchBy.Tag & " like '%" & key & "'"
                    End If
                Else
                    ' Shown on each keystroke for as long as no search field has been picked.
                    MessageBox.Show("Sélectionner un champ de recherche", "Société", MessageBoxButtons.OK, MessageBoxIcon.Stop)
                End If
            Else
                ' An empty box removes the filter and reloads the full table.
                Load_Data()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the combo's index to the column name stored in Tag, which TxtSearch_TextChanged then
    ''' uses in the filter. Each case resets the mode to Contains and enables the start, contains
    ''' and end options. An index outside 0 to 11, such as -1 when the text is cleared, leaves Tag
    ''' unchanged.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(sender As System.Object, e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "cod_soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 1
                CmbSearchBy.Tag = "Lib_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "Adr_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 3
                CmbSearchBy.Tag = "ville_soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 4
                CmbSearchBy.Tag = "Tin"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 5
                CmbSearchBy.Tag = "Tel_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 6
                CmbSearchBy.Tag = "Fax_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 7
                CmbSearchBy.Tag = "Mail_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 8
                CmbSearchBy.Tag = "Resp_Soc"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 9
                CmbSearchBy.Tag = "aval"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 10
                CmbSearchBy.Tag = "cinaval"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 11
                CmbSearchBy.Tag = "adraval"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub

    ''' <summary>
    ''' The mode tag must be set before ShowDialog, because Action_Save branches on it. The code box
    ''' is enabled because a new row takes its key from the user.
    ''' </summary>
    Private Sub CmdAdd_Click(sender As System.Object, e As System.EventArgs) Handles CmdAdd.Click
        FrmSaveCompany.CmdSave.Tag = "ADD"
        Set_Dialog_Icon(FrmSaveCompany, "\addico.ico")

        FrmSaveCompany.Cod_socTextBox.Text = Nothing : FrmSaveCompany.Cod_socTextBox.Enabled = True
        FrmSaveCompany.Lib_SocTextBox.Text = Nothing
        FrmSaveCompany.Adr_SocTextBox.Text = Nothing
        FrmSaveCompany.TxtVille.Text = Nothing
        FrmSaveCompany.TinTextBox.Text = Nothing
        FrmSaveCompany.Tel_SocTextBox.Text = Nothing
        FrmSaveCompany.Fax_SocTextBox.Text = Nothing
        FrmSaveCompany.Mail_SocTextBox.Text = Nothing
        FrmSaveCompany.Resp_SocTextBox.Text = Nothing
        FrmSaveCompany.TxtAval.Text = Nothing
        FrmSaveCompany.TxtCinAval.Text = Nothing
        FrmSaveCompany.TxtAdresseAval.Text = Nothing

        FrmSaveCompany.Text = "Ajouter"
        FrmSaveCompany.ShowDialog()
    End Sub

    ''' <summary>
    ''' Prefills the dialog from the grid's SelectedCells indexes 0 to 8. The three guarantor fields
    ''' come from AvalLabel1, CinavalLabel1 and AdravalLabel1 rather than the grid. Database nulls
    ''' arrive as empty strings through DBNull.ToString.
    ''' </summary>
    Private Sub CmdEdit_Click(sender As System.Object, e As System.EventArgs) Handles CmdEdit.Click
        Set_Dialog_Icon(FrmSaveCompany, "\editico.ico")
        ' The code is locked because it is the WHERE key of the update in Action_Save. Changing it
        ' would update a different row, or none.
        FrmSaveCompany.Cod_socTextBox.Enabled = False
        With TblSocieteDataGridView
            FrmSaveCompany.Cod_socTextBox.Text = .SelectedCells(0).Value.ToString()
            FrmSaveCompany.Lib_SocTextBox.Text = .SelectedCells(1).Value.ToString()
            FrmSaveCompany.Adr_SocTextBox.Text = .SelectedCells(2).Value.ToString()
            FrmSaveCompany.TxtVille.Text = .SelectedCells(3).Value.ToString()
            FrmSaveCompany.TinTextBox.Text = .SelectedCells(4).Value.ToString()
            FrmSaveCompany.Tel_SocTextBox.Text = .SelectedCells(5).Value.ToString()
            FrmSaveCompany.Fax_SocTextBox.Text = .SelectedCells(6).Value.ToString()
            FrmSaveCompany.Mail_SocTextBox.Text = .SelectedCells(7).Value.ToString()
            FrmSaveCompany.Resp_SocTextBox.Text = .SelectedCells(8).Value.ToString()
            FrmSaveCompany.TxtAval.Text = AvalLabel1.Text
            FrmSaveCompany.TxtCinAval.Text = CinavalLabel1.Text
            FrmSaveCompany.TxtAdresseAval.Text = AdravalLabel1.Text
        End With

        FrmSaveCompany.CmdSave.Tag = "EDIT"
        FrmSaveCompany.Text = "Modifier"
        FrmSaveCompany.ShowDialog()
    End Sub

    Private Sub CmdDelete_Click(sender As System.Object, e As System.EventArgs) Handles CmdDelete.Click
        ' Refuses to delete the company whose code FrmPrintBill holds in LblCompany.Tag. Any other
        ' selected row goes through a confirmation first.
        If FrmPrintBill.LblCompany.Tag <> TblSocieteDataGridView.SelectedCells(0).Value Then
            Try
                If MsgBox("Etes-vous sûr que vous voulez supprimer la société ?", vbQuestion + vbYesNo, "Société") = vbYes Then
                    ' Captures the name before the row is gone, so the stored default can be
                    ' cleared if it named this company.
                    Dim supp_soc As String = TblSocieteDataGridView.SelectedCells(1).Value

                    With mycommand
                        .Connection = sqlcon
                        .CommandText = "Delete from TblSociete where cod_soc=?"
                        .Parameters.Clear()
                        .Parameters.AddWithValue("@cod_soc", TblSocieteDataGridView.SelectedCells(0).Value)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    ' If the default company was deleted, the setting and the button caption are
                    ' both emptied so they don't point at a missing row.
                    If My.Settings.default_company = supp_soc Then
                        My.Settings.default_company = Nothing
                        My.Settings.Save()
                        CmdDefaultCompany.Text = Nothing
                    End If

                    MsgBox("Société supprimée avec succès", vbInformation, "Société")

                    Load_Data()
                Else
                    Exit Sub
                End If
            Catch ex As Exception
                MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
            End Try
        Else
            MsgBox("Vous n'avez pas le droit de supprimer la société actuelle", vbExclamation, "Attention")
        End If
    End Sub

    ''' <summary>
    ''' Same reset as on load: an unfiltered reload plus cleared search box and search column.
    ''' </summary>
    Private Sub CmdRefresh_Click(sender As System.Object, e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing : CmbSearchBy.Text = Nothing
    End Sub

    Private Sub CmdExit_Click(sender As System.Object, e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub TblSocieteDataGridView_CellDoubleClick(sender As System.Object, e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblSocieteDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text when the list is empty. The check keeps a
        ' double-click from opening the edit dialog with no row selected.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    ''' <summary>
    ''' Repaints the title label on each timer tick. GradientAngle grows by one, so the gradient
    ''' turns one degree per tick.
    ''' </summary>
    Private Sub AnimationPendu(sender As System.Object, e As System.EventArgs) Handles TimerAffichage.Tick
        Me.EtiPendu.Refresh()
        GradientAngle = GradientAngle + 1
    End Sub

    ''' <summary>
    ''' Draws "Société" with a white-to-red vertical gradient, rotated by the current GradientAngle.
    ''' The brush and font are disposed after each paint.
    ''' </summary>
    Private Sub Rafraichisement(sender As System.Object, e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim rect As Rectangle = New Rectangle(0, 0, Me.EtiPendu.Width, Me.EtiPendu.Height)
        Using brush As New LinearGradientBrush(rect, Color.White, Color.Red, LinearGradientMode.Vertical), f As New Font("Calibri", 38.0F, FontStyle.Bold)
            brush.RotateTransform(GradientAngle)
            e.Graphics.DrawString("Société", f, brush, 0.0F, 0.0F)
        End Using
        e.Graphics.RotateTransform(-90.0F)

    End Sub
    ''' <summary>
    ''' Enables or disables the row-dependent buttons from the navigator's count text. "de 0" means
    ''' there are no rows to edit, delete, mark as default or give a logo.
    ''' </summary>
    Private Sub BindingNavigatorCountItem_TextChanged(sender As System.Object, e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdDefaultCompany.Enabled = False
            CmdLogo.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdDefaultCompany.Enabled = True
            CmdLogo.Enabled = True
        End If
    End Sub
    ''' <summary>
    ''' Escape closes the form. All other keys are left alone.
    ''' </summary>
    Private Sub FrmCompany_KeyDown(sender As Object, e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
            Case Else
        End Select
    End Sub

    ''' <summary>
    ''' Runs SaveMemory whenever the form gains or loses focus. Any exception is ignored so a
    ''' failure there never interrupts switching windows.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As System.Object, e As System.EventArgs) Handles MyBase.Deactivate, MyBase.Activated

        Try
            SaveMemory()
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Lets the user pick an image, shows it in LOGOPictureBox, then writes the file's bytes into
    ''' the Logo column of the selected company's row.
    ''' </summary>
    Private Sub CmdLogo_Click(sender As System.Object, e As System.EventArgs) Handles CmdLogo.Click
        Dim openFile As New OpenFileDialog With {
            .InitialDirectory = My.Computer.FileSystem.SpecialDirectories.Desktop, .Title = "Ajouter un logo", .FileName = ""
            }
        openFile.Filter = "Tous les fichiers (*.*)|*.*| Fichiers images (*.jpg)|*.jpg|(*.jpeg)|*.JPEG|(*.gif)|*.gif|(*.png)|*.png"
        openFile.RestoreDirectory = True
        If openFile.ShowDialog = Windows.Forms.DialogResult.OK Then
            Try

                Dim myimage As Image

                ' A file that isn't a readable image throws here, before anything is written, and
                ' the catch block shows the message.
                myimage = New Bitmap(openFile.FileName)
                LOGOPictureBox.Image = myimage

                'SAVE IN DATABASE
                '================

                Dim dt As New DataTable
                ' Loads only the selected company's row. OleDbCommandBuilder derives the update
                ' command from this select, which requires the result to carry the table's primary
                ' key.
                Dim cmd As New OleDb.OleDbCommand("select * from TblSociete where cod_soc =?", sqlcon)
                cmd.Parameters.AddWithValue("@cod_soc", TblSocieteDataGridView.SelectedCells(0).Value)
                Dim da As New OleDb.OleDbDataAdapter(cmd)
                Dim cmdbl As New OleDb.OleDbCommandBuilder(da)

                da.Fill(dt)
                Dim ObjData() As Byte
                ' The raw file bytes are stored rather than the decoded Bitmap, so the image keeps
                ' its original format in the database.
                ObjData = File.ReadAllBytes(openFile.FileName)
                Dim Row As DataRow
                ' If no row matches the code, Rows(0) throws and the catch block reports it.
                Row = dt.Rows(0)
                Row("Logo") = ObjData.ToArray
                Application.DoEvents()
                ' Update writes back only the changed row, using the builder-generated UPDATE.
                da.Update(dt)

            Catch ex As Exception
                MsgBox(ex.Message, vbCritical, My.Application.Info.Title)
            End Try
        End If
    End Sub


    ''' <summary>
    ''' Saves the selected row's name (column 1), not its code, as the default company. The rename
    ''' and delete handlers compare against that same name.
    ''' </summary>
    Private Sub CmdDefaultCompany_Click(sender As System.Object, e As System.EventArgs) Handles CmdDefaultCompany.Click
        My.Settings.default_company = TblSocieteDataGridView.SelectedCells(1).Value
        My.Settings.Save()
        CmdDefaultCompany.Text = TblSocieteDataGridView.SelectedCells(1).Value
    End Sub


End Class
