<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSettingsBill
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
        Dim IdparamLabel As System.Windows.Forms.Label
        Dim Lib_paramLabel As System.Windows.Forms.Label
        Dim Ville1xyLabel As System.Windows.Forms.Label
        Dim Ville2xyLabel As System.Windows.Forms.Label
        Dim Date1xyLabel As System.Windows.Forms.Label
        Dim Date2xyLabel As System.Windows.Forms.Label
        Dim Ech1xyLabel As System.Windows.Forms.Label
        Dim Ech2xyLabel As System.Windows.Forms.Label
        Dim Rib1xyLabel As System.Windows.Forms.Label
        Dim Rib2xyLabel As System.Windows.Forms.Label
        Dim Mnt1xyLabel As System.Windows.Forms.Label
        Dim Mnt2xyLabel As System.Windows.Forms.Label
        Dim LtrxyLabel As System.Windows.Forms.Label
        Dim Tier1xyLabel As System.Windows.Forms.Label
        Dim Tier2xyLabel As System.Windows.Forms.Label
        Dim Libsoc1xyLabel As System.Windows.Forms.Label
        Dim Libsoc2xyLabel As System.Windows.Forms.Label
        Dim AdrsocxyLabel As System.Windows.Forms.Label
        Dim LibagcxyLabel As System.Windows.Forms.Label
        Dim AdragcxyLabel As System.Windows.Forms.Label
        Dim DevisexyLabel As System.Windows.Forms.Label
        Dim AvalxyLabel As System.Windows.Forms.Label
        Dim CinavalxyLabel As System.Windows.Forms.Label
        Dim AdravalxyLabel As System.Windows.Forms.Label
        Dim MsgxyLabel As System.Windows.Forms.Label
        Dim GlobalxyLabel As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSettingsBill))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.GlobalxyTextBox = New System.Windows.Forms.TextBox()
        Me.TblParamBillBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PrintBillDataSet = New PrintBill.PrintBillDataSet()
        Me.MsgxyTextBox = New System.Windows.Forms.TextBox()
        Me.AdravalxyTextBox = New System.Windows.Forms.TextBox()
        Me.CinavalxyTextBox = New System.Windows.Forms.TextBox()
        Me.AvalxyTextBox = New System.Windows.Forms.TextBox()
        Me.IdparamTextBox = New System.Windows.Forms.TextBox()
        Me.Lib_paramTextBox = New System.Windows.Forms.TextBox()
        Me.Ville1xyTextBox = New System.Windows.Forms.TextBox()
        Me.Ville2xyTextBox = New System.Windows.Forms.TextBox()
        Me.Date1xyTextBox = New System.Windows.Forms.TextBox()
        Me.Date2xyTextBox = New System.Windows.Forms.TextBox()
        Me.Ech1xyTextBox = New System.Windows.Forms.TextBox()
        Me.Ech2xyTextBox = New System.Windows.Forms.TextBox()
        Me.Rib1xyTextBox = New System.Windows.Forms.TextBox()
        Me.Rib2xyTextBox = New System.Windows.Forms.TextBox()
        Me.Mnt1xyTextBox = New System.Windows.Forms.TextBox()
        Me.Mnt2xyTextBox = New System.Windows.Forms.TextBox()
        Me.LtrxyTextBox = New System.Windows.Forms.TextBox()
        Me.Tier1xyTextBox = New System.Windows.Forms.TextBox()
        Me.Tier2xyTextBox = New System.Windows.Forms.TextBox()
        Me.Libsoc1xyTextBox = New System.Windows.Forms.TextBox()
        Me.Libsoc2xyTextBox = New System.Windows.Forms.TextBox()
        Me.AdrsocxyTextBox = New System.Windows.Forms.TextBox()
        Me.LibagcxyTextBox = New System.Windows.Forms.TextBox()
        Me.AdragcxyTextBox = New System.Windows.Forms.TextBox()
        Me.DevisexyTextBox = New System.Windows.Forms.TextBox()
        Me.LinkDefaultSettings = New System.Windows.Forms.LinkLabel()
        Me.TblParamBillBindingNavigator = New System.Windows.Forms.BindingNavigator(Me.components)
        Me.BindingNavigatorAddNewItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorCountItem = New System.Windows.Forms.ToolStripLabel()
        Me.BindingNavigatorDeleteItem = New System.Windows.Forms.ToolStripButton()
        Me.TblParamBillBindingNavigatorSaveItem = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveFirstItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMovePreviousItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorPositionItem = New System.Windows.Forms.ToolStripTextBox()
        Me.BindingNavigatorSeparator1 = New System.Windows.Forms.ToolStripSeparator()
        Me.BindingNavigatorMoveNextItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorMoveLastItem = New System.Windows.Forms.ToolStripButton()
        Me.BindingNavigatorSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdDefaultParamBill = New System.Windows.Forms.ToolStripButton()
        Me.CmdRefresh = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator()
        Me.CmdExit = New System.Windows.Forms.ToolStripButton()
        Me.TblParamBillTableAdapter = New PrintBill.PrintBillDataSetTableAdapters.TblParamBillTableAdapter()
        Me.TableAdapterManager = New PrintBill.PrintBillDataSetTableAdapters.TableAdapterManager()
        IdparamLabel = New System.Windows.Forms.Label()
        Lib_paramLabel = New System.Windows.Forms.Label()
        Ville1xyLabel = New System.Windows.Forms.Label()
        Ville2xyLabel = New System.Windows.Forms.Label()
        Date1xyLabel = New System.Windows.Forms.Label()
        Date2xyLabel = New System.Windows.Forms.Label()
        Ech1xyLabel = New System.Windows.Forms.Label()
        Ech2xyLabel = New System.Windows.Forms.Label()
        Rib1xyLabel = New System.Windows.Forms.Label()
        Rib2xyLabel = New System.Windows.Forms.Label()
        Mnt1xyLabel = New System.Windows.Forms.Label()
        Mnt2xyLabel = New System.Windows.Forms.Label()
        LtrxyLabel = New System.Windows.Forms.Label()
        Tier1xyLabel = New System.Windows.Forms.Label()
        Tier2xyLabel = New System.Windows.Forms.Label()
        Libsoc1xyLabel = New System.Windows.Forms.Label()
        Libsoc2xyLabel = New System.Windows.Forms.Label()
        AdrsocxyLabel = New System.Windows.Forms.Label()
        LibagcxyLabel = New System.Windows.Forms.Label()
        AdragcxyLabel = New System.Windows.Forms.Label()
        DevisexyLabel = New System.Windows.Forms.Label()
        AvalxyLabel = New System.Windows.Forms.Label()
        CinavalxyLabel = New System.Windows.Forms.Label()
        AdravalxyLabel = New System.Windows.Forms.Label()
        MsgxyLabel = New System.Windows.Forms.Label()
        GlobalxyLabel = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.TblParamBillBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.TblParamBillBindingNavigator, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TblParamBillBindingNavigator.SuspendLayout()
        Me.SuspendLayout()
        '
        'IdparamLabel
        '
        IdparamLabel.AutoSize = True
        IdparamLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        IdparamLabel.ForeColor = System.Drawing.Color.Black
        IdparamLabel.Location = New System.Drawing.Point(10, 21)
        IdparamLabel.Name = "IdparamLabel"
        IdparamLabel.Size = New System.Drawing.Size(40, 14)
        IdparamLabel.TabIndex = 0
        IdparamLabel.Text = "&Code :"
        '
        'Lib_paramLabel
        '
        Lib_paramLabel.AutoSize = True
        Lib_paramLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Lib_paramLabel.ForeColor = System.Drawing.Color.Black
        Lib_paramLabel.Location = New System.Drawing.Point(292, 21)
        Lib_paramLabel.Name = "Lib_paramLabel"
        Lib_paramLabel.Size = New System.Drawing.Size(45, 14)
        Lib_paramLabel.TabIndex = 2
        Lib_paramLabel.Text = "&Libellé"
        '
        'Ville1xyLabel
        '
        Ville1xyLabel.AutoSize = True
        Ville1xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Ville1xyLabel.ForeColor = System.Drawing.Color.Black
        Ville1xyLabel.Location = New System.Drawing.Point(10, 49)
        Ville1xyLabel.Name = "Ville1xyLabel"
        Ville1xyLabel.Size = New System.Drawing.Size(60, 14)
        Ville1xyLabel.TabIndex = 4
        Ville1xyLabel.Text = "&Ville1 XY :"
        '
        'Ville2xyLabel
        '
        Ville2xyLabel.AutoSize = True
        Ville2xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Ville2xyLabel.ForeColor = System.Drawing.Color.Black
        Ville2xyLabel.Location = New System.Drawing.Point(292, 49)
        Ville2xyLabel.Name = "Ville2xyLabel"
        Ville2xyLabel.Size = New System.Drawing.Size(60, 14)
        Ville2xyLabel.TabIndex = 6
        Ville2xyLabel.Text = "&Ville2 XY :"
        '
        'Date1xyLabel
        '
        Date1xyLabel.AutoSize = True
        Date1xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Date1xyLabel.ForeColor = System.Drawing.Color.Black
        Date1xyLabel.Location = New System.Drawing.Point(10, 77)
        Date1xyLabel.Name = "Date1xyLabel"
        Date1xyLabel.Size = New System.Drawing.Size(60, 14)
        Date1xyLabel.TabIndex = 8
        Date1xyLabel.Text = "&Date1 XY :"
        '
        'Date2xyLabel
        '
        Date2xyLabel.AutoSize = True
        Date2xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Date2xyLabel.ForeColor = System.Drawing.Color.Black
        Date2xyLabel.Location = New System.Drawing.Point(292, 77)
        Date2xyLabel.Name = "Date2xyLabel"
        Date2xyLabel.Size = New System.Drawing.Size(60, 14)
        Date2xyLabel.TabIndex = 10
        Date2xyLabel.Text = "&Date2 XY :"
        '
        'Ech1xyLabel
        '
        Ech1xyLabel.AutoSize = True
        Ech1xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Ech1xyLabel.ForeColor = System.Drawing.Color.Black
        Ech1xyLabel.Location = New System.Drawing.Point(10, 105)
        Ech1xyLabel.Name = "Ech1xyLabel"
        Ech1xyLabel.Size = New System.Drawing.Size(52, 14)
        Ech1xyLabel.TabIndex = 12
        Ech1xyLabel.Text = "&Éch1 XY :"
        '
        'Ech2xyLabel
        '
        Ech2xyLabel.AutoSize = True
        Ech2xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Ech2xyLabel.ForeColor = System.Drawing.Color.Black
        Ech2xyLabel.Location = New System.Drawing.Point(292, 105)
        Ech2xyLabel.Name = "Ech2xyLabel"
        Ech2xyLabel.Size = New System.Drawing.Size(52, 14)
        Ech2xyLabel.TabIndex = 14
        Ech2xyLabel.Text = "&Éch2 XY :"
        '
        'Rib1xyLabel
        '
        Rib1xyLabel.AutoSize = True
        Rib1xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Rib1xyLabel.ForeColor = System.Drawing.Color.Black
        Rib1xyLabel.Location = New System.Drawing.Point(10, 133)
        Rib1xyLabel.Name = "Rib1xyLabel"
        Rib1xyLabel.Size = New System.Drawing.Size(52, 14)
        Rib1xyLabel.TabIndex = 16
        Rib1xyLabel.Text = "&RIB1 XY :"
        '
        'Rib2xyLabel
        '
        Rib2xyLabel.AutoSize = True
        Rib2xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Rib2xyLabel.ForeColor = System.Drawing.Color.Black
        Rib2xyLabel.Location = New System.Drawing.Point(292, 133)
        Rib2xyLabel.Name = "Rib2xyLabel"
        Rib2xyLabel.Size = New System.Drawing.Size(52, 14)
        Rib2xyLabel.TabIndex = 18
        Rib2xyLabel.Text = "&RIB2 XY :"
        '
        'Mnt1xyLabel
        '
        Mnt1xyLabel.AutoSize = True
        Mnt1xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Mnt1xyLabel.ForeColor = System.Drawing.Color.Black
        Mnt1xyLabel.Location = New System.Drawing.Point(10, 161)
        Mnt1xyLabel.Name = "Mnt1xyLabel"
        Mnt1xyLabel.Size = New System.Drawing.Size(55, 14)
        Mnt1xyLabel.TabIndex = 20
        Mnt1xyLabel.Text = "Mnt1 XY :"
        '
        'Mnt2xyLabel
        '
        Mnt2xyLabel.AutoSize = True
        Mnt2xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Mnt2xyLabel.ForeColor = System.Drawing.Color.Black
        Mnt2xyLabel.Location = New System.Drawing.Point(292, 161)
        Mnt2xyLabel.Name = "Mnt2xyLabel"
        Mnt2xyLabel.Size = New System.Drawing.Size(55, 14)
        Mnt2xyLabel.TabIndex = 22
        Mnt2xyLabel.Text = "Mnt2 XY :"
        '
        'LtrxyLabel
        '
        LtrxyLabel.AutoSize = True
        LtrxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        LtrxyLabel.ForeColor = System.Drawing.Color.Black
        LtrxyLabel.Location = New System.Drawing.Point(292, 245)
        LtrxyLabel.Name = "LtrxyLabel"
        LtrxyLabel.Size = New System.Drawing.Size(59, 14)
        LtrxyLabel.TabIndex = 24
        LtrxyLabel.Text = "Lettre XY :"
        '
        'Tier1xyLabel
        '
        Tier1xyLabel.AutoSize = True
        Tier1xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Tier1xyLabel.ForeColor = System.Drawing.Color.Black
        Tier1xyLabel.Location = New System.Drawing.Point(10, 189)
        Tier1xyLabel.Name = "Tier1xyLabel"
        Tier1xyLabel.Size = New System.Drawing.Size(55, 14)
        Tier1xyLabel.TabIndex = 26
        Tier1xyLabel.Text = "Tier1 XY :"
        '
        'Tier2xyLabel
        '
        Tier2xyLabel.AutoSize = True
        Tier2xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Tier2xyLabel.ForeColor = System.Drawing.Color.Black
        Tier2xyLabel.Location = New System.Drawing.Point(292, 189)
        Tier2xyLabel.Name = "Tier2xyLabel"
        Tier2xyLabel.Size = New System.Drawing.Size(55, 14)
        Tier2xyLabel.TabIndex = 28
        Tier2xyLabel.Text = "Tier2 XY :"
        '
        'Libsoc1xyLabel
        '
        Libsoc1xyLabel.AutoSize = True
        Libsoc1xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Libsoc1xyLabel.ForeColor = System.Drawing.Color.Black
        Libsoc1xyLabel.Location = New System.Drawing.Point(10, 217)
        Libsoc1xyLabel.Name = "Libsoc1xyLabel"
        Libsoc1xyLabel.Size = New System.Drawing.Size(52, 14)
        Libsoc1xyLabel.TabIndex = 30
        Libsoc1xyLabel.Text = "Soc1 XY :"
        '
        'Libsoc2xyLabel
        '
        Libsoc2xyLabel.AutoSize = True
        Libsoc2xyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        Libsoc2xyLabel.ForeColor = System.Drawing.Color.Black
        Libsoc2xyLabel.Location = New System.Drawing.Point(292, 217)
        Libsoc2xyLabel.Name = "Libsoc2xyLabel"
        Libsoc2xyLabel.Size = New System.Drawing.Size(52, 14)
        Libsoc2xyLabel.TabIndex = 32
        Libsoc2xyLabel.Text = "Soc2 XY :"
        '
        'AdrsocxyLabel
        '
        AdrsocxyLabel.AutoSize = True
        AdrsocxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        AdrsocxyLabel.ForeColor = System.Drawing.Color.Black
        AdrsocxyLabel.Location = New System.Drawing.Point(10, 245)
        AdrsocxyLabel.Name = "AdrsocxyLabel"
        AdrsocxyLabel.Size = New System.Drawing.Size(64, 14)
        AdrsocxyLabel.TabIndex = 34
        AdrsocxyLabel.Text = "AdrSoc XY :"
        '
        'LibagcxyLabel
        '
        LibagcxyLabel.AutoSize = True
        LibagcxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        LibagcxyLabel.ForeColor = System.Drawing.Color.Black
        LibagcxyLabel.Location = New System.Drawing.Point(10, 273)
        LibagcxyLabel.Name = "LibagcxyLabel"
        LibagcxyLabel.Size = New System.Drawing.Size(67, 14)
        LibagcxyLabel.TabIndex = 36
        LibagcxyLabel.Text = "Agence XY :"
        '
        'AdragcxyLabel
        '
        AdragcxyLabel.AutoSize = True
        AdragcxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        AdragcxyLabel.ForeColor = System.Drawing.Color.Black
        AdragcxyLabel.Location = New System.Drawing.Point(292, 273)
        AdragcxyLabel.Name = "AdragcxyLabel"
        AdragcxyLabel.Size = New System.Drawing.Size(64, 14)
        AdragcxyLabel.TabIndex = 38
        AdragcxyLabel.Text = "AdrAgc XY :"
        '
        'DevisexyLabel
        '
        DevisexyLabel.AutoSize = True
        DevisexyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        DevisexyLabel.ForeColor = System.Drawing.Color.Black
        DevisexyLabel.Location = New System.Drawing.Point(10, 301)
        DevisexyLabel.Name = "DevisexyLabel"
        DevisexyLabel.Size = New System.Drawing.Size(65, 14)
        DevisexyLabel.TabIndex = 40
        DevisexyLabel.Text = "Devise XY :"
        '
        'AvalxyLabel
        '
        AvalxyLabel.AutoSize = True
        AvalxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        AvalxyLabel.ForeColor = System.Drawing.Color.Black
        AvalxyLabel.Location = New System.Drawing.Point(292, 301)
        AvalxyLabel.Name = "AvalxyLabel"
        AvalxyLabel.Size = New System.Drawing.Size(51, 14)
        AvalxyLabel.TabIndex = 42
        AvalxyLabel.Text = "Aval XY :"
        '
        'CinavalxyLabel
        '
        CinavalxyLabel.AutoSize = True
        CinavalxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        CinavalxyLabel.ForeColor = System.Drawing.Color.Black
        CinavalxyLabel.Location = New System.Drawing.Point(10, 329)
        CinavalxyLabel.Name = "CinavalxyLabel"
        CinavalxyLabel.Size = New System.Drawing.Size(68, 14)
        CinavalxyLabel.TabIndex = 45
        CinavalxyLabel.Text = "CinAval XY :"
        '
        'AdravalxyLabel
        '
        AdravalxyLabel.AutoSize = True
        AdravalxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        AdravalxyLabel.ForeColor = System.Drawing.Color.Black
        AdravalxyLabel.Location = New System.Drawing.Point(292, 329)
        AdravalxyLabel.Name = "AdravalxyLabel"
        AdravalxyLabel.Size = New System.Drawing.Size(69, 14)
        AdravalxyLabel.TabIndex = 47
        AdravalxyLabel.Text = "AdrAval XY :"
        '
        'MsgxyLabel
        '
        MsgxyLabel.AutoSize = True
        MsgxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        MsgxyLabel.ForeColor = System.Drawing.Color.Black
        MsgxyLabel.Location = New System.Drawing.Point(10, 357)
        MsgxyLabel.Name = "MsgxyLabel"
        MsgxyLabel.Size = New System.Drawing.Size(50, 14)
        MsgxyLabel.TabIndex = 49
        MsgxyLabel.Text = "Msg XY :"
        '
        'GlobalxyLabel
        '
        GlobalxyLabel.AutoSize = True
        GlobalxyLabel.Font = New System.Drawing.Font("Calibri", 9.0!)
        GlobalxyLabel.ForeColor = System.Drawing.Color.Black
        GlobalxyLabel.Location = New System.Drawing.Point(292, 357)
        GlobalxyLabel.Name = "GlobalxyLabel"
        GlobalxyLabel.Size = New System.Drawing.Size(65, 14)
        GlobalxyLabel.TabIndex = 51
        GlobalxyLabel.Text = "Global XY :"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(GlobalxyLabel)
        Me.GroupBox1.Controls.Add(Me.GlobalxyTextBox)
        Me.GroupBox1.Controls.Add(MsgxyLabel)
        Me.GroupBox1.Controls.Add(Me.MsgxyTextBox)
        Me.GroupBox1.Controls.Add(AdravalxyLabel)
        Me.GroupBox1.Controls.Add(Me.AdravalxyTextBox)
        Me.GroupBox1.Controls.Add(CinavalxyLabel)
        Me.GroupBox1.Controls.Add(Me.CinavalxyTextBox)
        Me.GroupBox1.Controls.Add(AvalxyLabel)
        Me.GroupBox1.Controls.Add(Me.AvalxyTextBox)
        Me.GroupBox1.Controls.Add(IdparamLabel)
        Me.GroupBox1.Controls.Add(Me.IdparamTextBox)
        Me.GroupBox1.Controls.Add(Lib_paramLabel)
        Me.GroupBox1.Controls.Add(Me.Lib_paramTextBox)
        Me.GroupBox1.Controls.Add(Ville1xyLabel)
        Me.GroupBox1.Controls.Add(Me.Ville1xyTextBox)
        Me.GroupBox1.Controls.Add(Ville2xyLabel)
        Me.GroupBox1.Controls.Add(Me.Ville2xyTextBox)
        Me.GroupBox1.Controls.Add(Date1xyLabel)
        Me.GroupBox1.Controls.Add(Me.Date1xyTextBox)
        Me.GroupBox1.Controls.Add(Date2xyLabel)
        Me.GroupBox1.Controls.Add(Me.Date2xyTextBox)
        Me.GroupBox1.Controls.Add(Ech1xyLabel)
        Me.GroupBox1.Controls.Add(Me.Ech1xyTextBox)
        Me.GroupBox1.Controls.Add(Ech2xyLabel)
        Me.GroupBox1.Controls.Add(Me.Ech2xyTextBox)
        Me.GroupBox1.Controls.Add(Rib1xyLabel)
        Me.GroupBox1.Controls.Add(Me.Rib1xyTextBox)
        Me.GroupBox1.Controls.Add(Rib2xyLabel)
        Me.GroupBox1.Controls.Add(Me.Rib2xyTextBox)
        Me.GroupBox1.Controls.Add(Mnt1xyLabel)
        Me.GroupBox1.Controls.Add(Me.Mnt1xyTextBox)
        Me.GroupBox1.Controls.Add(Mnt2xyLabel)
        Me.GroupBox1.Controls.Add(Me.Mnt2xyTextBox)
        Me.GroupBox1.Controls.Add(LtrxyLabel)
        Me.GroupBox1.Controls.Add(Me.LtrxyTextBox)
        Me.GroupBox1.Controls.Add(Tier1xyLabel)
        Me.GroupBox1.Controls.Add(Me.Tier1xyTextBox)
        Me.GroupBox1.Controls.Add(Tier2xyLabel)
        Me.GroupBox1.Controls.Add(Me.Tier2xyTextBox)
        Me.GroupBox1.Controls.Add(Libsoc1xyLabel)
        Me.GroupBox1.Controls.Add(Me.Libsoc1xyTextBox)
        Me.GroupBox1.Controls.Add(Libsoc2xyLabel)
        Me.GroupBox1.Controls.Add(Me.Libsoc2xyTextBox)
        Me.GroupBox1.Controls.Add(AdrsocxyLabel)
        Me.GroupBox1.Controls.Add(Me.AdrsocxyTextBox)
        Me.GroupBox1.Controls.Add(LibagcxyLabel)
        Me.GroupBox1.Controls.Add(Me.LibagcxyTextBox)
        Me.GroupBox1.Controls.Add(AdragcxyLabel)
        Me.GroupBox1.Controls.Add(Me.AdragcxyTextBox)
        Me.GroupBox1.Controls.Add(DevisexyLabel)
        Me.GroupBox1.Controls.Add(Me.DevisexyTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 40)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(588, 387)
        Me.GroupBox1.TabIndex = 675
        Me.GroupBox1.TabStop = False
        '
        'GlobalxyTextBox
        '
        Me.GlobalxyTextBox.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.GlobalxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.GlobalxyTextBox.Location = New System.Drawing.Point(368, 354)
        Me.GlobalxyTextBox.Name = "GlobalxyTextBox"
        Me.GlobalxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.GlobalxyTextBox.TabIndex = 52
        '
        'TblParamBillBindingSource
        '
        Me.TblParamBillBindingSource.DataMember = "TblParamBill"
        Me.TblParamBillBindingSource.DataSource = Me.PrintBillDataSet
        '
        'PrintBillDataSet
        '
        Me.PrintBillDataSet.DataSetName = "PrintBillDataSet"
        Me.PrintBillDataSet.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'MsgxyTextBox
        '
        Me.MsgxyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "msgxy", True))
        Me.MsgxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.MsgxyTextBox.Location = New System.Drawing.Point(86, 354)
        Me.MsgxyTextBox.Name = "MsgxyTextBox"
        Me.MsgxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.MsgxyTextBox.TabIndex = 50
        '
        'AdravalxyTextBox
        '
        Me.AdravalxyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "adravalxy", True))
        Me.AdravalxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.AdravalxyTextBox.ForeColor = System.Drawing.Color.Black
        Me.AdravalxyTextBox.Location = New System.Drawing.Point(368, 326)
        Me.AdravalxyTextBox.Name = "AdravalxyTextBox"
        Me.AdravalxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.AdravalxyTextBox.TabIndex = 48
        '
        'CinavalxyTextBox
        '
        Me.CinavalxyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "cinavalxy", True))
        Me.CinavalxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.CinavalxyTextBox.ForeColor = System.Drawing.Color.Black
        Me.CinavalxyTextBox.Location = New System.Drawing.Point(86, 326)
        Me.CinavalxyTextBox.Name = "CinavalxyTextBox"
        Me.CinavalxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.CinavalxyTextBox.TabIndex = 46
        '
        'AvalxyTextBox
        '
        Me.AvalxyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "avalxy", True))
        Me.AvalxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.AvalxyTextBox.ForeColor = System.Drawing.Color.Black
        Me.AvalxyTextBox.Location = New System.Drawing.Point(368, 298)
        Me.AvalxyTextBox.Name = "AvalxyTextBox"
        Me.AvalxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.AvalxyTextBox.TabIndex = 43
        '
        'IdparamTextBox
        '
        Me.IdparamTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "idparam", True))
        Me.IdparamTextBox.Enabled = False
        Me.IdparamTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.IdparamTextBox.ForeColor = System.Drawing.Color.Black
        Me.IdparamTextBox.Location = New System.Drawing.Point(86, 18)
        Me.IdparamTextBox.Name = "IdparamTextBox"
        Me.IdparamTextBox.Size = New System.Drawing.Size(200, 22)
        Me.IdparamTextBox.TabIndex = 1
        '
        'Lib_paramTextBox
        '
        Me.Lib_paramTextBox.BackColor = System.Drawing.SystemColors.Info
        Me.Lib_paramTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "lib_param", True))
        Me.Lib_paramTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Lib_paramTextBox.ForeColor = System.Drawing.Color.Black
        Me.Lib_paramTextBox.Location = New System.Drawing.Point(368, 18)
        Me.Lib_paramTextBox.Name = "Lib_paramTextBox"
        Me.Lib_paramTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Lib_paramTextBox.TabIndex = 2
        '
        'Ville1xyTextBox
        '
        Me.Ville1xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "ville1xy", True))
        Me.Ville1xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Ville1xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Ville1xyTextBox.Location = New System.Drawing.Point(86, 46)
        Me.Ville1xyTextBox.Name = "Ville1xyTextBox"
        Me.Ville1xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Ville1xyTextBox.TabIndex = 3
        '
        'Ville2xyTextBox
        '
        Me.Ville2xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "ville2xy", True))
        Me.Ville2xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Ville2xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Ville2xyTextBox.Location = New System.Drawing.Point(368, 46)
        Me.Ville2xyTextBox.Name = "Ville2xyTextBox"
        Me.Ville2xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Ville2xyTextBox.TabIndex = 4
        '
        'Date1xyTextBox
        '
        Me.Date1xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "date1xy", True))
        Me.Date1xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Date1xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Date1xyTextBox.Location = New System.Drawing.Point(86, 74)
        Me.Date1xyTextBox.Name = "Date1xyTextBox"
        Me.Date1xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Date1xyTextBox.TabIndex = 5
        '
        'Date2xyTextBox
        '
        Me.Date2xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "date2xy", True))
        Me.Date2xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Date2xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Date2xyTextBox.Location = New System.Drawing.Point(368, 74)
        Me.Date2xyTextBox.Name = "Date2xyTextBox"
        Me.Date2xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Date2xyTextBox.TabIndex = 6
        '
        'Ech1xyTextBox
        '
        Me.Ech1xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "ech1xy", True))
        Me.Ech1xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Ech1xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Ech1xyTextBox.Location = New System.Drawing.Point(86, 102)
        Me.Ech1xyTextBox.Name = "Ech1xyTextBox"
        Me.Ech1xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Ech1xyTextBox.TabIndex = 7
        '
        'Ech2xyTextBox
        '
        Me.Ech2xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "ech2xy", True))
        Me.Ech2xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Ech2xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Ech2xyTextBox.Location = New System.Drawing.Point(368, 102)
        Me.Ech2xyTextBox.Name = "Ech2xyTextBox"
        Me.Ech2xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Ech2xyTextBox.TabIndex = 8
        '
        'Rib1xyTextBox
        '
        Me.Rib1xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "rib1xy", True))
        Me.Rib1xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Rib1xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Rib1xyTextBox.Location = New System.Drawing.Point(86, 130)
        Me.Rib1xyTextBox.Name = "Rib1xyTextBox"
        Me.Rib1xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Rib1xyTextBox.TabIndex = 17
        '
        'Rib2xyTextBox
        '
        Me.Rib2xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "rib2xy", True))
        Me.Rib2xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Rib2xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Rib2xyTextBox.Location = New System.Drawing.Point(368, 130)
        Me.Rib2xyTextBox.Name = "Rib2xyTextBox"
        Me.Rib2xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Rib2xyTextBox.TabIndex = 19
        '
        'Mnt1xyTextBox
        '
        Me.Mnt1xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "mnt1xy", True))
        Me.Mnt1xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Mnt1xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Mnt1xyTextBox.Location = New System.Drawing.Point(86, 158)
        Me.Mnt1xyTextBox.Name = "Mnt1xyTextBox"
        Me.Mnt1xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Mnt1xyTextBox.TabIndex = 21
        '
        'Mnt2xyTextBox
        '
        Me.Mnt2xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "mnt2xy", True))
        Me.Mnt2xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Mnt2xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Mnt2xyTextBox.Location = New System.Drawing.Point(368, 158)
        Me.Mnt2xyTextBox.Name = "Mnt2xyTextBox"
        Me.Mnt2xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Mnt2xyTextBox.TabIndex = 23
        '
        'LtrxyTextBox
        '
        Me.LtrxyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "ltrxy", True))
        Me.LtrxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LtrxyTextBox.ForeColor = System.Drawing.Color.Black
        Me.LtrxyTextBox.Location = New System.Drawing.Point(368, 242)
        Me.LtrxyTextBox.Name = "LtrxyTextBox"
        Me.LtrxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.LtrxyTextBox.TabIndex = 25
        '
        'Tier1xyTextBox
        '
        Me.Tier1xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "tier1xy", True))
        Me.Tier1xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Tier1xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Tier1xyTextBox.Location = New System.Drawing.Point(86, 186)
        Me.Tier1xyTextBox.Name = "Tier1xyTextBox"
        Me.Tier1xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Tier1xyTextBox.TabIndex = 27
        '
        'Tier2xyTextBox
        '
        Me.Tier2xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "tier2xy", True))
        Me.Tier2xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Tier2xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Tier2xyTextBox.Location = New System.Drawing.Point(368, 186)
        Me.Tier2xyTextBox.Name = "Tier2xyTextBox"
        Me.Tier2xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Tier2xyTextBox.TabIndex = 29
        '
        'Libsoc1xyTextBox
        '
        Me.Libsoc1xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "libsoc1xy", True))
        Me.Libsoc1xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Libsoc1xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Libsoc1xyTextBox.Location = New System.Drawing.Point(86, 214)
        Me.Libsoc1xyTextBox.Name = "Libsoc1xyTextBox"
        Me.Libsoc1xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Libsoc1xyTextBox.TabIndex = 31
        '
        'Libsoc2xyTextBox
        '
        Me.Libsoc2xyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "libsoc2xy", True))
        Me.Libsoc2xyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Libsoc2xyTextBox.ForeColor = System.Drawing.Color.Black
        Me.Libsoc2xyTextBox.Location = New System.Drawing.Point(368, 214)
        Me.Libsoc2xyTextBox.Name = "Libsoc2xyTextBox"
        Me.Libsoc2xyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.Libsoc2xyTextBox.TabIndex = 33
        '
        'AdrsocxyTextBox
        '
        Me.AdrsocxyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "adrsocxy", True))
        Me.AdrsocxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.AdrsocxyTextBox.ForeColor = System.Drawing.Color.Black
        Me.AdrsocxyTextBox.Location = New System.Drawing.Point(86, 242)
        Me.AdrsocxyTextBox.Name = "AdrsocxyTextBox"
        Me.AdrsocxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.AdrsocxyTextBox.TabIndex = 35
        '
        'LibagcxyTextBox
        '
        Me.LibagcxyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "libagcxy", True))
        Me.LibagcxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.LibagcxyTextBox.ForeColor = System.Drawing.Color.Black
        Me.LibagcxyTextBox.Location = New System.Drawing.Point(86, 270)
        Me.LibagcxyTextBox.Name = "LibagcxyTextBox"
        Me.LibagcxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.LibagcxyTextBox.TabIndex = 37
        '
        'AdragcxyTextBox
        '
        Me.AdragcxyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "adragcxy", True))
        Me.AdragcxyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.AdragcxyTextBox.ForeColor = System.Drawing.Color.Black
        Me.AdragcxyTextBox.Location = New System.Drawing.Point(368, 270)
        Me.AdragcxyTextBox.Name = "AdragcxyTextBox"
        Me.AdragcxyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.AdragcxyTextBox.TabIndex = 39
        '
        'DevisexyTextBox
        '
        Me.DevisexyTextBox.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.TblParamBillBindingSource, "devisexy", True))
        Me.DevisexyTextBox.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DevisexyTextBox.ForeColor = System.Drawing.Color.Black
        Me.DevisexyTextBox.Location = New System.Drawing.Point(86, 298)
        Me.DevisexyTextBox.Name = "DevisexyTextBox"
        Me.DevisexyTextBox.Size = New System.Drawing.Size(200, 22)
        Me.DevisexyTextBox.TabIndex = 41
        '
        'LinkDefaultSettings
        '
        Me.LinkDefaultSettings.AutoSize = True
        Me.LinkDefaultSettings.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkDefaultSettings.Location = New System.Drawing.Point(361, 436)
        Me.LinkDefaultSettings.Name = "LinkDefaultSettings"
        Me.LinkDefaultSettings.Size = New System.Drawing.Size(239, 13)
        Me.LinkDefaultSettings.TabIndex = 699
        Me.LinkDefaultSettings.TabStop = True
        Me.LinkDefaultSettings.Text = "Initialisation des paramètres de mise en page"
        '
        'TblParamBillBindingNavigator
        '
        Me.TblParamBillBindingNavigator.AddNewItem = Me.BindingNavigatorAddNewItem
        Me.TblParamBillBindingNavigator.BindingSource = Me.TblParamBillBindingSource
        Me.TblParamBillBindingNavigator.CountItem = Me.BindingNavigatorCountItem
        Me.TblParamBillBindingNavigator.DeleteItem = Me.BindingNavigatorDeleteItem
        Me.TblParamBillBindingNavigator.GripStyle = System.Windows.Forms.ToolStripGripStyle.Hidden
        Me.TblParamBillBindingNavigator.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BindingNavigatorAddNewItem, Me.BindingNavigatorDeleteItem, Me.TblParamBillBindingNavigatorSaveItem, Me.ToolStripSeparator1, Me.BindingNavigatorMoveFirstItem, Me.BindingNavigatorMovePreviousItem, Me.BindingNavigatorSeparator, Me.BindingNavigatorPositionItem, Me.BindingNavigatorCountItem, Me.BindingNavigatorSeparator1, Me.BindingNavigatorMoveNextItem, Me.BindingNavigatorMoveLastItem, Me.BindingNavigatorSeparator2, Me.CmdDefaultParamBill, Me.CmdRefresh, Me.ToolStripSeparator2, Me.CmdExit})
        Me.TblParamBillBindingNavigator.Location = New System.Drawing.Point(0, 0)
        Me.TblParamBillBindingNavigator.MoveFirstItem = Me.BindingNavigatorMoveFirstItem
        Me.TblParamBillBindingNavigator.MoveLastItem = Me.BindingNavigatorMoveLastItem
        Me.TblParamBillBindingNavigator.MoveNextItem = Me.BindingNavigatorMoveNextItem
        Me.TblParamBillBindingNavigator.MovePreviousItem = Me.BindingNavigatorMovePreviousItem
        Me.TblParamBillBindingNavigator.Name = "TblParamBillBindingNavigator"
        Me.TblParamBillBindingNavigator.PositionItem = Me.BindingNavigatorPositionItem
        Me.TblParamBillBindingNavigator.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.TblParamBillBindingNavigator.Size = New System.Drawing.Size(613, 39)
        Me.TblParamBillBindingNavigator.TabIndex = 676
        Me.TblParamBillBindingNavigator.Text = "BindingNavigator1"
        '
        'BindingNavigatorAddNewItem
        '
        Me.BindingNavigatorAddNewItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorAddNewItem.Image = My.Resources.Resources.add32
        Me.BindingNavigatorAddNewItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorAddNewItem.Name = "BindingNavigatorAddNewItem"
        Me.BindingNavigatorAddNewItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorAddNewItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorAddNewItem.Text = "Ajouter nouveau"
        '
        'BindingNavigatorCountItem
        '
        Me.BindingNavigatorCountItem.Name = "BindingNavigatorCountItem"
        Me.BindingNavigatorCountItem.Size = New System.Drawing.Size(35, 36)
        Me.BindingNavigatorCountItem.Text = "of {0}"
        Me.BindingNavigatorCountItem.ToolTipText = "Nombre total d'éléments"
        '
        'BindingNavigatorDeleteItem
        '
        Me.BindingNavigatorDeleteItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.BindingNavigatorDeleteItem.Image = My.Resources.Resources.remove32
        Me.BindingNavigatorDeleteItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.BindingNavigatorDeleteItem.Name = "BindingNavigatorDeleteItem"
        Me.BindingNavigatorDeleteItem.RightToLeftAutoMirrorImage = True
        Me.BindingNavigatorDeleteItem.Size = New System.Drawing.Size(36, 36)
        Me.BindingNavigatorDeleteItem.Text = "Supprimer"
        '
        'TblParamBillBindingNavigatorSaveItem
        '
        Me.TblParamBillBindingNavigatorSaveItem.DisplayStyle = System.Windows.Forms.ToolStripItemDisplayStyle.Image
        Me.TblParamBillBindingNavigatorSaveItem.Image = My.Resources.Resources.save32
        Me.TblParamBillBindingNavigatorSaveItem.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.TblParamBillBindingNavigatorSaveItem.Name = "TblParamBillBindingNavigatorSaveItem"
        Me.TblParamBillBindingNavigatorSaveItem.Size = New System.Drawing.Size(36, 36)
        Me.TblParamBillBindingNavigatorSaveItem.Text = "Enregistrer les données"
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
        'CmdDefaultParamBill
        '
        Me.CmdDefaultParamBill.Font = New System.Drawing.Font("Segoe UI", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdDefaultParamBill.ForeColor = System.Drawing.Color.Red
        Me.CmdDefaultParamBill.Image = My.Resources.Resources.defaultbank32
        Me.CmdDefaultParamBill.ImageScaling = System.Windows.Forms.ToolStripItemImageScaling.None
        Me.CmdDefaultParamBill.ImageTransparentColor = System.Drawing.Color.Magenta
        Me.CmdDefaultParamBill.Name = "CmdDefaultParamBill"
        Me.CmdDefaultParamBill.Size = New System.Drawing.Size(95, 36)
        Me.CmdDefaultParamBill.Text = My.MySettings.Default.lib_param
        Me.CmdDefaultParamBill.ToolTipText = "Paramètres par défaut"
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
        'TblParamBillTableAdapter
        '
        Me.TblParamBillTableAdapter.ClearBeforeFill = True
        '
        'TableAdapterManager
        '
        Me.TableAdapterManager.BackupDataSetBeforeUpdate = False
        Me.TableAdapterManager.TblAgencyTableAdapter = Nothing
        Me.TableAdapterManager.TblBillClientTableAdapter = Nothing
        Me.TableAdapterManager.TblBillTableAdapter = Nothing
        Me.TableAdapterManager.TblClientTableAdapter = Nothing
        Me.TableAdapterManager.TblLogoTableAdapter = Nothing
        Me.TableAdapterManager.TblParamBillTableAdapter = Me.TblParamBillTableAdapter
        Me.TableAdapterManager.TblSocieteTableAdapter = Nothing
        Me.TableAdapterManager.TblTierTableAdapter = Nothing
        Me.TableAdapterManager.TblUserTableAdapter = Nothing
        Me.TableAdapterManager.UpdateOrder = PrintBill.PrintBillDataSetTableAdapters.TableAdapterManager.UpdateOrderOption.InsertUpdateDelete
        '
        'FrmSettingsBill
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(613, 458)
        Me.Controls.Add(Me.TblParamBillBindingNavigator)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkDefaultSettings)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSettingsBill"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres lettre de change"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.TblParamBillBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PrintBillDataSet, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.TblParamBillBindingNavigator, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TblParamBillBindingNavigator.ResumeLayout(False)
        Me.TblParamBillBindingNavigator.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PrintBillDataSet As PrintBill.PrintBillDataSet
    Friend WithEvents TblParamBillBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents TblParamBillTableAdapter As PrintBill.PrintBillDataSetTableAdapters.TblParamBillTableAdapter
    Friend WithEvents TableAdapterManager As PrintBill.PrintBillDataSetTableAdapters.TableAdapterManager
    Friend WithEvents TblParamBillBindingNavigator As System.Windows.Forms.BindingNavigator
    Friend WithEvents BindingNavigatorAddNewItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorCountItem As System.Windows.Forms.ToolStripLabel
    Friend WithEvents BindingNavigatorDeleteItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveFirstItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMovePreviousItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorPositionItem As System.Windows.Forms.ToolStripTextBox
    Friend WithEvents BindingNavigatorSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents BindingNavigatorMoveNextItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorMoveLastItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents BindingNavigatorSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents TblParamBillBindingNavigatorSaveItem As System.Windows.Forms.ToolStripButton
    Friend WithEvents IdparamTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lib_paramTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ville1xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ville2xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date1xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Date2xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ech1xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Ech2xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rib1xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Rib2xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mnt1xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mnt2xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LtrxyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tier1xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Tier2xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Libsoc1xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Libsoc2xyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdrsocxyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents LibagcxyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdragcxyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents DevisexyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdDefaultParamBill As System.Windows.Forms.ToolStripButton
    Friend WithEvents CmdRefresh As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents CmdExit As System.Windows.Forms.ToolStripButton
    Friend WithEvents LinkDefaultSettings As System.Windows.Forms.LinkLabel
    Friend WithEvents AvalxyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents MsgxyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents AdravalxyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents CinavalxyTextBox As System.Windows.Forms.TextBox
    Friend WithEvents GlobalxyTextBox As System.Windows.Forms.TextBox
End Class
