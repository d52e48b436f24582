<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmMultiBill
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmMultiBill))
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.LVMultiBill = New System.Windows.Forms.ListView()
        Me.ColumnHeader1 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader2 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ColumnHeader3 = CType(New System.Windows.Forms.ColumnHeader(), System.Windows.Forms.ColumnHeader)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TxtMnt = New System.Windows.Forms.Label()
        Me.TxtDate = New System.Windows.Forms.Label()
        Me.LblMnt = New System.Windows.Forms.Label()
        Me.LblDate = New System.Windows.Forms.Label()
        Me.TxtBeneficiaire = New System.Windows.Forms.Label()
        Me.LblBenifClt = New System.Windows.Forms.Label()
        Me.TxtAgency = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.TxtComment = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.BtnEdit = New System.Windows.Forms.Button()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.LblDiff = New System.Windows.Forms.Label()
        Me.BtnEditDate = New System.Windows.Forms.Button()
        Me.LblInfos = New System.Windows.Forms.Label()
        Me.GroupBox3.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.LVMultiBill)
        Me.GroupBox3.Location = New System.Drawing.Point(9, 5)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(676, 290)
        Me.GroupBox3.TabIndex = 702
        Me.GroupBox3.TabStop = False
        '
        'LVMultiBill
        '
        Me.LVMultiBill.BackColor = System.Drawing.Color.White
        Me.LVMultiBill.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LVMultiBill.CheckBoxes = True
        Me.LVMultiBill.Columns.AddRange(New System.Windows.Forms.ColumnHeader() {Me.ColumnHeader1, Me.ColumnHeader2, Me.ColumnHeader3})
        Me.LVMultiBill.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LVMultiBill.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LVMultiBill.ForeColor = System.Drawing.Color.Black
        Me.LVMultiBill.FullRowSelect = True
        Me.LVMultiBill.GridLines = True
        Me.LVMultiBill.HideSelection = False
        Me.LVMultiBill.Location = New System.Drawing.Point(3, 16)
        Me.LVMultiBill.MultiSelect = False
        Me.LVMultiBill.Name = "LVMultiBill"
        Me.LVMultiBill.Size = New System.Drawing.Size(670, 271)
        Me.LVMultiBill.SmallImageList = Me.ImageList1
        Me.LVMultiBill.TabIndex = 683
        Me.LVMultiBill.TileSize = New System.Drawing.Size(1, 1)
        Me.LVMultiBill.UseCompatibleStateImageBehavior = False
        Me.LVMultiBill.View = System.Windows.Forms.View.Details
        '
        'ColumnHeader1
        '
        Me.ColumnHeader1.Text = "Montant"
        Me.ColumnHeader1.Width = 100
        '
        'ColumnHeader2
        '
        Me.ColumnHeader2.Text = "Lettre"
        Me.ColumnHeader2.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader2.Width = 430
        '
        'ColumnHeader3
        '
        Me.ColumnHeader3.Text = "Date Échéance"
        Me.ColumnHeader3.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        Me.ColumnHeader3.Width = 120
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "bill32.png")
        '
        'TxtMnt
        '
        Me.TxtMnt.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtMnt.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMnt.ForeColor = System.Drawing.Color.Black
        Me.TxtMnt.Location = New System.Drawing.Point(115, 302)
        Me.TxtMnt.Name = "TxtMnt"
        Me.TxtMnt.Size = New System.Drawing.Size(195, 22)
        Me.TxtMnt.TabIndex = 786
        Me.TxtMnt.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtDate
        '
        Me.TxtDate.BackColor = System.Drawing.Color.White
        Me.TxtDate.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDate.ForeColor = System.Drawing.Color.Black
        Me.TxtDate.Location = New System.Drawing.Point(422, 302)
        Me.TxtDate.Name = "TxtDate"
        Me.TxtDate.Size = New System.Drawing.Size(263, 22)
        Me.TxtDate.TabIndex = 787
        Me.TxtDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblMnt
        '
        Me.LblMnt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblMnt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMnt.ForeColor = System.Drawing.Color.Black
        Me.LblMnt.Location = New System.Drawing.Point(9, 302)
        Me.LblMnt.Name = "LblMnt"
        Me.LblMnt.Size = New System.Drawing.Size(100, 22)
        Me.LblMnt.TabIndex = 784
        Me.LblMnt.Text = "&Montant Global"
        Me.LblMnt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblDate
        '
        Me.LblDate.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblDate.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDate.ForeColor = System.Drawing.Color.Black
        Me.LblDate.Location = New System.Drawing.Point(316, 302)
        Me.LblDate.Name = "LblDate"
        Me.LblDate.Size = New System.Drawing.Size(100, 22)
        Me.LblDate.TabIndex = 785
        Me.LblDate.Text = "&Date"
        Me.LblDate.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtBeneficiaire
        '
        Me.TxtBeneficiaire.BackColor = System.Drawing.Color.White
        Me.TxtBeneficiaire.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtBeneficiaire.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtBeneficiaire.ForeColor = System.Drawing.Color.Black
        Me.TxtBeneficiaire.Location = New System.Drawing.Point(115, 331)
        Me.TxtBeneficiaire.Name = "TxtBeneficiaire"
        Me.TxtBeneficiaire.Size = New System.Drawing.Size(570, 22)
        Me.TxtBeneficiaire.TabIndex = 789
        Me.TxtBeneficiaire.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'LblBenifClt
        '
        Me.LblBenifClt.BackColor = System.Drawing.Color.LightSteelBlue
        Me.LblBenifClt.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblBenifClt.ForeColor = System.Drawing.Color.Black
        Me.LblBenifClt.Location = New System.Drawing.Point(9, 331)
        Me.LblBenifClt.Name = "LblBenifClt"
        Me.LblBenifClt.Size = New System.Drawing.Size(100, 22)
        Me.LblBenifClt.TabIndex = 788
        Me.LblBenifClt.Text = "&Bénéficiaire"
        Me.LblBenifClt.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtAgency
        '
        Me.TxtAgency.BackColor = System.Drawing.Color.White
        Me.TxtAgency.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtAgency.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAgency.ForeColor = System.Drawing.Color.Black
        Me.TxtAgency.Location = New System.Drawing.Point(115, 360)
        Me.TxtAgency.Name = "TxtAgency"
        Me.TxtAgency.Size = New System.Drawing.Size(570, 22)
        Me.TxtAgency.TabIndex = 791
        Me.TxtAgency.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label3
        '
        Me.Label3.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(9, 360)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(100, 22)
        Me.Label3.TabIndex = 790
        Me.Label3.Text = "&Agence"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TxtComment
        '
        Me.TxtComment.BackColor = System.Drawing.Color.White
        Me.TxtComment.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtComment.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtComment.ForeColor = System.Drawing.Color.Black
        Me.TxtComment.Location = New System.Drawing.Point(115, 389)
        Me.TxtComment.Name = "TxtComment"
        Me.TxtComment.Size = New System.Drawing.Size(570, 22)
        Me.TxtComment.TabIndex = 793
        Me.TxtComment.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label5
        '
        Me.Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(9, 389)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(100, 22)
        Me.Label5.TabIndex = 792
        Me.Label5.Text = "&Commentaire"
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Image = Global.PrintBill.My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(595, 419)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(90, 45)
        Me.BtnExit.TabIndex = 795
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'BtnEdit
        '
        Me.BtnEdit.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnEdit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnEdit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEdit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEdit.Image = Global.PrintBill.My.Resources.Resources.amount32
        Me.BtnEdit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnEdit.Location = New System.Drawing.Point(9, 419)
        Me.BtnEdit.Name = "BtnEdit"
        Me.BtnEdit.Size = New System.Drawing.Size(180, 45)
        Me.BtnEdit.TabIndex = 796
        Me.BtnEdit.Text = "&Modifier le montant"
        Me.BtnEdit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnEdit.UseVisualStyleBackColor = False
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.LightBlue
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrint.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Image = Global.PrintBill.My.Resources.Resources.print32
        Me.BtnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnPrint.Location = New System.Drawing.Point(481, 419)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(108, 45)
        Me.BtnPrint.TabIndex = 794
        Me.BtnPrint.Text = "&Imprimer"
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'LblDiff
        '
        Me.LblDiff.BackColor = System.Drawing.Color.Transparent
        Me.LblDiff.Font = New System.Drawing.Font("Tahoma", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDiff.ForeColor = System.Drawing.Color.Red
        Me.LblDiff.Location = New System.Drawing.Point(196, 419)
        Me.LblDiff.Name = "LblDiff"
        Me.LblDiff.Size = New System.Drawing.Size(117, 45)
        Me.LblDiff.TabIndex = 797
        Me.LblDiff.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.LblDiff.Visible = False
        '
        'BtnEditDate
        '
        Me.BtnEditDate.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnEditDate.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnEditDate.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnEditDate.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnEditDate.Image = Global.PrintBill.My.Resources.Resources.date32
        Me.BtnEditDate.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnEditDate.Location = New System.Drawing.Point(320, 419)
        Me.BtnEditDate.Name = "BtnEditDate"
        Me.BtnEditDate.Size = New System.Drawing.Size(155, 45)
        Me.BtnEditDate.TabIndex = 798
        Me.BtnEditDate.Text = "&Modifier la date"
        Me.BtnEditDate.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnEditDate.UseVisualStyleBackColor = False
        '
        'LblInfos
        '
        Me.LblInfos.AutoSize = True
        Me.LblInfos.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInfos.ForeColor = System.Drawing.Color.Green
        Me.LblInfos.Location = New System.Drawing.Point(438, 471)
        Me.LblInfos.Name = "LblInfos"
        Me.LblInfos.Size = New System.Drawing.Size(247, 30)
        Me.LblInfos.TabIndex = 799
        Me.LblInfos.Text = "Ctrl + A = Sélectionner tous les éléments" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "Ctrl + Z = Désélectionner tous l" & _
            "es éléments" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        '
        'FrmMultiBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(694, 508)
        Me.Controls.Add(Me.LblInfos)
        Me.Controls.Add(Me.BtnEditDate)
        Me.Controls.Add(Me.LblDiff)
        Me.Controls.Add(Me.BtnEdit)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.TxtComment)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.TxtAgency)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TxtBeneficiaire)
        Me.Controls.Add(Me.LblBenifClt)
        Me.Controls.Add(Me.TxtMnt)
        Me.Controls.Add(Me.TxtDate)
        Me.Controls.Add(Me.LblMnt)
        Me.Controls.Add(Me.LblDate)
        Me.Controls.Add(Me.GroupBox3)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmMultiBill"
        Me.ShowIcon = False
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lettres de change"
        Me.GroupBox3.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents LVMultiBill As System.Windows.Forms.ListView
    Friend WithEvents ColumnHeader1 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader2 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ColumnHeader3 As System.Windows.Forms.ColumnHeader
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TxtMnt As System.Windows.Forms.Label
    Friend WithEvents TxtDate As System.Windows.Forms.Label
    Friend WithEvents LblMnt As System.Windows.Forms.Label
    Friend WithEvents LblDate As System.Windows.Forms.Label
    Friend WithEvents TxtBeneficiaire As System.Windows.Forms.Label
    Friend WithEvents LblBenifClt As System.Windows.Forms.Label
    Friend WithEvents TxtAgency As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TxtComment As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnPrint As System.Windows.Forms.Button
    Friend WithEvents BtnEdit As System.Windows.Forms.Button
    Friend WithEvents LblDiff As System.Windows.Forms.Label
    Friend WithEvents BtnEditDate As System.Windows.Forms.Button
    Friend WithEvents LblInfos As System.Windows.Forms.Label
End Class
