<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViewTiers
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmViewTiers))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.Txttel = New System.Windows.Forms.Label
        Me.Txtnum = New System.Windows.Forms.Label
        Me.txtType = New System.Windows.Forms.Label
        Me.LblTel = New System.Windows.Forms.Label
        Me.LblNum = New System.Windows.Forms.Label
        Me.LblType = New System.Windows.Forms.Label
        Me.TxtLibelle = New System.Windows.Forms.Label
        Me.TxtCodeTier = New System.Windows.Forms.Label
        Me.LblLibelle = New System.Windows.Forms.Label
        Me.LblCodeTier = New System.Windows.Forms.Label
        Me.LblNumberCount = New System.Windows.Forms.Label
        Me.CloudStartMenuSeven1 = New CloudToolkitN6.Windows.Seven.CloudStartMenuSeven
        Me.CmdExit = New CloudToolkitN6.CloudDesktopButton
        Me.GroupBox1.SuspendLayout()
        Me.CloudStartMenuSeven1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.BackColor = System.Drawing.Color.Transparent
        Me.GroupBox1.Controls.Add(Me.Txttel)
        Me.GroupBox1.Controls.Add(Me.Txtnum)
        Me.GroupBox1.Controls.Add(Me.txtType)
        Me.GroupBox1.Controls.Add(Me.LblTel)
        Me.GroupBox1.Controls.Add(Me.LblNum)
        Me.GroupBox1.Controls.Add(Me.LblType)
        Me.GroupBox1.Controls.Add(Me.TxtLibelle)
        Me.GroupBox1.Controls.Add(Me.TxtCodeTier)
        Me.GroupBox1.Controls.Add(Me.LblLibelle)
        Me.GroupBox1.Controls.Add(Me.LblCodeTier)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(346, 162)
        Me.GroupBox1.TabIndex = 656
        Me.GroupBox1.TabStop = False
        '
        'Txttel
        '
        Me.Txttel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txttel.ForeColor = System.Drawing.Color.Black
        Me.Txttel.Location = New System.Drawing.Point(122, 125)
        Me.Txttel.Name = "Txttel"
        Me.Txttel.Size = New System.Drawing.Size(215, 14)
        Me.Txttel.TabIndex = 50
        '
        'Txtnum
        '
        Me.Txtnum.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Txtnum.ForeColor = System.Drawing.Color.Black
        Me.Txtnum.Location = New System.Drawing.Point(122, 98)
        Me.Txtnum.Name = "Txtnum"
        Me.Txtnum.Size = New System.Drawing.Size(215, 14)
        Me.Txtnum.TabIndex = 49
        '
        'txtType
        '
        Me.txtType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtType.ForeColor = System.Drawing.Color.Black
        Me.txtType.Location = New System.Drawing.Point(122, 71)
        Me.txtType.Name = "txtType"
        Me.txtType.Size = New System.Drawing.Size(215, 14)
        Me.txtType.TabIndex = 48
        '
        'LblTel
        '
        Me.LblTel.AutoSize = True
        Me.LblTel.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblTel.ForeColor = System.Drawing.Color.Black
        Me.LblTel.Location = New System.Drawing.Point(6, 125)
        Me.LblTel.Name = "LblTel"
        Me.LblTel.Size = New System.Drawing.Size(71, 14)
        Me.LblTel.TabIndex = 47
        Me.LblTel.Text = "&Téléphone :"
        '
        'LblNum
        '
        Me.LblNum.AutoSize = True
        Me.LblNum.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNum.ForeColor = System.Drawing.Color.Black
        Me.LblNum.Location = New System.Drawing.Point(6, 98)
        Me.LblNum.Name = "LblNum"
        Me.LblNum.Size = New System.Drawing.Size(112, 14)
        Me.LblNum.TabIndex = 46
        Me.LblNum.Text = "&Numéro d'identité :"
        '
        'LblType
        '
        Me.LblType.AutoSize = True
        Me.LblType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblType.ForeColor = System.Drawing.Color.Black
        Me.LblType.Location = New System.Drawing.Point(6, 71)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(93, 14)
        Me.LblType.TabIndex = 45
        Me.LblType.Text = "&Type d'identité :"
        '
        'TxtLibelle
        '
        Me.TxtLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtLibelle.ForeColor = System.Drawing.Color.Black
        Me.TxtLibelle.Location = New System.Drawing.Point(122, 44)
        Me.TxtLibelle.Name = "TxtLibelle"
        Me.TxtLibelle.Size = New System.Drawing.Size(215, 14)
        Me.TxtLibelle.TabIndex = 44
        '
        'TxtCodeTier
        '
        Me.TxtCodeTier.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodeTier.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeTier.Location = New System.Drawing.Point(122, 17)
        Me.TxtCodeTier.Name = "TxtCodeTier"
        Me.TxtCodeTier.Size = New System.Drawing.Size(215, 14)
        Me.TxtCodeTier.TabIndex = 39
        '
        'LblLibelle
        '
        Me.LblLibelle.AutoSize = True
        Me.LblLibelle.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblLibelle.ForeColor = System.Drawing.Color.Black
        Me.LblLibelle.Location = New System.Drawing.Point(6, 44)
        Me.LblLibelle.Name = "LblLibelle"
        Me.LblLibelle.Size = New System.Drawing.Size(51, 14)
        Me.LblLibelle.TabIndex = 38
        Me.LblLibelle.Text = "&Libellé :"
        '
        'LblCodeTier
        '
        Me.LblCodeTier.AutoSize = True
        Me.LblCodeTier.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodeTier.ForeColor = System.Drawing.Color.Black
        Me.LblCodeTier.Location = New System.Drawing.Point(6, 17)
        Me.LblCodeTier.Name = "LblCodeTier"
        Me.LblCodeTier.Size = New System.Drawing.Size(64, 14)
        Me.LblCodeTier.TabIndex = 23
        Me.LblCodeTier.Text = "&Code Tier :"
        '
        'LblNumberCount
        '
        Me.LblNumberCount.BackColor = System.Drawing.Color.Transparent
        Me.LblNumberCount.Dock = System.Windows.Forms.DockStyle.Fill
        Me.LblNumberCount.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblNumberCount.ForeColor = System.Drawing.Color.White
        Me.LblNumberCount.Location = New System.Drawing.Point(0, 0)
        Me.LblNumberCount.Name = "LblNumberCount"
        Me.LblNumberCount.Size = New System.Drawing.Size(367, 28)
        Me.LblNumberCount.TabIndex = 245
        Me.LblNumberCount.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'CloudStartMenuSeven1
        '
        Me.CloudStartMenuSeven1.BackColor = System.Drawing.Color.Transparent
        Me.CloudStartMenuSeven1.ButtonsStartPosition = 30
        Me.CloudStartMenuSeven1.ControlOpacity = 200
        Me.CloudStartMenuSeven1.Controls.Add(Me.LblNumberCount)
        Me.CloudStartMenuSeven1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.CloudStartMenuSeven1.FillColor1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer), CType(CType(140, Byte), Integer))
        Me.CloudStartMenuSeven1.FillColor2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer), CType(CType(72, Byte), Integer))
        Me.CloudStartMenuSeven1.FillColor3 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(27, Byte), Integer), CType(CType(29, Byte), Integer), CType(CType(31, Byte), Integer))
        Me.CloudStartMenuSeven1.FillColor4 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(19, Byte), Integer), CType(CType(20, Byte), Integer), CType(CType(21, Byte), Integer))
        Me.CloudStartMenuSeven1.Font = New System.Drawing.Font("Segoe UI", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Pixel)
        Me.CloudStartMenuSeven1.ForeColor = System.Drawing.Color.White
        Me.CloudStartMenuSeven1.HorizontalButtonSpacing = 5
        Me.CloudStartMenuSeven1.LineColor1 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(84, Byte), Integer), CType(CType(84, Byte), Integer))
        Me.CloudStartMenuSeven1.LineColor2 = System.Drawing.Color.FromArgb(CType(CType(200, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer), CType(CType(180, Byte), Integer))
        Me.CloudStartMenuSeven1.Location = New System.Drawing.Point(0, 282)
        Me.CloudStartMenuSeven1.Name = "CloudStartMenuSeven1"
        Me.CloudStartMenuSeven1.Orientation = CloudToolkitN6.Windows.Seven.CloudStartMenuSeven.ControlOrientation.Horizontal
        Me.CloudStartMenuSeven1.Size = New System.Drawing.Size(367, 28)
        Me.CloudStartMenuSeven1.TabIndex = 658
        Me.CloudStartMenuSeven1.TaskbarText = Nothing
        Me.CloudStartMenuSeven1.VerticalButtonSpacing = 3
        '
        'CmdExit
        '
        Me.CmdExit.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdExit.AnimationSpeed = 5
        Me.CmdExit.BackColor = System.Drawing.Color.Transparent
        Me.CmdExit.BackgroundOpacity = 100
        Me.CmdExit.BackgroundOpacity_MouseDown = 250
        Me.CmdExit.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdExit.BorderOpacity = 170
        Me.CmdExit.BorderWidth = 3
        Me.CmdExit.ControlText = "Quitter"
        Me.CmdExit.CornerRadius = 20
        Me.CmdExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdExit.DrawBlackTextBackground = True
        Me.CmdExit.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdExit.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdExit.ForeColor = System.Drawing.Color.Black
        Me.CmdExit.Icon = CType(resources.GetObject("CmdExit.Icon"), System.Drawing.Bitmap)
        Me.CmdExit.Location = New System.Drawing.Point(137, 178)
        Me.CmdExit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(96, 96)
        Me.CmdExit.TabIndex = 657
        '
        'FrmViewTiers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 310)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CloudStartMenuSeven1)
        Me.Controls.Add(Me.CmdExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmViewTiers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.CloudStartMenuSeven1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtLibelle As System.Windows.Forms.Label
    Friend WithEvents TxtCodeTier As System.Windows.Forms.Label
    Friend WithEvents LblLibelle As System.Windows.Forms.Label
    Friend WithEvents LblCodeTier As System.Windows.Forms.Label
    Friend WithEvents LblNumberCount As System.Windows.Forms.Label
    Friend WithEvents CloudStartMenuSeven1 As CloudToolkitN6.Windows.Seven.CloudStartMenuSeven
    Friend WithEvents CmdExit As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents LblNum As System.Windows.Forms.Label
    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents Txtnum As System.Windows.Forms.Label
    Friend WithEvents txtType As System.Windows.Forms.Label
    Friend WithEvents LblTel As System.Windows.Forms.Label
    Friend WithEvents Txttel As System.Windows.Forms.Label
End Class
