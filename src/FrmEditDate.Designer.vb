<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmEditDate
    Inherits System.Windows.Forms.Form

    'Form remplace la méthode Dispose pour nettoyer la liste des composants.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Requise par le Concepteur Windows Form
    Private components As System.ComponentModel.IContainer

    'REMARQUE : la procédure suivante est requise par le Concepteur Windows Form
    'Elle peut être modifiée à l'aide du Concepteur Windows Form.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.DTP = New System.Windows.Forms.DateTimePicker()
        Me.LblEch = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnValider = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'DTP
        '
        Me.DTP.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DTP.Location = New System.Drawing.Point(121, 10)
        Me.DTP.Name = "DTP"
        Me.DTP.Size = New System.Drawing.Size(289, 25)
        Me.DTP.TabIndex = 9
        '
        'LblEch
        '
        Me.LblEch.AutoSize = True
        Me.LblEch.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEch.Location = New System.Drawing.Point(12, 14)
        Me.LblEch.Name = "LblEch"
        Me.LblEch.Size = New System.Drawing.Size(100, 17)
        Me.LblEch.TabIndex = 8
        Me.LblEch.Text = "&Date Échéance :"
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = Global.PrintBill.My.Resources.Resources.exit16
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.Location = New System.Drawing.Point(325, 44)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(85, 25)
        Me.BtnExit.TabIndex = 11
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnValider
        '
        Me.BtnValider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValider.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValider.Image = Global.PrintBill.My.Resources.Resources.valider16
        Me.BtnValider.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValider.Location = New System.Drawing.Point(234, 44)
        Me.BtnValider.Name = "BtnValider"
        Me.BtnValider.Size = New System.Drawing.Size(85, 25)
        Me.BtnValider.TabIndex = 10
        Me.BtnValider.Text = "&OK"
        Me.BtnValider.UseVisualStyleBackColor = True
        '
        'FrmEditDate
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(420, 77)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnValider)
        Me.Controls.Add(Me.DTP)
        Me.Controls.Add(Me.LblEch)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmEditDate"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Date Échéance"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents DTP As System.Windows.Forms.DateTimePicker
    Friend WithEvents LblEch As System.Windows.Forms.Label
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnValider As System.Windows.Forms.Button
End Class
