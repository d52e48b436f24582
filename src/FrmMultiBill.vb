' Prints one bill per ListView row, then records the bills and closes the form. Printing needs the
' multi_bill setting and a difference label that is blank or "0,000". Before each Print call, the
' row's amount, letter and due date are copied into shared ClassCon fields.
' FrmPrintBill.Insert_Multi_Bill runs once, after the loop. Other buttons open dialogs to edit the
' checked amounts or the selected row's date, and Ctrl+A or Ctrl+Z checks or unchecks every row.
Imports System.Drawing.Printing

Public Class FrmMultiBill
    Private Sub BtnPrint_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnPrint.Click
        If My.Settings.multi_bill = Nothing Then
            MsgBox("Version 'Multiple lettres de change' n'est pas activée", MsgBoxStyle.Exclamation, My.Application.Info.Title)
            Return
        End If
        ' The empty branch lets the code go on only when the difference is blank or exactly
        ' "0,000" (comma decimal, three places). Any other text means the amounts do not balance.
        If LblDiff.Text = Nothing Or LblDiff.Text = "0,000" Then
        Else
            MsgBox("Vérifier les montants", MsgBoxStyle.Information, My.Application.Info.Title)
            Return
        End If
        If MsgBox("Etes-vous sûr que vous voulez imprimer les lettres de change ?", MsgBoxStyle.Question + MsgBoxStyle.YesNo, My.Application.Info.Title) = MsgBoxResult.Yes Then
            Try
                ' The message dialog appears only when no bill message is saved yet.
                If My.Settings.bill_message = Nothing Then
                    FrmMessage.ShowDialog()
                End If
                For Each Item As ListViewItem In LVMultiBill.Items
                    ' Sub-items 0, 1 and 2 are read as amount, letter and due date. They go into
                    ' ClassCon before this row's Print call, so they change on every pass.
                    ClassCon.StrMnt = Item.SubItems(0).Text
                    ClassCon.StrLetter = Item.SubItems(1).Text
                    ClassCon.StrDateEch = Item.SubItems(2).Text
                    Dim StdPrtControler As New StandardPrintController
                    FrmPrintBill.PrintMultiBill.PrintController = StdPrtControler
                    FrmPrintBill.PrintMultiBill.PrinterSettings.PrinterName = My.Settings.printer_default
                    Dim Psize As New PaperSize
                    Psize.PaperName = PaperKind.MonarchEnvelope
                    FrmPrintBill.PrintMultiBill.PrinterSettings.DefaultPageSettings.PaperSize = Psize
                    FrmPrintBill.PrintMultiBill.DefaultPageSettings.Landscape = True
                    FrmPrintBill.PrintMultiBill.Print()
                Next
                ' This call is reached only if every Print succeeded. An exception skips both the
                ' insert and the close, and the form stays open after the message.
                FrmPrintBill.Insert_Multi_Bill()
                Me.Close()
            Catch ex As Exception
                MsgBox(ex.Message, MsgBoxStyle.Information, My.Application.Info.Title)
            End Try
        Else
            Return
        End If
    End Sub
    Private Sub BtnExit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnExit.Click
        Me.Close()
    End Sub
    Private Sub Form_Activated_Deactivate(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Deactivate, Me.Activated
        'Reduce allocated RAM space by program
        Try
            Reduce_RAM_Memory.SaveMemory()
        Catch ex As Exception

        End Try
    End Sub
    Private Sub BtnEdit_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEdit.Click
        ' The loop only tests whether any row is checked. The dialog opens once, on the first
        ' checked row, and the prompt is reached only when none is checked.
        For Each Item As ListViewItem In LVMultiBill.CheckedItems
            FrmMntMultiBill.ShowDialog()
            Return
        Next
        MsgBox("Sélectionner les éléments", MsgBoxStyle.Information, My.Application.Info.Title)
    End Sub
    Private Sub LblDiff_TextChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles LblDiff.TextChanged
        ' The label shows only while the amounts differ, using the same test as the print check.
        If LblDiff.Text = Nothing Or LblDiff.Text = "0,000" Then
            LblDiff.Hide()
            Exit Sub
        End If
        LblDiff.Show()
    End Sub
    Private Sub FrmMultiBill_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Clearing the text on close fires TextChanged, which hides the label.
        LblDiff.Text = Nothing
    End Sub
    Private Sub BtnEditDate_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles BtnEditDate.Click
        Try
            ' With no row selected, SelectedIndices(0) throws ArgumentOutOfRangeException. The
            ' handler below turns that into a prompt.
            FrmEditDate.DTP.Value = CDate(LVMultiBill.Items(LVMultiBill.SelectedIndices(0)).SubItems(2).Text)
            FrmEditDate.ShowDialog()
        Catch ex As Exception
            If TypeOf ex Is ArgumentOutOfRangeException Then
                MsgBox("Selectionner la date à modifier", MsgBoxStyle.Critical, My.Application.Info.Title)
            Else
                MsgBox(ex.Message, MsgBoxStyle.Critical, My.Application.Info.Title)
            End If
        End Try
    End Sub
    Private Sub FrmMultiBill_KeyDown(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyEventArgs) Handles Me.KeyDown
        ' Ctrl+A checks every row and Ctrl+Z unchecks every row.
        If e.Control And e.KeyCode = Keys.A Then
            For Each Item As ListViewItem In LVMultiBill.Items
                Item.Checked = True
            Next
        ElseIf e.Control And e.KeyCode = Keys.Z Then
            For Each Item As ListViewItem In LVMultiBill.Items
                Item.Checked = False
            Next
        End If
    End Sub
End Class
