' Maintains the bank agency list: a grid bound to TblAgency through a binding source, a live
' filter, adding, editing and deleting through the FrmSaveAgency dialog, and a default agency kept
' in the settings. Add and edit only fill FrmSaveAgency and show it. The public Action_Save reads
' that dialog's fields and its CmdSave.Tag ("ADD" or "EDIT") to choose between insert and update.
' Every write reuses mycommand on sqlcon and then calls Load_Data, so the grid matches the table
' again. The default agency is stored by name, so rename and delete compare the grid's old name to
' keep the setting in step, and closing the form refills the agency list on FrmPrintBill.
Imports System.Media.SystemSounds
Imports System.Text.RegularExpressions
Imports System.Data.OleDb
Imports System.Drawing.Drawing2D

Public Class FrmAgency


#Region "Form Load event"
    Private Sub FrmAgency_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Call Load_Data()
        ' Clearing a non-empty search box raises TxtSearch_TextChanged, whose empty-text branch
        ' reloads the grid. Clearing the tag leaves no column name behind for a later filter.
        Me.TxtSearch.Text = Nothing
        Me.CmbSearchBy.Tag = Nothing
        Me.CmbSearchBy.Text = Nothing
    End Sub
#End Region

#Region "Chargement des données dans la grille"
    Private Sub Load_Data()  ' CHARGEMENT DES DONNEES DANS LA GRILLE
        ' The filter is cleared before the fill so every row shows. A filter left over from a
        ' search would otherwise still hide rows after the refill.
        Me.TblAgencyBindingSource.Filter = Nothing
        Me.TblAgencyTableAdapter.Fill(Me.PrintBillDataSet.TblAgency)
    End Sub
#End Region

#Region "Save data event"
    Public Sub Action_Save()
        Try
            Dim libagc As String
            ' Single quotes are doubled so the text stays inside the SQL string literal. For
            ' example, L'Est becomes L''Est in the statement.
            libagc = FrmSaveAgency.TxtLibelle.Text.Replace("'", "''")
            Dim adragc As String
            adragc = FrmSaveAgency.TxtAdrAgency.Text.Replace("'", "''")

            ' AJOUT
            If FrmSaveAgency.CmdSave.Tag = "ADD" Then

                ' idagc is not in the column list, so the database assigns it. The "Code
                ' automatique" text that CmdAdd_Click puts in TxtCodeAgence is never read on this
                ' path.
                With mycommand
                    .Connection = sqlcon
                    .CommandText = "Insert into TblAgency(lib_agc,adr_agc,cod_devise,rib)values('" & _
                        libagc & "','" & _
                        adragc & "','" & _
                        FrmSaveAgency.TxtDevise.Text.Replace("'", "''") & "','" & _
                        FrmSaveAgency.TxtRIB.Text.Replace("'", "''") & "')"
                    .ExecuteNonQuery()
                End With

                ' récupération de l'id de l'agence
                Dim id As String = Nothing
                Try
                    With mycommand
                        .Connection = sqlcon
                        ' The new code is the identity that this connection's insert generated. If this
                        ' read fails, the error is swallowed and the message shows an empty code.
                        .CommandText = "select @@IDENTITY"
                        SQLread = mycommand.ExecuteReader
                        While SQLread.Read
                            id = SQLread(0).ToString
                        End While
                        SQLread.Close()
                    End With
                Catch ex As Exception
                End Try

                ' If the identity read failed, id is still Nothing and the concatenation shows an
                ' empty code.
                MessageBox.Show("Agence ajoutée avec succès" & vbCrLf & "Code Agence : " & id, "Agences bancaires", MessageBoxButtons.OK, MessageBoxIcon.Information)

                ' The grid is reloaded before the dialog closes, so the new row is visible when
                ' control returns to this form.
                Call Load_Data()
                FrmSaveAgency.Close()

                ' MODIFICATION
            ElseIf FrmSaveAgency.CmdSave.Tag = "EDIT" Then

                ' The old name must be read here, before the update and Load_Data change the grid.
                ' SelectedCells(1) is taken as the name column, the same index CmdEdit_Click used
                ' to fill TxtLibelle.
                Dim libagc_update As String = Me.TblAgencyDataGridView.SelectedCells(1).Value ' ancien nom de l'agence (pour modifier le nom par défaut si se dernier à été modifié)

                With mycommand
                    .Connection = sqlcon
                    .CommandText = "Update TblAgency set lib_agc='" & _
                        libagc & "',adr_agc='" & _
                        adragc & "',cod_devise='" & _
                        FrmSaveAgency.TxtDevise.Text.Replace("'", "''") & "',rib='" & _
                        FrmSaveAgency.TxtRIB.Text.Replace("'", "''") & "' where idagc=" & _
                        CInt(FrmSaveAgency.TxtCodeAgence.Text) & ""
                    .ExecuteNonQuery()
                End With
                ' Suppose the default is "Centre" and the agency is renamed to "Nord". The setting
                ' and the button caption both become "Nord". The unescaped TxtLibelle text is
                ' stored because the setting holds the raw name, as the grid shows it.
                If My.Settings.default_agency = libagc_update Then ' Si l'agence modifiée est l'agence par défaut alors mise à jour du nom par défaut
                    My.Settings.default_agency = FrmSaveAgency.TxtLibelle.Text
                    My.Settings.Save()
                    Me.CmdDefaultAgency.Text = FrmSaveAgency.TxtLibelle.Text
                End If

                MessageBox.Show("Agence modifiée avec succès", "Agences bancaires", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Call Load_Data()
                FrmSaveAgency.Close()

            End If


        Catch ex As Exception
            ' Any failure lands here before FrmSaveAgency.Close, so the dialog stays open with the
            ' user's input.
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
#End Region

#Region "Search events"
    ' recherche dynamique
    Private Sub TxtSearch_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            ' Comparing a String with Nothing in VB treats Nothing as an empty string. Empty text
            ' therefore takes the Else branch, and Load_Data clears the filter.
            If Me.TxtSearch.Text <> Nothing Then ' Si la recherche n'est pas vide
                Dim search As String
                ' Quotes are doubled for the binding source filter syntax, which uses the same
                ' quoted literals as SQL.
                search = Regex.Replace(TxtSearch.Text, "'", "''")
                If Me.CmbSearchBy.Text <> Nothing Then ' Si un champ de recherche est sélectionné
                    ' Recherche
                    If Me.CmbSearchBy.SelectedIndex = 0 Then

                        Me.TblAgencyBindingSource.Filter = Me.CmbSearchBy.Tag & " = '" & search & "'"

                    ElseIf Me.StartWithRadioButton.Checked = True Then

                        ' For example, tag lib_agc and text Cen give "lib_agc like 'Cen%'", which
                        ' matches names beginning with Cen.
                        Me.TblAgencyBindingSource.Filter = Me.CmbSearchBy.Tag & " like '" & search & "%'"

                    ElseIf Me.ContainsRadioButton.Checked = True Then

                        Me.TblAgencyBindingSource.Filter = Me.CmbSearchBy.Tag & " like '%" & search & "%'"

                    ElseIf Me.ContainsExactRadioButton.Checked = True Then

                        ' Without wildcards, like matches only the whole value, so this acts as an
                        ' exact match.
                        Me.TblAgencyBindingSource.Filter = Me.CmbSearchBy.Tag & " like '" & search & "'"

                    ElseIf Me.EndWithRadioButton.Checked = True Then

                        Me.TblAgencyBindingSource.Filter = Me.CmbSearchBy.Tag & " like '%" & search & "'"

                    End If

                Else
                    ' This runs on every keystroke while no field is chosen, so each typed
                    ' character brings the message back.
                    MessageBox.Show("Sélectionner un champ de recherche", "Agences bancaires", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Call Load_Data()
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    ' Champ de recherche
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        ' The Tag holds the column name that TxtSearch_TextChanged puts in the filter. Changing
        ' the field does not reapply the filter; that happens at the next text change.
        Select Case Me.CmbSearchBy.SelectedIndex
            Case 0
                Me.CmbSearchBy.Tag = "idagc"
                Me.ContainsExactRadioButton.Checked = True
                ' Only exact search makes sense for the numeric code, so the other match modes are
                ' disabled. The other cases re-enable them and default to Contains.
                Me.StartWithRadioButton.Enabled = False
                Me.ContainsRadioButton.Enabled = False
                Me.EndWithRadioButton.Enabled = False

            Case 1
                Me.CmbSearchBy.Tag = "lib_agc"
                Me.ContainsRadioButton.Checked = True
                Me.StartWithRadioButton.Enabled = True
                Me.ContainsRadioButton.Enabled = True
                Me.EndWithRadioButton.Enabled = True

            Case 2
                Me.CmbSearchBy.Tag = "adr_agc"
                Me.ContainsRadioButton.Checked = True
                Me.StartWithRadioButton.Enabled = True
                Me.ContainsRadioButton.Enabled = True
                Me.EndWithRadioButton.Enabled = True

            Case 3
                Me.CmbSearchBy.Tag = "cod_devise"
                Me.ContainsRadioButton.Checked = True
                Me.StartWithRadioButton.Enabled = True
                Me.ContainsRadioButton.Enabled = True
                Me.EndWithRadioButton.Enabled = True

            Case 4
                Me.CmbSearchBy.Tag = "rib"
                Me.ContainsRadioButton.Checked = True
                Me.StartWithRadioButton.Enabled = True
                Me.ContainsRadioButton.Enabled = True
                Me.EndWithRadioButton.Enabled = True

        End Select
    End Sub
#End Region

#Region "Insert, Update, Delete records"
    'INSERTION
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        ' The mode is set before ShowDialog because Action_Save branches on this Tag.
        FrmSaveAgency.CmdSave.Tag = "ADD"
        Set_Dialog_Icon(FrmSaveAgency, "\addico.ico")
        FrmSaveAgency.TxtCodeAgence.Text = "Code automatique"
        FrmSaveAgency.TxtLibelle.Text = Nothing
        FrmSaveAgency.TxtAdrAgency.Text = Nothing
        FrmSaveAgency.TxtDevise.Text = Nothing
        FrmSaveAgency.TxtRIB.Text = Nothing
        FrmSaveAgency.Text = "Ajouter"
        FrmSaveAgency.ShowDialog()
    End Sub
    'MODIFICATION
    Private Sub CmdEdit_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        Set_Dialog_Icon(FrmSaveAgency, "\editico.ico")
        ' The dialog is filled from the selected cells by index: 0 is the code, then name,
        ' address, currency and RIB. The buttons are disabled when the grid is empty, so a
        ' selection is expected here.
        With Me.TblAgencyDataGridView ' chargement des données dans la page de modification
            FrmSaveAgency.TxtCodeAgence.Text = .SelectedCells(0).Value.ToString
            FrmSaveAgency.TxtLibelle.Text = .SelectedCells(1).Value.ToString
            FrmSaveAgency.TxtAdrAgency.Text = .SelectedCells(2).Value.ToString
            FrmSaveAgency.TxtDevise.Text = .SelectedCells(3).Value.ToString
            FrmSaveAgency.TxtRIB.Text = .SelectedCells(4).Value.ToString
        End With
        FrmSaveAgency.CmdSave.Tag = "EDIT"   ' SOUMETTRE LA REQUETE POUR MODIFIER
        FrmSaveAgency.Text = "Modifier"
        FrmSaveAgency.ShowDialog()   ' LANCER LA PAGE D'APPEL

    End Sub

    'SUPPRESSION
    Private Sub CmdDelete_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            If MsgBox("Etes-vous sûr que vous voulez supprimer l'agence ?", MsgBoxStyle.YesNo + MsgBoxStyle.Question, "Agences bancaires") = MsgBoxResult.Yes Then
                ' The name is read before the delete and reload so it can be compared with the
                ' default agency afterwards.
                Dim libagc As String = Me.TblAgencyDataGridView.SelectedCells(1).Value ' nom de l'agence (pour modifier le nom par défaut si se dernier est supprimé)

                With mycommand
                    .Connection = sqlcon
                    .CommandText = "Delete from TblAgency where idagc=" & Me.TblAgencyDataGridView.SelectedCells(0).Value & ""
                    .ExecuteNonQuery()
                End With
                ' Deleting the default agency empties both the setting and the button caption, so
                ' no stale name remains.
                If My.Settings.default_agency = libagc Then ' Si l'agence supprimée est l'agence par défaut alors mise à jour du nom par défaut
                    My.Settings.default_agency = Nothing
                    My.Settings.Save()
                    Me.CmdDefaultAgency.Text = Nothing
                End If


                MsgBox("Agence supprimée avec succès", MsgBoxStyle.Information, "Agences bancaires")

                Call Load_Data()
            Else
                Exit Sub
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

#End Region

#Region "Refresh event"
    ' ACTUALISER
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        ' Refresh does the same reset as form load: it reloads all rows and clears the search
        ' state.
        Call Load_Data()
        Me.TxtSearch.Text = Nothing
        Me.CmbSearchBy.Tag = Nothing
        Me.CmbSearchBy.Text = Nothing
    End Sub
#End Region

#Region "Close event"
    ' FERMETURE
    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    Private Sub FrmAgency_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles MyBase.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape ' Fermeture de la fenêtre en appuyant sur Echap 
                Me.Close()
        End Select
    End Sub

#End Region

#Region "Cell Double click event"
    ' Editer la cellule en double cliquant
    Private Sub TblAgencyDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblAgencyDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text when there are no rows. Checking it keeps a double
        ' click from opening the edit dialog with no row.
        If Me.BindingNavigatorCountItem.Text <> "de 0" Then
            Me.CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub
#End Region

#Region "Form Paint graphic"
    ' Animation du pendu
    Private Sub AnimationPendu(ByVal sender As Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        ' Each timer tick repaints the title label and turns the gradient by one more degree, so
        ' the colours appear to rotate.
        GradientAngle = GradientAngle + 1
    End Sub
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim rect As Rectangle = New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        ' The brush spans the label's bounds with a vertical white-to-red gradient. Rotating it by
        ' GradientAngle shifts the colours across the text on each repaint.
        Using lgbrush As New LinearGradientBrush(rect, Color.White, Color.Red, LinearGradientMode.Vertical), fnt As New Font("Calibri", 38, FontStyle.Bold)
            lgbrush.RotateTransform(GradientAngle)
            ' Dessiner la chaine
            e.Graphics.DrawString("Agences", fnt, lgbrush, 0, 0)
        End Using
        e.Graphics.RotateTransform(-90)
    End Sub
#End Region

#Region "No record event"
    ''' <summary>
    ''' This uses the same "de 0" text as the double-click check. Edit, delete and set-default need
    ''' a selected row, so they are enabled only when the count is not zero.
    ''' </summary>
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        ' Désactiver ou Activer modif/suppression en fonction du nombre d'enregistrement
        If Me.BindingNavigatorCountItem.Text = "de 0" Then
            Me.CmdEdit.Enabled = False
            Me.CmdDelete.Enabled = False
            Me.CmdDefaultAgency.Enabled = False
        Else
            Me.CmdEdit.Enabled = True
            Me.CmdDelete.Enabled = True
            Me.CmdDefaultAgency.Enabled = True
        End If
    End Sub
#End Region

    Private Sub FrmAgency_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Chargement des données dans le combobox
        FrmPrintBill.TblAgencyTableAdapter.Fill(FrmPrintBill.PrintBillDataSet.TblAgency)
        ' sélection de la dernière agence
        Try
            If FrmPrintBill.CmbAgency.Items.Count <> 0 Then
                ' The list was just refilled, so LastAgency may now be out of range, for example
                ' after an agency was deleted. The ArgumentOutOfRangeException that SelectedIndex
                ' throws then is swallowed.
                FrmPrintBill.CmbAgency.SelectedIndex = LastAgency
            End If
        Catch ex As Exception

        End Try


    End Sub
    ' Définir une agence par défaut
    Private Sub CmdDefaultAgency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDefaultAgency.Click
        ' The default is stored by name, not by code. That is why edit and delete compare names to
        ' keep the setting current.
        My.Settings.default_agency = Me.TblAgencyDataGridView.SelectedCells(1).Value
        My.Settings.Save()
        Me.CmdDefaultAgency.Text = Me.TblAgencyDataGridView.SelectedCells(1).Value
    End Sub

    ''' <summary>
    ''' This handler runs both when the form gains focus and when it loses it, and any error from
    ''' SaveMemory is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
End Class
