Imports System.Data.OleDb

Namespace Bn.Classes

    ''' <summary>
    ''' Shared connection, command and reader used by every form, the values kept between forms,
    ''' and the line of saved parameters written to SauveParam.log.
    ''' </summary>
    Public Module ClassCon

        Public sqlcon As New OleDbConnection(ConnectionString())
        Public mycommand As New OleDbCommand
        Public SQLread As OleDbDataReader

        Public Sep As String = System.Globalization.CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
        Public strGlobalXY() As String = {"0", "0"}
        Public LastAgency As Integer
        Public LastTier As Integer
        Public GradientAngle As Integer
        Public StrMnt As String
        Public StrLetter As String
        Public StrDateEch As String
        Public str_company As String
        Public strSauveParam As String

        ''' <summary>
        ''' The connection string of the settings; a stored database folder replaces the
        ''' program's folder (|DataDirectory|).
        ''' </summary>
        Public Function ConnectionString() As String
            If My.Settings.str_db_path = Nothing Then
                Return My.Settings.PrintBillConnectionString
            End If
            Return My.Settings.PrintBillConnectionString.Replace("|DataDirectory|", My.Settings.str_db_path.TrimEnd("\"c, "/"c))
        End Function

        Public Sub Open_Connection()
            If sqlcon.State <> ConnectionState.Open Then
                sqlcon.ConnectionString = ConnectionString()
                sqlcon.Open()
            End If
        End Sub

        ''' <summary>
        ''' A folder of the settings, written with "\" as on Windows, as this system's path; created
        ''' when missing.
        ''' </summary>
        Public Function Local_Folder(ByVal folder As String) As String
            folder = folder.Replace("\"c, IO.Path.DirectorySeparatorChar)
            IO.Directory.CreateDirectory(folder)
            Return folder
        End Function

        ''' <summary>
        ''' The 28 fields in the order My/MyApplication.vb reads them back, separated by "|".
        ''' </summary>
        Public Sub Sauve_Param_Global()
            With My.Settings
                strSauveParam = String.Join("|", New String() {
                    .str_db_path, .product_key, .bill_message, .edit_db_location, .mnt_ltr,
                    CStr(.splashscreen_timeout), .printer_default, .order_activ, .order_bill,
                    .default_agency, .agency_list, .default_tier, .id_param, .lib_param,
                    CStr(.str_security), .str_init_sec, .single_multi_bill, .auto_update,
                    .default_company, .skin, .option_bin_oct_dec_hex, .str_type, .default_client,
                    .str_startup_path, .str_msg, .str_link_check, .str_link_update, .str_globalxy.TrimEnd(ControlChars.Cr, ControlChars.Lf)})
            End With
        End Sub

        ''' <summary>
        ''' Remaining seconds as text, for the download window.
        ''' </summary>
        Public Function GetTime(ByVal seconds As Double) As String
            If Double.IsNaN(seconds) OrElse Double.IsInfinity(seconds) OrElse seconds < 0 OrElse seconds > TimeSpan.MaxValue.TotalSeconds Then Return "--:--:--"
            Return TimeSpan.FromSeconds(Math.Round(seconds)).ToString()
        End Function

        Private DialogIcons As New Dictionary(Of Form, Icon)

        ''' <summary>
        ''' Gives a dialog the icon read from fileName in the startup folder, and disposes the icon
        ''' that an earlier call gave it.
        ''' </summary>
        Public Sub Set_Dialog_Icon(ByVal dialog As Form, ByVal fileName As String)
            Dim OldIcon As Icon = Nothing
            DialogIcons.TryGetValue(dialog, OldIcon)
            DialogIcons(dialog) = New Icon(Application.StartupPath & fileName)
            dialog.Icon = DialogIcons(dialog)
            If OldIcon IsNot Nothing Then OldIcon.Dispose()
        End Sub

    End Module

End Namespace
