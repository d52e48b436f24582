' Handles input on the bill printing form: it opens the client dialog, toggles the print type with
' F12, and flashes the interface label when its text changes. Any text change in the label,
' client, agency or periodicity fields sets strInsert to True. A label change also starts Timer2,
' whose ticks share Flash_Count and Flash_Phase.
Imports System.Drawing.Printing
Imports System.Threading

Imports CloudToolkitN6

Partial Public Class FrmPrintBill
    Inherits System.Windows.Forms.Form


#Region "Anagrafica Clienti"
    Private Sub CmdClients_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmdClients.Click
        ' Modal, so the handler returns only after the client form is closed.
        FrmClient.ShowDialog()
    End Sub
#End Region


    Private Sub FrmPrintBill_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown

        Select Case e.KeyCode

            Case Keys.F12
                ' From index 0 this goes to 1; from any other index, including 1 or -1, it goes to
                ' 0.
                If FrmPrint.CmbType.SelectedIndex = 0 Then
                    FrmPrint.CmbType.SelectedIndex = 1
                Else
                    FrmPrint.CmbType.SelectedIndex = 0
                End If

        End Select

    End Sub


    Private Sub Timer2_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer2.Tick
        Try
            Flash_Count += 1
            ' Odd ticks show red and even ticks green, so tick 30 would be green before it is
            ' overridden by blue.
            If Flash_Phase = 0 Then
                LblInterface.ForeColor = Color.Red
                Flash_Phase = 1
            Else
                Flash_Phase = 0
                LblInterface.ForeColor = Color.Green
            End If

            ' After 30 ticks the label settles on blue. The count is reset so the next text change
            ' gets a full 30 ticks; 30 is even, so Flash_Phase is back to 0 and the next flash
            ' starts red again.
            If Flash_Count = 30 Then
                Timer2.Stop()
                Flash_Count = 0
                LblInterface.ForeColor = Color.Blue
            End If
        Catch ex As Exception

        End Try

    End Sub


    Private Sub LblInterface_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LblInterface.TextChanged
        strInsert = True
        ' Flash_Count is not reset here, so a change during a flash only runs out the remaining
        ' ticks.
        Timer2.Start()
    End Sub

    Private Sub CmbClient_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbClient.TextChanged
        strInsert = True
    End Sub

    Private Sub CmbAgency_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbAgency.TextChanged
        strInsert = True
    End Sub

    Private Sub CmbPeriodicity_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CmbPeriodicity.TextChanged
        strInsert = True
    End Sub


End Class
