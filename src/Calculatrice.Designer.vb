<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Calculatrice
    Inherits System.Windows.Forms.Form

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LblCalcul = New System.Windows.Forms.Label()
        Me.TxtCalcul = New System.Windows.Forms.TextBox()
        Me.LblRes = New System.Windows.Forms.Label()
        Me.LblResultat = New System.Windows.Forms.Label()
        Me.BtnCalculer = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'LblCalcul
        '
        Me.LblCalcul.AutoSize = True
        Me.LblCalcul.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCalcul.Location = New System.Drawing.Point(12, 15)
        Me.LblCalcul.Name = "LblCalcul"
        Me.LblCalcul.Size = New System.Drawing.Size(52, 17)
        Me.LblCalcul.TabIndex = 0
        Me.LblCalcul.Text = "&Calcul :"
        '
        'TxtCalcul
        '
        Me.TxtCalcul.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtCalcul.Location = New System.Drawing.Point(96, 12)
        Me.TxtCalcul.Name = "TxtCalcul"
        Me.TxtCalcul.Size = New System.Drawing.Size(285, 25)
        Me.TxtCalcul.TabIndex = 1
        '
        'LblRes
        '
        Me.LblRes.AutoSize = True
        Me.LblRes.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRes.Location = New System.Drawing.Point(12, 47)
        Me.LblRes.Name = "LblRes"
        Me.LblRes.Size = New System.Drawing.Size(64, 17)
        Me.LblRes.TabIndex = 2
        Me.LblRes.Text = "Résultat :"
        '
        'LblResultat
        '
        Me.LblResultat.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.LblResultat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblResultat.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblResultat.Location = New System.Drawing.Point(96, 43)
        Me.LblResultat.Name = "LblResultat"
        Me.LblResultat.Size = New System.Drawing.Size(285, 25)
        Me.LblResultat.TabIndex = 3
        Me.LblResultat.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'BtnCalculer
        '
        Me.BtnCalculer.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnCalculer.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnCalculer.Image = Global.PrintBill.My.Resources.Resources.valider16
        Me.BtnCalculer.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnCalculer.Location = New System.Drawing.Point(205, 77)
        Me.BtnCalculer.Name = "BtnCalculer"
        Me.BtnCalculer.Size = New System.Drawing.Size(85, 25)
        Me.BtnCalculer.TabIndex = 4
        Me.BtnCalculer.Text = "C&alculer"
        Me.BtnCalculer.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnCalculer.UseVisualStyleBackColor = True
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = Global.PrintBill.My.Resources.Resources.exit16
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.Location = New System.Drawing.Point(296, 77)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(85, 25)
        Me.BtnExit.TabIndex = 5
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'Calculatrice
        '
        Me.AcceptButton = Me.BtnCalculer
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(393, 112)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnCalculer)
        Me.Controls.Add(Me.LblResultat)
        Me.Controls.Add(Me.LblRes)
        Me.Controls.Add(Me.TxtCalcul)
        Me.Controls.Add(Me.LblCalcul)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Calculatrice"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Calculatrice"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LblCalcul As System.Windows.Forms.Label
    Friend WithEvents TxtCalcul As System.Windows.Forms.TextBox
    Friend WithEvents LblRes As System.Windows.Forms.Label
    Friend WithEvents LblResultat As System.Windows.Forms.Label
    Friend WithEvents BtnCalculer As System.Windows.Forms.Button
    Friend WithEvents BtnExit As System.Windows.Forms.Button
End Class
