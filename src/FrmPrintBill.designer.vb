Partial Class FrmPrintBill
    Inherits System.Windows.Forms.Form

    'REMARQUE : la procédure suivante est requise par le windows Form Designer
    'Elle peut être modifiée à l'aide du windows Form Designer.  
    'Ne la modifiez pas à l'aide de l'éditeur de code.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrintBill))
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.CmbClient = New System.Windows.Forms.ComboBox()
        Me.TblClientBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintBillDataSet = New PrintBill.PrintBillDataSet()
        Me.CmbPeriodicity = New System.Windows.Forms.ComboBox()
        Me.LblPeriodicity = New System.Windows.Forms.Label()
        Me.TxtNbrEch = New System.Windows.Forms.TextBox()
        Me.LblNbrEch = New System.Windows.Forms.Label()
        Me.MultiBillRB = New System.Windows.Forms.RadioButton()
        Me.SingleBillRB = New System.Windows.Forms.RadioButton()
        Me.TxtDelai = New System.Windows.Forms.TextBox()
        Me.LblDelai = New System.Windows.Forms.Label()
        Me.DTPDate = New System.Windows.Forms.DateTimePicker()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CmbTier = New System.Windows.Forms.ComboBox()
        Me.TblTierBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblBenifClt = New System.Windows.Forms.Label()
        Me.DTPEch = New System.Windows.Forms.DateTimePicker()
        Me.TxtComment = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.TxtMontantLetter = New System.Windows.Forms.Label()
        Me.TxtMontant = New System.Windows.Forms.TextBox()
        Me.LblEch = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CmbAgency = New System.Windows.Forms.ComboBox()
        Me.TblAgencyBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.LblMnt = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.LblCompany = New System.Windows.Forms.Label()
        Me.TblSocieteBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PicBetaActivation = New System.Windows.Forms.PictureBox()
        Me.LinkActivate = New System.Windows.Forms.LinkLabel()
        Me.BtnPrint = New System.Windows.Forms.Button()
        Me.PrintBill = New System.Drawing.Printing.PrintDocument()
        Me.PageSetupDialog1 = New System.Windows.Forms.PageSetupDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.CmdSettings = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdUsers = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdTiers = New System.Windows.Forms.ToolStripButton()
        Me.CmdClients = New System.Windows.Forms.ToolStripButton()
        Me.CmdAgency = New System.Windows.Forms.ToolStripButton()
        Me.CmdBill = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdAbout = New System.Windows.Forms.ToolStripButton()
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip()
        Me.ToolStripStatusLabel3 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblUsername = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel4 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblRole = New System.Windows.Forms.ToolStripStatusLabel()
        Me.ToolStripStatusLabel5 = New System.Windows.Forms.ToolStripStatusLabel()
        Me.LblInterface = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TxtTitle = New System.Windows.Forms.ToolStripStatusLabel()
        Me.TxtCopyright = New System.Windows.Forms.ToolStripStatusLabel()
        Me.PnlTitle = New System.Windows.Forms.Panel()
        Me.PicPanelTitle = New System.Windows.Forms.PictureBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.TblAgencyTableAdapter = New PrintBill.PrintBillDataSetTableAdapters.TblAgencyTableAdapter()
        Me.BtnPreviewBill = New System.Windows.Forms.Button()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.PicBeta = New System.Windows.Forms.PictureBox()
        Me.TblTierTableAdapter = New PrintBill.PrintBillDataSetTableAdapters.TblTierTableAdapter()
        Me.PrintMultiBill = New System.Drawing.Printing.PrintDocument()
        Me.TblSocieteTableAdapter = New PrintBill.PrintBillDataSetTableAdapters.TblSocieteTableAdapter()
        Me.LblDateTime = New System.Windows.Forms.Label()
        Me.TblClientTableAdapter = New PrintBill.PrintBillDataSetTableAdapters.TblClientTableAdapter()
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel1.SuspendLayout()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblTierBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblAgencyBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBetaActivation, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.ToolStrip2.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.PnlTitle.SuspendLayout()
        CType(Me.PicPanelTitle, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicBeta, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'Panel1
        '
        Me.Panel1.BackColor = System.Drawing.Color.Gainsboro
        Me.Panel1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Panel1.Controls.Add(Me.CmbClient)
        Me.Panel1.Controls.Add(Me.CmbPeriodicity)
        Me.Panel1.Controls.Add(Me.LblPeriodicity)
        Me.Panel1.Controls.Add(Me.TxtNbrEch)
        Me.Panel1.Controls.Add(Me.LblNbrEch)
        Me.Panel1.Controls.Add(Me.MultiBillRB)
        Me.Panel1.Controls.Add(Me.SingleBillRB)
        Me.Panel1.Controls.Add(Me.TxtDelai)
        Me.Panel1.Controls.Add(Me.LblDelai)
        Me.Panel1.Controls.Add(Me.DTPDate)
        Me.Panel1.Controls.Add(Me.Label7)
        Me.Panel1.Controls.Add(Me.CmbTier)
        Me.Panel1.Controls.Add(Me.LblBenifClt)
        Me.Panel1.Controls.Add(Me.DTPEch)
        Me.Panel1.Controls.Add(Me.TxtComment)
        Me.Panel1.Controls.Add(Me.Label6)
        Me.Panel1.Controls.Add(Me.TxtMontantLetter)
        Me.Panel1.Controls.Add(Me.TxtMontant)
        Me.Panel1.Controls.Add(Me.LblEch)
        Me.Panel1.Controls.Add(Me.Label2)
        Me.Panel1.Controls.Add(Me.CmbAgency)
        Me.Panel1.Controls.Add(Me.LblMnt)
        Me.Panel1.Controls.Add(Me.Label4)
        Me.Panel1.Location = New System.Drawing.Point(12, 178)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(890, 236)
        Me.Panel1.TabIndex = 1
        '
        'CmbClient
        '
        Me.CmbClient.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblClientBindingSource, "cod_client", True))
        Me.CmbClient.DataSource = Me.TblClientBindingSource
        Me.CmbClient.DisplayMember = "nom_client"
        Me.CmbClient.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbClient.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbClient.FormattingEnabled = True
        Me.CmbClient.Location = New System.Drawing.Point(572, 170)
        Me.CmbClient.Name = "CmbClient"
        Me.CmbClient.Size = New System.Drawing.Size(309, 25)
        Me.CmbClient.TabIndex = 25
        Me.CmbClient.ValueMember = "nom_client"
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
        'CmbPeriodicity
        '
        Me.CmbPeriodicity.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPeriodicity.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbPeriodicity.FormattingEnabled = True
        Me.CmbPeriodicity.Items.AddRange(New Object() {"Mensuel", "Quinzaine", "Décade"})
        Me.CmbPeriodicity.Location = New System.Drawing.Point(704, 138)
        Me.CmbPeriodicity.Name = "CmbPeriodicity"
        Me.CmbPeriodicity.Size = New System.Drawing.Size(177, 25)
        Me.CmbPeriodicity.TabIndex = 6
        '
        'LblPeriodicity
        '
        Me.LblPeriodicity.AutoSize = True
        Me.LblPeriodicity.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblPeriodicity.Location = New System.Drawing.Point(622, 141)
        Me.LblPeriodicity.Name = "LblPeriodicity"
        Me.LblPeriodicity.Size = New System.Drawing.Size(76, 17)
        Me.LblPeriodicity.TabIndex = 24
        Me.LblPeriodicity.Text = "&Périodicité :"
        '
        'TxtNbrEch
        '
        Me.TxtNbrEch.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtNbrEch.Location = New System.Drawing.Point(572, 138)
        Me.TxtNbrEch.MaxLength = 3
        Me.TxtNbrEch.Name = "TxtNbrEch"
        Me.TxtNbrEch.Size = New System.Drawing.Size(43, 25)
        Me.TxtNbrEch.TabIndex = 5
        Me.TxtNbrEch.Text = "0"
        '
        'LblNbrEch
        '
        Me.LblNbrEch.AutoSize = True
        Me.LblNbrEch.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNbrEch.Location = New System.Drawing.Point(444, 141)
        Me.LblNbrEch.Name = "LblNbrEch"
        Me.LblNbrEch.Size = New System.Drawing.Size(113, 17)
        Me.LblNbrEch.TabIndex = 22
        Me.LblNbrEch.Text = "&Nbr d'échéances :"
        '
        'MultiBillRB
        '
        Me.MultiBillRB.AutoSize = True
        Me.MultiBillRB.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MultiBillRB.Location = New System.Drawing.Point(470, 12)
        Me.MultiBillRB.Name = "MultiBillRB"
        Me.MultiBillRB.Size = New System.Drawing.Size(122, 36)
        Me.MultiBillRB.TabIndex = 1
        Me.MultiBillRB.TabStop = True
        Me.MultiBillRB.Text = "Multiple"
        Me.MultiBillRB.UseVisualStyleBackColor = True
        '
        'SingleBillRB
        '
        Me.SingleBillRB.AutoSize = True
        Me.SingleBillRB.Font = New System.Drawing.Font("Segoe UI", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.SingleBillRB.Location = New System.Drawing.Point(310, 12)
        Me.SingleBillRB.Name = "SingleBillRB"
        Me.SingleBillRB.Size = New System.Drawing.Size(110, 36)
        Me.SingleBillRB.TabIndex = 0
        Me.SingleBillRB.TabStop = True
        Me.SingleBillRB.Text = "Unique"
        Me.SingleBillRB.UseVisualStyleBackColor = True
        '
        'TxtDelai
        '
        Me.TxtDelai.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtDelai.Location = New System.Drawing.Point(572, 138)
        Me.TxtDelai.MaxLength = 5
        Me.TxtDelai.Name = "TxtDelai"
        Me.TxtDelai.Size = New System.Drawing.Size(309, 25)
        Me.TxtDelai.TabIndex = 4
        Me.TxtDelai.Text = "0"
        '
        'LblDelai
        '
        Me.LblDelai.AutoSize = True
        Me.LblDelai.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDelai.Location = New System.Drawing.Point(444, 141)
        Me.LblDelai.Name = "LblDelai"
        Me.LblDelai.Size = New System.Drawing.Size(44, 17)
        Me.LblDelai.TabIndex = 18
        Me.LblDelai.Text = "&Délai :"
        '
        'DTPDate
        '
        Me.DTPDate.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DTPDate.Location = New System.Drawing.Point(130, 137)
        Me.DTPDate.Name = "DTPDate"
        Me.DTPDate.Size = New System.Drawing.Size(289, 25)
        Me.DTPDate.TabIndex = 4
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(5, 141)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(42, 17)
        Me.Label7.TabIndex = 16
        Me.Label7.Text = "&Date :"
        '
        'CmbTier
        '
        Me.CmbTier.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblTierBindingSource, "idtier", True))
        Me.CmbTier.DataSource = Me.TblTierBindingSource
        Me.CmbTier.DisplayMember = "nom_tier"
        Me.CmbTier.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbTier.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbTier.FormattingEnabled = True
        Me.CmbTier.Location = New System.Drawing.Point(572, 170)
        Me.CmbTier.Name = "CmbTier"
        Me.CmbTier.Size = New System.Drawing.Size(309, 25)
        Me.CmbTier.TabIndex = 8
        Me.CmbTier.ValueMember = "nom_tier"
        '
        'TblTierBindingSource
        '
        Me.TblTierBindingSource.DataMember = "TblTier"
        Me.TblTierBindingSource.DataSource = Me.PrintBillDataSet
        '
        'LblBenifClt
        '
        Me.LblBenifClt.AutoSize = True
        Me.LblBenifClt.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LblBenifClt.Location = New System.Drawing.Point(444, 173)
        Me.LblBenifClt.Name = "LblBenifClt"
        Me.LblBenifClt.Size = New System.Drawing.Size(81, 17)
        Me.LblBenifClt.TabIndex = 14
        Me.LblBenifClt.Text = "&Bénéficiaire :"
        '
        'DTPEch
        '
        Me.DTPEch.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.DTPEch.Location = New System.Drawing.Point(130, 169)
        Me.DTPEch.Name = "DTPEch"
        Me.DTPEch.Size = New System.Drawing.Size(289, 25)
        Me.DTPEch.TabIndex = 7
        '
        'TxtComment
        '
        Me.TxtComment.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtComment.Location = New System.Drawing.Point(572, 201)
        Me.TxtComment.Name = "TxtComment"
        Me.TxtComment.Size = New System.Drawing.Size(309, 25)
        Me.TxtComment.TabIndex = 10
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label6.Location = New System.Drawing.Point(444, 204)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(93, 17)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "&Commentaire :"
        '
        'TxtMontantLetter
        '
        Me.TxtMontantLetter.AutoEllipsis = True
        Me.TxtMontantLetter.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.TxtMontantLetter.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtMontantLetter.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtMontantLetter.Location = New System.Drawing.Point(130, 90)
        Me.TxtMontantLetter.Name = "TxtMontantLetter"
        Me.TxtMontantLetter.Size = New System.Drawing.Size(751, 40)
        Me.TxtMontantLetter.TabIndex = 3
        Me.TxtMontantLetter.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TxtMontant
        '
        Me.TxtMontant.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.TxtMontant.Location = New System.Drawing.Point(130, 59)
        Me.TxtMontant.Name = "TxtMontant"
        Me.TxtMontant.Size = New System.Drawing.Size(751, 25)
        Me.TxtMontant.TabIndex = 2
        '
        'LblEch
        '
        Me.LblEch.AutoSize = True
        Me.LblEch.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblEch.Location = New System.Drawing.Point(5, 173)
        Me.LblEch.Name = "LblEch"
        Me.LblEch.Size = New System.Drawing.Size(69, 17)
        Me.LblEch.TabIndex = 2
        Me.LblEch.Text = "&Échéance :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label2.Location = New System.Drawing.Point(5, 102)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 17)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "&Lettre :"
        '
        'CmbAgency
        '
        Me.CmbAgency.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblAgencyBindingSource, "idagc", True))
        Me.CmbAgency.DataSource = Me.TblAgencyBindingSource
        Me.CmbAgency.DisplayMember = "lib_agc"
        Me.CmbAgency.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbAgency.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.CmbAgency.FormattingEnabled = True
        Me.CmbAgency.Location = New System.Drawing.Point(130, 201)
        Me.CmbAgency.Name = "CmbAgency"
        Me.CmbAgency.Size = New System.Drawing.Size(289, 25)
        Me.CmbAgency.TabIndex = 9
        Me.CmbAgency.ValueMember = "lib_agc"
        '
        'TblAgencyBindingSource
        '
        Me.TblAgencyBindingSource.DataMember = "TblAgency"
        Me.TblAgencyBindingSource.DataSource = Me.PrintBillDataSet
        '
        'LblMnt
        '
        Me.LblMnt.AutoSize = True
        Me.LblMnt.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblMnt.Location = New System.Drawing.Point(5, 62)
        Me.LblMnt.Name = "LblMnt"
        Me.LblMnt.Size = New System.Drawing.Size(64, 17)
        Me.LblMnt.TabIndex = 0
        Me.LblMnt.Text = "&Montant :"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.Label4.Location = New System.Drawing.Point(5, 204)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(58, 17)
        Me.Label4.TabIndex = 3
        Me.Label4.Text = "&Agence :"
        '
        'LblCompany
        '
        Me.LblCompany.BackColor = System.Drawing.Color.White
        Me.LblCompany.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblCompany.DataBindings.Add(New System.Windows.Forms.Binding("Tag", Me.TblSocieteBindingSource, "cod_soc", True))
        Me.LblCompany.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblSocieteBindingSource, "Lib_Soc", True))
        Me.LblCompany.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCompany.ForeColor = System.Drawing.Color.Blue
        Me.LblCompany.Location = New System.Drawing.Point(12, 420)
        Me.LblCompany.Name = "LblCompany"
        Me.LblCompany.Size = New System.Drawing.Size(576, 36)
        Me.LblCompany.TabIndex = 836
        Me.LblCompany.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TblSocieteBindingSource
        '
        Me.TblSocieteBindingSource.DataMember = "TblSociete"
        Me.TblSocieteBindingSource.DataSource = Me.PrintBillDataSet
        '
        'PicBetaActivation
        '
        Me.PicBetaActivation.Image = My.Resources.Resources.Activation32
        Me.PicBetaActivation.Location = New System.Drawing.Point(107, 85)
        Me.PicBetaActivation.Name = "PicBetaActivation"
        Me.PicBetaActivation.Size = New System.Drawing.Size(32, 32)
        Me.PicBetaActivation.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicBetaActivation.TabIndex = 8
        Me.PicBetaActivation.TabStop = False
        Me.PicBetaActivation.Visible = False
        '
        'LinkActivate
        '
        Me.LinkActivate.AutoSize = True
        Me.LinkActivate.Font = New System.Drawing.Font("Segoe UI", 9.75!)
        Me.LinkActivate.Location = New System.Drawing.Point(145, 93)
        Me.LinkActivate.Name = "LinkActivate"
        Me.LinkActivate.Size = New System.Drawing.Size(215, 17)
        Me.LinkActivate.TabIndex = 1
        Me.LinkActivate.TabStop = True
        Me.LinkActivate.Text = "Version d'essai, Activer l'application"
        Me.LinkActivate.Visible = False
        '
        'BtnPrint
        '
        Me.BtnPrint.BackColor = System.Drawing.Color.LightBlue
        Me.BtnPrint.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPrint.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPrint.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPrint.Image = My.Resources.Resources.print32
        Me.BtnPrint.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnPrint.Location = New System.Drawing.Point(694, 420)
        Me.BtnPrint.Name = "BtnPrint"
        Me.BtnPrint.Size = New System.Drawing.Size(108, 77)
        Me.BtnPrint.TabIndex = 12
        Me.BtnPrint.Text = "&Imprimer"
        Me.BtnPrint.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPrint.UseVisualStyleBackColor = False
        '
        'PrintBill
        '
        Me.PrintBill.DocumentName = "Priteno Bill"
        Me.PrintBill.OriginAtMargins = True
        '
        'PrintPreviewDialog1
        '
        Me.PrintPreviewDialog1.AutoScrollMargin = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.AutoScrollMinSize = New System.Drawing.Size(0, 0)
        Me.PrintPreviewDialog1.ClientSize = New System.Drawing.Size(398, 298)
        Me.PrintPreviewDialog1.Enabled = True
        Me.PrintPreviewDialog1.Icon = CType(resources.GetObject("PrintPreviewDialog1.Icon"), System.Drawing.Icon)
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        Me.PrintPreviewDialog1.Visible = False
        '
        'ToolStrip2
        '
        Me.ToolStrip2.BackColor = System.Drawing.Color.Gainsboro
        Me.ToolStrip2.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.CmdSettings, Me.ToolStripSeparator1, Me.CmdUsers, Me.ToolStripSeparator4, Me.CmdTiers, Me.CmdClients, Me.CmdAgency, Me.CmdBill, Me.ToolStripSeparator2, Me.CmdExit, Me.ToolStripSeparator3, Me.CmdAbout})
        Me.ToolStrip2.Location = New System.Drawing.Point(0, 0)
        Me.ToolStrip2.Name = "ToolStrip2"
        Me.ToolStrip2.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.ToolStrip2.Size = New System.Drawing.Size(914, 39)
        Me.ToolStrip2.TabIndex = 830
        Me.ToolStrip2.Text = "ToolStrip2"
        '
        'CmdSettings
        '
        Me.CmdSettings.Image = My.Resources.Resources.settings32
        Me.CmdSettings.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdSettings.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdSettings.Name = "CmdSettings"
        Me.CmdSettings.Size = New System.Drawing.Size(102, 36)
        Me.CmdSettings.Text = "Paramètres"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(6, 39)
        '
        'CmdUsers
        '
        Me.CmdUsers.Image = My.Resources.Resources.users32
        Me.CmdUsers.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdUsers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdUsers.Name = "CmdUsers"
        Me.CmdUsers.Size = New System.Drawing.Size(153, 36)
        Me.CmdUsers.Text = "Gestion d'utilisateurs"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(6, 39)
        '
        'CmdTiers
        '
        Me.CmdTiers.Image = My.Resources.Resources.tier32
        Me.CmdTiers.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdTiers.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdTiers.Name = "CmdTiers"
        Me.CmdTiers.Size = New System.Drawing.Size(109, 36)
        Me.CmdTiers.Text = "Bénéficiaires"
        '
        'CmdClients
        '
        Me.CmdClients.Image = My.Resources.Resources.client32
        Me.CmdClients.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdClients.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdClients.Name = "CmdClients"
        Me.CmdClients.Size = New System.Drawing.Size(79, 36)
        Me.CmdClients.Text = "Clients"
        '
        'CmdAgency
        '
        Me.CmdAgency.Image = My.Resources.Resources.agency32
        Me.CmdAgency.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAgency.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdAgency.Name = "CmdAgency"
        Me.CmdAgency.Size = New System.Drawing.Size(141, 36)
        Me.CmdAgency.Text = "Agences bancaires"
        '
        'CmdBill
        '
        Me.CmdBill.Image = My.Resources.Resources.bill32
        Me.CmdBill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdBill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdBill.Name = "CmdBill"
        Me.CmdBill.Size = New System.Drawing.Size(136, 36)
        Me.CmdBill.Text = "Lettres de change"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(6, 39)
        Me.ToolStripSeparator2.Visible = False
        '
        'CmdExit
        '
        Me.CmdExit.Image = My.Resources.Resources.exit32
        Me.CmdExit.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdExit.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(80, 36)
        Me.CmdExit.Text = "Quitter"
        Me.CmdExit.Visible = False
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(6, 39)
        '
        'CmdAbout
        '
        Me.CmdAbout.Image = My.Resources.Resources.about32
        Me.CmdAbout.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdAbout.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdAbout.Name = "CmdAbout"
        Me.CmdAbout.Size = New System.Drawing.Size(91, 36)
        Me.CmdAbout.Text = "À propos"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.BackColor = System.Drawing.Color.Gainsboro
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel3, Me.LblUsername, Me.ToolStripStatusLabel4, Me.LblRole, Me.ToolStripStatusLabel5, Me.LblInterface, Me.TxtTitle, Me.TxtCopyright})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 508)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.StatusStrip1.Size = New System.Drawing.Size(914, 22)
        Me.StatusStrip1.SizingGrip = False
        Me.StatusStrip1.TabIndex = 831
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel3
        '
        Me.ToolStripStatusLabel3.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel3.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel3.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel3.Image = My.Resources.Resources.users32
        Me.ToolStripStatusLabel3.Name = "ToolStripStatusLabel3"
        Me.ToolStripStatusLabel3.Size = New System.Drawing.Size(128, 17)
        Me.ToolStripStatusLabel3.Text = "&Nom d'utilisateur : "
        '
        'LblUsername
        '
        Me.LblUsername.BackColor = System.Drawing.Color.Transparent
        Me.LblUsername.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUsername.ForeColor = System.Drawing.Color.Red
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(42, 17)
        Me.LblUsername.Text = "admin"
        '
        'ToolStripStatusLabel4
        '
        Me.ToolStripStatusLabel4.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel4.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel4.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel4.Name = "ToolStripStatusLabel4"
        Me.ToolStripStatusLabel4.Size = New System.Drawing.Size(44, 17)
        Me.ToolStripStatusLabel4.Text = "&Type : "
        '
        'LblRole
        '
        Me.LblRole.BackColor = System.Drawing.Color.Transparent
        Me.LblRole.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRole.ForeColor = System.Drawing.Color.Red
        Me.LblRole.Name = "LblRole"
        Me.LblRole.Size = New System.Drawing.Size(93, 17)
        Me.LblRole.Text = "Administrateur"
        '
        'ToolStripStatusLabel5
        '
        Me.ToolStripStatusLabel5.BackColor = System.Drawing.Color.Transparent
        Me.ToolStripStatusLabel5.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ToolStripStatusLabel5.ForeColor = System.Drawing.Color.Black
        Me.ToolStripStatusLabel5.Name = "ToolStripStatusLabel5"
        Me.ToolStripStatusLabel5.Size = New System.Drawing.Size(69, 17)
        Me.ToolStripStatusLabel5.Text = "&Interface : "
        '
        'LblInterface
        '
        Me.LblInterface.BackColor = System.Drawing.Color.Transparent
        Me.LblInterface.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblInterface.ForeColor = System.Drawing.Color.Blue
        Me.LblInterface.Name = "LblInterface"
        Me.LblInterface.Size = New System.Drawing.Size(60, 17)
        Me.LblInterface.Text = My.MySettings.Default.str_type
        '
        'TxtTitle
        '
        Me.TxtTitle.BackColor = System.Drawing.Color.Transparent
        Me.TxtTitle.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtTitle.Name = "TxtTitle"
        Me.TxtTitle.Size = New System.Drawing.Size(401, 17)
        Me.TxtTitle.Spring = True
        Me.TxtTitle.Text = "Title et Version"
        Me.TxtTitle.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TxtCopyright
        '
        Me.TxtCopyright.BackColor = System.Drawing.Color.Transparent
        Me.TxtCopyright.Font = New System.Drawing.Font("Tahoma", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCopyright.ForeColor = System.Drawing.Color.Red
        Me.TxtCopyright.Name = "TxtCopyright"
        Me.TxtCopyright.Size = New System.Drawing.Size(62, 17)
        Me.TxtCopyright.Text = "Copyright"
        Me.TxtCopyright.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'PnlTitle
        '
        Me.PnlTitle.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PnlTitle.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PnlTitle.Controls.Add(Me.PicPanelTitle)
        Me.PnlTitle.Controls.Add(Me.LinkActivate)
        Me.PnlTitle.Controls.Add(Me.PicBetaActivation)
        Me.PnlTitle.Location = New System.Drawing.Point(12, 50)
        Me.PnlTitle.Name = "PnlTitle"
        Me.PnlTitle.Size = New System.Drawing.Size(521, 122)
        Me.PnlTitle.TabIndex = 0
        '
        'PicPanelTitle
        '
        Me.PicPanelTitle.Dock = System.Windows.Forms.DockStyle.Top
        Me.PicPanelTitle.Image = My.Resources.Resources.PritenoPrintBill
        Me.PicPanelTitle.Location = New System.Drawing.Point(0, 0)
        Me.PicPanelTitle.Name = "PicPanelTitle"
        Me.PicPanelTitle.Size = New System.Drawing.Size(519, 83)
        Me.PicPanelTitle.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicPanelTitle.TabIndex = 9
        Me.PicPanelTitle.TabStop = False
        '
        'Timer1
        '
        Me.Timer1.Enabled = True
        Me.Timer1.Interval = 1000
        '
        'TblAgencyTableAdapter
        '
        Me.TblAgencyTableAdapter.ClearBeforeFill = True
        '
        'BtnPreviewBill
        '
        Me.BtnPreviewBill.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnPreviewBill.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnPreviewBill.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnPreviewBill.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnPreviewBill.Image = My.Resources.Resources.previewdoc32
        Me.BtnPreviewBill.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnPreviewBill.Location = New System.Drawing.Point(594, 420)
        Me.BtnPreviewBill.Name = "BtnPreviewBill"
        Me.BtnPreviewBill.Size = New System.Drawing.Size(94, 77)
        Me.BtnPreviewBill.TabIndex = 11
        Me.BtnPreviewBill.Text = "&Aperçu"
        Me.BtnPreviewBill.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnPreviewBill.UseVisualStyleBackColor = False
        '
        'BtnExit
        '
        Me.BtnExit.BackColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.BtnExit.Font = New System.Drawing.Font("Segoe UI", 9.75!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.BtnExit.Image = My.Resources.Resources.exit32
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(808, 420)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(94, 77)
        Me.BtnExit.TabIndex = 13
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.BtnExit.UseVisualStyleBackColor = False
        '
        'PicBeta
        '
        Me.PicBeta.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PicBeta.Location = New System.Drawing.Point(539, 50)
        Me.PicBeta.Name = "PicBeta"
        Me.PicBeta.Size = New System.Drawing.Size(363, 122)
        Me.PicBeta.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PicBeta.TabIndex = 834
        Me.PicBeta.TabStop = False
        '
        'TblTierTableAdapter
        '
        Me.TblTierTableAdapter.ClearBeforeFill = True
        '
        'PrintMultiBill
        '
        Me.PrintMultiBill.DocumentName = "Priteno Bill"
        Me.PrintMultiBill.OriginAtMargins = True
        '
        'TblSocieteTableAdapter
        '
        Me.TblSocieteTableAdapter.ClearBeforeFill = True
        '
        'LblDateTime
        '
        Me.LblDateTime.BackColor = System.Drawing.Color.White
        Me.LblDateTime.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.LblDateTime.Font = New System.Drawing.Font("Calibri", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDateTime.Location = New System.Drawing.Point(12, 461)
        Me.LblDateTime.Name = "LblDateTime"
        Me.LblDateTime.Size = New System.Drawing.Size(576, 36)
        Me.LblDateTime.TabIndex = 835
        Me.LblDateTime.Text = "Date and Time"
        Me.LblDateTime.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TblClientTableAdapter
        '
        Me.TblClientTableAdapter.ClearBeforeFill = True
        '
        'FrmPrintBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.ClientSize = New System.Drawing.Size(914, 530)
        Me.Controls.Add(Me.LblCompany)
        Me.Controls.Add(Me.LblDateTime)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.PicBeta)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.BtnPreviewBill)
        Me.Controls.Add(Me.BtnPrint)
        Me.Controls.Add(Me.ToolStrip2)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.PnlTitle)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.Name = "FrmPrintBill"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Tag = ""
        Me.Panel1.ResumeLayout(False)
        Me.Panel1.PerformLayout()
        CType(Me.TblClientBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblTierBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblAgencyBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblSocieteBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBetaActivation, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.PnlTitle.ResumeLayout(False)
        Me.PnlTitle.PerformLayout()
        CType(Me.PicPanelTitle, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicBeta, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
