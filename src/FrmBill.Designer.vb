<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmBill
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
        Me.components = New System.ComponentModel.Container
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle8 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle5 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle6 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim DataGridViewCellStyle7 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmBill))
        Me.V_BillBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.V_BillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintBillDataSet = New PrintBill.PrintBillDataSet
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.V_BillDataGridView = New System.Windows.Forms.DataGridView
        Me.IdbillDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.MntbillDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.DatebillDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.EchbillDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdtierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.NomtierDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.IdagcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.LibagcDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.iduser = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.User_Login = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.commenttier = New System.Windows.Forms.DataGridViewTextBoxColumn
        Me.GBoxRecherche = New System.Windows.Forms.GroupBox
        Me.EndWithRadioButton = New System.Windows.Forms.RadioButton
        Me.ContainsExactRadioButton = New System.Windows.Forms.RadioButton
        Me.ContainsRadioButton = New System.Windows.Forms.RadioButton
        Me.StartWithRadioButton = New System.Windows.Forms.RadioButton
        Me.TxtSearch = New System.Windows.Forms.ComboBox
        Me.LblSearchList = New System.Windows.Forms.Label
        Me.LblSearchBy = New System.Windows.Forms.Label
        Me.CmbSearchBy = New System.Windows.Forms.ComboBox
        Me.PnlHead = New System.Windows.Forms.Panel
        Me.TimerAffichage = New System.Windows.Forms.Timer(Me.components)
        Me.V_BillTableAdapter = New PrintBill.PrintBillDataSetTableAdapters.V_BillTableAdapter
        Me.TableAdapterManager = New PrintBill.PrintBillDataSetTableAdapters.TableAdapterManager
        Me.EtiPendu = New System.Windows.Forms.PictureBox
        Me.PicBank = New System.Windows.Forms.PictureBox
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton
        Me.CmdDelete = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton
        Me.CmdFilter = New System.Windows.Forms.ToolStripButton
        Me.CmdReport = New System.Windows.Forms.ToolStripDropDownButton
        Me.ÉtatDeslettresdechangeÉchéancierToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        Me.CmdExit = New System.Windows.Forms.ToolStripButton
        Me.ÉtatDétailléDesLettresDeChangeToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem
        CType(Me.V_BillBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.V_BillBindingNavigator.SuspendLayout()
        CType(Me.V_BillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.V_BillDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBoxRecherche.SuspendLayout()
        Me.PnlHead.SuspendLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'V_BillBindingNavigator
        '
        Me.V_BillBindingNavigator.AddNewItem = Nothing
        Me.V_BillBindingNavigator.BindingSource = Me.V_BillBindingSource
        Me.V_BillBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.V_BillBindingNavigator.CountItemFormat = "de {0}"
        Me.V_BillBindingNavigator.DeleteItem = Nothing
        Me.V_BillBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.V_BillBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdEdit, Me.CmdDelete, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdRefresh, Me.CmdFilter, Me.ToolStripSeparator3, Me.CmdReport, Me.ToolStripSeparator2, Me.CmdExit})
        Me.V_BillBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.V_BillBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.V_BillBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.V_BillBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.V_BillBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.V_BillBindingNavigator.Name = "V_BillBindingNavigator"
        Me.V_BillBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.V_BillBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.V_BillBindingNavigator.Size = New System.Drawing.Size(818, 39)
        Me.V_BillBindingNavigator.TabIndex = 0
        Me.V_BillBindingNavigator.Text = "BindingNavigator1"
        '
        'V_BillBindingSource
        '
        Me.V_BillBindingSource.DataMember = "V_Bill"
        Me.V_BillBindingSource.DataSource = Me.PrintBillDataSet
        '
        'PrintBillDataSet
        '
        Me.PrintBillDataSet.DataSetName = "PrintBillDataSet"
        Me.PrintBillDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(37, 36)
        Me.BindingNavigatorCountItem.Text = "de {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorSeparator
        '
        Me.BindingNavigatorSeparator.Name = "BindingNavigatorSeparator"
        Me.BindingNavigatorSeparator.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorPositionItem
        '
        Me.BindingNavigatorPositionItem.AccessibleName = "Position"
        Me.BindingNavigatorPositionItem.AutoSize = False
        Me.BindingNavigatorPositionItem.Name = "BindingNavigatorPositionItem"
        Me.BindingNavigatorPositionItem.Size = New System.Drawing.Size(50, 23)
        Me.BindingNavigatorPositionItem.Text = "0"
        Me.BindingNavigatorPositionItem.ToolTipText = "Position actuelle"
        '
        'BindingNavigatorSeparator1
        '
        Me.BindingNavigatorSeparator1.Name = "BindingNavigatorSeparator1"
        Me.BindingNavigatorSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'V_BillDataGridView
        '
        Me.V_BillDataGridView.AllowUserToAddRows = False
        Me.V_BillDataGridView.AllowUserToDeleteRows = False
        Me.V_BillDataGridView.AutoGenerateColumns = False
        Me.V_BillDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.V_BillDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.SystemColors.WindowText
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.V_BillDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.V_BillDataGridView.ColumnHeadersHeight = 25
        Me.V_BillDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IdbillDataGridViewTextBoxColumn, Me.MntbillDataGridViewTextBoxColumn, Me.DatebillDataGridViewTextBoxColumn, Me.EchbillDataGridViewTextBoxColumn, Me.IdtierDataGridViewTextBoxColumn, Me.NomtierDataGridViewTextBoxColumn, Me.IdagcDataGridViewTextBoxColumn, Me.LibagcDataGridViewTextBoxColumn, Me.iduser, Me.User_Login, Me.commenttier})
        Me.V_BillDataGridView.DataSource = Me.V_BillBindingSource
        DataGridViewCellStyle8.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle8.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle8.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle8.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle8.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle8.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle8.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.V_BillDataGridView.DefaultCellStyle = DataGridViewCellStyle8
        Me.V_BillDataGridView.Location = New System.Drawing.Point(6, 160)
        Me.V_BillDataGridView.MultiSelect = False
        Me.V_BillDataGridView.Name = "V_BillDataGridView"
        Me.V_BillDataGridView.ReadOnly = True
        Me.V_BillDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.V_BillDataGridView.RowHeadersWidth = 25
        Me.V_BillDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.V_BillDataGridView.Size = New System.Drawing.Size(806, 335)
        Me.V_BillDataGridView.TabIndex = 1
        '
        'IdbillDataGridViewTextBoxColumn
        '
        Me.IdbillDataGridViewTextBoxColumn.DataPropertyName = "idbill"
        Me.IdbillDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.IdbillDataGridViewTextBoxColumn.Name = "IdbillDataGridViewTextBoxColumn"
        Me.IdbillDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdbillDataGridViewTextBoxColumn.ToolTipText = "Code"
        Me.IdbillDataGridViewTextBoxColumn.Width = 50
        '
        'MntbillDataGridViewTextBoxColumn
        '
        Me.MntbillDataGridViewTextBoxColumn.DataPropertyName = "mntbill"
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold)
        DataGridViewCellStyle2.Format = "N3"
        Me.MntbillDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle2
        Me.MntbillDataGridViewTextBoxColumn.HeaderText = "Montant"
        Me.MntbillDataGridViewTextBoxColumn.Name = "MntbillDataGridViewTextBoxColumn"
        Me.MntbillDataGridViewTextBoxColumn.ReadOnly = True
        Me.MntbillDataGridViewTextBoxColumn.ToolTipText = "Montant"
        Me.MntbillDataGridViewTextBoxColumn.Width = 90
        '
        'DatebillDataGridViewTextBoxColumn
        '
        Me.DatebillDataGridViewTextBoxColumn.DataPropertyName = "datebill"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle3.Format = "d"
        Me.DatebillDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle3
        Me.DatebillDataGridViewTextBoxColumn.HeaderText = "Date"
        Me.DatebillDataGridViewTextBoxColumn.Name = "DatebillDataGridViewTextBoxColumn"
        Me.DatebillDataGridViewTextBoxColumn.ReadOnly = True
        Me.DatebillDataGridViewTextBoxColumn.ToolTipText = "Date"
        '
        'EchbillDataGridViewTextBoxColumn
        '
        Me.EchbillDataGridViewTextBoxColumn.DataPropertyName = "echbill"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle4.Format = "d"
        Me.EchbillDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle4
        Me.EchbillDataGridViewTextBoxColumn.HeaderText = "Échéance"
        Me.EchbillDataGridViewTextBoxColumn.Name = "EchbillDataGridViewTextBoxColumn"
        Me.EchbillDataGridViewTextBoxColumn.ReadOnly = True
        Me.EchbillDataGridViewTextBoxColumn.ToolTipText = "Échéance"
        '
        'IdtierDataGridViewTextBoxColumn
        '
        Me.IdtierDataGridViewTextBoxColumn.DataPropertyName = "idtier"
        Me.IdtierDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.IdtierDataGridViewTextBoxColumn.Name = "IdtierDataGridViewTextBoxColumn"
        Me.IdtierDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdtierDataGridViewTextBoxColumn.ToolTipText = "Code"
        Me.IdtierDataGridViewTextBoxColumn.Visible = False
        '
        'NomtierDataGridViewTextBoxColumn
        '
        Me.NomtierDataGridViewTextBoxColumn.DataPropertyName = "nom_tier"
        DataGridViewCellStyle5.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.NomtierDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle5
        Me.NomtierDataGridViewTextBoxColumn.HeaderText = "Bénéficiaire"
        Me.NomtierDataGridViewTextBoxColumn.Name = "NomtierDataGridViewTextBoxColumn"
        Me.NomtierDataGridViewTextBoxColumn.ReadOnly = True
        Me.NomtierDataGridViewTextBoxColumn.ToolTipText = "Bénéficiaire"
        Me.NomtierDataGridViewTextBoxColumn.Width = 130
        '
        'IdagcDataGridViewTextBoxColumn
        '
        Me.IdagcDataGridViewTextBoxColumn.DataPropertyName = "idagc"
        Me.IdagcDataGridViewTextBoxColumn.HeaderText = "Code"
        Me.IdagcDataGridViewTextBoxColumn.Name = "IdagcDataGridViewTextBoxColumn"
        Me.IdagcDataGridViewTextBoxColumn.ReadOnly = True
        Me.IdagcDataGridViewTextBoxColumn.ToolTipText = "Code"
        Me.IdagcDataGridViewTextBoxColumn.Visible = False
        '
        'LibagcDataGridViewTextBoxColumn
        '
        Me.LibagcDataGridViewTextBoxColumn.DataPropertyName = "lib_agc"
        DataGridViewCellStyle6.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle6.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LibagcDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle6
        Me.LibagcDataGridViewTextBoxColumn.HeaderText = "Agence"
        Me.LibagcDataGridViewTextBoxColumn.Name = "LibagcDataGridViewTextBoxColumn"
        Me.LibagcDataGridViewTextBoxColumn.ReadOnly = True
        Me.LibagcDataGridViewTextBoxColumn.ToolTipText = "Agence"
        Me.LibagcDataGridViewTextBoxColumn.Width = 130
        '
        'iduser
        '
        Me.iduser.DataPropertyName = "iduser"
        Me.iduser.HeaderText = "Code"
        Me.iduser.Name = "iduser"
        Me.iduser.ReadOnly = True
        Me.iduser.ToolTipText = "Code"
        Me.iduser.Visible = False
        '
        'User_Login
        '
        Me.User_Login.DataPropertyName = "User_Login"
        DataGridViewCellStyle7.BackColor = System.Drawing.Color.White
        DataGridViewCellStyle7.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.User_Login.DefaultCellStyle = DataGridViewCellStyle7
        Me.User_Login.HeaderText = "Utilisateur"
        Me.User_Login.Name = "User_Login"
        Me.User_Login.ReadOnly = True
        Me.User_Login.ToolTipText = "Utilisateur"
        Me.User_Login.Visible = False
        '
        'commenttier
        '
        Me.commenttier.DataPropertyName = "commenttier"
        Me.commenttier.HeaderText = "Commentaire"
        Me.commenttier.Name = "commenttier"
        Me.commenttier.ReadOnly = True
        Me.commenttier.ToolTipText = "Commentaire"
        Me.commenttier.Width = 160
        '
        'GBoxRecherche
        '
        Me.GBoxRecherche.Controls.Add(Me.EndWithRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.ContainsExactRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.ContainsRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.StartWithRadioButton)
        Me.GBoxRecherche.Controls.Add(Me.TxtSearch)
        Me.GBoxRecherche.Controls.Add(Me.LblSearchList)
        Me.GBoxRecherche.Controls.Add(Me.LblSearchBy)
        Me.GBoxRecherche.Controls.Add(Me.CmbSearchBy)
        Me.GBoxRecherche.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBoxRecherche.Location = New System.Drawing.Point(602, 40)
        Me.GBoxRecherche.Name = "GBoxRecherche"
        Me.GBoxRecherche.Size = New System.Drawing.Size(210, 115)
        Me.GBoxRecherche.TabIndex = 674
        Me.GBoxRecherche.TabStop = False
        Me.GBoxRecherche.Text = "Recherche"
        '
        'EndWithRadioButton
        '
        Me.EndWithRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.EndWithRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.EndWithRadioButton.FlatAppearance.BorderSize = 0
        Me.EndWithRadioButton.ForeColor = System.Drawing.Color.White
        Me.EndWithRadioButton.Location = New System.Drawing.Point(182, 60)
        Me.EndWithRadioButton.Name = "EndWithRadioButton"
        Me.EndWithRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.EndWithRadioButton.TabIndex = 703
        Me.EndWithRadioButton.Text = ">"
        Me.EndWithRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.EndWithRadioButton.UseVisualStyleBackColor = False
        '
        'ContainsExactRadioButton
        '
        Me.ContainsExactRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.ContainsExactRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContainsExactRadioButton.FlatAppearance.BorderSize = 0
        Me.ContainsExactRadioButton.ForeColor = System.Drawing.Color.White
        Me.ContainsExactRadioButton.Location = New System.Drawing.Point(158, 60)
        Me.ContainsExactRadioButton.Name = "ContainsExactRadioButton"
        Me.ContainsExactRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.ContainsExactRadioButton.TabIndex = 702
        Me.ContainsExactRadioButton.Text = "="
        Me.ContainsExactRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ContainsExactRadioButton.UseVisualStyleBackColor = False
        '
        'ContainsRadioButton
        '
        Me.ContainsRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.ContainsRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.ContainsRadioButton.Checked = True
        Me.ContainsRadioButton.FlatAppearance.BorderSize = 0
        Me.ContainsRadioButton.ForeColor = System.Drawing.Color.White
        Me.ContainsRadioButton.Location = New System.Drawing.Point(134, 60)
        Me.ContainsRadioButton.Name = "ContainsRadioButton"
        Me.ContainsRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.ContainsRadioButton.TabIndex = 701
        Me.ContainsRadioButton.TabStop = True
        Me.ContainsRadioButton.Text = "[]"
        Me.ContainsRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.ContainsRadioButton.UseVisualStyleBackColor = False
        '
        'StartWithRadioButton
        '
        Me.StartWithRadioButton.Appearance = System.Windows.Forms.Appearance.Button
        Me.StartWithRadioButton.BackColor = System.Drawing.SystemColors.HotTrack
        Me.StartWithRadioButton.FlatAppearance.BorderSize = 0
        Me.StartWithRadioButton.ForeColor = System.Drawing.Color.White
        Me.StartWithRadioButton.Location = New System.Drawing.Point(110, 60)
        Me.StartWithRadioButton.Name = "StartWithRadioButton"
        Me.StartWithRadioButton.Size = New System.Drawing.Size(23, 23)
        Me.StartWithRadioButton.TabIndex = 700
        Me.StartWithRadioButton.Text = "<"
        Me.StartWithRadioButton.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.StartWithRadioButton.UseVisualStyleBackColor = False
        '
        'TxtSearch
        '
        Me.TxtSearch.BackColor = System.Drawing.Color.White
        Me.TxtSearch.DropDownStyle = System.Windows.Forms.ComboBoxStyle.Simple
        Me.TxtSearch.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtSearch.ForeColor = System.Drawing.Color.Black
        Me.TxtSearch.FormattingEnabled = True
        Me.TxtSearch.Location = New System.Drawing.Point(5, 86)
        Me.TxtSearch.Name = "TxtSearch"
        Me.TxtSearch.Size = New System.Drawing.Size(200, 22)
        Me.TxtSearch.TabIndex = 696
        '
        'LblSearchList
        '
        Me.LblSearchList.AutoSize = True
        Me.LblSearchList.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblSearchList.ForeColor = System.Drawing.Color.Black
        Me.LblSearchList.Location = New System.Drawing.Point(6, 67)
        Me.LblSearchList.Name = "LblSearchList"
        Me.LblSearchList.Size = New System.Drawing.Size(63, 14)
        Me.LblSearchList.TabIndex = 74
        Me.LblSearchList.Text = "&Recherche"
        '
        'LblSearchBy
        '
        Me.LblSearchBy.AutoSize = True
        Me.LblSearchBy.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LblSearchBy.ForeColor = System.Drawing.Color.Black
        Me.LblSearchBy.Location = New System.Drawing.Point(6, 17)
        Me.LblSearchBy.Name = "LblSearchBy"
        Me.LblSearchBy.Size = New System.Drawing.Size(84, 14)
        Me.LblSearchBy.TabIndex = 72
        Me.LblSearchBy.Text = "&Recherche par"
        '
        'CmbSearchBy
        '
        Me.CmbSearchBy.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbSearchBy.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CmbSearchBy.FormattingEnabled = True
        Me.CmbSearchBy.Items.AddRange(New Object() {"Code Lettre de Change", "Montant", "Code Bénéficiaire", "Bénéficiaire", "Code Agence", "Agence", "Code Utilisateur", "Utilisateur", "Commentaire"})
        Me.CmbSearchBy.Location = New System.Drawing.Point(5, 36)
        Me.CmbSearchBy.MaxDropDownItems = 9
        Me.CmbSearchBy.Name = "CmbSearchBy"
        Me.CmbSearchBy.Size = New System.Drawing.Size(200, 22)
        Me.CmbSearchBy.TabIndex = 15
        '
        'PnlHead
        '
        Me.PnlHead.BackColor = System.Drawing.SystemColors.HotTrack
        Me.PnlHead.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.PnlHead.Controls.Add(Me.EtiPendu)
        Me.PnlHead.Controls.Add(Me.PicBank)
        Me.PnlHead.Location = New System.Drawing.Point(6, 48)
        Me.PnlHead.Name = "PnlHead"
        Me.PnlHead.Size = New System.Drawing.Size(593, 107)
        Me.PnlHead.TabIndex = 673
        '
        'TimerAffichage
        '
        Me.TimerAffichage.Enabled = True
        Me.TimerAffichage.Interval = 35
        '
        'V_BillTableAdapter
        '
        Me.V_BillTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.Connection = Nothing
        Me.TableAdapterManager.TblAgencyTableAdapter = Nothing
        Me.TableAdapterManager.TblBillClientTableAdapter = Nothing
        Me.TableAdapterManager.TblBillTableAdapter = Nothing
        Me.TableAdapterManager.TblClientTableAdapter = Nothing
        Me.TableAdapterManager.TblLogoTableAdapter = Nothing
        Me.TableAdapterManager.TblParamBillTableAdapter = Nothing
        Me.TableAdapterManager.TblSocieteTableAdapter = Nothing
        Me.TableAdapterManager.TblTierTableAdapter = Nothing
        Me.TableAdapterManager.TblUserTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PrintBill.PrintBillDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'EtiPendu
        '
        Me.EtiPendu.BackColor = System.Drawing.Color.Transparent
        Me.EtiPendu.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiPendu.Location = New System.Drawing.Point(78, 18)
        Me.EtiPendu.Name = "EtiPendu"
        Me.EtiPendu.Size = New System.Drawing.Size(392, 70)
        Me.EtiPendu.TabIndex = 650
        Me.EtiPendu.TabStop = False
        '
        'PicBank
        '
        Me.PicBank.BackColor = System.Drawing.Color.Transparent
        Me.PicBank.Image = My.Resources.Resources.bill96
        Me.PicBank.Location = New System.Drawing.Point(488, 3)
        Me.PicBank.Name = "PicBank"
        Me.PicBank.Size = New System.Drawing.Size(96, 96)
        Me.PicBank.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBank.TabIndex = 649
        Me.PicBank.TabStop = False
        '
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdAdd.Enabled = False
        Me.CmdAdd.Image = My.Resources.Resources.add32
        Me.CmdAdd.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAdd.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdAdd.Name = "CmdAdd"
        Me.CmdAdd.Size = New System.Drawing.Size(36, 36)
        Me.CmdAdd.Text = "Ajouter nouveau"
        '
        'CmdEdit
        '
        Me.CmdEdit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdEdit.Image = My.Resources.Resources.edit32
        Me.CmdEdit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdEdit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdEdit.Name = "CmdEdit"
        Me.CmdEdit.Size = New System.Drawing.Size(36, 36)
        Me.CmdEdit.Text = "Modifier"
        '
        'CmdDelete
        '
        Me.CmdDelete.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdDelete.Image = My.Resources.Resources.remove32
        Me.CmdDelete.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDelete.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdDelete.Name = "CmdDelete"
        Me.CmdDelete.Size = New System.Drawing.Size(36, 36)
        Me.CmdDelete.Text = "Supprimer"
        '
        'BindingNavigatorMoveFirstItem
        '
        Me.BindingNavigatorMoveFirstItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveFirstItem.Image = My.Resources.Resources.first32
        Me.BindingNavigatorMoveFirstItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveFirstItem.Name = "BindingNavigatorMoveFirstItem"
        Me.BindingNavigatorMoveFirstItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveFirstItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveFirstItem.Text = "Placer en premier"
        '
        'BindingNavigatorMovePreviousItem
        '
        Me.BindingNavigatorMovePreviousItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMovePreviousItem.Image = My.Resources.Resources.preview32
        Me.BindingNavigatorMovePreviousItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMovePreviousItem.Name = "BindingNavigatorMovePreviousItem"
        Me.BindingNavigatorMovePreviousItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMovePreviousItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMovePreviousItem.Text = "Déplacer vers le haut"
        '
        'BindingNavigatorMoveNextItem
        '
        Me.BindingNavigatorMoveNextItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveNextItem.Image = My.Resources.Resources.next32
        Me.BindingNavigatorMoveNextItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveNextItem.Name = "BindingNavigatorMoveNextItem"
        Me.BindingNavigatorMoveNextItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveNextItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveNextItem.Text = "Déplacer vers le bas"
        '
        'BindingNavigatorMoveLastItem
        '
        Me.BindingNavigatorMoveLastItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorMoveLastItem.Image = My.Resources.Resources.last32
        Me.BindingNavigatorMoveLastItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorMoveLastItem.Name = "BindingNavigatorMoveLastItem"
        Me.BindingNavigatorMoveLastItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorMoveLastItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorMoveLastItem.Text = "Placer en dernier"
        '
        'CmdRefresh
        '
        Me.CmdRefresh.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdRefresh.Image = My.Resources.Resources.refresh32
        Me.CmdRefresh.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdRefresh.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdRefresh.Name = "CmdRefresh"
        Me.CmdRefresh.Size = New System.Drawing.Size(36, 36)
        Me.CmdRefresh.Text = "Actualiser"
        '
        'CmdFilter
        '
        Me.CmdFilter.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdFilter.Image = My.Resources.Resources.filter32
        Me.CmdFilter.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdFilter.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdFilter.Name = "CmdFilter"
        Me.CmdFilter.Size = New System.Drawing.Size(36, 36)
        Me.CmdFilter.Text = "Filtrage"
        '
        'CmdReport
        '
        Me.CmdReport.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdReport.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ÉtatDétailléDesLettresDeChangeToolStripMenuItem, Me.ÉtatDeslettresdechangeÉchéancierToolStripMenuItem})
        Me.CmdReport.Image = My.Resources.Resources.print32
        Me.CmdReport.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdReport.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdReport.Name = "CmdReport"
        Me.CmdReport.Size = New System.Drawing.Size(45, 36)
        Me.CmdReport.Text = "Rapport"
        '
        'ÉtatDeslettresdechangeÉchéancierToolStripMenuItem
        '
        Me.ÉtatDeslettresdechangeÉchéancierToolStripMenuItem.Name = "ÉtatDeslettresdechangeÉchéancierToolStripMenuItem"
        Me.ÉtatDeslettresdechangeÉchéancierToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ÉtatDeslettresdechangeÉchéancierToolStripMenuItem.Text = "&État des lettres de change échéancier"
        '
        'CmdExit
        '
        Me.CmdExit.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.CmdExit.Image = My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(36, 36)
        Me.CmdExit.Text = "Quitter"
        '
        'ÉtatDétailléDesLettresDeChangeToolStripMenuItem
        '
        Me.ÉtatDétailléDesLettresDeChangeToolStripMenuItem.Name = "ÉtatDétailléDesLettresDeChangeToolStripMenuItem"
        Me.ÉtatDétailléDesLettresDeChangeToolStripMenuItem.Size = New System.Drawing.Size(268, 22)
        Me.ÉtatDétailléDesLettresDeChangeToolStripMenuItem.Text = "&État détaillé des lettres de change"
        '
        'FrmBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(818, 500)
        Me.Controls.Add(Me.GBoxRecherche)
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.V_BillDataGridView)
        Me.Controls.Add(Me.V_BillBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmBill"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Lettres de change"
        CType(Me.V_BillBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.V_BillBindingNavigator.ResumeLayout(False)
        Me.V_BillBindingNavigator.PerformLayout()
        CType(Me.V_BillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.V_BillDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBoxRecherche.ResumeLayout(False)
        Me.GBoxRecherche.PerformLayout()
        Me.PnlHead.ResumeLayout(False)
        Me.PnlHead.PerformLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintBillDataSet As PrintBill.PrintBillDataSet
    Friend WithEvents V_BillBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents V_BillTableAdapter As PrintBill.PrintBillDataSetTableAdapters.V_BillTableAdapter
    Friend WithEvents TableAdapterManager As PrintBill.PrintBillDataSetTableAdapters.TableAdapterManager
    Friend WithEvents V_BillBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents V_BillDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents CmdAdd As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdEdit As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdDelete As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents GBoxRecherche As System.Windows.Forms.GroupBox
    Friend WithEvents EndWithRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContainsExactRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents ContainsRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents StartWithRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents TxtSearch As System.Windows.Forms.ComboBox
    Friend WithEvents LblSearchList As System.Windows.Forms.Label
    Friend WithEvents LblSearchBy As System.Windows.Forms.Label
    Friend WithEvents CmbSearchBy As System.Windows.Forms.ComboBox
    Friend WithEvents PnlHead As System.Windows.Forms.Panel
    Friend WithEvents EtiPendu As System.Windows.Forms.PictureBox
    Friend WithEvents PicBank As System.Windows.Forms.PictureBox
    Friend WithEvents TimerAffichage As System.Windows.Forms.Timer
    Friend WithEvents CmdFilter As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn9 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdbillDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MntbillDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatebillDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EchbillDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdtierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NomtierDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents IdagcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents LibagcDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents iduser As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents User_Login As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents commenttier As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdReport As System.Windows.Forms.ToolStripDropDownButton
    Friend WithEvents ÉtatDeslettresdechangeÉchéancierToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ÉtatDétailléDesLettresDeChangeToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
End Class
