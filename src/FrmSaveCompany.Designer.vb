<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveCompany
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
        Dim Cod_socLabel As System.Windows.Forms.Label
        Dim Lib_SocLabel As System.Windows.Forms.Label
        Dim Adr_SocLabel As System.Windows.Forms.Label
        Dim TinLabel As System.Windows.Forms.Label
        Dim Tel_SocLabel As System.Windows.Forms.Label
        Dim Fax_SocLabel As System.Windows.Forms.Label
        Dim Mail_SocLabel As System.Windows.Forms.Label
        Dim Resp_SocLabel As System.Windows.Forms.Label
        Dim Label1 As System.Windows.Forms.Label
        Dim Label6 As System.Windows.Forms.Label
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmSaveCompany))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TxtAval = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.TinTextBox = New System.Windows.Forms.TextBox()
        Me.TxtVille = New System.Windows.Forms.TextBox()
        Me.Cod_socTextBox = New System.Windows.Forms.TextBox()
        Me.Lib_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Adr_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Tel_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Fax_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Mail_SocTextBox = New System.Windows.Forms.TextBox()
        Me.Resp_SocTextBox = New System.Windows.Forms.TextBox()
        Me.ToolTip = New System.Windows.Forms.ToolTip(Me.components)
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton()
        Me.PicMandatoryField1 = New System.Windows.Forms.PictureBox()
        Me.PicPrimaryKey1 = New System.Windows.Forms.PictureBox()
        Me.PicMandatoryField2 = New System.Windows.Forms.PictureBox()
        Me.TxtAdresseAval = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TxtCinAval = New System.Windows.Forms.TextBox()
        Cod_socLabel = New System.Windows.Forms.Label()
        Lib_SocLabel = New System.Windows.Forms.Label()
        Adr_SocLabel = New System.Windows.Forms.Label()
        TinLabel = New System.Windows.Forms.Label()
        Tel_SocLabel = New System.Windows.Forms.Label()
        Fax_SocLabel = New System.Windows.Forms.Label()
        Mail_SocLabel = New System.Windows.Forms.Label()
        Resp_SocLabel = New System.Windows.Forms.Label()
        Label1 = New System.Windows.Forms.Label()
        Label6 = New System.Windows.Forms.Label()
        Me.GroupBox1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        Cod_socLabel.AutoSize = True
        Cod_socLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Cod_socLabel.ForeColor = System.Drawing.Color.Black
        Cod_socLabel.Location = New System.Drawing.Point(13, 17)
        Cod_socLabel.Name = "Cod_socLabel"
        Cod_socLabel.Size = New System.Drawing.Size(39, 13)
        Cod_socLabel.TabIndex = 0
        Cod_socLabel.Text = "Code :"
        Lib_SocLabel.AutoSize = True
        Lib_SocLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Lib_SocLabel.ForeColor = System.Drawing.Color.Black
        Lib_SocLabel.Location = New System.Drawing.Point(13, 43)
        Lib_SocLabel.Name = "Lib_SocLabel"
        Lib_SocLabel.Size = New System.Drawing.Size(43, 13)
        Lib_SocLabel.TabIndex = 2
        Lib_SocLabel.Text = "Libellé :"
        Adr_SocLabel.AutoSize = True
        Adr_SocLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Adr_SocLabel.ForeColor = System.Drawing.Color.Black
        Adr_SocLabel.Location = New System.Drawing.Point(13, 69)
        Adr_SocLabel.Name = "Adr_SocLabel"
        Adr_SocLabel.Size = New System.Drawing.Size(53, 13)
        Adr_SocLabel.TabIndex = 4
        Adr_SocLabel.Text = "Adresse :"
        TinLabel.AutoSize = True
        TinLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        TinLabel.ForeColor = System.Drawing.Color.Black
        TinLabel.Location = New System.Drawing.Point(13, 94)
        TinLabel.Name = "TinLabel"
        TinLabel.Size = New System.Drawing.Size(32, 13)
        TinLabel.TabIndex = 8
        TinLabel.Text = "Ville :"
        Tel_SocLabel.AutoSize = True
        Tel_SocLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Tel_SocLabel.ForeColor = System.Drawing.Color.Black
        Tel_SocLabel.Location = New System.Drawing.Point(13, 146)
        Tel_SocLabel.Name = "Tel_SocLabel"
        Tel_SocLabel.Size = New System.Drawing.Size(28, 13)
        Tel_SocLabel.TabIndex = 10
        Tel_SocLabel.Text = "Tél :"
        Fax_SocLabel.AutoSize = True
        Fax_SocLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Fax_SocLabel.ForeColor = System.Drawing.Color.Black
        Fax_SocLabel.Location = New System.Drawing.Point(13, 172)
        Fax_SocLabel.Name = "Fax_SocLabel"
        Fax_SocLabel.Size = New System.Drawing.Size(32, 13)
        Fax_SocLabel.TabIndex = 12
        Fax_SocLabel.Text = "Fax :"
        Mail_SocLabel.AutoSize = True
        Mail_SocLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Mail_SocLabel.ForeColor = System.Drawing.Color.Black
        Mail_SocLabel.Location = New System.Drawing.Point(13, 198)
        Mail_SocLabel.Name = "Mail_SocLabel"
        Mail_SocLabel.Size = New System.Drawing.Size(42, 13)
        Mail_SocLabel.TabIndex = 14
        Mail_SocLabel.Text = "E-mail :"
        Resp_SocLabel.AutoSize = True
        Resp_SocLabel.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Resp_SocLabel.ForeColor = System.Drawing.Color.Black
        Resp_SocLabel.Location = New System.Drawing.Point(13, 224)
        Resp_SocLabel.Name = "Resp_SocLabel"
        Resp_SocLabel.Size = New System.Drawing.Size(75, 13)
        Resp_SocLabel.TabIndex = 16
        Resp_SocLabel.Text = "Responsable :"
        Label1.AutoSize = True
        Label1.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Label1.ForeColor = System.Drawing.Color.Black
        Label1.Location = New System.Drawing.Point(13, 119)
        Label1.Name = "Label1"
        Label1.Size = New System.Drawing.Size(32, 13)
        Label1.TabIndex = 677
        Label1.Text = "M.F :"
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.TxtAdresseAval)
        Me.GroupBox1.Controls.Add(Me.Label2)
        Me.GroupBox1.Controls.Add(Label6)
        Me.GroupBox1.Controls.Add(Me.TxtCinAval)
        Me.GroupBox1.Controls.Add(Me.TxtAval)
        Me.GroupBox1.Controls.Add(Me.Label7)
        Me.GroupBox1.Controls.Add(Label1)
        Me.GroupBox1.Controls.Add(Me.TinTextBox)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField1)
        Me.GroupBox1.Controls.Add(Me.TxtVille)
        Me.GroupBox1.Controls.Add(TinLabel)
        Me.GroupBox1.Controls.Add(Me.PicPrimaryKey1)
        Me.GroupBox1.Controls.Add(Me.PicMandatoryField2)
        Me.GroupBox1.Controls.Add(Cod_socLabel)
        Me.GroupBox1.Controls.Add(Me.Cod_socTextBox)
        Me.GroupBox1.Controls.Add(Lib_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Lib_SocTextBox)
        Me.GroupBox1.Controls.Add(Adr_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Adr_SocTextBox)
        Me.GroupBox1.Controls.Add(Tel_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Tel_SocTextBox)
        Me.GroupBox1.Controls.Add(Fax_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Fax_SocTextBox)
        Me.GroupBox1.Controls.Add(Mail_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Mail_SocTextBox)
        Me.GroupBox1.Controls.Add(Resp_SocLabel)
        Me.GroupBox1.Controls.Add(Me.Resp_SocTextBox)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(381, 330)
        Me.GroupBox1.TabIndex = 0
        Me.GroupBox1.TabStop = False
        '
        'TxtAval
        '
        Me.TxtAval.BackColor = System.Drawing.Color.White
        Me.TxtAval.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TxtAval.ForeColor = System.Drawing.Color.Black
        Me.TxtAval.Location = New System.Drawing.Point(103, 247)
        Me.TxtAval.MaxLength = 100
        Me.TxtAval.Name = "TxtAval"
        Me.TxtAval.Size = New System.Drawing.Size(250, 21)
        Me.TxtAval.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(13, 250)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(35, 13)
        Me.Label7.TabIndex = 715
        Me.Label7.Text = "&Aval :"
        '
        'TinTextBox
        '
        Me.TinTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TinTextBox.ForeColor = System.Drawing.Color.Black
        Me.TinTextBox.Location = New System.Drawing.Point(103, 116)
        Me.TinTextBox.MaxLength = 50
        Me.TinTextBox.Name = "TinTextBox"
        Me.TinTextBox.Size = New System.Drawing.Size(250, 21)
        Me.TinTextBox.TabIndex = 5
        '
        'TxtVille
        '
        Me.TxtVille.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TxtVille.ForeColor = System.Drawing.Color.Black
        Me.TxtVille.Location = New System.Drawing.Point(103, 91)
        Me.TxtVille.MaxLength = 50
        Me.TxtVille.Name = "TxtVille"
        Me.TxtVille.Size = New System.Drawing.Size(250, 21)
        Me.TxtVille.TabIndex = 4
        '
        'Cod_socTextBox
        '
        Me.Cod_socTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Cod_socTextBox.ForeColor = System.Drawing.Color.Black
        Me.Cod_socTextBox.Location = New System.Drawing.Point(103, 14)
        Me.Cod_socTextBox.MaxLength = 20
        Me.Cod_socTextBox.Name = "Cod_socTextBox"
        Me.Cod_socTextBox.Size = New System.Drawing.Size(250, 21)
        Me.Cod_socTextBox.TabIndex = 1
        '
        'Lib_SocTextBox
        '
        Me.Lib_SocTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Lib_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Lib_SocTextBox.Location = New System.Drawing.Point(103, 40)
        Me.Lib_SocTextBox.MaxLength = 50
        Me.Lib_SocTextBox.Name = "Lib_SocTextBox"
        Me.Lib_SocTextBox.Size = New System.Drawing.Size(250, 21)
        Me.Lib_SocTextBox.TabIndex = 2
        '
        'Adr_SocTextBox
        '
        Me.Adr_SocTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Adr_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Adr_SocTextBox.Location = New System.Drawing.Point(103, 66)
        Me.Adr_SocTextBox.MaxLength = 100
        Me.Adr_SocTextBox.Name = "Adr_SocTextBox"
        Me.Adr_SocTextBox.Size = New System.Drawing.Size(250, 21)
        Me.Adr_SocTextBox.TabIndex = 3
        '
        'Tel_SocTextBox
        '
        Me.Tel_SocTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Tel_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Tel_SocTextBox.Location = New System.Drawing.Point(103, 143)
        Me.Tel_SocTextBox.MaxLength = 50
        Me.Tel_SocTextBox.Name = "Tel_SocTextBox"
        Me.Tel_SocTextBox.Size = New System.Drawing.Size(250, 21)
        Me.Tel_SocTextBox.TabIndex = 6
        '
        'Fax_SocTextBox
        '
        Me.Fax_SocTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Fax_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Fax_SocTextBox.Location = New System.Drawing.Point(103, 169)
        Me.Fax_SocTextBox.MaxLength = 50
        Me.Fax_SocTextBox.Name = "Fax_SocTextBox"
        Me.Fax_SocTextBox.Size = New System.Drawing.Size(250, 21)
        Me.Fax_SocTextBox.TabIndex = 7
        '
        'Mail_SocTextBox
        '
        Me.Mail_SocTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Mail_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Mail_SocTextBox.Location = New System.Drawing.Point(103, 195)
        Me.Mail_SocTextBox.MaxLength = 50
        Me.Mail_SocTextBox.Name = "Mail_SocTextBox"
        Me.Mail_SocTextBox.Size = New System.Drawing.Size(250, 21)
        Me.Mail_SocTextBox.TabIndex = 8
        '
        'Resp_SocTextBox
        '
        Me.Resp_SocTextBox.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Resp_SocTextBox.ForeColor = System.Drawing.Color.Black
        Me.Resp_SocTextBox.Location = New System.Drawing.Point(103, 221)
        Me.Resp_SocTextBox.MaxLength = 50
        Me.Resp_SocTextBox.Name = "Resp_SocTextBox"
        Me.Resp_SocTextBox.Size = New System.Drawing.Size(250, 21)
        Me.Resp_SocTextBox.TabIndex = 9
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'CmdCancel
        '
        Me.CmdCancel.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdCancel.AnimationSpeed = 5
        Me.CmdCancel.BackColor = System.Drawing.Color.Transparent
        Me.CmdCancel.BackgroundOpacity = 100
        Me.CmdCancel.BackgroundOpacity_MouseDown = 250
        Me.CmdCancel.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.BorderOpacity = 170
        Me.CmdCancel.BorderWidth = 3
        Me.CmdCancel.ControlText = "Annuler"
        Me.CmdCancel.CornerRadius = 20
        Me.CmdCancel.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdCancel.DrawBlackTextBackground = True
        Me.CmdCancel.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdCancel.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdCancel.ForeColor = System.Drawing.Color.Black
        Me.CmdCancel.Icon = CType(resources.GetObject("CmdCancel.Icon"), System.Drawing.Bitmap)
        Me.CmdCancel.Location = New System.Drawing.Point(209, 344)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 10
        '
        'CmdSave
        '
        Me.CmdSave.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdSave.AnimationSpeed = 5
        Me.CmdSave.BackColor = System.Drawing.Color.Transparent
        Me.CmdSave.BackgroundOpacity = 100
        Me.CmdSave.BackgroundOpacity_MouseDown = 250
        Me.CmdSave.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.BorderOpacity = 170
        Me.CmdSave.BorderWidth = 2
        Me.CmdSave.ControlText = "Enregistrer"
        Me.CmdSave.CornerRadius = 20
        Me.CmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSave.DrawBlackTextBackground = True
        Me.CmdSave.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.Icon = CType(resources.GetObject("CmdSave.Icon"), System.Drawing.Bitmap)
        Me.CmdSave.Location = New System.Drawing.Point(105, 344)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 9
        '
        'PicMandatoryField1
        '
        Me.PicMandatoryField1.Image = CType(resources.GetObject("PicMandatoryField1.Image"), System.Drawing.Image)
        Me.PicMandatoryField1.Location = New System.Drawing.Point(358, 16)
        Me.PicMandatoryField1.Name = "PicMandatoryField1"
        Me.PicMandatoryField1.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField1.TabIndex = 675
        Me.PicMandatoryField1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField1, "Champ obligatoire")
        '
        'PicPrimaryKey1
        '
        Me.PicPrimaryKey1.Image = CType(resources.GetObject("PicPrimaryKey1.Image"), System.Drawing.Image)
        Me.PicPrimaryKey1.Location = New System.Drawing.Point(81, 16)
        Me.PicPrimaryKey1.Name = "PicPrimaryKey1"
        Me.PicPrimaryKey1.Size = New System.Drawing.Size(16, 16)
        Me.PicPrimaryKey1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicPrimaryKey1.TabIndex = 674
        Me.PicPrimaryKey1.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicPrimaryKey1, "Clé primaire")
        '
        'PicMandatoryField2
        '
        Me.PicMandatoryField2.Image = CType(resources.GetObject("PicMandatoryField2.Image"), System.Drawing.Image)
        Me.PicMandatoryField2.Location = New System.Drawing.Point(358, 42)
        Me.PicMandatoryField2.Name = "PicMandatoryField2"
        Me.PicMandatoryField2.Size = New System.Drawing.Size(16, 16)
        Me.PicMandatoryField2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PicMandatoryField2.TabIndex = 673
        Me.PicMandatoryField2.TabStop = False
        Me.ToolTip.SetToolTip(Me.PicMandatoryField2, "Champ obligatoire")
        '
        'TxtAdresseAval
        '
        Me.TxtAdresseAval.BackColor = System.Drawing.Color.White
        Me.TxtAdresseAval.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TxtAdresseAval.ForeColor = System.Drawing.Color.Black
        Me.TxtAdresseAval.Location = New System.Drawing.Point(103, 300)
        Me.TxtAdresseAval.MaxLength = 100
        Me.TxtAdresseAval.Name = "TxtAdresseAval"
        Me.TxtAdresseAval.Size = New System.Drawing.Size(250, 21)
        Me.TxtAdresseAval.TabIndex = 12
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(13, 303)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 13)
        Me.Label2.TabIndex = 719
        Me.Label2.Text = "&Adresse :"
        '
        'Label6
        '
        Label6.AutoSize = True
        Label6.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Label6.ForeColor = System.Drawing.Color.Black
        Label6.Location = New System.Drawing.Point(13, 277)
        Label6.Name = "Label3"
        Label6.Size = New System.Drawing.Size(32, 13)
        Label6.TabIndex = 717
        Label6.Text = "CIN :"
        '
        'TxtCinAval
        '
        Me.TxtCinAval.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.TxtCinAval.ForeColor = System.Drawing.Color.Black
        Me.TxtCinAval.Location = New System.Drawing.Point(103, 274)
        Me.TxtCinAval.MaxLength = 20
        Me.TxtCinAval.Name = "TxtCinAval"
        Me.TxtCinAval.Size = New System.Drawing.Size(250, 21)
        Me.TxtCinAval.TabIndex = 11
        '
        'FrmSaveCompany
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Control
        Me.ClientSize = New System.Drawing.Size(405, 447)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.Controls.Add(Me.GroupBox1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveCompany"
        Me.RightToLeftLayout = True
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicPrimaryKey1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PicMandatoryField2, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents PicPrimaryKey1 As System.Windows.Forms.PictureBox
    Friend WithEvents PicMandatoryField2 As System.Windows.Forms.PictureBox
    Friend WithEvents Cod_socTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Lib_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Adr_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxtVille As System.Windows.Forms.TextBox
    Friend WithEvents Tel_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Fax_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Mail_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents Resp_SocTextBox As System.Windows.Forms.TextBox
    Friend WithEvents ToolTip As System.Windows.Forms.ToolTip
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents PicMandatoryField1 As System.Windows.Forms.PictureBox
    Friend WithEvents TinTextBox As System.Windows.Forms.TextBox
    Friend WithEvents TxtAval As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As Label
    Friend WithEvents TxtAdresseAval As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TxtCinAval As TextBox
End Class
