''' <summary>
''' Keeping companies (FrmCompany/FrmSaveCompany), beneficiaries (Frmtiers/FrmSaveTiers),
''' clients (FrmClient/FrmSaveClient) and a user's role, driven as a user does: the list window
''' open, the entry dialog filled, its button clicked, every message box answered.
''' </summary>
Public Class MasterDataTests

    ''' <summary>
    ''' Selects, as a click on it does, the grid row whose first cell holds the value.
    ''' </summary>
    Private Shared Sub SelectRow(ByVal grid As DataGridView, ByVal firstCell As String)
        ' Rows are checked in grid order and the first whose first cell matches wins, so with
        ' duplicate values the earliest row is taken. Convert.ToString turns a Nothing or DBNull
        ' cell into an empty string, so empty cells compare as "".
        For Each row As DataGridViewRow In grid.Rows
            If Convert.ToString(row.Cells(0).Value) = firstCell Then
                ' Setting CurrentCell, not only Selected, moves the grid's current row, which is
                ' the part a real click changes and what the form's buttons act on.
                grid.CurrentCell = row.Cells(0)
                row.Selected = True
                Return
            End If
        Next
        ' A missing value fails the test here, naming the value, instead of letting the next
        ' button act on whatever row happened to be current.
        Throw New InvalidOperationException("No row " & firstCell)
    End Sub

    ''' <summary>
    ''' Reads the rows the binding source exposes right now, so any search filter is reflected.
    ''' Sorting makes the assertions independent of grid order.
    ''' </summary>
    Private Shared Function TierNames(ByVal f As PrintBill.Frmtiers) As String()
        Return f.TblTierBindingSource.Cast(Of DataRowView)().Select(Function(r) CStr(r("nom_tier"))).OrderBy(Function(s) s).ToArray()
    End Function

    ' ----- Companies -----

    <Fact>
    Public Sub Company_add_saves_the_row()
        ' The assertions below rely on the fresh database holding one company, coded "01", and no
        ' clients or beneficiaries.
        TestSupport.FreshDatabase()
        Dim rows As Integer
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                ' Assigning Nothing to a My.Forms default instance discards it, so the next access
                ' builds a new form with empty fields and no leftovers from an earlier test.
                forms.FrmCompany = Nothing
                forms.FrmSaveCompany = Nothing
                ' The list window is open before saving, so its refresh after the save can be
                ' counted in rows.
                forms.FrmCompany.Show()
                Try
                    Dim f = forms.FrmSaveCompany
                    ' The Tag selects the insert path of the save handler; the edit test sets
                    ' "EDIT" for the update path.
                    f.CmdSave.Tag = "ADD"
                    f.Cod_socTextBox.Text = "02"
                    f.Lib_SocTextBox.Text = "Société l'Olivier"
                    f.Adr_SocTextBox.Text = "Rue de Marseille"
                    f.TxtVille.Text = "Sfax"
                    f.TinTextBox.Text = "1234567A"
                    f.Tel_SocTextBox.Text = "74000000"
                    f.Fax_SocTextBox.Text = "74000001"
                    f.Mail_SocTextBox.Text = "contact@olivier.tn"
                    f.Resp_SocTextBox.Text = "Mme Trabelsi"
                    f.TxtAval.Text = "M. Karray"
                    f.TxtCinAval.Text = "01234567"
                    f.TxtAdresseAval.Text = "Route de Tunis"
                    TestSupport.ClickOn(f.CmdSave)
                    ' Read while the list is still open: 2 is the seeded company plus the new one.
                    rows = forms.FrmCompany.TblSocieteDataGridView.Rows.Count
                Finally
                    ' Closing in Finally keeps a failing step from leaving the list window open
                    ' for the next test.
                    forms.FrmCompany.Close()
                End Try
            End Sub)
        ' Both boxes are answered Yes, so the confirmation is accepted and the success message
        ' follows; exactly these two appear, in this order.
        Assert.Equal(New String() {"Etes-vous sûr que vous voulez enregistrer la société ?", "Société ajoutée avec succès"}, texts.ToArray())
        ' One count with every column in the WHERE clause proves each field reached its own
        ' column; the doubled quote matches the apostrophe stored verbatim.
        Assert.Equal(1, TestSupport.Count("select count(*) from TblSociete where cod_soc='02' and Lib_Soc='Société l''Olivier' and Adr_Soc='Rue de Marseille' and ville_soc='Sfax' and Tin='1234567A' and Tel_Soc='74000000' and Fax_Soc='74000001' and Mail_Soc='contact@olivier.tn' and Resp_Soc='Mme Trabelsi' and aval='M. Karray' and cinaval='01234567' and adraval='Route de Tunis'"))
        ' The list shows the new company at once.
        Assert.Equal(2, rows)
    End Sub

    <Fact>
    Public Sub Company_without_code_or_libelle_is_refused()
        TestSupport.FreshDatabase()
        Dim codeError As String = Nothing, libelleError As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmSaveCompany = Nothing
                Dim f = forms.FrmSaveCompany
                f.CmdSave.Tag = "ADD"
                ' Two spaces count as no code, so blank input is refused like empty input.
                f.Cod_socTextBox.Text = "  "
                f.Lib_SocTextBox.Text = "Société 2"
                TestSupport.ClickOn(f.CmdSave)
                ' The refusal appears through the ErrorProvider, not a message box, which is why
                ' texts stays empty.
                codeError = f.ErrorProvider1.GetError(f.Cod_socTextBox)
                ' The second attempt fixes the code and blanks the libellé to one space, so each
                ' field's rule is exercised on its own.
                f.Cod_socTextBox.Text = "02"
                f.Lib_SocTextBox.Text = " "
                TestSupport.ClickOn(f.CmdSave)
                libelleError = f.ErrorProvider1.GetError(f.Lib_SocTextBox)
            End Sub)
        Assert.Empty(texts)
        Assert.Equal("Ajouter le code société", codeError)
        Assert.Equal("Ajouter le libellé", libelleError)
        ' Still only the seeded company: neither refused click inserted a row.
        Assert.Equal(1, TestSupport.Count("select count(*) from TblSociete"))
    End Sub

    <Fact>
    Public Sub Company_edit_renames_by_code_and_the_default_follows()
        TestSupport.FreshDatabase()
        ' A second company gives the edit something it must leave alone, showing the update is
        ' keyed on the code.
        TestSupport.Scalar("insert into TblSociete(cod_soc,Lib_Soc) values('02','Société 2')")
        Dim defaultCaption As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmCompany = Nothing
                forms.FrmSaveCompany = Nothing
                forms.FrmCompany.Show()
                Try
                    ' Row "01" is made current so the list window's current row is the company
                    ' being renamed; the assertions below expect the stored default to take the
                    ' new name.
                    SelectRow(forms.FrmCompany.TblSocieteDataGridView, "01")
                    ' As "Modifier" fills the dialog from the selected row; the user renames and saves.
                    Dim f = forms.FrmSaveCompany
                    ' The code box is disabled and keeps the existing code, so the save updates
                    ' row "01" instead of changing its code.
                    f.Cod_socTextBox.Enabled = False
                    f.Cod_socTextBox.Text = "01"
                    f.Lib_SocTextBox.Text = "Société Une"
                    f.Adr_SocTextBox.Text = "Rue 1"
                    f.TxtAval.Text = "M. Karray"
                    f.CmdSave.Tag = "EDIT"
                    TestSupport.ClickOn(f.CmdSave)
                    ' The default-company button caption is read before the window closes.
                    defaultCaption = forms.FrmCompany.CmdDefaultCompany.Text
                Finally
                    forms.FrmCompany.Close()
                End Try
            End Sub)
        Assert.Equal(New String() {"Etes-vous sûr que vous voulez enregistrer la société ?", "Société modifiée avec succès"}, texts.ToArray())
        Assert.Equal(1, TestSupport.Count("select count(*) from TblSociete where cod_soc='01' and Lib_Soc='Société Une' and Adr_Soc='Rue 1' and aval='M. Karray'"))
        ' The other company keeps its libellé, so the update touched only the row with code "01".
        Assert.Equal("Société 2", TestSupport.Scalar("select Lib_Soc from TblSociete where cod_soc='02'").ToString())
        Assert.Equal("Société Une", PrintBill.My.MySettings.Default.default_company)
        Assert.Equal("Société Une", defaultCaption)
    End Sub

    <Fact>
    Public Sub Company_in_use_cannot_be_deleted_another_can()
        TestSupport.FreshDatabase()
        TestSupport.Scalar("insert into TblSociete(cod_soc,Lib_Soc) values('02','Société 2')")
        ' Two Dialogs runs capture the refusal and the successful delete in separate lists; the
        ' list window opened in the first stays open into the second.
        Dim refused, deleted As List(Of String)
        refused = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                ' After Login, "01" is the current company, which is what the delete refuses.
                TestSupport.Login()
                forms.FrmCompany = Nothing
                forms.FrmCompany.Show()
                SelectRow(forms.FrmCompany.TblSocieteDataGridView, "01")
                ' Only one box appears: the refusal comes before any confirmation is asked.
                forms.FrmCompany.CmdDelete.PerformClick()
            End Sub)
        ' Counted between the runs to prove the refusal left the row in place.
        Dim afterRefusal = TestSupport.Count("select count(*) from TblSociete where cod_soc='01'")
        deleted = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                Try
                    ' FrmCompany is not reset here, so the same window from the first run is
                    ' reused.
                    SelectRow(forms.FrmCompany.TblSocieteDataGridView, "02")
                    forms.FrmCompany.CmdDelete.PerformClick()
                Finally
                    forms.FrmCompany.Close()
                End Try
            End Sub)
        Assert.Equal(New String() {"Vous n'avez pas le droit de supprimer la société actuelle"}, refused.ToArray())
        Assert.Equal(1, afterRefusal)
        Assert.Equal(New String() {"Etes-vous sûr que vous voulez supprimer la société ?", "Société supprimée avec succès"}, deleted.ToArray())
        ' The deleted row is gone and the seeded company remains, leaving one row in total.
        Assert.Equal(0, TestSupport.Count("select count(*) from TblSociete where cod_soc='02'"))
        Assert.Equal(1, TestSupport.Count("select count(*) from TblSociete"))
    End Sub

    <Fact>
    Public Sub Default_company_chosen_is_preselected_at_the_next_login()
        TestSupport.FreshDatabase()
        TestSupport.Scalar("insert into TblSociete(cod_soc,Lib_Soc) values('02','Société 2')")
        Dim caption As String = Nothing, preselected As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmCompany = Nothing
                forms.FrmCompany.Show()
                Try
                    SelectRow(forms.FrmCompany.TblSocieteDataGridView, "02")
                    ' Choosing the default shows no message box; it updates the saved setting and
                    ' the button caption.
                    forms.FrmCompany.CmdDefaultCompany.PerformClick()
                    caption = forms.FrmCompany.CmdDefaultCompany.Text
                Finally
                    forms.FrmCompany.Close()
                End Try
                ' A new login form reads the saved default when shown, which is what preselects
                ' the company in CmbCompany.
                forms.LoginForm = Nothing
                forms.LoginForm.Show()
                preselected = forms.LoginForm.CmbCompany.Text
                ' The login window is discarded so it does not carry into later tests.
                forms.LoginForm = Nothing
            End Sub)
        Assert.Empty(texts)
        Assert.Equal("Société 2", PrintBill.My.MySettings.Default.default_company)
        Assert.Equal("Société 2", caption)
        Assert.Equal("Société 2", preselected)
    End Sub

    ' ----- Beneficiaries -----

    <Fact>
    Public Sub Tier_add_shows_its_code_and_reaches_the_main_list_when_the_window_closes()
        TestSupport.FreshDatabase()
        Dim beforeClose, afterClose As Integer
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                ' Login returns the main window, whose beneficiary combo is checked before and
                ' after the list window closes.
                Dim main = TestSupport.Login()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.Frmtiers = Nothing
                forms.FrmSaveTiers = Nothing
                forms.Frmtiers.Show()
                Try
                    Dim f = forms.FrmSaveTiers
                    f.CmdSave.Tag = "ADD"
                    ' The code box holds only placeholder text; the real code is the one stored in
                    ' the table, read back after the run.
                    f.TxtCodeTiers.Text = "Code automatique"
                    f.TxtLibelle.Text = "Ben Salah l'Aîné"
                    TestSupport.ClickOn(f.CmdSave)
                    ' -1 means not found: saving alone does not refresh the main window's combo.
                    beforeClose = main.CmbTier.FindStringExact("Ben Salah l'Aîné")
                Finally
                    forms.Frmtiers.Close()
                End Try
                ' Only once Frmtiers has closed does the new name reach the main combo.
                afterClose = main.CmbTier.FindStringExact("Ben Salah l'Aîné")
            End Sub)
        ' The success text embeds the stored code, so it is read from the table; if idtier were 1,
        ' the second message would end "Code Bénéficiaire : 1".
        Dim code = TestSupport.Scalar("select idtier from TblTier where nom_tier='Ben Salah l''Aîné'").ToString()
        Assert.Equal("Etes-vous sûr que vous voulez enregistrer le bénéficiaire ?", texts(0))
        Assert.Equal("Bénéficiaire ajouté avec succès" & ControlChars.NewLine & "Code Bénéficiaire : " & code, texts(1))
        Assert.Equal(2, texts.Count)
        Assert.Equal(-1, beforeClose)
        Assert.True(afterClose >= 0)
    End Sub

    <Fact>
    Public Sub Tier_without_name_is_refused()
        TestSupport.FreshDatabase()
        Dim errorText As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmSaveTiers = Nothing
                Dim f = forms.FrmSaveTiers
                f.CmdSave.Tag = "ADD"
                f.TxtCodeTiers.Text = "Code automatique"
                f.TxtLibelle.Text = "   "
                TestSupport.ClickOn(f.CmdSave)
                errorText = f.ErrorProvider1.GetError(f.TxtLibelle)
            End Sub)
        Assert.Empty(texts)
        Assert.Equal("Ajouter le nom du bénéficiaire", errorText)
        Assert.Equal(0, TestSupport.Count("select count(*) from TblTier"))
    End Sub

    <Fact>
    Public Sub Tier_delete_removes_the_row_and_clears_it_as_default()
        TestSupport.FreshDatabase()
        ' Two beneficiaries, so deleting one must leave the other both in the table and in the
        ' list.
        TestSupport.Scalar("insert into TblTier(nom_tier) values('Ben Salah')")
        TestSupport.Scalar("insert into TblTier(nom_tier) values('Trabelsi')")
        Dim code = TestSupport.Scalar("select idtier from TblTier where nom_tier='Trabelsi'").ToString()
        Dim left As String() = Nothing, caption As String = "?"
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.Frmtiers = Nothing
                forms.Frmtiers.Show()
                Try
                    ' The beneficiary grid's first column holds the code, so the row is selected
                    ' by idtier.
                    SelectRow(forms.Frmtiers.TblTierDataGridView, code)
                    ' Making the row the default first means the delete must also clear the
                    ' default setting and the caption.
                    forms.Frmtiers.CmdDefaultTier.PerformClick()
                    forms.Frmtiers.CmdDelete.PerformClick()
                    ' Read from the binding source to show the row left the on-screen list, not
                    ' only the table.
                    left = TierNames(forms.Frmtiers)
                    caption = forms.Frmtiers.CmdDefaultTier.Text
                Finally
                    forms.Frmtiers.Close()
                End Try
            End Sub)
        Assert.Equal(New String() {"Etes-vous sûr que vous voulez supprimer le bénéficiaire ?", "Bénéficiaire supprimé avec succès"}, texts.ToArray())
        Assert.Equal(0, TestSupport.Count("select count(*) from TblTier where nom_tier='Trabelsi'"))
        Assert.Equal(1, TestSupport.Count("select count(*) from TblTier"))
        Assert.Equal(New String() {"Ben Salah"}, left)
        Assert.True(String.IsNullOrEmpty(PrintBill.My.MySettings.Default.default_tier))
        Assert.True(String.IsNullOrEmpty(caption))
    End Sub

    <Fact>
    Public Sub Edit_and_delete_are_off_while_the_list_is_empty()
        ' No Dialogs wrapper: no message box is expected. The fresh database is made inside OnUi
        ' here, and the assertion shows it holds no agencies.
        Dim states As New List(Of Boolean)
        TestSupport.OnUi(Sub()
                             TestSupport.FreshDatabase()
                             Dim forms = PrintBill.My.MyProject.Forms
                             forms.FrmAgency = Nothing
                             Dim f = forms.FrmAgency
                             f.Show()
                             ' Captured right after Show, so these are the states the window sets
                             ' up when it opens on an empty list.
                             states.AddRange({f.CmdEdit.Enabled, f.CmdDelete.Enabled, f.CmdDefaultAgency.Enabled})
                             f.Hide()
                         End Sub)
        Assert.Equal({False, False, False}, states.ToArray())
    End Sub

    <Fact>
    Public Sub Tier_search_filters_the_list_by_field_and_match_mode()
        TestSupport.FreshDatabase()
        ' Five names give each match mode a different result: four contain the search term, two
        ' start with it, one equals it, three end with it, and one contains it nowhere.
        For Each name In {"Ben Salah", "Salah Ben Ali", "Ali Salah", "Salah", "Karray"}
            TestSupport.Scalar("insert into TblTier(nom_tier) values('" & name & "')")
        Next
        Dim code = TestSupport.Scalar("select idtier from TblTier where nom_tier='Ali Salah'").ToString()
        Dim found As New Dictionary(Of String, String())
        ' Answered Ok, since the only box expected is a warning.
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.Frmtiers = Nothing
                Dim f = forms.Frmtiers
                f.Show()
                Try
                    ' Typing before choosing a field is refused.
                    f.TxtSearch.Text = "Salah"
                    f.TxtSearch.Text = Nothing
                    f.CmbSearchBy.SelectedIndex = f.CmbSearchBy.FindStringExact("Libellé")
                    ' Each mode is checked, then the text is cleared and retyped, so the
                    ' text-change filter reruns under the new mode rather than relying on the mode
                    ' change alone.
                    For Each mode In {f.ContainsRadioButton, f.StartWithRadioButton, f.ContainsExactRadioButton, f.EndWithRadioButton}
                        mode.Checked = True
                        f.TxtSearch.Text = Nothing
                        ' The term is lowercase while the stored names are capitalised, so every
                        ' mode must match case-insensitively.
                        f.TxtSearch.Text = "salah"
                        found(mode.Name) = TierNames(f)
                    Next
                    f.TxtSearch.Text = Nothing
                    ' Clearing the text removes the filter: all five rows return.
                    found("empty") = TierNames(f)
                    ' Searching by code with one idtier leaves exactly that beneficiary.
                    f.CmbSearchBy.SelectedIndex = f.CmbSearchBy.FindStringExact("Code Bénéficiaire")
                    f.TxtSearch.Text = code
                    found("code") = TierNames(f)
                Finally
                    f.Close()
                End Try
            End Sub)
        ' Across the whole run, only the first keystroke before a field was chosen raised a
        ' message box.
        Assert.Equal(New String() {"Sélectionner un champ de recherche"}, texts.ToArray())
        Assert.Equal(New String() {"Ali Salah", "Ben Salah", "Salah", "Salah Ben Ali"}, found("ContainsRadioButton"))
        Assert.Equal(New String() {"Salah", "Salah Ben Ali"}, found("StartWithRadioButton"))
        Assert.Equal(New String() {"Salah"}, found("ContainsExactRadioButton"))
        Assert.Equal(New String() {"Ali Salah", "Ben Salah", "Salah"}, found("EndWithRadioButton"))
        Assert.Equal(5, found("empty").Length)
        Assert.Equal(New String() {"Ali Salah"}, found("code"))
    End Sub

    ' ----- Clients -----

    <Fact>
    Public Sub Client_add_with_a_20_digit_RIB_saves_the_row()
        TestSupport.FreshDatabase()
        Dim rows As Integer
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmClient = Nothing
                forms.FrmSaveClient = Nothing
                forms.FrmClient.Show()
                Try
                    Dim f = forms.FrmSaveClient
                    f.CmdSave.Tag = "ADD"
                    f.TxtCodeClient.Text = "Code automatique"
                    f.TxtLibelle.Text = "Société d'Import"
                    f.TxtAdrClient.Text = "Zone industrielle"
                    f.TxtVille.Text = "Sousse"
                    f.TxtBank.Text = "BIAT"
                    f.TxtAdrBank.Text = "Avenue Bourguiba"
                    f.TxtDevise.Text = "TND"
                    ' Exactly 20 digits, the length the save accepts.
                    f.TxtRIB.Text = "08123456789012345678"
                    f.TxtAval.Text = "M. Gharbi"
                    f.TxtCinAval.Text = "07654321"
                    f.TxtAdresseAval.Text = "Rue de Rome"
                    TestSupport.ClickOn(f.CmdSave)
                    rows = forms.FrmClient.TblClientDataGridView.Rows.Count
                Finally
                    forms.FrmClient.Close()
                End Try
            End Sub)
        ' With no clients in the fresh database, max(cod_client) is the code of the one just
        ' added.
        Dim code = TestSupport.Scalar("select max(cod_client) from TblClient").ToString()
        ' vbNewLine is the same as ControlChars.NewLine used in the beneficiary test.
        Assert.Equal(New String() {"Etes-vous sûr que vous voulez enregistrer le client ?", "Client ajouté avec succès" & vbNewLine & "Code Client : " & code}, texts.ToArray())
        Assert.Equal(1, TestSupport.Count("select count(*) from TblClient where nom_client='Société d''Import' and adr_client='Zone industrielle' and ville='Sousse' and bank_client='BIAT' and adr_bank='Avenue Bourguiba' and cod_devise='TND' and rib='08123456789012345678' and aval='M. Gharbi' and cinaval='07654321' and adraval='Rue de Rome'"))
        Assert.Equal(1, rows)
    End Sub

    <Fact>
    Public Sub Client_with_a_RIB_not_of_20_digits_is_refused()
        TestSupport.FreshDatabase()
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmSaveClient = Nothing
                Dim f = forms.FrmSaveClient
                f.CmdSave.Tag = "ADD"
                f.TxtCodeClient.Text = "Code automatique"
                f.TxtLibelle.Text = "Société d'Import"
                ' 19 digits gives "Vérifier RIB"; clearing the box then gives "Ajouter RIB", and
                ' neither click saves.
                f.TxtRIB.Text = "0812345678901234567"
                TestSupport.ClickOn(f.CmdSave)
                f.TxtRIB.Text = Nothing
                TestSupport.ClickOn(f.CmdSave)
            End Sub)
        Assert.Equal(New String() {"Vérifier RIB", "Ajouter RIB"}, texts.ToArray())
        Assert.Equal(0, TestSupport.Count("select count(*) from TblClient"))
    End Sub

    <Fact>
    Public Sub Closing_the_clients_window_keeps_the_main_window_client()
        ' Cancel answers any box. The fresh database is made inside the action here.
        Dim client As String = Nothing, agency As Integer
        TestSupport.Dialogs(MsgBoxResult.Cancel,
            Sub()
                TestSupport.FreshDatabase()
                ' The type setting is changed before Login, so the main window is built with it.
                PrintBill.My.MySettings.Default.str_type = "Récepteur"
                TestSupport.Scalar("insert into TblClient(nom_client) values('Gharbi')")
                TestSupport.Scalar("insert into TblClient(nom_client) values('Jaziri')")
                TestSupport.Scalar("insert into TblAgency(lib_agc) values('BIAT')")
                TestSupport.Scalar("insert into TblAgency(lib_agc) values('STB')")
                Dim main = TestSupport.Login()
                main.CmbClient.SelectedIndex = main.CmbClient.FindStringExact("Jaziri")
                ' Choices other than the first in both combos make any reset after the clients
                ' window detectable.
                main.CmbAgency.SelectedIndex = 1
                main.CmdClients.PerformClick()
                ' Read right after the click returns, so any change the clients window made to the
                ' main combos would show here.
                client = main.CmbClient.Text
                agency = main.CmbAgency.SelectedIndex
                main.Hide()
            End Sub)
        Assert.Equal("Jaziri", client)
        Assert.Equal(1, agency)
    End Sub

    ' ----- Users -----

    <Fact>
    Public Sub Users_search_by_role_filters_the_list()
        TestSupport.FreshDatabase()
        ' A non-administrator is added beside the seeded "admin" account, so each role filters to
        ' a different login.
        TestSupport.Scalar("insert into TblUser(user_login,pass,ty_pe) values('sami','secret','Utilisateur')")
        Dim found As New List(Of String)
        TestSupport.OnUi(Sub()
                             Dim forms = PrintBill.My.MyProject.Forms
                             forms.FrmUsers = Nothing
                             Dim f = forms.FrmUsers
                             f.Show()
                             ' TxtSearch is a combo listing roles once the role field is chosen.
                             f.CmbSearchBy.SelectedIndex = 3 ' Rôle
                             For Each role In {"Utilisateur", "Administrateur"}
                                 f.TxtSearch.SelectedIndex = f.TxtSearch.FindStringExact(role)
                                 ' The logins left visible are joined in binding-source order;
                                 ' each role is expected to leave exactly one.
                                 found.Add(String.Join(",", f.TblUserBindingSource.Cast(Of DataRowView)().Select(Function(r) CStr(r("user_login")))))
                             Next
                             f.Close()
                         End Sub)
        Assert.Equal({"sami", "admin"}, found.ToArray())
    End Sub

    <Fact>
    Public Sub Added_user_logs_in_and_is_refused_the_settings()
        TestSupport.FreshDatabase()
        Dim role As String = Nothing, shown As Boolean
        ' The first run only creates the user; its messages are not checked.
        TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmSaveUsers = Nothing
                Dim u = forms.FrmSaveUsers
                u.CmdSave.Tag = "ADD"
                u.TxtCodeUser.Text = "Code automatique"
                u.TxtUsername.Text = "sami"
                u.TxtPassword.Text = "secret"
                u.CmbRole.SelectedIndex = u.CmbRole.FindStringExact("Utilisateur")
                TestSupport.ClickOn(u.CmdSave)
            End Sub)
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                ' Both windows are reset so the login builds a fresh main window for the new user.
                forms.FrmPrintBill = Nothing
                forms.LoginForm = Nothing
                Dim f = forms.LoginForm
                f.Show()
                ' "Société 1" is the seeded company.
                f.CmbCompany.SelectedIndex = f.CmbCompany.FindStringExact("Société 1")
                f.TxtUsername.Text = "sami"
                f.TxtPassword.Text = "secret"
                f.BtnOK.PerformClick()
                ' Visible shows that the login with the new credentials succeeded.
                shown = forms.FrmPrintBill.Visible
                role = forms.FrmPrintBill.LblRole.Text
                ' The settings click as a non-administrator must give the single refusal box.
                forms.FrmPrintBill.CmdSettings.PerformClick()
            End Sub)
        Assert.True(shown)
        Assert.Equal("Utilisateur", role)
        ' The refusal is the only window: FrmPrint never opens.
        Assert.Equal(New String() {"Seuls les administrateurs peuvent effectuer des modifications"}, texts.ToArray())
    End Sub

End Class
