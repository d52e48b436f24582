<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmViewUsers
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
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.TxtType = New System.Windows.Forms.Label
        Me.LblType = New System.Windows.Forms.Label
        Me.TxtUsername = New System.Windows.Forms.Label
        Me.TxtCodeUser = New System.Windows.Forms.Label
        Me.LblUsername = New System.Windows.Forms.Label
        Me.LblCodeUser = New System.Windows.Forms.Label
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
        Me.GroupBox1.Controls.Add(Me.TxtType)
        Me.GroupBox1.Controls.Add(Me.LblType)
        Me.GroupBox1.Controls.Add(Me.TxtUsername)
        Me.GroupBox1.Controls.Add(Me.TxtCodeUser)
        Me.GroupBox1.Controls.Add(Me.LblUsername)
        Me.GroupBox1.Controls.Add(Me.LblCodeUser)
        Me.GroupBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox1.ForeColor = System.Drawing.Color.White
        Me.GroupBox1.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(346, 100)
        Me.GroupBox1.TabIndex = 656
        Me.GroupBox1.TabStop = False
        '
        'TxtType
        '
        Me.TxtType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtType.ForeColor = System.Drawing.Color.Black
        Me.TxtType.Location = New System.Drawing.Point(122, 71)
        Me.TxtType.Name = "TxtType"
        Me.TxtType.Size = New System.Drawing.Size(215, 14)
        Me.TxtType.TabIndex = 48
        '
        'LblType
        '
        Me.LblType.AutoSize = True
        Me.LblType.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblType.ForeColor = System.Drawing.Color.Black
        Me.LblType.Location = New System.Drawing.Point(6, 71)
        Me.LblType.Name = "LblType"
        Me.LblType.Size = New System.Drawing.Size(36, 14)
        Me.LblType.TabIndex = 45
        Me.LblType.Text = "&Rôle :"
        '
        'TxtUsername
        '
        Me.TxtUsername.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtUsername.ForeColor = System.Drawing.Color.Black
        Me.TxtUsername.Location = New System.Drawing.Point(122, 44)
        Me.TxtUsername.Name = "TxtUsername"
        Me.TxtUsername.Size = New System.Drawing.Size(215, 14)
        Me.TxtUsername.TabIndex = 44
        '
        'TxtCodeUser
        '
        Me.TxtCodeUser.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.TxtCodeUser.ForeColor = System.Drawing.Color.Black
        Me.TxtCodeUser.Location = New System.Drawing.Point(122, 17)
        Me.TxtCodeUser.Name = "TxtCodeUser"
        Me.TxtCodeUser.Size = New System.Drawing.Size(215, 14)
        Me.TxtCodeUser.TabIndex = 39
        '
        'LblUsername
        '
        Me.LblUsername.AutoSize = True
        Me.LblUsername.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblUsername.ForeColor = System.Drawing.Color.Black
        Me.LblUsername.Location = New System.Drawing.Point(6, 44)
        Me.LblUsername.Name = "LblUsername"
        Me.LblUsername.Size = New System.Drawing.Size(108, 14)
        Me.LblUsername.TabIndex = 38
        Me.LblUsername.Text = "&Nom d'utilisateur :"
        '
        'LblCodeUser
        '
        Me.LblCodeUser.AutoSize = True
        Me.LblCodeUser.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.LblCodeUser.ForeColor = System.Drawing.Color.Black
        Me.LblCodeUser.Location = New System.Drawing.Point(6, 17)
        Me.LblCodeUser.Name = "LblCodeUser"
        Me.LblCodeUser.Size = New System.Drawing.Size(102, 14)
        Me.LblCodeUser.TabIndex = 23
        Me.LblCodeUser.Text = "&Code Utilisateur :"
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
        Me.CloudStartMenuSeven1.Location = New System.Drawing.Point(0, 220)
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
        Me.CmdExit.Icon = My.Resources.Resources.exit64
        Me.CmdExit.Location = New System.Drawing.Point(137, 116)
        Me.CmdExit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(96, 96)
        Me.CmdExit.TabIndex = 657
        '
        'FrmViewUsers
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(367, 248)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.CloudStartMenuSeven1)
        Me.Controls.Add(Me.CmdExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmViewUsers"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.CloudStartMenuSeven1.ResumeLayout(False)
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents TxtUsername As System.Windows.Forms.Label
    Friend WithEvents TxtCodeUser As System.Windows.Forms.Label
    Friend WithEvents LblUsername As System.Windows.Forms.Label
    Friend WithEvents LblCodeUser As System.Windows.Forms.Label
    Friend WithEvents LblNumberCount As System.Windows.Forms.Label
    Friend WithEvents CloudStartMenuSeven1 As CloudToolkitN6.Windows.Seven.CloudStartMenuSeven
    Friend WithEvents CmdExit As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents LblType As System.Windows.Forms.Label
    Friend WithEvents TxtType As System.Windows.Forms.Label
End Class
