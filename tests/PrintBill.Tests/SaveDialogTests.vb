''' <summary>
''' The entry dialogs FrmSaveAgency, FrmSaveUsers, FrmSaveBill, FrmChangePass and FrmViewUsers,
''' driven as a user does: fields filled, then the dialog's button clicked, every message box
''' answered.
''' </summary>
Public Class SaveDialogTests

    ''' <summary>
    ''' The main form's labels as the login leaves them for the administrator and Société 1.
    ''' </summary>
    Private Shared Sub AsAdmin()
        ' The save dialogs read the logged-in user and company from these labels on the default
        ' main form. LblUsername.Tag holds the user's IDUser, and LblCompany.Tag holds the cod_soc
        ' returned by the company query.
        Dim main = PrintBill.My.MyProject.Forms.FrmPrintBill
        main.LblUsername.Text = "admin"
        main.LblUsername.Tag = TestSupport.Scalar("select IDUser from TblUser where User_Login='admin'").ToString()
        main.LblRole.Text = "Administrateur"
        main.LblCompany.Tag = TestSupport.Scalar("select cod_soc from TblSociete").ToString()
    End Sub

    <Fact>
    Public Sub Agency_add_saves_the_row()
        TestSupport.FreshDatabase()
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                ' Assigning Nothing to a My.Forms default instance disposes it, so the next access
                ' builds a new dialog with none of the values left by earlier tests.
                forms.FrmSaveAgency = Nothing
                Dim f = forms.FrmSaveAgency
                ' The "ADD" tag puts the save button in insert mode, and the code field shows the
                ' text the dialog displays for a new agency.
                f.CmdSave.Tag = "ADD"
                f.TxtCodeAgence.Text = "Code automatique"
                f.TxtLibelle.Text = "Agence l'Ariana"
                f.TxtAdrAgency.Text = "Avenue de Carthage"
                f.TxtDevise.Text = "TND"
                f.TxtRIB.Text = "12345678901234567890"
                TestSupport.ClickOn(f.CmdSave)
            End Sub)
        Assert.Equal("Etes-vous sûr que vous voulez enregistrer l'agence ?", texts(0))
        Assert.StartsWith("Agence ajoutée avec succès", texts(1))
        ' The doubled quote in the SQL literal matches the saved libellé "Agence l'Ariana",
        ' apostrophe included.
        Assert.Equal(1, TestSupport.Count("select count(*) from TblAgency where lib_agc='Agence l''Ariana' and adr_agc='Avenue de Carthage' and cod_devise='TND' and rib='12345678901234567890'"))
    End Sub

    <Fact>
    Public Sub Agency_without_libelle_is_refused()
        TestSupport.FreshDatabase()
        Dim before = TestSupport.Count("select count(*) from TblAgency")
        Dim errorText As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmSaveAgency = Nothing
                Dim f = forms.FrmSaveAgency
                f.CmdSave.Tag = "ADD"
                ' A libellé of only spaces is treated as missing. No message box appears, the
                ' error is set on the field itself, and the row count is unchanged.
                f.TxtLibelle.Text = "   "
                f.TxtAdrAgency.Text = "Avenue de Carthage"
                TestSupport.ClickOn(f.CmdSave)
                errorText = f.ErrorProvider1.GetError(f.TxtLibelle)
            End Sub)
        Assert.Empty(texts)
        Assert.Equal("Ajouter le libellé", errorText)
        Assert.Equal(before, TestSupport.Count("select count(*) from TblAgency"))
    End Sub

    <Fact>
    Public Sub User_add_saves_the_row()
        TestSupport.FreshDatabase()
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmSaveUsers = Nothing
                Dim f = forms.FrmSaveUsers
                f.CmdSave.Tag = "ADD"
                f.TxtCodeUser.Text = "Code automatique"
                f.TxtUsername.Text = "sami"
                f.TxtPassword.Text = "secret"
                ' FindStringExact picks the role by its displayed text, and it returns −1 when no
                ' item matches.
                f.CmbRole.SelectedIndex = f.CmbRole.FindStringExact("Utilisateur")
                TestSupport.ClickOn(f.CmdSave)
            End Sub)
        Assert.Equal("Etes-vous sûr que vous voulez enregistrer l'utilisateur ?", texts(0))
        Assert.StartsWith("Utilisateur ajouté avec succès", texts(1))
        ' The password is expected to be stored exactly as it was typed.
        Assert.Equal(1, TestSupport.Count("select count(*) from TblUser where User_Login='sami' and Pass='secret' and Ty_pe='Utilisateur'"))
    End Sub

    <Fact>
    Public Sub User_without_password_is_refused()
        TestSupport.FreshDatabase()
        Dim errorText As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmSaveUsers = Nothing
                Dim f = forms.FrmSaveUsers
                f.CmdSave.Tag = "ADD"
                f.TxtUsername.Text = "sami"
                ' A password of Nothing is refused like an empty one. The error goes on
                ' TxtPassword and no user row is created.
                f.TxtPassword.Text = Nothing
                f.CmbRole.SelectedIndex = f.CmbRole.FindStringExact("Utilisateur")
                TestSupport.ClickOn(f.CmdSave)
                errorText = f.ErrorProvider1.GetError(f.TxtPassword)
            End Sub)
        Assert.Empty(texts)
        Assert.Equal("Ajouter le mot de passe", errorText)
        Assert.Equal(0, TestSupport.Count("select count(*) from TblUser where User_Login='sami'"))
    End Sub

    <Fact>
    Public Sub Change_password_then_the_new_one_is_stored()
        TestSupport.FreshDatabase()
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                ' AsAdmin runs first because the password dialog works on the user named by the
                ' main form's labels.
                AsAdmin()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmChangePass = Nothing
                Dim f = forms.FrmChangePass
                f.TxtOldPassword.Text = "admin"
                f.TxtNewPassword.Text = "nouveau"
                f.TxtConfirmPassword.Text = "nouveau"
                TestSupport.ClickOn(f.CmdSave)
            End Sub)
        ' A successful change shows a single message with no confirmation, and the stored Pass
        ' becomes the new text.
        Assert.Equal(New String() {"Mot de passe modifié avec succès"}, texts.ToArray())
        Assert.Equal("nouveau", TestSupport.Scalar("select Pass from TblUser where User_Login='admin'").ToString())
    End Sub

    <Fact>
    Public Sub Change_password_with_a_wrong_current_one_is_refused()
        TestSupport.FreshDatabase()
        Dim errorText As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                AsAdmin()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmChangePass = Nothing
                Dim f = forms.FrmChangePass
                f.TxtOldPassword.Text = "faux"
                f.TxtNewPassword.Text = "nouveau"
                f.TxtConfirmPassword.Text = "nouveau"
                TestSupport.ClickOn(f.CmdSave)
                errorText = f.ErrorProvider1.GetError(f.TxtOldPassword)
            End Sub)
        Assert.Empty(texts)
        ' A wrong current password sets an error on that field and leaves the stored password at
        ' its starting value "admin".
        Assert.Equal("Vérifier le mot de passe actuel", errorText)
        Assert.Equal("admin", TestSupport.Scalar("select Pass from TblUser where User_Login='admin'").ToString())
    End Sub

    <Fact>
    Public Sub Bill_comment_edit_sticks()
        TestSupport.FreshDatabase()
        ' Settings are shared by all tests, so the interface is pinned here before the bill form
        ' opens.
        PrintBill.My.MySettings.Default.str_type = "Émetteur"
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Yes,
            Sub()
                AsAdmin()
                Dim main = PrintBill.My.MyProject.Forms.FrmPrintBill
                ' One beneficiary, one agency and one bill, sent the way the program sends them.
                Dim cmd = ClassCon.sqlcon.CreateCommand()
                cmd.CommandText = "Insert into TblTier(nom_tier) values('Bénéficiaire 1')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Insert into TblAgency(lib_agc,adr_agc,cod_devise,rib) values('Agence 1','Tunis','TND','12345678901234567890')"
                cmd.ExecuteNonQuery()
                cmd.CommandText = "Insert into TblBill(mntbill,datebill,echbill,idtier,idagc,commenttier,iduser,cod_soc) values(?,?,?,?,?,?,?,?)"
                ' The amount is passed as text with a decimal comma, and both dates are passed as
                ' short-date strings.
                cmd.Parameters.AddWithValue("@mntbill", "1250,5")
                cmd.Parameters.AddWithValue("@datebill", New Date(2026, 1, 15).ToShortDateString)
                cmd.Parameters.AddWithValue("@echbill", New Date(2026, 3, 15).ToShortDateString)
                cmd.Parameters.AddWithValue("@idtier", TestSupport.Scalar("select max(idtier) from TblTier").ToString())
                cmd.Parameters.AddWithValue("@idagc", TestSupport.Scalar("select max(idagc) from TblAgency").ToString())
                cmd.Parameters.AddWithValue("@commenttier", "ancien")
                cmd.Parameters.AddWithValue("@iduser", Convert.ToString(main.LblUsername.Tag))
                cmd.Parameters.AddWithValue("@cod_soc", Convert.ToString(main.LblCompany.Tag))
                cmd.ExecuteNonQuery()

                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmBill = Nothing
                forms.FrmSaveBill = Nothing
                forms.FrmBill.Show()
                Try
                    ' Selecting the only bill row plays the part of "Modifier". The default
                    ' FrmSaveBill instance is read afterwards with the values it was given.
                    forms.FrmBill.V_BillDataGridView.Rows(0).Selected = True
                    ' As "Modifier" fills the dialog, then the user edits the comment and saves.
                    Dim f = forms.FrmSaveBill
                    f.TxtComment.Text = "payée"
                    ' The "EDIT" tag makes the save an update of the selected bill rather than an
                    ' insert.
                    f.CmdSave.Tag = "EDIT"
                    TestSupport.ClickOn(f.CmdSave)
                Finally
                    forms.FrmBill.Close()
                End Try
            End Sub)
        ' The Finally block closes FrmBill whether or not the save succeeds, so a failure here
        ' does not leave the form open for later tests.
        Assert.Equal("Etes-vous sûr que vous voulez enregistrer la lettre de change ?", texts(0))
        Assert.Equal("Lettre de change modifiée avec succès", texts(1))
        Assert.Equal("payée", TestSupport.Scalar("select commenttier from TblBill").ToString())
    End Sub

    <Fact>
    Public Sub View_user_shows_the_selected_user()
        TestSupport.FreshDatabase()
        Dim username As String = Nothing, role As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                AsAdmin()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmUsers = Nothing
                forms.FrmViewUsers = Nothing
                forms.FrmUsers.Show()
                Try
                    ' CmdInfos opens FrmViewUsers for the selected user. The only user in the
                    ' fresh database is the administrator, and the test expects a single box
                    ' reading "admin".
                    forms.FrmUsers.CmdInfos.PerformClick()
                    username = forms.FrmViewUsers.TxtUsername.Text
                    role = forms.FrmViewUsers.TxtType.Text
                Finally
                    forms.FrmUsers.Close()
                End Try
            End Sub)
        Assert.Equal(New String() {"admin"}, texts.ToArray())
        Assert.Equal("admin", username)
        Assert.Equal("Administrateur", role)
    End Sub

End Class
