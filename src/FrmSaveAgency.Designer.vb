<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmSaveAgency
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
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.TxtCodeAgence = New System.Windows.Forms.Label()
        Me.LblCodeAgence = New System.Windows.Forms.Label()
        Me.TxtLibelle = New System.Windows.Forms.TextBox()
        Me.Lbllibelle = New System.Windows.Forms.Label()
        Me.TxtAdrAgency = New System.Windows.Forms.TextBox()
        Me.LblAdrAgency = New System.Windows.Forms.Label()
        Me.TxtDevise = New System.Windows.Forms.TextBox()
        Me.LblDevise = New System.Windows.Forms.Label()
        Me.TxtRIB = New System.Windows.Forms.TextBox()
        Me.LblRIB = New System.Windows.Forms.Label()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.CmdCancel = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdSave = New CloudToolkitN6.CloudDesktopButton()
        Me.GroupBox2.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox2.Controls.Add(Me.TxtCodeAgence)
        Me.GroupBox2.Controls.Add(Me.LblCodeAgence)
        Me.GroupBox2.Controls.Add(Me.TxtLibelle)
        Me.GroupBox2.Controls.Add(Me.Lbllibelle)
        Me.GroupBox2.Controls.Add(Me.TxtAdrAgency)
        Me.GroupBox2.Controls.Add(Me.LblAdrAgency)
        Me.GroupBox2.Controls.Add(Me.TxtDevise)
        Me.GroupBox2.Controls.Add(Me.LblDevise)
        Me.GroupBox2.Controls.Add(Me.TxtRIB)
        Me.GroupBox2.Controls.Add(Me.LblRIB)
        Me.GroupBox2.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.White
        Me.GroupBox2.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(437, 155)
        Me.GroupBox2.TabIndex = 680
        Me.GroupBox2.TabStop = False
        '
        'TxtCodeAgence
        '
        Me.TxtCodeAgence.BackColor = System.Drawing.Color.White
        Me.TxtCodeAgence.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TxtCodeAgence.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.TxtCodeAgence.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeAgence.Location = New System.Drawing.Point(137, 13)
        Me.TxtCodeAgence.Name = "TxtCodeAgence"
        Me.TxtCodeAgence.Size = New System.Drawing.Size(270, 23)
        Me.TxtCodeAgence.TabIndex = 8
        Me.TxtCodeAgence.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'LblCodeAgence
        '
        Me.LblCodeAgence.AutoSize = True
        Me.LblCodeAgence.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodeAgence.ForeColor = System.Drawing.Color.Black
        Me.LblCodeAgence.Location = New System.Drawing.Point(6, 17)
        Me.LblCodeAgence.Name = "LblCodeAgence"
        Me.LblCodeAgence.Size = New System.Drawing.Size(80, 14)
        Me.LblCodeAgence.TabIndex = 23
        Me.LblCodeAgence.Text = "&Code Agence"
        '
        'TxtLibelle
        '
        Me.TxtLibelle.BackColor = System.Drawing.Color.White
        Me.TxtLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLibelle.ForeColor = System.Drawing.Color.Black
        Me.TxtLibelle.Location = New System.Drawing.Point(137, 41)
        Me.TxtLibelle.MaxLength = 100
        Me.TxtLibelle.Name = "TxtLibelle"
        Me.TxtLibelle.Size = New System.Drawing.Size(270, 22)
        Me.TxtLibelle.TabIndex = 1
        Me.TxtLibelle.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'Lbllibelle
        '
        Me.Lbllibelle.AutoSize = True
        Me.Lbllibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Lbllibelle.ForeColor = System.Drawing.Color.Black
        Me.Lbllibelle.Location = New System.Drawing.Point(6, 44)
        Me.Lbllibelle.Name = "Lbllibelle"
        Me.Lbllibelle.Size = New System.Drawing.Size(45, 14)
        Me.Lbllibelle.TabIndex = 24
        Me.Lbllibelle.Text = "&Libellé"
        '
        'TxtAdrAgency
        '
        Me.TxtAdrAgency.BackColor = System.Drawing.Color.White
        Me.TxtAdrAgency.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtAdrAgency.ForeColor = System.Drawing.Color.Black
        Me.TxtAdrAgency.Location = New System.Drawing.Point(137, 69)
        Me.TxtAdrAgency.MaxLength = 100
        Me.TxtAdrAgency.Name = "TxtAdrAgency"
        Me.TxtAdrAgency.Size = New System.Drawing.Size(270, 22)
        Me.TxtAdrAgency.TabIndex = 2
        Me.TxtAdrAgency.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblAdrAgency
        '
        Me.LblAdrAgency.AutoSize = True
        Me.LblAdrAgency.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblAdrAgency.ForeColor = System.Drawing.Color.Black
        Me.LblAdrAgency.Location = New System.Drawing.Point(6, 72)
        Me.LblAdrAgency.Name = "LblAdrAgency"
        Me.LblAdrAgency.Size = New System.Drawing.Size(51, 14)
        Me.LblAdrAgency.TabIndex = 25
        Me.LblAdrAgency.Text = "&Adresse"
        '
        'TxtDevise
        '
        Me.TxtDevise.BackColor = System.Drawing.Color.White
        Me.TxtDevise.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtDevise.ForeColor = System.Drawing.Color.Black
        Me.TxtDevise.Location = New System.Drawing.Point(137, 97)
        Me.TxtDevise.MaxLength = 20
        Me.TxtDevise.Name = "TxtDevise"
        Me.TxtDevise.Size = New System.Drawing.Size(270, 22)
        Me.TxtDevise.TabIndex = 3
        Me.TxtDevise.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblDevise
        '
        Me.LblDevise.AutoSize = True
        Me.LblDevise.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblDevise.ForeColor = System.Drawing.Color.Black
        Me.LblDevise.Location = New System.Drawing.Point(6, 100)
        Me.LblDevise.Name = "LblDevise"
        Me.LblDevise.Size = New System.Drawing.Size(73, 14)
        Me.LblDevise.TabIndex = 26
        Me.LblDevise.Text = "Code &Devise"
        '
        'TxtRIB
        '
        Me.TxtRIB.BackColor = System.Drawing.Color.White
        Me.TxtRIB.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtRIB.ForeColor = System.Drawing.Color.Black
        Me.TxtRIB.Location = New System.Drawing.Point(137, 125)
        Me.TxtRIB.MaxLength = 30
        Me.TxtRIB.Name = "TxtRIB"
        Me.TxtRIB.Size = New System.Drawing.Size(270, 22)
        Me.TxtRIB.TabIndex = 4
        Me.TxtRIB.TextAlign = System.Windows.Forms.HorizontalAlignment.Center
        '
        'LblRIB
        '
        Me.LblRIB.AutoSize = True
        Me.LblRIB.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblRIB.ForeColor = System.Drawing.Color.Black
        Me.LblRIB.Location = New System.Drawing.Point(6, 128)
        Me.LblRIB.Name = "LblRIB"
        Me.LblRIB.Size = New System.Drawing.Size(25, 14)
        Me.LblRIB.TabIndex = 27
        Me.LblRIB.Text = "&RIB"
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
        Me.CmdCancel.Icon = My.Resources.Resources.exit64
        Me.CmdCancel.Location = New System.Drawing.Point(236, 171)
        Me.CmdCancel.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdCancel.Name = "CmdCancel"
        Me.CmdCancel.Size = New System.Drawing.Size(96, 96)
        Me.CmdCancel.TabIndex = 6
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
        Me.CmdSave.BorderWidth = 3
        Me.CmdSave.ControlText = "Enregistrer"
        Me.CmdSave.CornerRadius = 20
        Me.CmdSave.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdSave.DrawBlackTextBackground = True
        Me.CmdSave.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdSave.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdSave.ForeColor = System.Drawing.Color.Black
        Me.CmdSave.Icon = My.Resources.Resources.valider64
        Me.CmdSave.Location = New System.Drawing.Point(132, 171)
        Me.CmdSave.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdSave.Name = "CmdSave"
        Me.CmdSave.Size = New System.Drawing.Size(96, 96)
        Me.CmdSave.TabIndex = 5
        '
        'FrmSaveAgency
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 276)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.CmdCancel)
        Me.Controls.Add(Me.CmdSave)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmSaveAgency"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtCodeAgence As System.Windows.Forms.Label
    Friend WithEvents LblCodeAgence As System.Windows.Forms.Label
    Friend WithEvents TxtLibelle As System.Windows.Forms.TextBox
    Friend WithEvents Lbllibelle As System.Windows.Forms.Label
    Friend WithEvents TxtAdrAgency As System.Windows.Forms.TextBox
    Friend WithEvents LblAdrAgency As System.Windows.Forms.Label
    Friend WithEvents TxtDevise As System.Windows.Forms.TextBox
    Friend WithEvents LblDevise As System.Windows.Forms.Label
    Friend WithEvents TxtRIB As System.Windows.Forms.TextBox
    Friend WithEvents LblRIB As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents CmdCancel As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdSave As CloudToolkitN6.CloudDesktopButton
End Class
