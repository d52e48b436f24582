Imports System.Data.OleDb
''' <summary>
''' Lets the user pick a new database folder when edit_db_location is set, saves the choice in the
''' settings and in SauveParam.log, and points sqlcon at it. Then it fills the company list and
''' selects the saved default company. On OK, it looks up the typed user name and password in
''' TblUser: a match passes the user's id and role to FrmPrintBill and shows it, and a miss clears
''' the password. Errors during loading or login appear in a message box instead of being thrown.
''' </summary>
Public Class LoginForm

    Private Sub LoginForm_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' FrmAdmin sets edit_db_location and restarts the program: the database folder is asked
        ' for before anything reads the database.
        If My.Settings.edit_db_location <> Nothing Then
            Dim folderDB As New FolderBrowserDialog()
            folderDB.Description = "Choisissez l'emplacement de la base de données"
            If folderDB.ShowDialog() = Windows.Forms.DialogResult.OK Then
                ' A cancelled dialog leaves str_db_path unchanged, but the flag is still cleared
                ' below, so the folder is asked for only once.
                My.Settings.str_db_path = Trim(folderDB.SelectedPath)
            End If
            My.Settings.edit_db_location = Nothing
            My.Settings.Save()
            ' The next start reads SauveParam.log back, so the log must carry the choice too.
            ClassCon.Sauve_Param_Global()
            IO.File.WriteAllText(AppDomain.CurrentDomain.BaseDirectory & "SauveParam.log", ClassCon.strSauveParam & Environment.NewLine)
            ' An OleDbConnection's connection string can only be changed while it is closed.
            If sqlcon.State <> ConnectionState.Open Then
                sqlcon.ConnectionString = ConnectionString()
            End If
        End If
        Try
            Me.TblSocieteTableAdapter.Fill(Me.PrintBillDataSet.TblSociete)
            If My.Settings.default_company <> Nothing Then
                ' FindStringExact returns -1 when no item matches, so a saved company missing from
                ' TblSociete leaves the selection as Fill left it.
                Dim i As Integer = Me.CmbCompany.FindStringExact(My.Settings.default_company)
                If i >= 0 Then Me.CmbCompany.SelectedIndex = i
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
        Me.Text = My.Application.Info.Title & " - Connexion"
        TxtPassword.Clear()
    End Sub

    Private Sub LoginForm_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TxtUsername.Focus()
    End Sub

    Private Sub BtnOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnOK.Click
        Try
            ' Opens the shared connection once, on the stored database location.
            Open_Connection()
            Dim IdUser As Object = Nothing
            Dim StrRole As String = Nothing
            ' OleDb fills the ? placeholders by position, not by name, so the parameters must be
            ' added in this order.
            Dim cmd As New OleDbCommand("select IDUser,Ty_pe from TblUser where User_Login=? and Pass=?", sqlcon)
            cmd.Parameters.AddWithValue("@User_Login", TxtUsername.Text)
            cmd.Parameters.AddWithValue("@Pass", TxtPassword.Text)
            Dim rd As OleDbDataReader = cmd.ExecuteReader
            If rd.Read Then
                IdUser = rd(0)
                StrRole = rd(1).ToString
            End If
            rd.Close()
            ' IdUser stays Nothing when no row matched, so only a matching login gets past this
            ' check.
            If IdUser Is Nothing Then
                MsgBox("Nom d'utilisateur ou mot de passe incorrect", MsgBoxStyle.Critical, My.Application.Info.Title)
                TxtPassword.Clear()
                TxtPassword.Focus()
                Exit Sub
            End If
            FrmPrintBill.LblUsername.Text = TxtUsername.Text
            FrmPrintBill.LblUsername.Tag = IdUser
            FrmPrintBill.LblRole.Text = StrRole
            ' FrmPrintBill's FormClosing ends the application; the login form stays alive hidden.
            Me.Hide()
            FrmPrintBill.Show()
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
        End Try
    End Sub

    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub

End Class
