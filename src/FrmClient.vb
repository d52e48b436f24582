' Maintains the client table: it fills TblClient into the form's dataset through the table adapter
' and narrows the grid with a BindingSource filter built from the search box, the chosen field and
' the match-mode radio buttons. Add and edit fill the shared FrmSaveClient dialog and mark its
' CmdSave.Tag as "ADD" or "EDIT"; Action_Save reads that tag and the dialog fields, then runs an
' insert or update through the shared ClassCon command and connection. The default client is kept
' in My.Settings by client name, so rename, delete and the default button keep it in step. On
' closing, the billing form's client list is refilled.
Imports System.Drawing.Drawing2D


Public Class FrmClient

    Private Sub FrmClient_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub
    ''' <summary>
    ''' The filter is cleared before the refill so the grid shows every row again after a search.
    ''' </summary>
    Private Sub Load_Data()
        TblClientBindingSource.Filter = Nothing
        TblClientTableAdapter.Fill(PrintBillDataSet.TblClient)
    End Sub

    ''' <summary>
    ''' Branches on the tag that CmdAdd_Click or CmdEdit_Click put on FrmSaveClient.CmdSave and
    ''' reads every value from that dialog; any database or conversion error in either branch ends
    ''' in the message box at the bottom, and the dialog then stays open.
    ''' </summary>
    Sub Action_Save()
        Try
            Dim libClient = FrmSaveClient.TxtLibelle.Text
            Dim AdrClient = FrmSaveClient.TxtAdrClient.Text
            Dim bank_client = FrmSaveClient.TxtAdrBank.Text
            Dim aval = FrmSaveClient.TxtAval.Text
            Dim adr_aval = FrmSaveClient.TxtAdresseAval.Text
            Select Case FrmSaveClient.CmdSave.Tag
                Case "ADD"
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        .CommandText = "Insert into TblClient(nom_client,adr_client,ville," &
                                        "bank_client,adr_bank,cod_devise,rib,aval,cinaval,adraval)" &
                                        "values(?,?,?,?,?,?,?,?,?,?)"
                        ' The command object is shared through ClassCon, so parameters left from
                        ' an earlier use are removed first; the "?" placeholders are matched by
                        ' position, so the AddWithValue order must follow the column list exactly.
                        .Parameters.Clear()
                        .Parameters.AddWithValue("?", libClient)
                        .Parameters.AddWithValue("?", AdrClient)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtVille.Text)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtBank.Text)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtAdrBank.Text)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtDevise.Text)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtRIB.Text)
                        .Parameters.AddWithValue("?", aval)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtCinAval.Text)
                        .Parameters.AddWithValue("?", adr_aval)
                        .ExecuteNonQuery()
                        ' Cleared again so the identity query that follows on the same command
                        ' carries no parameters.
                        .Parameters.Clear()
                    End With
                    Dim codclient As String = Nothing
                    Try
                        With ClassCon.mycommand
                            .Connection = ClassCon.sqlcon
                            ' The new code is read back as the identity that this connection's
                            ' insert generated and is only shown to the user.
                            .CommandText = "select @@IDENTITY"
                        End With
                        ' The reader is kept in the shared ClassCon.SQLread and must be closed
                        ' before the shared connection runs another command.
                        ClassCon.SQLread = ClassCon.mycommand.ExecuteReader
                        While ClassCon.SQLread.Read
                            codclient = ClassCon.SQLread.Item(0).ToString
                        End While
                        ClassCon.SQLread.Close()
                    Catch ex As Exception
                    End Try
                    MessageBox.Show("Client ajouté avec succès" & vbNewLine & "Code Client : " & codclient, "Clients",
                                    MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveClient.Close()
                Case "EDIT"
                    ' The old name is read from grid column 1 before the update, because the
                    ' default client is stored by name and must be compared with the name as it
                    ' was.
                    Dim oldclient = CStr(TblClientDataGridView.SelectedCells(1).Value)
                    With ClassCon.mycommand
                        .Connection = ClassCon.sqlcon
                        ' The key comes from the dialog's code box; CInt throws on a non-numeric
                        ' value, which the outer Catch reports. For a code of "12" the clause
                        ' becomes "where cod_client=12".
                        .CommandText = "Update TblClient set nom_client=?,adr_client=?," &
                            "ville=?,bank_client=?,adr_bank=?," &
                        "cod_devise=?,rib=?,aval=?," &
                        "cinaval=?,adraval=? where cod_client=" & CInt(FrmSaveClient.TxtCodeClient.Text) & ""
                        .Parameters.Clear()
                        .Parameters.AddWithValue("?", libClient)
                        .Parameters.AddWithValue("?", AdrClient)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtVille.Text)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtBank.Text)
                        .Parameters.AddWithValue("?", bank_client)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtDevise.Text)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtRIB.Text)
                        .Parameters.AddWithValue("?", aval)
                        .Parameters.AddWithValue("?", FrmSaveClient.TxtCinAval.Text)
                        .Parameters.AddWithValue("?", adr_aval)
                        .ExecuteNonQuery()
                        .Parameters.Clear()
                    End With
                    ' A renamed client that was the default is rewritten in the settings and on
                    ' the button, otherwise the setting would point at a name that no longer
                    ' exists.
                    If My.Settings.default_client = oldclient Then
                        My.Settings.default_client = FrmSaveClient.TxtLibelle.Text
                        My.Settings.Save()
                        CmdDefaultAgency.Text = FrmSaveClient.TxtLibelle.Text
                    End If
                    MessageBox.Show("Client modifié avec succès", "Client", MessageBoxButtons.OK, MessageBoxIcon.Information)
                    Load_Data()
                    FrmSaveClient.Close()
            End Select
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    ''' <summary>
    ''' Runs on every keystroke. The field's column name comes from CmbSearchBy.Tag, set by
    ''' CmbSearchBy_SelectedIndexChanged.
    ''' </summary>
    Private Sub TxtSearch_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TxtSearch.TextChanged
        Try
            ' In Visual Basic an empty string equals Nothing, so clearing the box takes the Else
            ' branch and restores the full list.
            If TxtSearch.Text <> Nothing Then
                ' Apostrophes are doubled so the text stays inside the filter's quoted literal,
                ' for example O'Brien becomes 'O''Brien'.
                Dim searchletter = System.Text.RegularExpressions.Regex.Replace(TxtSearch.Text, "'", "''")
                If CmbSearchBy.Text <> Nothing Then
                    ' The code field (index 0) is matched with equality. With Tag "nom_client",
                    ' the starts-with option and text "Ben", the filter is "nom_client like
                    ' 'Ben%'".
                    If CmbSearchBy.SelectedIndex = 0 Then
                        TblClientBindingSource.Filter = CmbSearchBy.Tag & " = '" & searchletter & "'"
                    ElseIf StartWithRadioButton.Checked = True Then
                        TblClientBindingSource.Filter = CmbSearchBy.Tag & " like '" & searchletter & "%'"
                    ElseIf ContainsRadioButton.Checked = True Then
                        TblClientBindingSource.Filter = CmbSearchBy.Tag & " like '%" & searchletter & "%'"
                    ElseIf ContainsExactRadioButton.Checked = True Then
                        TblClientBindingSource.Filter = CmbSearchBy.Tag & " like '" & searchletter & "'"
                    ElseIf EndWithRadioButton.Checked = True Then
                        TblClientBindingSource.Filter = CmbSearchBy.Tag & " like '%" & searchletter & "'"
                    End If
                Else
                    ' With no field chosen this message appears on each keystroke until one is
                    ' selected.
                    MessageBox.Show("Sélectionner un champ de recherche", "Clients", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Load_Data()
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    ''' <summary>
    ''' Maps the combo position to a TblClient column name held in Tag, so the item order in the
    ''' combo must follow these cases. The code field allows only an exact match, so the other modes
    ''' are disabled; every other field defaults to "contains" and re-enables them.
    ''' </summary>
    Private Sub CmbSearchBy_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbSearchBy.SelectedIndexChanged
        Select Case CmbSearchBy.SelectedIndex
            Case 0
                CmbSearchBy.Tag = "cod_client"
                ContainsExactRadioButton.Checked = True
                StartWithRadioButton.Enabled = False
                ContainsRadioButton.Enabled = False
                EndWithRadioButton.Enabled = False
            Case 1
                CmbSearchBy.Tag = "nom_client"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 2
                CmbSearchBy.Tag = "adr_client"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 3
                CmbSearchBy.Tag = "ville"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 4
                CmbSearchBy.Tag = "bank_client"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 5
                CmbSearchBy.Tag = "adr_bank"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 6
                CmbSearchBy.Tag = "cod_devise"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 7
                CmbSearchBy.Tag = "rib"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 8
                CmbSearchBy.Tag = "aval"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 9
                CmbSearchBy.Tag = "cinaval"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
            Case 10
                CmbSearchBy.Tag = "adraval"
                ContainsRadioButton.Checked = True
                StartWithRadioButton.Enabled = True
                ContainsRadioButton.Enabled = True
                EndWithRadioButton.Enabled = True
        End Select

    End Sub

    ''' <summary>
    ''' Empties every dialog field so nothing from an earlier edit carries over; the tag is set
    ''' before the modal ShowDialog so Action_Save sees "ADD".
    ''' </summary>
    Private Sub CmdAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdAdd.Click
        FrmSaveClient.CmdSave.Tag = "ADD"
        Set_Dialog_Icon(FrmSaveClient, "\addico.ico")

        ' The code is not entered by the user; the database assigns it and Action_Save reads it
        ' back after the insert.
        FrmSaveClient.TxtCodeClient.Text = "Code automatique"
        FrmSaveClient.TxtLibelle.Text = Nothing
        FrmSaveClient.TxtAdrClient.Text = Nothing
        FrmSaveClient.TxtVille.Text = Nothing
        FrmSaveClient.TxtBank.Text = Nothing
        FrmSaveClient.TxtAdrBank.Text = Nothing
        FrmSaveClient.TxtDevise.Text = Nothing
        FrmSaveClient.TxtRIB.Text = Nothing
        FrmSaveClient.TxtAval.Text = Nothing
        FrmSaveClient.TxtCinAval.Text = Nothing
        FrmSaveClient.TxtAdresseAval.Text = Nothing

        FrmSaveClient.Text = "Ajouter"
        FrmSaveClient.ShowDialog()
    End Sub
    ''' <summary>
    ''' The first four fields come from the selected grid cells 0 to 3 (code, name, address, city);
    ''' the rest come from the detail labels on this form. The tag must be set before ShowDialog,
    ''' which blocks until the dialog closes.
    ''' </summary>
    Private Sub CmdEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdEdit.Click
        Set_Dialog_Icon(FrmSaveClient, "\editico.ico")

        With TblClientDataGridView
            FrmSaveClient.TxtCodeClient.Text = .SelectedCells.Item(0).Value.ToString
            FrmSaveClient.TxtLibelle.Text = .SelectedCells.Item(1).Value.ToString
            FrmSaveClient.TxtAdrClient.Text = .SelectedCells.Item(2).Value.ToString
            FrmSaveClient.TxtVille.Text = .SelectedCells.Item(3).Value.ToString
            FrmSaveClient.TxtBank.Text = Bank_clientLabel1.Text
            FrmSaveClient.TxtAdrBank.Text = Adr_bankLabel1.Text
            FrmSaveClient.TxtDevise.Text = Cod_deviseLabel1.Text
            FrmSaveClient.TxtRIB.Text = RibLabel1.Text
            FrmSaveClient.TxtAval.Text = AvalLabel1.Text
            FrmSaveClient.TxtCinAval.Text = CinavalLabel1.Text
            FrmSaveClient.TxtAdresseAval.Text = AdravalLabel1.Text
        End With

        FrmSaveClient.CmdSave.Tag = "EDIT"
        FrmSaveClient.Text = "Modifier"
        FrmSaveClient.ShowDialog()
    End Sub
    Private Sub CmdDelete_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDelete.Click
        Try
            ' Style 36 is YesNo (4) plus Question (32); any other answer leaves through Exit Sub.
            If MsgBox("Etes-vous sûr que vous voulez supprimer le client ?", 36, "Client") = vbYes Then
                ' The name is read before the row is deleted, for the comparison with the stored
                ' default client below.
                Dim libClient = CStr(TblClientDataGridView.SelectedCells(1).Value)
                With ClassCon.mycommand
                    .Connection = ClassCon.sqlcon
                    .CommandText = "Delete from TblClient where cod_client=" & TblClientDataGridView.SelectedCells.Item(0).Value & ""
                    .ExecuteNonQuery()
                End With
                ' Deleting the default client clears the setting and the button text.
                If My.Settings.default_client = libClient Then
                    My.Settings.default_client = Nothing
                    My.Settings.Save()
                    CmdDefaultAgency.Text = Nothing
                End If
                MsgBox("Client supprimé avec succès", MsgBoxStyle.Information, "Client")
                Load_Data()
            Else
                Exit Sub
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub
    ''' <summary>
    ''' Same reset as on load: full list, empty search box and no search field.
    ''' </summary>
    Private Sub CmdRefresh_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdRefresh.Click
        Load_Data()
        TxtSearch.Text = Nothing
        CmbSearchBy.Tag = Nothing
        CmbSearchBy.Text = Nothing
    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub


    Private Sub TblClientDataGridView_CellDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles TblClientDataGridView.CellDoubleClick
        ' "de 0" is the navigator's count text when no rows are shown; editing is skipped then
        ' because there is no selected row to copy. CmdEdit_Click does not use its arguments, so
        ' Nothing is passed.
        If BindingNavigatorCountItem.Text <> "de 0" Then
            CmdEdit_Click(Nothing, Nothing)
        End If
    End Sub
    ''' <summary>
    ''' Each tick repaints the title label and advances the shared gradient angle by one degree,
    ''' which makes the colours turn.
    ''' </summary>
    Private Sub AnimationPendu(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TimerAffichage.Tick
        EtiPendu.Refresh()
        ClassCon.GradientAngle += 1
    End Sub
    ''' <summary>
    ''' Paints "Clients" with a white-to-red vertical gradient rotated by the current
    ''' ClassCon.GradientAngle; the brush and font are disposed after each paint.
    ''' </summary>
    Private Sub Rafraichisement(ByVal sender As System.Object, ByVal e As System.Windows.Forms.PaintEventArgs) Handles EtiPendu.Paint
        Dim Rectangle As New Rectangle(0, 0, EtiPendu.Width, EtiPendu.Height)
        Using Brush As New LinearGradientBrush(Rectangle, Color.White, Color.Red, LinearGradientMode.Vertical), PenduFont As New Font("Calibri", 38, FontStyle.Bold)
            Brush.RotateTransform(ClassCon.GradientAngle)
            e.Graphics.DrawString("Clients", PenduFont, Brush, 0, 0)
        End Using
        e.Graphics.RotateTransform(-90)
    End Sub
    ''' <summary>
    ''' Edit, delete and default-client actions need a row, so they are enabled only when the count
    ''' is not "de 0".
    ''' </summary>
    Private Sub BindingNavigatorCountItem_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles BindingNavigatorCountItem.TextChanged
        If BindingNavigatorCountItem.Text = "de 0" Then
            CmdEdit.Enabled = False
            CmdDelete.Enabled = False
            CmdDefaultAgency.Enabled = False
        Else
            CmdEdit.Enabled = True
            CmdDelete.Enabled = True
            CmdDefaultAgency.Enabled = True
        End If
    End Sub
    Private Sub FrmClient_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    Private Sub FrmClient_FormClosing(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' The billing screen's client table is refilled so it sees adds, edits and deletes made
        ' here, and its selection is restored.
        Dim LastClient As Integer = FrmPrintBill.CmbClient.SelectedIndex
        FrmPrintBill.TblClientTableAdapter.Fill(FrmPrintBill.PrintBillDataSet.TblClient)
        Try
            ' Comparing with Nothing means a non-zero count; an out-of-range LastClient is
            ' swallowed by the empty Catch.
            If FrmPrintBill.CmbClient.Items.Count <> Nothing Then
                FrmPrintBill.CmbClient.SelectedIndex = LastClient
            End If
        Catch ex As Exception

        End Try
    End Sub
    ''' <summary>
    ''' The default client is saved by name (grid column 1), not by code, which is why the rename
    ''' and delete paths compare names.
    ''' </summary>
    Private Sub CmdDefaultAgency_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdDefaultAgency.Click
        My.Settings.default_client = CStr(TblClientDataGridView.SelectedCells(1).Value)
        My.Settings.Save()
        CmdDefaultAgency.Text = CStr(TblClientDataGridView.SelectedCells(1).Value)
    End Sub
    ''' <summary>
    ''' Runs on both activation and deactivation; any exception from SaveMemory is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
End Class
