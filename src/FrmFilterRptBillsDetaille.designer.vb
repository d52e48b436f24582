<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFilterRptBillsDetaille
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
        Me.components = New System.ComponentModel.Container


        Dim Label5 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFilterRptBillsDetaille))
        Me.BtnExit = New System.Windows.Forms.Button
        Me.BtnValider = New System.Windows.Forms.Button
        Me.Label4 = New System.Windows.Forms.Label
        Me.CmbSortType = New System.Windows.Forms.ComboBox
        Me.CmbSort = New System.Windows.Forms.ComboBox
        Me.DTP1 = New System.Windows.Forms.DateTimePicker
        Me.Label2 = New System.Windows.Forms.Label
        Me.CheckBox1 = New System.Windows.Forms.CheckBox
        Me.CmbBenif = New System.Windows.Forms.ComboBox
        Me.TblTierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintBillDataSet = New PrintBill.PrintBillDataSet
        Me.Label6 = New System.Windows.Forms.Label
        Me.TblTierTableAdapter = New PrintBill.PrintBillDataSetTableAdapters.TblTierTableAdapter
        Me.Label1 = New System.Windows.Forms.Label
        Me.DTP2 = New System.Windows.Forms.DateTimePicker
        Label5 = New System.Windows.Forms.Label
        CType(Me.TblTierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Label5
        '
        Label5.BackColor = System.Drawing.Color.LightSteelBlue
        Label5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Label5.ForeColor = System.Drawing.Color.Black
        Label5.Location = New System.Drawing.Point(9, 217)
        Label5.Name = "Label5"
        Label5.Size = New System.Drawing.Size(79, 21)
        Label5.TabIndex = 30
        Label5.Text = "&Tri"
        Label5.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(271, 165)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(134, 45)
        Me.BtnExit.TabIndex = 9
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'BtnValider
        '
        Me.BtnValider.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnValider.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnValider.Image = My.Resources.Resources.ok32
        Me.BtnValider.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnValider.Location = New System.Drawing.Point(9, 165)
        Me.BtnValider.Name = "BtnValider"
        Me.BtnValider.Size = New System.Drawing.Size(256, 45)
        Me.BtnValider.TabIndex = 8
        Me.BtnValider.Text = "&Valider"
        Me.BtnValider.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.BackColor = System.Drawing.Color.LightGray
        Me.Label4.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.Label4.Font = New System.Drawing.Font("Tahoma", 15.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(9, 9)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(396, 63)
        Me.Label4.TabIndex = 701
        Me.Label4.Text = "ÉTAT DÉTAILLÉ DES LETTRES DE CHANGE"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CmbSortType
        '
        Me.CmbSortType.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmbSortType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSortType.FormattingEnabled = True
        Me.CmbSortType.Items.AddRange(New Object() {"Ascendant", "Descendant"})
        Me.CmbSortType.Location = New System.Drawing.Point(310, 217)
        Me.CmbSortType.Name = "CmbSortType"
        Me.CmbSortType.Size = New System.Drawing.Size(95, 21)
        Me.CmbSortType.TabIndex = 7
        '
        'CmbSort
        '
        Me.CmbSort.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmbSort.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSort.FormattingEnabled = True
        Me.CmbSort.Items.AddRange(New Object() {"Code", "Date", "Échéance", "Bénéficiaire"})
        Me.CmbSort.Location = New System.Drawing.Point(94, 217)
        Me.CmbSort.Name = "CmbSort"
        Me.CmbSort.Size = New System.Drawing.Size(210, 21)
        Me.CmbSort.TabIndex = 6
        '
        'DTP1
        '
        Me.DTP1.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTP1.Location = New System.Drawing.Point(94, 80)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.Size = New System.Drawing.Size(311, 22)
        Me.DTP1.TabIndex = 721
        '
        'Label2
        '
        Me.Label2.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(9, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(79, 21)
        Me.Label2.TabIndex = 722
        Me.Label2.Text = "&Date Début"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Checked = True
        Me.CheckBox1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox1.Location = New System.Drawing.Point(343, 138)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(61, 17)
        Me.CheckBox1.TabIndex = 725
        Me.CheckBox1.Text = "Totalité"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'CmbBenif
        '
        Me.CmbBenif.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.CmbBenif.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblTierBindingSource, "idtier", True))
        Me.CmbBenif.DataSource = Me.TblTierBindingSource
        Me.CmbBenif.DisplayMember = "nom_tier"
        Me.CmbBenif.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbBenif.Enabled = False
        Me.CmbBenif.FormattingEnabled = True
        Me.CmbBenif.Location = New System.Drawing.Point(94, 136)
        Me.CmbBenif.Name = "CmbBenif"
        Me.CmbBenif.Size = New System.Drawing.Size(240, 21)
        Me.CmbBenif.TabIndex = 723
        Me.CmbBenif.ValueMember = "nom_tier"
        '
        'TblTierBindingSource
        '
        Me.TblTierBindingSource.DataMember = "TblTier"
        Me.TblTierBindingSource.DataSource = Me.PrintBillDataSet
        '
        'PrintBillDataSet
        '
        Me.PrintBillDataSet.DataSetName = "PrintBillDataSet"
        Me.PrintBillDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label6
        '
        Me.Label6.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(9, 136)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(79, 21)
        Me.Label6.TabIndex = 724
        Me.Label6.Text = "&Bénéficiaire"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TblTierTableAdapter
        '
        Me.TblTierTableAdapter.ClearBeforeFill = True
        '
        'Label1
        '
        Me.Label1.BackColor = System.Drawing.Color.LightSteelBlue
        Me.Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(9, 108)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(79, 21)
        Me.Label1.TabIndex = 727
        Me.Label1.Text = "&Date Fin"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'DTP2
        '
        Me.DTP2.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTP2.Location = New System.Drawing.Point(94, 108)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.Size = New System.Drawing.Size(311, 22)
        Me.DTP2.TabIndex = 726
        '
        'FrmFilterRptBillsDetaille
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(414, 244)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.DTP2)
        Me.Controls.Add(Me.CheckBox1)
        Me.Controls.Add(Me.CmbBenif)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DTP1)
        Me.Controls.Add(Me.CmbSortType)
        Me.Controls.Add(Label5)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.CmbSort)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnValider)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmFilterRptBillsDetaille"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "État détaillé des lettres de change"
        CType(Me.TblTierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents BtnValider As System.Windows.Forms.Button
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents CmbSortType As System.Windows.Forms.ComboBox
    Friend WithEvents CmbSort As System.Windows.Forms.ComboBox
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents CheckBox1 As System.Windows.Forms.CheckBox
    Friend WithEvents CmbBenif As System.Windows.Forms.ComboBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents PrintBillDataSet As PrintBill.PrintBillDataSet
    Friend WithEvents TblTierBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblTierTableAdapter As PrintBill.PrintBillDataSetTableAdapters.TblTierTableAdapter
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents DTP2 As System.Windows.Forms.DateTimePicker
End Class
