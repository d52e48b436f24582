Imports System.IO
Imports System.Reflection

''' <summary>
''' Saved parameters, the interface switch, the administration password and the update notice.
''' </summary>
Public Class SettingsTests

    ''' <summary>
    ''' A start with fresh settings: the program's own initialisation restores SauveParam.log.
    ''' </summary>
    Private Shared Sub Restart()
        ' Restores every setting to its default, then runs MyApplication.OnInitialize through
        ' reflection with an empty argument list. That is the startup path which reads
        ' SauveParam.log back into the settings.
        PrintBill.My.MySettings.Default.Reset()
        Dim app As New PrintBill.My.MyApplication()
        GetType(PrintBill.My.MyApplication).GetMethod("OnInitialize", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(app, New Object() {New System.Collections.ObjectModel.ReadOnlyCollection(Of String)(New List(Of String))})
    End Sub

    <Fact>
    Public Sub Saved_parameters_written_on_close_are_restored_at_the_next_start_in_the_same_order()
        ' The log sits beside the test binaries. It is deleted after the checks so that later
        ' restarts do not pick it up.
        Dim log As String = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"
        Dim names() As String = {"str_db_path", "product_key", "bill_message", "edit_db_location", "mnt_ltr", "printer_default",
                                 "order_activ", "order_bill", "default_agency", "agency_list", "default_tier", "id_param", "lib_param",
                                 "str_init_sec", "single_multi_bill", "auto_update", "default_company", "skin", "option_bin_oct_dec_hex",
                                 "str_type", "default_client", "str_startup_path", "str_msg", "str_link_check", "str_link_update"}
        Dim settings = PrintBill.My.MySettings.Default
        TestSupport.OnUi(Sub()
                             TestSupport.FreshDatabase()
                             For Each name In names
                                 ' Each listed setting gets a distinct value, so a setting
                                 ' restored into the wrong slot fails its own assertion.
                                 ' product_key gets the TR- prefix used by the trial keys in the
                                 ' other tests.
                                 settings(name) = If(name = "product_key", "TR-" & name, name & "-value")
                             Next
                             ' str_startup_path, which is also in the list, is overwritten here
                             ' with a path value. The loop below therefore skips it and checks it
                             ' separately.
                             settings.str_startup_path = "C:\PB\start"
                             settings.splashscreen_timeout = 7
                             settings.str_security = 2041
                             settings.str_globalxy = "5/7"
                             Dim f = PrintBill.My.MyProject.Forms.FrmPrint
                             ' Showing and then closing FrmPrint is the step that writes the log
                             ' that Restart later reads.
                             f.Show()
                             f.Close()
                             Restart()
                         End Sub)
        File.Delete(log)
        For Each name In names.Where(Function(n) n <> "str_startup_path")
            Assert.Equal(If(name = "product_key", "TR-" & name, name & "-value"), CStr(settings(name)))
        Next
        Assert.Equal("C:\PB\start", settings.str_startup_path)
        Assert.Equal(7, settings.splashscreen_timeout)
        Assert.Equal(2041, settings.str_security)
        ' TrimEnd drops any trailing whitespace that the restored value may carry.
        Assert.Equal("5/7", settings.str_globalxy.TrimEnd())
        ' Reset keeps these values from leaking into other tests through the shared settings.
        settings.Reset()
    End Sub

    <Fact>
    Public Sub Settings_left_at_their_defaults_survive_a_save_and_a_restart()
        Dim settings = PrintBill.My.MySettings.Default
        ' Reset, Reload, Save, Reload: three defaults must survive a round trip through the saved
        ' settings unchanged.
        settings.Reset()
        settings.Reload()
        settings.Save()
        settings.Reload()
        Assert.Equal({"Émetteur", "Société 1", "0/0"}, {settings.str_type, settings.default_company, settings.str_globalxy})
    End Sub

    <Fact>
    Public Sub Database_location_asked_at_the_login_is_not_asked_again_at_the_next_start()
        Dim log As String = AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log"
        Dim settings = PrintBill.My.MySettings.Default
        Dim folder As String = Nothing
        ' Cancel answers the one database-location prompt. The count of 1 shows that the restart
        ' does not ask again.
        Dim asked = TestSupport.Dialogs(MsgBoxResult.Cancel,
            Sub()
                folder = TestSupport.FreshDatabase()
                ' As Administration leaves it before restarting the program.
                settings.edit_db_location = "edit_db_location"
                ClassCon.Sauve_Param_Global()
                File.WriteAllText(log, ClassCon.strSauveParam)
                Dim forms = PrintBill.My.MyProject.Forms
                ' Setting the default instance to Nothing before showing it gives a new login
                ' form. Doing so after disposes that form.
                forms.LoginForm = Nothing
                forms.LoginForm.Show()
                forms.LoginForm = Nothing
                Restart()
            End Sub)
        File.Delete(log)
        Assert.Equal(1, asked.Count)
        ' After the restart the location flag is empty and str_db_path holds the chosen folder.
        Assert.Equal({"", folder}, {settings.edit_db_location, settings.str_db_path})
        settings.Reset()
    End Sub

    <Fact>
    Public Sub F12_switches_the_interface_and_reshapes_the_main_window()
        Dim states As New List(Of String)
        TestSupport.OnUi(Sub()
                             Dim main = TestSupport.Login()
                             ' OnKeyDown is protected on Control, so F12 is delivered to the form
                             ' through reflection. It is pressed twice to show the switch in both
                             ' directions.
                             Dim press = GetType(Control).GetMethod("OnKeyDown", BindingFlags.Instance Or BindingFlags.NonPublic)
                             For i As Integer = 1 To 2
                                 press.Invoke(main, New Object() {New KeyEventArgs(Keys.F12)})
                                 ' Records eight values per press: the setting, two labels and
                                 ' five visibility or enabled states. The two expected strings
                                 ' differ in every field except the first two.
                                 states.Add(String.Join("|", PrintBill.My.MySettings.Default.str_type, main.LblInterface.Text, main.LblBenifClt.Text,
                                                        main.CmbClient.Visible, main.CmbTier.Visible, main.CmbAgency.Enabled, main.CmdClients.Enabled, main.CmdTiers.Enabled))
                             Next
                         End Sub)
        ' FrmPrint's interface list starts with no selection, so the first F12 selects "Émetteur".
        Assert.Equal({"Émetteur|Émetteur|&Bénéficiaire :|False|True|True|False|True",
                      "Récepteur|Récepteur|&Client :|True|False|False|True|False"}, states.ToArray())
    End Sub

    <Fact>
    Public Sub Administration_refuses_a_wrong_password_and_shows_the_activation_state()
        Dim state As String = Nothing
        Dim redPixels As Integer = 0
        Dim texts = TestSupport.Dialogs(MsgBoxResult.Cancel,
            Sub()
                TestSupport.FreshDatabase()
                Dim f = PrintBill.My.MyProject.Forms.FrmConnection
                f.Show()
                ' The first password is refused with "Vérifier le mot de passe". The second opens
                ' FrmAdmin, which the shown-form callback inspects.
                For Each password In {"admin", "osp2014"}
                    f.TxtPassword.Text = password
                    f.BtnValider.PerformClick()
                Next
            End Sub,
            Sub(shown)
                Dim admin = TryCast(shown, PrintBill.FrmAdmin)
                If admin Is Nothing Then Return
                Dim label = admin.LblVersion
                state = label.Text
                ' Paints the state label into a bitmap through its protected OnPaint. It then
                ' counts pixels that are clearly red: opaque, with R above 150 and G and B below
                ' 100. More than 20 such pixels means the text was drawn in red.
                Using picture As New Bitmap(label.Width, label.Height), g = Graphics.FromImage(picture)
                    GetType(Control).GetMethod("OnPaint", BindingFlags.Instance Or BindingFlags.NonPublic).Invoke(label, New Object() {New PaintEventArgs(g, label.ClientRectangle)})
                    For x As Integer = 0 To picture.Width - 1
                        For y As Integer = 0 To picture.Height - 1
                            Dim c = picture.GetPixel(x, y)
                            If c.A > 0 AndAlso c.R > 150 AndAlso c.G < 100 AndAlso c.B < 100 Then redPixels += 1
                        Next
                    Next
                End Using
            End Sub)
        Assert.Equal("Vérifier le mot de passe", texts(0))
        Assert.Equal("Application non activée", state)
        Assert.True(redPixels > 20, "the state label drew " & redPixels & " red pixels")
    End Sub

    <Fact>
    Public Sub Update_notice_naming_this_version_or_another_gets_its_answer()
        Dim answers As New List(Of String)
        TestSupport.OnUi(Sub()
                             TestSupport.FreshDatabase()
                             ' The startup folder as the settings keep it, the Windows way (a folder of the current
                             ' directory here).
                             PrintBill.My.MySettings.Default.str_startup_path = "C:\PBTEST"
                             ' Outside Windows, "C:" is an ordinary relative folder name, so
                             ' GetFullPath places the notice under the current directory. The
                             ' Delete call after the loop removes that whole folder.
                             Dim notice As String = Path.GetFullPath(Path.Combine("C:", "PBTEST", "Check_Updates_PrintBill.LOG"))
                             Directory.CreateDirectory(Path.GetDirectoryName(notice))
                             Dim completed = GetType(PrintBill.FrmCheckUpdates).GetMethod("BackgroundWorker1_RunWorkerCompleted", BindingFlags.Instance Or BindingFlags.NonPublic)
                             For Each version In {"1.0", "2.5"}
                                 ' The notice's first line names a version. "1.0" is expected to
                                 ' give the up-to-date answer with Timer2 off. "2.5" is expected
                                 ' to show the notice text with Timer2 on. In both cases the
                                 ' notice file is deleted afterwards.
                                 File.WriteAllText(notice, "PrintBill Version {" & version & "}" & vbNewLine & "Nouveautés")
                                 Dim f As New PrintBill.FrmCheckUpdates()
                                 ' The completion handler is not public and is invoked with
                                 ' Nothing for both the sender and the event arguments.
                                 completed.Invoke(f, New Object() {Nothing, Nothing})
                                 answers.Add(f.TextUpdates.Text.Trim() & "|" & f.Timer2.Enabled & "|" & File.Exists(notice))
                                 ' Timer2 is stopped before the form is disposed so that it cannot
                                 ' fire after the form is gone.
                                 f.Timer2.Stop()
                                 f.Dispose()
                             Next
                         End Sub)
        Directory.Delete(Path.GetFullPath("C:"), True)
        Assert.Equal({"C'est la version la plus récente.|False|False",
                      "PrintBill Version {2.5}" & vbNewLine & "Nouveautés|True|False"}, answers.ToArray())
    End Sub

End Class
