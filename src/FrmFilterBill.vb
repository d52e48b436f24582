Imports System.Data.SqlClient

Public Class FrmFilterBill

    Private Sub DateRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles DateRadioButton.CheckedChanged
        'Cette méthode active le contrôle DTP1 pour afficher une cellule qui contient une date unique, 
        'et désactive le contrôle DTP2 qui n'a pas besoin dans ce cas 
        DTP1.Enabled = True
        DTP2.Enabled = False
    End Sub

    Private Sub BetweenDatesRadioButton_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BetweenDatesRadioButton.CheckedChanged
        'Cette méthode active les contrôles DTP1 et DTP2 pour afficher deux cellules qui contiennent 
        'deux dates différentes comme limites inférieure et supérieure du filtrage 
        DTP1.Enabled = True
        DTP2.Enabled = True
    End Sub

    Private Sub CmdOK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdOK.Click
        ' Only the exact value "Émetteur" filters the issued bill list; any other profile value,
        ' including an empty one, filters the client bill list.
        If My.Settings.str_type = "Émetteur" Then


            ' Both radio buttons sit in GBoxFilter and the single-date one starts checked, so one
            ' of these branches runs. The dialog stays open after filtering.
            If DateRadioButton.Checked Then
                'Filtrage par date

                FrmBill.Filter_Date()

            ElseIf BetweenDatesRadioButton.Checked Then
                'Filtrage entre 2 dates
                FrmBill.Filter_2_Dates()

            End If

        Else

            If DateRadioButton.Checked Then
                'Filtrage par date

                FrmBillClient.Filter_Date()

            ElseIf BetweenDatesRadioButton.Checked Then
                'Filtrage entre 2 dates

                FrmBillClient.Filter_2_Dates()

            End If

        End If

    End Sub

    Private Sub CmdExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdExit.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' Escape reaches this handler whichever control has focus only because KeyPreview is True.
    ''' </summary>
    Private Sub FrmFilterCheck_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        Select Case e.KeyCode
            Case Keys.Escape
                Me.Close()
        End Select
    End Sub

    ''' <summary>
    ''' Any exception from the memory call is swallowed so that focus changes never raise.
    ''' </summary>
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Activated, MyBase.Deactivate
        Try

            Reduce_RAM_Memory.SaveMemory()

        Catch ex As Exception

        End Try
    End Sub

End Class
