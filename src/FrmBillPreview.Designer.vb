<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBillPreview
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
        Me.PnlBill = New System.Windows.Forms.Panel()
        Me.LblVille = New System.Windows.Forms.Label()
        Me.LblDateEch = New System.Windows.Forms.Label()
        Me.LblDate = New System.Windows.Forms.Label()
        Me.LblRIB = New System.Windows.Forms.Label()
        Me.LblMontant = New System.Windows.Forms.Label()
        Me.LblTier = New System.Windows.Forms.Label()
        Me.LblTier2 = New System.Windows.Forms.Label()
        Me.LblMontant2 = New System.Windows.Forms.Label()
        Me.LblMontantLetter = New System.Windows.Forms.Label()
        Me.LblVille2 = New System.Windows.Forms.Label()
        Me.LblDate2 = New System.Windows.Forms.Label()
        Me.LblDateEch2 = New System.Windows.Forms.Label()
        Me.LblLibSoc = New System.Windows.Forms.Label()
        Me.LblDevise = New System.Windows.Forms.Label()
        Me.LblRIB2 = New System.Windows.Forms.Label()
        Me.LblLibAgc = New System.Windows.Forms.Label()
        Me.LblAdrAgc = New System.Windows.Forms.Label()
        Me.LblLibSoc2 = New System.Windows.Forms.Label()
        Me.LblAdrSoc = New System.Windows.Forms.Label()
        Me.LblAval = New System.Windows.Forms.Label()
        Me.LblCinAval = New System.Windows.Forms.Label()
        Me.LblAdresseAval = New System.Windows.Forms.Label()
        Me.LblMsg = New System.Windows.Forms.Label()
        Me.BtnClose = New System.Windows.Forms.Button()
        Me.PnlBill.SuspendLayout()
        Me.SuspendLayout()
        '
        'PnlBill
        '
        Me.PnlBill.BackColor = System.Drawing.Color.White
        Me.PnlBill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlBill.Controls.Add(Me.LblMontant)
        Me.PnlBill.Controls.Add(Me.LblMontant2)
        Me.PnlBill.Controls.Add(Me.LblVille)
        Me.PnlBill.Controls.Add(Me.LblDateEch)
        Me.PnlBill.Controls.Add(Me.LblDate)
        Me.PnlBill.Controls.Add(Me.LblRIB)
        Me.PnlBill.Controls.Add(Me.LblTier)
        Me.PnlBill.Controls.Add(Me.LblTier2)
        Me.PnlBill.Controls.Add(Me.LblMontantLetter)
        Me.PnlBill.Controls.Add(Me.LblVille2)
        Me.PnlBill.Controls.Add(Me.LblDate2)
        Me.PnlBill.Controls.Add(Me.LblDateEch2)
        Me.PnlBill.Controls.Add(Me.LblLibSoc)
        Me.PnlBill.Controls.Add(Me.LblDevise)
        Me.PnlBill.Controls.Add(Me.LblRIB2)
        Me.PnlBill.Controls.Add(Me.LblLibAgc)
        Me.PnlBill.Controls.Add(Me.LblAdrAgc)
        Me.PnlBill.Controls.Add(Me.LblLibSoc2)
        Me.PnlBill.Controls.Add(Me.LblAdrSoc)
        Me.PnlBill.Controls.Add(Me.LblAval)
        Me.PnlBill.Controls.Add(Me.LblCinAval)
        Me.PnlBill.Controls.Add(Me.LblAdresseAval)
        Me.PnlBill.Controls.Add(Me.LblMsg)
        Me.PnlBill.Location = New System.Drawing.Point(7, 7)
        Me.PnlBill.Name = "PnlBill"
        Me.PnlBill.Size = New System.Drawing.Size(640, 400)
        Me.PnlBill.TabIndex = 1
        '
        'LblVille
        '
        Me.LblVille.AutoSize = True
        Me.LblVille.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblVille.Location = New System.Drawing.Point(340, 20)
        Me.LblVille.Name = "LblVille"
        Me.LblVille.Size = New System.Drawing.Size(0, 13)
        Me.LblVille.TabIndex = 0
        '
        'LblDateEch
        '
        Me.LblDateEch.AutoSize = True
        Me.LblDateEch.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblDateEch.Location = New System.Drawing.Point(210, 40)
        Me.LblDateEch.Name = "LblDateEch"
        Me.LblDateEch.Size = New System.Drawing.Size(0, 13)
        Me.LblDateEch.TabIndex = 1
        '
        'LblDate
        '
        Me.LblDate.AutoSize = True
        Me.LblDate.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblDate.Location = New System.Drawing.Point(340, 40)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(0, 13)
        Me.LblDate.TabIndex = 2
        '
        'LblRIB
        '
        Me.LblRIB.AutoSize = True
        Me.LblRIB.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblRIB.Location = New System.Drawing.Point(195, 75)
        Me.LblRIB.Name = "LblRIB"
        Me.LblRIB.Size = New System.Drawing.Size(0, 13)
        Me.LblRIB.TabIndex = 3
        '
        'LblMontant
        '
        Me.LblMontant.AutoSize = True
        Me.LblMontant.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMontant.Location = New System.Drawing.Point(270, 75)
        Me.LblMontant.Name = "LblMontant"
        Me.LblMontant.Size = New System.Drawing.Size(0, 13)
        Me.LblMontant.TabIndex = 4
        '
        'LblTier
        '
        Me.LblTier.AutoSize = True
        Me.LblTier.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblTier.Location = New System.Drawing.Point(25, 125)
        Me.LblTier.Name = "LblTier"
        Me.LblTier.Size = New System.Drawing.Size(0, 13)
        Me.LblTier.TabIndex = 5
        '
        'LblTier2
        '
        Me.LblTier2.AutoSize = True
        Me.LblTier2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblTier2.Location = New System.Drawing.Point(190, 140)
        Me.LblTier2.Name = "LblTier2"
        Me.LblTier2.Size = New System.Drawing.Size(0, 13)
        Me.LblTier2.TabIndex = 6
        '
        'LblMontant2
        '
        Me.LblMontant2.AutoSize = True
        Me.LblMontant2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMontant2.Location = New System.Drawing.Point(270, 130)
        Me.LblMontant2.Name = "LblMontant2"
        Me.LblMontant2.Size = New System.Drawing.Size(0, 13)
        Me.LblMontant2.TabIndex = 7
        '
        'LblMontantLetter
        '
        Me.LblMontantLetter.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMontantLetter.Location = New System.Drawing.Point(20, 165)
        Me.LblMontantLetter.Name = "LblMontantLetter"
        Me.LblMontantLetter.Size = New System.Drawing.Size(600, 30)
        Me.LblMontantLetter.TabIndex = 8
        '
        'LblVille2
        '
        Me.LblVille2.AutoSize = True
        Me.LblVille2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblVille2.Location = New System.Drawing.Point(30, 200)
        Me.LblVille2.Name = "LblVille2"
        Me.LblVille2.Size = New System.Drawing.Size(0, 13)
        Me.LblVille2.TabIndex = 9
        '
        'LblDate2
        '
        Me.LblDate2.AutoSize = True
        Me.LblDate2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblDate2.Location = New System.Drawing.Point(120, 200)
        Me.LblDate2.Name = "LblDate2"
        Me.LblDate2.Size = New System.Drawing.Size(0, 13)
        Me.LblDate2.TabIndex = 10
        '
        'LblDateEch2
        '
        Me.LblDateEch2.AutoSize = True
        Me.LblDateEch2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblDateEch2.Location = New System.Drawing.Point(220, 200)
        Me.LblDateEch2.Name = "LblDateEch2"
        Me.LblDateEch2.Size = New System.Drawing.Size(0, 13)
        Me.LblDateEch2.TabIndex = 11
        '
        'LblLibSoc
        '
        Me.LblLibSoc.AutoSize = True
        Me.LblLibSoc.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblLibSoc.Location = New System.Drawing.Point(340, 200)
        Me.LblLibSoc.Name = "LblLibSoc"
        Me.LblLibSoc.Size = New System.Drawing.Size(0, 13)
        Me.LblLibSoc.TabIndex = 12
        '
        'LblDevise
        '
        Me.LblDevise.AutoSize = True
        Me.LblDevise.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblDevise.Location = New System.Drawing.Point(330, 225)
        Me.LblDevise.Name = "LblDevise"
        Me.LblDevise.Size = New System.Drawing.Size(0, 13)
        Me.LblDevise.TabIndex = 13
        '
        'LblRIB2
        '
        Me.LblRIB2.AutoSize = True
        Me.LblRIB2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblRIB2.Location = New System.Drawing.Point(25, 245)
        Me.LblRIB2.Name = "LblRIB2"
        Me.LblRIB2.Size = New System.Drawing.Size(0, 13)
        Me.LblRIB2.TabIndex = 14
        '
        'LblLibAgc
        '
        Me.LblLibAgc.AutoSize = True
        Me.LblLibAgc.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblLibAgc.Location = New System.Drawing.Point(465, 245)
        Me.LblLibAgc.Name = "LblLibAgc"
        Me.LblLibAgc.Size = New System.Drawing.Size(0, 13)
        Me.LblLibAgc.TabIndex = 15
        '
        'LblAdrAgc
        '
        Me.LblAdrAgc.AutoSize = True
        Me.LblAdrAgc.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblAdrAgc.Location = New System.Drawing.Point(465, 265)
        Me.LblAdrAgc.Name = "LblAdrAgc"
        Me.LblAdrAgc.Size = New System.Drawing.Size(0, 13)
        Me.LblAdrAgc.TabIndex = 16
        '
        'LblLibSoc2
        '
        Me.LblLibSoc2.AutoSize = True
        Me.LblLibSoc2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblLibSoc2.Location = New System.Drawing.Point(307, 270)
        Me.LblLibSoc2.Name = "LblLibSoc2"
        Me.LblLibSoc2.Size = New System.Drawing.Size(0, 13)
        Me.LblLibSoc2.TabIndex = 17
        '
        'LblAdrSoc
        '
        Me.LblAdrSoc.AutoSize = True
        Me.LblAdrSoc.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblAdrSoc.Location = New System.Drawing.Point(307, 290)
        Me.LblAdrSoc.Name = "LblAdrSoc"
        Me.LblAdrSoc.Size = New System.Drawing.Size(0, 13)
        Me.LblAdrSoc.TabIndex = 18
        '
        'LblAval
        '
        Me.LblAval.AutoSize = True
        Me.LblAval.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblAval.Location = New System.Drawing.Point(170, 295)
        Me.LblAval.Name = "LblAval"
        Me.LblAval.Size = New System.Drawing.Size(0, 13)
        Me.LblAval.TabIndex = 19
        '
        'LblCinAval
        '
        Me.LblCinAval.AutoSize = True
        Me.LblCinAval.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblCinAval.Location = New System.Drawing.Point(170, 313)
        Me.LblCinAval.Name = "LblCinAval"
        Me.LblCinAval.Size = New System.Drawing.Size(0, 13)
        Me.LblCinAval.TabIndex = 20
        '
        'LblAdresseAval
        '
        Me.LblAdresseAval.AutoSize = True
        Me.LblAdresseAval.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblAdresseAval.Location = New System.Drawing.Point(170, 327)
        Me.LblAdresseAval.Name = "LblAdresseAval"
        Me.LblAdresseAval.Size = New System.Drawing.Size(0, 13)
        Me.LblAdresseAval.TabIndex = 21
        '
        'LblMsg
        '
        Me.LblMsg.AutoSize = True
        Me.LblMsg.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.LblMsg.Location = New System.Drawing.Point(30, 365)
        Me.LblMsg.Name = "LblMsg"
        Me.LblMsg.Size = New System.Drawing.Size(0, 13)
        Me.LblMsg.TabIndex = 22
        '
        'BtnClose
        '
        Me.BtnClose.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnClose.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnClose.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnClose.Image = Global.PrintBill.My.Resources.Resources.exit16
        Me.BtnClose.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnClose.Location = New System.Drawing.Point(562, 413)
        Me.BtnClose.Name = "BtnClose"
        Me.BtnClose.Size = New System.Drawing.Size(85, 25)
        Me.BtnClose.TabIndex = 0
        Me.BtnClose.Text = "&Fermer"
        Me.BtnClose.UseVisualStyleBackColor = True
        '
        'FrmBillPreview
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnClose
        Me.ClientSize = New System.Drawing.Size(654, 445)
        Me.Controls.Add(Me.BtnClose)
        Me.Controls.Add(Me.PnlBill)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmBillPreview"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Aperçu de la lettre de change"
        Me.PnlBill.ResumeLayout(False)
        Me.PnlBill.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents PnlBill As System.Windows.Forms.Panel
    Friend WithEvents LblVille As System.Windows.Forms.Label
    Friend WithEvents LblDateEch As System.Windows.Forms.Label
    Friend WithEvents LblDate As System.Windows.Forms.Label
    Friend WithEvents LblRIB As System.Windows.Forms.Label
    Friend WithEvents LblMontant As System.Windows.Forms.Label
    Friend WithEvents LblTier As System.Windows.Forms.Label
    Friend WithEvents LblTier2 As System.Windows.Forms.Label
    Friend WithEvents LblMontant2 As System.Windows.Forms.Label
    Friend WithEvents LblMontantLetter As System.Windows.Forms.Label
    Friend WithEvents LblVille2 As System.Windows.Forms.Label
    Friend WithEvents LblDate2 As System.Windows.Forms.Label
    Friend WithEvents LblDateEch2 As System.Windows.Forms.Label
    Friend WithEvents LblLibSoc As System.Windows.Forms.Label
    Friend WithEvents LblDevise As System.Windows.Forms.Label
    Friend WithEvents LblRIB2 As System.Windows.Forms.Label
    Friend WithEvents LblLibAgc As System.Windows.Forms.Label
    Friend WithEvents LblAdrAgc As System.Windows.Forms.Label
    Friend WithEvents LblLibSoc2 As System.Windows.Forms.Label
    Friend WithEvents LblAdrSoc As System.Windows.Forms.Label
    Friend WithEvents LblAval As System.Windows.Forms.Label
    Friend WithEvents LblCinAval As System.Windows.Forms.Label
    Friend WithEvents LblAdresseAval As System.Windows.Forms.Label
    Friend WithEvents LblMsg As System.Windows.Forms.Label
    Friend WithEvents BtnClose As System.Windows.Forms.Button
End Class
