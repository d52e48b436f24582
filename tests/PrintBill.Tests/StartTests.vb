''' <summary>
''' The start of the program: login, and the activation form's key rule.
''' </summary>
Public Class StartTests

    ''' <summary>
    ''' Selects the company by its exact text; if FindStringExact finds no match it returns -1,
    ''' which leaves no company selected.
    ''' </summary>
    Private Shared Sub PrepareLogin(ByVal f As PrintBill.LoginForm, ByVal user As String, ByVal pass As String)
        f.Show()
        f.CmbCompany.SelectedIndex = f.CmbCompany.FindStringExact("Société 1")
        f.TxtUsername.Text = user
        f.TxtPassword.Text = pass
    End Sub

    <Fact>
    Public Sub Login_admin_opens_the_main_form_with_user_and_role()
        TestSupport.FreshDatabase()
        Dim shown As Boolean, username As String = Nothing, tag As Object = Nothing, role As String = Nothing
        Dim company As String = Nothing
        ' Dialogs runs the block on the shared UI thread, answers each modal window with Ok and
        ' returns their texts, so an empty list means the login showed no message box.
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                ' Hides the main window first, so that Visible read after the click shows what the
                ' click itself did.
                forms.FrmPrintBill.Hide()
                Dim f = forms.LoginForm
                PrepareLogin(f, "admin", "admin")
                company = f.CmbCompany.Text
                f.BtnOK.PerformClick()
                shown = forms.FrmPrintBill.Visible
                username = forms.FrmPrintBill.LblUsername.Text
                tag = forms.FrmPrintBill.LblUsername.Tag
                role = forms.FrmPrintBill.LblRole.Text
                ' Both forms are hidden again because the UI thread and its default form instances
                ' carry over to the next test.
                forms.FrmPrintBill.Hide()
                f.Hide()
            End Sub)
        Assert.Empty(texts)
        Assert.Equal("Société 1", company)
        Assert.True(shown)
        Assert.Equal("admin", username)
        ' The label's Tag must hold the admin's IDUser, read from TblUser in the fresh database.
        Assert.Equal(CInt(TestSupport.Scalar("select IDUser from TblUser where User_Login='admin'")), CInt(tag))
        Assert.Equal("Administrateur", role)
    End Sub

    <Fact>
    Public Sub Login_with_a_wrong_password_is_refused()
        TestSupport.FreshDatabase()
        Dim shown As Boolean, loginVisible As Boolean, username As String = Nothing
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                Dim forms = PrintBill.My.MyProject.Forms
                forms.FrmPrintBill.Hide()
                ' Writes a marker text so the final assertion proves that the refused login never
                ' wrote a username.
                forms.FrmPrintBill.LblUsername.Text = "-"
                Dim f = forms.LoginForm
                PrepareLogin(f, "admin", "wrong")
                f.BtnOK.PerformClick()
                shown = forms.FrmPrintBill.Visible
                username = forms.FrmPrintBill.LblUsername.Text
                loginVisible = f.Visible
                f.Hide()
            End Sub)
        ' Exactly one modal window must appear, with this text and nothing else.
        Assert.Equal(New String() {"Nom d'utilisateur ou mot de passe incorrect"}, texts.ToArray())
        Assert.False(shown)
        Assert.True(loginVisible)
        Assert.Equal("-", username)
    End Sub

    <Fact>
    Public Sub Activation_refuses_a_wrong_key_with_the_admin_rule()
        TestSupport.FreshDatabase()
        ' Keeps the stored key so the last assertion can show that a refused key leaves the
        ' setting unchanged.
        Dim before As String = PrintBill.My.MySettings.Default.product_key
        Dim stillOpen As Boolean
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Ok,
            Sub()
                Dim f = PrintBill.My.MyProject.Forms.FrmActivation
                f.Show()
                f.TxtKey.Text = "ABCD-1234-EFGH-5678"
                f.BtnValider.PerformClick()
                stillOpen = f.Visible
                f.Close()
            End Sub)
        Assert.Equal(New String() {"vérifier la clé de produit !!!"}, texts.ToArray())
        ' A refused key keeps the activation form open.
        Assert.True(stillOpen)
        Assert.Equal(before, PrintBill.My.MySettings.Default.product_key)
    End Sub

End Class
