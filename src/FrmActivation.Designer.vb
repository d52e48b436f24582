<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmActivation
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
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.TxtKey = New System.Windows.Forms.TextBox()
        Me.LblKey = New System.Windows.Forms.Label()
        Me.PnlFoot = New System.Windows.Forms.Panel()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnValider = New System.Windows.Forms.Button()
        Me.Panel1.SuspendLayout()
        Me.PnlFoot.SuspendLayout()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.SystemColors.Control
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Panel1.Controls.Add(Me.TxtKey)
        Me.Panel1.Controls.Add(Me.LblKey)
        Me.Panel1.Location = New System.Drawing.Point(7, 7)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(330, 38)
        Me.Panel1.TabIndex = 0
        '
        'TxtKey
        '
        Me.TxtKey.BackColor = System.Drawing.Color.White
        Me.TxtKey.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TxtKey.ForeColor = System.Drawing.Color.Black
        Me.TxtKey.Location = New System.Drawing.Point(121, 7)
        Me.TxtKey.MaxLength = 25
        Me.TxtKey.Name = "TxtKey"
        Me.TxtKey.Size = New System.Drawing.Size(200, 21)
        Me.TxtKey.TabIndex = 1
        Me.TxtKey.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblKey
        '
        Me.LblKey.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblKey.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.LblKey.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblKey.ForeColor = System.Drawing.Color.Black
        Me.LblKey.Location = New System.Drawing.Point(4, 7)
        Me.LblKey.Name = "LblKey"
        Me.LblKey.Size = New System.Drawing.Size(113, 21)
        Me.LblKey.TabIndex = 0
        Me.LblKey.Text = "&Clé de produit :"
        Me.LblKey.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PnlFoot
        '
        Me.PnlFoot.BackColor = System.Drawing.SystemColors.Control
        Me.PnlFoot.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlFoot.Controls.Add(Me.BtnExit)
        Me.PnlFoot.Controls.Add(Me.BtnValider)
        Me.PnlFoot.Location = New System.Drawing.Point(7, 51)
        Me.PnlFoot.Name = "PnlFoot"
        Me.PnlFoot.Size = New System.Drawing.Size(330, 47)
        Me.PnlFoot.TabIndex = 1
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = Global.PrintBill.My.Resources.Resources.exit16
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.Location = New System.Drawing.Point(165, 9)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(85, 25)
        Me.BtnExit.TabIndex = 1
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnValider
        '
        Me.BtnValider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValider.Enabled = False
        Me.BtnValider.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValider.Image = Global.PrintBill.My.Resources.Resources.valider16
        Me.BtnValider.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnValider.Location = New System.Drawing.Point(74, 9)
        Me.BtnValider.Name = "BtnValider"
        Me.BtnValider.Size = New System.Drawing.Size(85, 25)
        Me.BtnValider.TabIndex = 0
        Me.BtnValider.Text = "&OK"
        Me.BtnValider.UseVisualStyleBackColor = True
        '
        'FrmActivation
        '
        Me.AcceptButton = Me.BtnValider
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(346, 104)
        Me.Controls.Add(Me.PnlFoot)
        Me.Controls.Add(Me.Panel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmActivation"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Activation"
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        Me.PnlFoot.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents TxtKey As System.Windows.Forms.TextBox
    Friend WithEvents LblKey As System.Windows.Forms.Label
    Friend WithEvents PnlFoot As System.Windows.Forms.Panel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnValider As System.Windows.Forms.Button
End Class
