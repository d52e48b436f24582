<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmClient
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
        Dim Adr_bankLabel As System.Windows.Forms.Label
        Dim AdravalLabel As System.Windows.Forms.Label
        Dim AvalLabel As System.Windows.Forms.Label
        Dim Bank_clientLabel As System.Windows.Forms.Label
        Dim CinavalLabel As System.Windows.Forms.Label
        Dim Cod_deviseLabel As System.Windows.Forms.Label
        Dim RibLabel As System.Windows.Forms.Label
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle3 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle4 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmClient))
        Me.TblClientBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.TblClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintBillDataSet = New PrintBill.PrintBillDataSet()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.CmdAdd = New System.Windows.Forms.ToolStripButton()
        Me.CmdEdit = New System.Windows.Forms.ToolStripButton()
        Me.CmdDelete = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDefaultAgency = New System.Windows.Forms.ToolStripButton()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.TblClientDataGridView = New System.Windows.Forms.DataGridView()
        Me.GBoxRecherche = New System.Windows.Forms.GroupBox()
        Me.EndWithRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContainsExactRadioButton = New System.Windows.Forms.RadioButton()
        Me.ContainsRadioButton = New System.Windows.Forms.RadioButton()
        Me.StartWithRadioButton = New System.Windows.Forms.RadioButton()
        Me.TxtSearch = New System.Windows.Forms.ComboBox()
        Me.LblSearchList = New System.Windows.Forms.Label()
        Me.LblSearchBy = New System.Windows.Forms.Label()
        Me.CmbSearchBy = New System.Windows.Forms.ComboBox()
        Me.PnlHead = New System.Windows.Forms.Panel()
        Me.EtiPendu = New System.Windows.Forms.PictureBox()
        Me.PicBank = New System.Windows.Forms.PictureBox()
        Me.TimerAffichage = New System.Windows.Forms.Timer(Me.components)
        Me.TableAdapterManager = New PrintBill.PrintBillDataSetTableAdapters.TableAdapterManager()
        Me.TblClientTableAdapter = New PrintBill.PrintBillDataSetTableAdapters.TblClientTableAdapter()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Bank_clientLabel1 = New System.Windows.Forms.Label()
        Me.Adr_bankLabel1 = New System.Windows.Forms.Label()
        Me.Cod_deviseLabel1 = New System.Windows.Forms.Label()
        Me.RibLabel1 = New System.Windows.Forms.Label()
        Me.AvalLabel1 = New System.Windows.Forms.Label()
        Me.CinavalLabel1 = New System.Windows.Forms.Label()
        Me.AdravalLabel1 = New System.Windows.Forms.Label()
        Me.cod_client = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.nom_client = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.adr_client = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ville = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Bank_clientLabel = New System.Windows.Forms.Label()
        Adr_bankLabel = New System.Windows.Forms.Label()
        Cod_deviseLabel = New System.Windows.Forms.Label()
        RibLabel = New System.Windows.Forms.Label()
        AvalLabel = New System.Windows.Forms.Label()
        CinavalLabel = New System.Windows.Forms.Label()
        AdravalLabel = New System.Windows.Forms.Label()
        CType(Me.TblClientBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblClientBindingNavigator.SuspendLayout()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblClientDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GBoxRecherche.SuspendLayout()
        Me.PnlHead.SuspendLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'TblClientBindingNavigator
        '
        Me.TblClientBindingNavigator.AddNewItem = Nothing
        Me.TblClientBindingNavigator.BindingSource = Me.TblClientBindingSource
        Me.TblClientBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblClientBindingNavigator.CountItemFormat = "de {0}"
        Me.TblClientBindingNavigator.DeleteItem = Nothing
        Me.TblClientBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblClientBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdAdd, Me.CmdEdit, Me.CmdDelete, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdDefaultAgency, Me.CmdRefresh, Me.ToolStripSeparator2, Me.CmdExit})
        Me.TblClientBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblClientBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblClientBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblClientBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblClientBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblClientBindingNavigator.Name = "TblClientBindingNavigator"
        Me.TblClientBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblClientBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TblClientBindingNavigator.Size = New System.Drawing.Size(816, 39)
        Me.TblClientBindingNavigator.TabIndex = 0
        Me.TblClientBindingNavigator.Text = "BindingNavigator1"
        '
        'TblClientBindingSource
        '
        Me.TblClientBindingSource.DataMember = "TblClient"
        Me.TblClientBindingSource.DataSource = Me.PrintBillDataSet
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
        'CmdAdd
        '
        Me.CmdAdd.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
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
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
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
        'BindingNavigatorSeparator2
        '
        Me.BindingNavigatorSeparator2.Name = "BindingNavigatorSeparator2"
        Me.BindingNavigatorSeparator2.Size = New System.Drawing.Size(6, 39)
        '
        'CmdDefaultAgency
        '
        Me.CmdDefaultAgency.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDefaultAgency.ForeColor = System.Drawing.Color.Red
        Me.CmdDefaultAgency.Image = My.Resources.Resources.defaultbank32
        Me.CmdDefaultAgency.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDefaultAgency.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdDefaultAgency.Name = "CmdDefaultAgency"
        Me.CmdDefaultAgency.Size = New System.Drawing.Size(36, 36)
        Me.CmdDefaultAgency.Text = My.MySettings.Default.default_client
        Me.CmdDefaultAgency.ToolTipText = "Agence par défaut"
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
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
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
        'TblClientDataGridView
        '
        Me.TblClientDataGridView.AllowUserToAddRows = False
        Me.TblClientDataGridView.AllowUserToDeleteRows = False
        Me.TblClientDataGridView.AutoGenerateColumns = False
        Me.TblClientDataGridView.BackgroundColor = System.Drawing.Color.White
        Me.TblClientDataGridView.ColumnHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle1.BackColor = System.Drawing.SystemColors.Control
        DataGridViewCellStyle1.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle1.ForeColor = System.Drawing.Color.Black
        DataGridViewCellStyle1.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle1.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle1.WrapMode = System.Windows.Forms.DataGridViewTriState.[True]
        Me.TblClientDataGridView.ColumnHeadersDefaultCellStyle = DataGridViewCellStyle1
        Me.TblClientDataGridView.ColumnHeadersHeight = 25
        Me.TblClientDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.cod_client, Me.nom_client, Me.adr_client, Me.ville})
        Me.TblClientDataGridView.DataSource = Me.TblClientBindingSource
        DataGridViewCellStyle2.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleCenter
        DataGridViewCellStyle2.BackColor = System.Drawing.SystemColors.Window
        DataGridViewCellStyle2.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        DataGridViewCellStyle2.ForeColor = System.Drawing.SystemColors.ControlText
        DataGridViewCellStyle2.SelectionBackColor = System.Drawing.SystemColors.Highlight
        DataGridViewCellStyle2.SelectionForeColor = System.Drawing.SystemColors.HighlightText
        DataGridViewCellStyle2.WrapMode = System.Windows.Forms.DataGridViewTriState.[False]
        Me.TblClientDataGridView.DefaultCellStyle = DataGridViewCellStyle2
        Me.TblClientDataGridView.Location = New System.Drawing.Point(6, 160)
        Me.TblClientDataGridView.MultiSelect = False
        Me.TblClientDataGridView.Name = "TblClientDataGridView"
        Me.TblClientDataGridView.ReadOnly = True
        Me.TblClientDataGridView.RowHeadersBorderStyle = System.Windows.Forms.DataGridViewHeaderBorderStyle.None
        Me.TblClientDataGridView.RowHeadersWidth = 25
        Me.TblClientDataGridView.SelectionMode = System.Windows.Forms.DataGridViewSelectionMode.FullRowSelect
        Me.TblClientDataGridView.Size = New System.Drawing.Size(804, 335)
        Me.TblClientDataGridView.TabIndex = 1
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
        Me.GBoxRecherche.Location = New System.Drawing.Point(600, 40)
        Me.GBoxRecherche.Name = "GBoxRecherche"
        Me.GBoxRecherche.Size = New System.Drawing.Size(210, 115)
        Me.GBoxRecherche.TabIndex = 672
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
        Me.CmbSearchBy.Items.AddRange(New Object() {"Code Client", "Libellé", "Adresse", "Ville", "Banque", "Adresse", "Code Devise", "RIB", "Aval", "CIN", "Adresse"})
        Me.CmbSearchBy.Location = New System.Drawing.Point(5, 36)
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
        Me.PnlHead.Size = New System.Drawing.Size(592, 107)
        Me.PnlHead.TabIndex = 671
        '
        'EtiPendu
        '
        Me.EtiPendu.BackColor = System.Drawing.Color.Transparent
        Me.EtiPendu.Cursor = System.Windows.Forms.Cursors.Default
        Me.EtiPendu.Location = New System.Drawing.Point(195, 18)
        Me.EtiPendu.Name = "EtiPendu"
        Me.EtiPendu.Size = New System.Drawing.Size(220, 70)
        Me.EtiPendu.TabIndex = 650
        Me.EtiPendu.TabStop = False
        '
        'PicBank
        '
        Me.PicBank.BackColor = System.Drawing.Color.Transparent
        Me.PicBank.Image = My.Resources.Resources.client96
        Me.PicBank.Location = New System.Drawing.Point(488, 3)
        Me.PicBank.Name = "PicBank"
        Me.PicBank.Size = New System.Drawing.Size(96, 96)
        Me.PicBank.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBank.TabIndex = 649
        Me.PicBank.TabStop = False
        '
        'TimerAffichage
        '
        Me.TimerAffichage.Enabled = True
        Me.TimerAffichage.Interval = 35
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
        'TblClientTableAdapter
        '
        Me.TblClientTableAdapter.ClearBeforeFill = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(RibLabel)
        Me.GroupBox1.Controls.Add(Me.RibLabel1)
        Me.GroupBox1.Controls.Add(Cod_deviseLabel)
        Me.GroupBox1.Controls.Add(Me.Cod_deviseLabel1)
        Me.GroupBox1.Controls.Add(Adr_bankLabel)
        Me.GroupBox1.Controls.Add(Me.Adr_bankLabel1)
        Me.GroupBox1.Controls.Add(Bank_clientLabel)
        Me.GroupBox1.Controls.Add(Me.Bank_clientLabel1)
        Me.GroupBox1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GroupBox1.Location = New System.Drawing.Point(6, 501)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(399, 150)
        Me.GroupBox1.TabIndex = 681
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Banque"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(AdravalLabel)
        Me.GroupBox2.Controls.Add(Me.AdravalLabel1)
        Me.GroupBox2.Controls.Add(CinavalLabel)
        Me.GroupBox2.Controls.Add(Me.CinavalLabel1)
        Me.GroupBox2.Controls.Add(AvalLabel)
        Me.GroupBox2.Controls.Add(Me.AvalLabel1)
        Me.GroupBox2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.GroupBox2.Location = New System.Drawing.Point(411, 501)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(399, 150)
        Me.GroupBox2.TabIndex = 682
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "Aval"
        '
        'Bank_clientLabel
        '
        Bank_clientLabel.AutoSize = True
        Bank_clientLabel.Location = New System.Drawing.Point(16, 30)
        Bank_clientLabel.Name = "Bank_clientLabel"
        Bank_clientLabel.Size = New System.Drawing.Size(43, 13)
        Bank_clientLabel.TabIndex = 0
        Bank_clientLabel.Text = "&Libellé :"
        '
        'Bank_clientLabel1
        '
        Me.Bank_clientLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "bank_client", True))
        Me.Bank_clientLabel1.Location = New System.Drawing.Point(77, 30)
        Me.Bank_clientLabel1.Name = "Bank_clientLabel1"
        Me.Bank_clientLabel1.Size = New System.Drawing.Size(290, 17)
        Me.Bank_clientLabel1.TabIndex = 1
        '
        'Adr_bankLabel
        '
        Adr_bankLabel.AutoSize = True
        Adr_bankLabel.Location = New System.Drawing.Point(16, 55)
        Adr_bankLabel.Name = "Adr_bankLabel"
        Adr_bankLabel.Size = New System.Drawing.Size(53, 13)
        Adr_bankLabel.TabIndex = 2
        Adr_bankLabel.Text = "&Adresse :"
        '
        'Adr_bankLabel1
        '
        Me.Adr_bankLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "adr_bank", True))
        Me.Adr_bankLabel1.Location = New System.Drawing.Point(77, 55)
        Me.Adr_bankLabel1.Name = "Adr_bankLabel1"
        Me.Adr_bankLabel1.Size = New System.Drawing.Size(290, 17)
        Me.Adr_bankLabel1.TabIndex = 3
        '
        'Cod_deviseLabel
        '
        Cod_deviseLabel.AutoSize = True
        Cod_deviseLabel.Location = New System.Drawing.Point(16, 81)
        Cod_deviseLabel.Name = "Cod_deviseLabel"
        Cod_deviseLabel.Size = New System.Drawing.Size(46, 13)
        Cod_deviseLabel.TabIndex = 4
        Cod_deviseLabel.Text = "&Devise :"
        '
        'Cod_deviseLabel1
        '
        Me.Cod_deviseLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cod_devise", True))
        Me.Cod_deviseLabel1.Location = New System.Drawing.Point(77, 81)
        Me.Cod_deviseLabel1.Name = "Cod_deviseLabel1"
        Me.Cod_deviseLabel1.Size = New System.Drawing.Size(290, 17)
        Me.Cod_deviseLabel1.TabIndex = 5
        '
        'RibLabel
        '
        RibLabel.AutoSize = True
        RibLabel.Location = New System.Drawing.Point(16, 105)
        RibLabel.Name = "RibLabel"
        RibLabel.Size = New System.Drawing.Size(29, 13)
        RibLabel.TabIndex = 6
        RibLabel.Text = "&Rib :"
        '
        'RibLabel1
        '
        Me.RibLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "rib", True))
        Me.RibLabel1.Location = New System.Drawing.Point(77, 105)
        Me.RibLabel1.Name = "RibLabel1"
        Me.RibLabel1.Size = New System.Drawing.Size(290, 17)
        Me.RibLabel1.TabIndex = 7
        '
        'AvalLabel
        '
        AvalLabel.AutoSize = True
        AvalLabel.Location = New System.Drawing.Point(16, 30)
        AvalLabel.Name = "AvalLabel"
        AvalLabel.Size = New System.Drawing.Size(43, 13)
        AvalLabel.TabIndex = 0
        AvalLabel.Text = "&Libellé :"
        '
        'AvalLabel1
        '
        Me.AvalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "aval", True))
        Me.AvalLabel1.Location = New System.Drawing.Point(78, 30)
        Me.AvalLabel1.Name = "AvalLabel1"
        Me.AvalLabel1.Size = New System.Drawing.Size(290, 17)
        Me.AvalLabel1.TabIndex = 1
        '
        'CinavalLabel
        '
        CinavalLabel.AutoSize = True
        CinavalLabel.Location = New System.Drawing.Point(16, 55)
        CinavalLabel.Name = "CinavalLabel"
        CinavalLabel.Size = New System.Drawing.Size(32, 13)
        CinavalLabel.TabIndex = 2
        CinavalLabel.Text = "&CIN :"
        '
        'CinavalLabel1
        '
        Me.CinavalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "cinaval", True))
        Me.CinavalLabel1.Location = New System.Drawing.Point(78, 55)
        Me.CinavalLabel1.Name = "CinavalLabel1"
        Me.CinavalLabel1.Size = New System.Drawing.Size(290, 17)
        Me.CinavalLabel1.TabIndex = 3
        '
        'AdravalLabel
        '
        AdravalLabel.AutoSize = True
        AdravalLabel.Location = New System.Drawing.Point(16, 81)
        AdravalLabel.Name = "AdravalLabel"
        AdravalLabel.Size = New System.Drawing.Size(53, 13)
        AdravalLabel.TabIndex = 4
        AdravalLabel.Text = "&Adresse :"
        '
        'AdravalLabel1
        '
        Me.AdravalLabel1.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblClientBindingSource, "adraval", True))
        Me.AdravalLabel1.Location = New System.Drawing.Point(78, 81)
        Me.AdravalLabel1.Name = "AdravalLabel1"
        Me.AdravalLabel1.Size = New System.Drawing.Size(290, 17)
        Me.AdravalLabel1.TabIndex = 5
        '
        'cod_client
        '
        Me.cod_client.DataPropertyName = "cod_client"
        Me.cod_client.HeaderText = "Code"
        Me.cod_client.Name = "cod_client"
        Me.cod_client.ReadOnly = True
        Me.cod_client.ToolTipText = "Code"
        Me.cod_client.Width = 50
        '
        'nom_client
        '
        Me.nom_client.DataPropertyName = "nom_client"
        DataGridViewCellStyle3.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        DataGridViewCellStyle3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.nom_client.DefaultCellStyle = DataGridViewCellStyle3
        Me.nom_client.HeaderText = "Libellé"
        Me.nom_client.Name = "nom_client"
        Me.nom_client.ReadOnly = True
        Me.nom_client.ToolTipText = "Libellé"
        Me.nom_client.Width = 225
        '
        'adr_client
        '
        Me.adr_client.DataPropertyName = "adr_client"
        Me.adr_client.HeaderText = "Adresse"
        Me.adr_client.Name = "adr_client"
        Me.adr_client.ReadOnly = True
        Me.adr_client.ToolTipText = "Adresse"
        Me.adr_client.Width = 353
        '
        'ville
        '
        Me.ville.DataPropertyName = "ville"
        DataGridViewCellStyle4.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ville.DefaultCellStyle = DataGridViewCellStyle4
        Me.ville.HeaderText = "Ville"
        Me.ville.Name = "ville"
        Me.ville.ReadOnly = True
        Me.ville.ToolTipText = "Ville"
        Me.ville.Width = 130
        '
        'FrmClient
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(816, 655)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GBoxRecherche)
        Me.Controls.Add(Me.PnlHead)
        Me.Controls.Add(Me.TblClientDataGridView)
        Me.Controls.Add(Me.TblClientBindingNavigator)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmClient"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Clients"
        CType(Me.TblClientBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblClientBindingNavigator.ResumeLayout(False)
        Me.TblClientBindingNavigator.PerformLayout()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblClientDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GBoxRecherche.ResumeLayout(False)
        Me.GBoxRecherche.PerformLayout()
        Me.PnlHead.ResumeLayout(False)
        Me.PnlHead.PerformLayout()
        CType(Me.EtiPendu, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBank, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PrintBillDataSet As PrintBill.PrintBillDataSet
    Friend WithEvents TableAdapterManager As PrintBill.PrintBillDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblClientBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblClientDataGridView As System.Windows.Forms.DataGridView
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
    Friend WithEvents CmdDefaultAgency As System.Windows.Forms.ToolStripButton
    Friend WithEvents DataGridViewTextBoxColumn1 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TblClientBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblClientTableAdapter As PrintBill.PrintBillDataSetTableAdapters.TblClientTableAdapter
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RibLabel1 As System.Windows.Forms.Label
    Friend WithEvents Cod_deviseLabel1 As System.Windows.Forms.Label
    Friend WithEvents Adr_bankLabel1 As System.Windows.Forms.Label
    Friend WithEvents Bank_clientLabel1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents AdravalLabel1 As System.Windows.Forms.Label
    Friend WithEvents CinavalLabel1 As System.Windows.Forms.Label
    Friend WithEvents AvalLabel1 As System.Windows.Forms.Label
    Friend WithEvents cod_client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents nom_client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents adr_client As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ville As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
