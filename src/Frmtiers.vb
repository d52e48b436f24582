' Manages the beneficiaries stored in table TblTier, shown in a grid bound through
' TblTierBindingSource and refetched by Load_Data after every add, edit, delete or reset. Adding
' and editing open FrmSaveTiers with its save button tagged "ADD" or "EDIT", and Action_Save reads
' that tag to run the matching SQL through the shared Mycommand on SQLCon. Searching never queries
' the database; it only sets a filter on the binding source, using the column name that
' CmbSearchBy keeps in its Tag. The default beneficiary is stored by name in
' My.Settings.default_tier, so renames and deletes must update it. On closing, FrmPrintBill's
' beneficiary list is refilled.
Imports System.Text.RegularExpressions
Public Class Frmtiers
    Private Sub Frmtiers_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The grid is filled first; clearing TxtSearch afterwards can raise TextChanged, which
        ' with empty text only reloads, so no search filter is left active.
        Load_Data()
        TxtSearch.Text = Nothing
        ' Clearing the Tag removes the column name the search filter is built from, so a new
        ' search needs a field chosen again.
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub Load_Data() 'Remplissage de la table et réinitialisation des paramtres de recherche
        TblTierBindingSource.Filter = Nothing ''Retablissement de la liste de paramétrage suite à la recherche
        ' Fill refetches TblTier from the database, so rows changed by the direct SQL commands in
        ' this class appear in the grid.
        TblTierTableAdapter.Fill(Me.PrintBillDataSet.TblTier)
    End Sub

End Class
#Region "Operations"
''---------------------------------------------------------------------------------------------------------------------
''Action de sauvegarde
''--------------------------------------------------------------------------------------------------------------------
Partial Public Class Frmtiers
    ''' <summary>
    ''' Chooses the save by FrmSaveTiers.CmdSave.Tag: "ADD" inserts and "EDIT" updates, while any
    ''' other tag does nothing. On success the grid is reloaded and the dialog closed; on an error
    ''' the message is shown and the dialog stays open.
    ''' </summary>
    Sub Action_Save()
        Try
            Dim CodeTmp, NewCode As String
            ' Doubling each single quote keeps the name inside the SQL string literal: l'atelier
            ' becomes l''atelier, which the server stores as l'atelier.
            Dim NomTiers As String = Regex.Replace(FrmSaveTiers.TxtLibelle.Text, "'", "''")
            Select Case FrmSaveTiers.CmdSave.Tag
                'Enregistrement d'un nouveau tiers
                Case "ADD"
                    With Mycommand
                        .Connection = SQLCon
                        ' Only nom_tier is given; idtier is left for the database to generate,
                        ' which the identity query below reads back.
                        .CommandText = "Insert into TblTier(nom_tier)" & "values('" & NomTiers & "')"
                        .ExecuteNonQuery()
                    End With

                    '---------Récuperation auto du dernier code tiers----------------------------------------------------------
                    NewCode = Nothing
                    ' The new code is the identity that this connection's insert generated. Any
                    ' error here is ignored, and the message then shows no code.
                    Try
                        With mycommand
                            .Connection = SQLCon
                            .CommandText = ("select @@IDENTITY")
                        End With
                        SQLread = mycommand.ExecuteReader
                        ' select @@IDENTITY returns one row, so the loop leaves NewCode holding
                        ' that single value.
                        While SQLread.Read

                            NewCode = SQLread(0).ToString


                        End While
                        ' The reader is closed so that SQLCon can run the next command issued on
                        ' it.
                        SQLread.Close()
                    Catch ex As Exception

                    End Try
                    MessageBox.Show("Bénéficiaire ajouté avec succès" & ControlChars.NewLine & "Code Bénéficiaire : " & NewCode, "Bénéficiaires", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveTiers.Close()
                    'Modification du tiers
                Case "EDIT"
                    ' Cell 1 is the same cell CmdEdit_Click copied into TxtLibelle, so CodeTmp
                    ' holds the name as it was before this edit.
                    CodeTmp = TblTierDataGridView.SelectedCells(1).Value
                    With mycommand
                        .Connection = SQLCon
                        ' The id comes from TxtCodeTiers, filled from cell 0 by CmdEdit_Click;
                        ' text that is not a number makes CInt throw, and the catch reports it
                        ' with nothing updated.
                        .CommandText = "Update TblTier set nom_tier='" & NomTiers & "'" & " where idtier=" & CInt(FrmSaveTiers.TxtCodeTiers.Text) & ""
                        .ExecuteNonQuery()
                    End With

                    ' The default is stored by name, so after a rename it would no longer match;
                    ' the setting and the button text take the new, unescaped name.
                    If My.Settings.default_tier = CodeTmp Then
                        My.Settings.default_tier = FrmSaveTiers.TxtLibelle.Text
                        My.Settings.Save()
                        CmdDefaultTier.Text = FrmSaveTiers.TxtLibelle.Text()
                    End If

                    MessageBox.Show("Bénéficiaire modifié avec succès", "Bénéficiaires", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveTiers.Close()
            End Select

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    Private Sub TxtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            ' Empty text removes any filter through Load_Data instead of filtering on an empty
            ' value.
            If Not TxtSearch.Text = Nothing Then
                Dim ValeurRech As String = Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' Index 0 is the id search and compares without quotes: Tag "idtier" with text
                    ' 12 gives "idtier = 12". Text that is not a number makes the filter invalid
                    ' and the error is shown.
                    If CmbSearchBy.SelectedIndex = 0 Then
                        TblTierBindingSource.Filter = CmbSearchBy.Tag & " = " & ValeurRech & ""
                    ElseIf StartWithRadioButton.Checked = True Then
                        TblTierBindingSource.Filter = CmbSearchBy.Tag & " like '" & ValeurRech & "%'"
                    ElseIf ContainsRadioButton.Checked = True Then
                        TblTierBindingSource.Filter = CmbSearchBy.Tag & " like '%" & ValeurRech & "%'"
                    ElseIf ContainsExactRadioButton.Checked = True Then
                        TblTierBindingSource.Filter = CmbSearchBy.Tag & " like '" & ValeurRech & "'"
                    ElseIf EndWithRadioButton.Checked = True Then
                        TblTierBindingSource.Filter = CmbSearchBy.Tag & " like '%" & ValeurRech & "'"
                    End If
                Else
                    ' No filter is set, and this message returns on every keystroke until a field
                    ' is chosen.
                    MessageBox.Show("Sélectionner un champ de recherche", "Bénéficiaires", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        ' Stores in Tag the column name the search filter uses; the id search allows only an exact
        ' match, while the name search enables every mode and starts on contains.
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "idtier"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False

            Case 1
                CmbSearchBy.Tag = "nom_tier"
                TxtSearch.Items.Clear()
                TxtSearch.DropDownStyle = ComboBoxStyle.Simple
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select
    End Sub

    'Permettant Rajout d'un Tiers
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        ' The tag must be set before ShowDialog because Action_Save reads it to choose the insert;
        ' the code box shows only a placeholder that the insert never reads.
        FrmSaveTiers.CmdSave.Tag = "ADD"
        Set_Dialog_Icon(FrmSaveTiers, "\addico.ico")
        FrmSaveTiers.TxtCodeTiers.Text = "Code automatique"
        FrmSaveTiers.TxtLibelle.Text = Nothing
        FrmSaveTiers.Text = "Ajouter"
        FrmSaveTiers.ShowDialog()
    End Sub

    'permet modification d'un Tiers
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        Set_Dialog_Icon(FrmSaveTiers, "\editico.ico")
        With TblTierDataGridView
            ' Cells 0 and 1 of the selection are taken as the code and the name, which relies on
            ' the selection covering the row's cells in that order.
            FrmSaveTiers.TxtCodeTiers.Text = .SelectedCells(0).Value.ToString
            FrmSaveTiers.TxtLibelle.Text = .SelectedCells(1).Value.ToString

        End With
        FrmSaveTiers.CmdSave.Tag = "EDIT"
        FrmSaveTiers.Text = "Modifier"
        FrmSaveTiers.ShowDialog()
    End Sub

    'permet suppression d'un Tiers
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            If MsgBox("Etes-vous sûr que vous voulez supprimer le bénéficiaire ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, "Bénéficiaires") = MsgBoxResult.Yes Then
                ' The name is kept before deleting so it can be compared with the stored default
                ' afterwards.
                Dim DefauftierTmp As String = TblTierDataGridView.SelectedCells(1).Value
                With Mycommand
                    .Connection = SQLCon
                    .CommandText = "Delete from TblTier where idtier=" & TblTierDataGridView.SelectedCells(0).Value & ""
                    .ExecuteNonQuery()
                End With
                ' Deleting the default beneficiary also clears the setting and the button text.
                If My.Settings.default_tier = DefauftierTmp Then
                    My.Settings.default_tier = Nothing
                    My.Settings.Save()
                    CmdDefaultTier.Text = Nothing
                End If
                MsgBox("Bénéficiaire supprimé avec succès", MsgBoxStyle.Information, "Bénéficiaires")
                Load_Data()
                Exit Sub
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    'Permet d'afficher les attributs d'un tiers
    Private Sub CmdInfos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdInfos.Click
        With TblTierDataGridView
            FrmViewTiers.Text = .SelectedCells(1).Value
            FrmViewTiers.TxtCodeTier.Text = .SelectedCells(0).Value
            FrmViewTiers.TxtLibelle.Text = .SelectedCells(1).Value
            FrmViewTiers.txtType.Text = .SelectedCells(2).Value
            FrmViewTiers.Txtnum.Text = .SelectedCells(3).Value
            FrmViewTiers.Txttel.Text = .SelectedCells(4).Value
        End With
        ' Joins the navigator's position and count texts, e.g. "3" and "de 10" give "3 de 10".
        FrmViewTiers.LblNumberCount.Text = BindingNavigatorPositionItem.Text & " " & BindingNavigatorCountItem.Text
        FrmViewTiers.ShowDialog()
    End Sub

    'Permet de réinitialiser 
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Close()
    End Sub

    'Animation de l'étiquette
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        ' The label is repainted at the current angle, and the next tick's paint turns the
        ' gradient by one degree more.
        EtiPendu.Refresh()
        GradientAngle += 1
    End Sub
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim Rect As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' The brush runs white at the top to red at the bottom of the label; Using disposes the
        ' brush and font after each paint.
        Using degrader As Drawing2D.LinearGradientBrush = New Drawing2D.LinearGradientBrush(Rect, Color.White, Color.Red, Drawing2D.LinearGradientMode.Vertical), police As New Font("Calibri", 34, FontStyle.Bold)
            degrader.RotateTransform(GradientAngle)
            e.Graphics.DrawString("Bénéficiaires", police, degrader, 0, 0)
        End Using
        e.Graphics.RotateTransform(-90)
    End Sub

    Private Sub TblTierDataGridView_CellDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblTierDataGridView.CellDoubleClick
        ' A count text of "de 0" means the list is empty, so no edit is opened without a row.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub

    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' The row buttons are disabled whenever the list is empty, including after a search that
        ' matches nothing; CmdAdd is not changed.
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdInfos.Enabled = False
            CmdPrint.Enabled = False
            CmdDefaultTier.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdInfos.Enabled = True
            CmdPrint.Enabled = True
            CmdDefaultTier.Enabled = True
        End If
    End Sub


    Private Sub CmdPrint_Click(sender As Object, e As EventArgs) Handles CmdPrint.Click
    End Sub

    Private Sub Frmtiers_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub CmdDefaultTier_Click(sender As Object, e As EventArgs) Handles CmdDefaultTier.Click
        ' The selected row's name, not its id, becomes the default, matching how Action_Save and
        ' CmdDelete_Click compare it.
        My.Settings.default_tier = TblTierDataGridView.SelectedCells(1).Value
        My.Settings.Save()
        CmdDefaultTier.Text = TblTierDataGridView.SelectedCells(1).Value
    End Sub

    Private Sub FrmTiers_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        ' Refilling FrmPrintBill's TblTier lets its beneficiary combo see the changes made here;
        ' any error while reselecting the index in LastTier is ignored, so closing is never
        ' blocked.
        FrmPrintBill.TblTierTableAdapter.Fill(FrmPrintBill.PrintBillDataSet.TblTier)
        Try
            If FrmPrintBill.CmbTier.Items.Count <> 0 Then
                FrmPrintBill.CmbTier.SelectedIndex = LastTier
            End If
        Catch ex As Exception

        End Try
    End Sub
End Class
#End Region
