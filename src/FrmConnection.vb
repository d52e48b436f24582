''' <summary>
''' Gates the administration screen behind a password prompt, where the validate button is enabled
''' only while the box holds text and pressing Enter runs the same check. One fixed password closes
''' this form and opens the admin form modally. A second fixed password increments a security
''' counter in the user settings, clears the initial-security setting and saves them, then rebuilds
''' the global parameters and writes them to a log beside the executable. Any other entry shows an
''' error box and keeps the form open.
''' </summary>
Public Class FrmConnection
    Private Sub FrmConnection_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TxtPassword.Clear()
    End Sub
    Private Sub TxtPassword_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TxtPassword.TextChanged
        ' In VB string comparison Nothing equals the empty string, so an emptied box disables the
        ' button.
        If TxtPassword.Text = Nothing Then
            BtnValider.Enabled = False
        Else
            BtnValider.Enabled = True
        End If
    End Sub
    Private Sub BtnValider_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnValider.Click
        Try
            If TxtPassword.Text = "osp2014" Then
                Me.Close()
                ' Close is called first, but the admin dialog still opens modally from inside this
                ' handler.
                FrmAdmin.ShowDialog()
            ElseIf TxtPassword.Text = "appsecurity" Then
                My.Settings.str_security = My.Settings.str_security + 1
                My.Settings.str_init_sec = Nothing
                My.Settings.Save()
                ' Failures while rebuilding or logging the parameters are swallowed, so the form
                ' still closes after the settings are saved.
                Try
                    Call ClassCon.Sauve_Param_Global()
                    ' This StreamWriter constructor overwrites the log each time rather than
                    ' appending.
                    Dim objWriter As New System.IO.StreamWriter(AppDomain.CurrentDomain.BaseDirectory() & "SauveParam.log")
                    objWriter.Write(ClassCon.strSauveParam.ToString & System.Environment.NewLine)
                    objWriter.Close()
                Catch ex As Exception

                End Try
                Me.Close()
            Else
                MsgBox("Vérifier le mot de passe", MsgBoxStyle.Critical, "Administration")
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical, "Administration")
        End Try
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    Private Sub FrmConnection_Shown(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Shown
        TxtPassword.Focus()
    End Sub

    Private Sub TxtPassword_KeyDown(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles TxtPassword.KeyDown
        Select Case e.KeyCode
            Case Keys.Return
                If TxtPassword.Text <> Nothing Then
                    ' The click handler ignores its arguments, so passing Nothing is enough.
                    Call BtnValider_Click(Nothing, Nothing)
                Else
                    Me.TxtPassword.Focus()
                End If
        End Select
    End Sub
    ''' <summary>
    ''' Runs on every focus gain and loss, and any failure is ignored.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(sender As Object, e As EventArgs) Handles Me.Activated, Me.Deactivate
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception
        End Try
    End Sub
End Class
