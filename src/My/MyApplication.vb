' Prepares the application before its splash screen appears by extracting an embedded Access
' database, restoring saved settings and applying defaults. The database is written next to the
' executable only when it is absent there and no database path is configured. Settings are then
' read from a pipe-delimited log file in the same folder, and the startup path and splash duration
' checks below depend on those restored values. A database write error is shown to the user, while
' a settings read error is silently ignored, so startup continues in both cases.
Imports System.IO


Namespace My
    Partial Friend Class MyApplication

        ''' <summary>
        ''' Runs before the splash screen is shown, which is why the minimum splash display time is
        ''' set here.
        ''' </summary>
        Protected Overrides Function OnInitialize(ByVal commandLineArgs As System.Collections.ObjectModel.ReadOnlyCollection(Of String)) As Boolean

            Try
                ' The empty Then branch means an existing file is never overwritten. VB's = treats
                ' Nothing like an empty string, so an empty configured path also triggers the
                ' extraction.
                If File.Exists(System.AppDomain.CurrentDomain.BaseDirectory + "PrintBill.mdb") = True Then
                ElseIf MySettings.Default.str_db_path = Nothing Then
                    ' False overwrites rather than appends. Write errors are reported by the
                    ' Catch below.
                    My.Computer.FileSystem.WriteAllBytes(System.AppDomain.CurrentDomain.BaseDirectory + "PrintBill.mdb", My.Resources.PrintBill, False)
                End If

            Catch ex As Exception
                ' Startup continues after this message, so the settings steps below still run
                ' without a database file.
                MsgBox("La base de données n'a pas pu être écrite : " & ex.Message, MsgBoxStyle.Exclamation, My.Application.Info.Title)
            End Try

            'preload saved settings

            Try

                Dim _StreamReader As StreamReader
                Dim str() As String
                Dim line_log As String
                '-------------------------------------------------------------------------
                If (File.Exists(System.AppDomain.CurrentDomain.BaseDirectory + "SauveParam.log") = True) Then
                    str = Nothing
                    _StreamReader = New StreamReader((System.AppDomain.CurrentDomain.BaseDirectory + "SauveParam.log"))

                    Using (_StreamReader)

                        line_log = _StreamReader.ReadToEnd()
                        ' Fields are positional: index i always maps to the same setting. For
                        ' example, "C:\db.mdb|KEY|..." gives str(0) = "C:\db.mdb" and str(1) =
                        ' "KEY".
                        str = line_log.Split("|"c)
                        _StreamReader.Close()

                    End Using

                    ' Save follows every assignment, so if a later index is missing or fails to
                    ' convert, the settings already assigned stay saved and the Catch skips only
                    ' the rest.
                    MySettings.Default.str_db_path = str(0).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.product_key = str(1).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.bill_message = str(2).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.edit_db_location = str(3).ToString() 'db location
                    MySettings.Default.Save()
                    MySettings.Default.mnt_ltr = str(4).ToString()
                    MySettings.Default.Save()
                    ' CInt throws on non-numeric text, which ends the restore at this field
                    ' through the empty Catch.
                    MySettings.Default.splashscreen_timeout = CInt(str(5).ToString())
                    MySettings.Default.Save()
                    MySettings.Default.printer_default = str(6).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.order_activ = str(7).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.order_bill = str(8).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.default_agency = str(9).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.agency_list = str(10).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.default_tier = str(11).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.id_param = str(12).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.lib_param = str(13).ToString()
                    MySettings.Default.Save()
                    ' Like the splash timeout, this field must hold an integer or the remaining
                    ' fields are not restored.
                    MySettings.Default.str_security = CInt(str(14).ToString())
                    MySettings.Default.Save()
                    MySettings.Default.str_init_sec = str(15).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.single_multi_bill = str(16).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.auto_update = str(17).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.default_company = str(18).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.skin = str(19).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.option_bin_oct_dec_hex = str(20).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.str_type = str(21).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.default_client = str(22).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.str_startup_path = str(23).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.str_msg = str(24).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.str_link_check = str(25).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.str_link_update = str(26).ToString()
                    MySettings.Default.Save()
                    MySettings.Default.str_globalxy = str(27).ToString()
                    MySettings.Default.Save()


                End If

            Catch ex As Exception

            End Try


            ' Applies "0/0" when the log did not supply a value, whether the file was missing or
            ' the restore stopped early.
            If MySettings.Default.str_globalxy.Length = 0 Then
                MySettings.Default.str_globalxy = "0/0"
                MySettings.Default.Save()
            End If

            '-----------------------------------------------------------

            If (MySettings.Default.str_startup_path.ToString().Contains(":") Or MySettings.Default.str_startup_path.ToString().Contains("\")) Then
            Else

                ' A path counts as usable only if it contains a colon or a backslash. For example,
                ' "PRINTBILL" is replaced with this default, but "D:\X" is kept.
                MySettings.Default.str_startup_path = "C:\PRINTBILL"
                MySettings.Default.Save()
            End If


            ' The setting is in seconds and the property takes milliseconds, so a timeout of 3
            ' gives 3000.
            Me.MinimumSplashScreenDisplayTime = (MySettings.Default.splashscreen_timeout * 1000)
            '--------------------------------------------------------------------------

            Return MyBase.OnInitialize(commandLineArgs)

        End Function

    End Class

End Namespace
