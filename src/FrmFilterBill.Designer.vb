<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmFilterBill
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmFilterBill))
        Me.DTP2 = New System.Windows.Forms.DateTimePicker()
        Me.DTP1 = New System.Windows.Forms.DateTimePicker()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GBoxFilter = New System.Windows.Forms.GroupBox()
        Me.BetweenDatesRadioButton = New System.Windows.Forms.RadioButton()
        Me.DateRadioButton = New System.Windows.Forms.RadioButton()
        Me.CmdOK = New CloudToolkitN6.CloudDesktopButton()
        Me.CmdExit = New CloudToolkitN6.CloudDesktopButton()
        Me.GBoxFilter.SuspendLayout()
        Me.SuspendLayout()
        '
        'DTP2
        '
        Me.DTP2.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTP2.Location = New System.Drawing.Point(65, 97)
        Me.DTP2.Name = "DTP2"
        Me.DTP2.Size = New System.Drawing.Size(200, 22)
        Me.DTP2.TabIndex = 185
        '
        'DTP1
        '
        Me.DTP1.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.DTP1.Location = New System.Drawing.Point(65, 70)
        Me.DTP1.Name = "DTP1"
        Me.DTP1.Size = New System.Drawing.Size(200, 22)
        Me.DTP1.TabIndex = 184
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Label5.Location = New System.Drawing.Point(9, 101)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(48, 14)
        Me.Label5.TabIndex = 183
        Me.Label5.Text = "&Date 2 :"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("Calibri", 9.0!)
        Me.Label2.Location = New System.Drawing.Point(9, 74)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(48, 14)
        Me.Label2.TabIndex = 182
        Me.Label2.Text = "&Date 1 :"
        '
        'GBoxFilter
        '
        Me.GBoxFilter.Controls.Add(Me.DTP2)
        Me.GBoxFilter.Controls.Add(Me.BetweenDatesRadioButton)
        Me.GBoxFilter.Controls.Add(Me.DTP1)
        Me.GBoxFilter.Controls.Add(Me.Label5)
        Me.GBoxFilter.Controls.Add(Me.DateRadioButton)
        Me.GBoxFilter.Controls.Add(Me.Label2)
        Me.GBoxFilter.Font = New System.Drawing.Font("Calibri", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GBoxFilter.Location = New System.Drawing.Point(12, 7)
        Me.GBoxFilter.Name = "GBoxFilter"
        Me.GBoxFilter.Size = New System.Drawing.Size(270, 131)
        Me.GBoxFilter.TabIndex = 181
        Me.GBoxFilter.TabStop = False
        Me.GBoxFilter.Text = "Filtrage par date"
        '
        'BetweenDatesRadioButton
        '
        Me.BetweenDatesRadioButton.AutoSize = True
        Me.BetweenDatesRadioButton.Location = New System.Drawing.Point(6, 46)
        Me.BetweenDatesRadioButton.Name = "BetweenDatesRadioButton"
        Me.BetweenDatesRadioButton.Size = New System.Drawing.Size(116, 18)
        Me.BetweenDatesRadioButton.TabIndex = 4
        Me.BetweenDatesRadioButton.Text = "Entre deux dates"
        Me.BetweenDatesRadioButton.UseVisualStyleBackColor = True
        '
        'DateRadioButton
        '
        Me.DateRadioButton.AutoSize = True
        Me.DateRadioButton.Checked = True
        Me.DateRadioButton.ForeColor = System.Drawing.Color.Black
        Me.DateRadioButton.Location = New System.Drawing.Point(6, 21)
        Me.DateRadioButton.Name = "DateRadioButton"
        Me.DateRadioButton.Size = New System.Drawing.Size(105, 18)
        Me.DateRadioButton.TabIndex = 3
        Me.DateRadioButton.TabStop = True
        Me.DateRadioButton.Text = "Dans une date"
        Me.DateRadioButton.UseVisualStyleBackColor = True
        '
        'CmdOK
        '
        Me.CmdOK.Anchor = System.Windows.Forms.AnchorStyles.Left
        Me.CmdOK.AnimationSpeed = 5
        Me.CmdOK.BackColor = System.Drawing.Color.Transparent
        Me.CmdOK.BackgroundOpacity = 100
        Me.CmdOK.BackgroundOpacity_MouseDown = 250
        Me.CmdOK.BorderColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdOK.BorderOpacity = 170
        Me.CmdOK.BorderWidth = 3
        Me.CmdOK.ControlText = "OK"
        Me.CmdOK.CornerRadius = 20
        Me.CmdOK.Cursor = System.Windows.Forms.Cursors.Hand
        Me.CmdOK.DrawBlackTextBackground = True
        Me.CmdOK.FillColor = System.Drawing.Color.FromArgb(CType(CType(192, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        Me.CmdOK.Font = New System.Drawing.Font("Calibri", 12.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.CmdOK.ForeColor = System.Drawing.Color.Black
        Me.CmdOK.Icon = My.Resources.Resources.valider64
        Me.CmdOK.Location = New System.Drawing.Point(47, 146)
        Me.CmdOK.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdOK.Name = "CmdOK"
        Me.CmdOK.Size = New System.Drawing.Size(96, 96)
        Me.CmdOK.TabIndex = 692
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
        Me.CmdExit.Location = New System.Drawing.Point(151, 146)
        Me.CmdExit.Margin = New System.Windows.Forms.Padding(4, 4, 4, 4)
        Me.CmdExit.Name = "CmdExit"
        Me.CmdExit.Size = New System.Drawing.Size(96, 96)
        Me.CmdExit.TabIndex = 693
        '
        'FrmFilterCheck
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(296, 250)
        Me.Controls.Add(Me.CmdOK)
        Me.Controls.Add(Me.GBoxFilter)
        Me.Controls.Add(Me.CmdExit)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmFilterCheck"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Filtrage"
        Me.GBoxFilter.ResumeLayout(False)
        Me.GBoxFilter.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DTP2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DTP1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents GBoxFilter As System.Windows.Forms.GroupBox
    Friend WithEvents BetweenDatesRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents DateRadioButton As System.Windows.Forms.RadioButton
    Friend WithEvents CmdOK As CloudToolkitN6.CloudDesktopButton
    Friend WithEvents CmdExit As CloudToolkitN6.CloudDesktopButton
End Class
