<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FrmPrint
    Inherits System.Windows.Forms.Form

    'Form reemplaza a Dispose para limpiar la lista de componentes.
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

    'Requerido por el Diseñador de Windows Forms
    Private components As System.ComponentModel.IContainer

    'NOTA: el Diseñador de Windows Forms necesita el siguiente procedimiento
    'Se puede modificar usando el Diseñador de Windows Forms.  
    'No lo modifique con el editor de código.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FrmPrint))
        Me.CmbPrinters = New System.Windows.Forms.ComboBox()
        Me.GrbPrinter = New System.Windows.Forms.GroupBox()
        Me.LinkDownloadAgencyList = New System.Windows.Forms.LinkLabel()
        Me.LinkAdmin = New System.Windows.Forms.LinkLabel()
        Me.LinkCompany = New System.Windows.Forms.LinkLabel()
        Me.LinkSettingsBill = New System.Windows.Forms.LinkLabel()
        Me.LinkUpdates = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.CmbType = New System.Windows.Forms.ComboBox()
        Me.BtnExit = New System.Windows.Forms.Button()
        Me.TxtMessage = New System.Windows.Forms.TextBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.GrbPrinter.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.SuspendLayout()
        '
        'CmbPrinters
        '
        Me.CmbPrinters.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbPrinters.FormattingEnabled = True
        Me.CmbPrinters.Location = New System.Drawing.Point(7, 22)
        Me.CmbPrinters.Name = "CmbPrinters"
        Me.CmbPrinters.Size = New System.Drawing.Size(279, 21)
        Me.CmbPrinters.TabIndex = 1
        '
        'GrbPrinter
        '
        Me.GrbPrinter.Controls.Add(Me.CmbPrinters)
        Me.GrbPrinter.Location = New System.Drawing.Point(12, 12)
        Me.GrbPrinter.Name = "GrbPrinter"
        Me.GrbPrinter.Size = New System.Drawing.Size(293, 55)
        Me.GrbPrinter.TabIndex = 2
        Me.GrbPrinter.TabStop = False
        Me.GrbPrinter.Text = "Imprimante"
        '
        'LinkDownloadAgencyList
        '
        Me.LinkDownloadAgencyList.AutoSize = True
        Me.LinkDownloadAgencyList.Enabled = False
        Me.LinkDownloadAgencyList.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkDownloadAgencyList.Location = New System.Drawing.Point(16, 207)
        Me.LinkDownloadAgencyList.Name = "LinkDownloadAgencyList"
        Me.LinkDownloadAgencyList.Size = New System.Drawing.Size(211, 13)
        Me.LinkDownloadAgencyList.TabIndex = 33
        Me.LinkDownloadAgencyList.TabStop = True
        Me.LinkDownloadAgencyList.Text = "Ajouter la liste des Agences tunisiennes"
        Me.LinkDownloadAgencyList.Visible = False
        '
        'LinkAdmin
        '
        Me.LinkAdmin.AutoSize = True
        Me.LinkAdmin.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkAdmin.Location = New System.Drawing.Point(16, 179)
        Me.LinkAdmin.Name = "LinkAdmin"
        Me.LinkAdmin.Size = New System.Drawing.Size(83, 13)
        Me.LinkAdmin.TabIndex = 35
        Me.LinkAdmin.TabStop = True
        Me.LinkAdmin.Tag = ""
        Me.LinkAdmin.Text = "Administration"
        '
        'LinkCompany
        '
        Me.LinkCompany.AutoSize = True
        Me.LinkCompany.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkCompany.Location = New System.Drawing.Point(16, 104)
        Me.LinkCompany.Name = "LinkCompany"
        Me.LinkCompany.Size = New System.Drawing.Size(44, 13)
        Me.LinkCompany.TabIndex = 36
        Me.LinkCompany.TabStop = True
        Me.LinkCompany.Tag = ""
        Me.LinkCompany.Text = "Société"
        '
        'LinkSettingsBill
        '
        Me.LinkSettingsBill.AutoSize = True
        Me.LinkSettingsBill.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkSettingsBill.Location = New System.Drawing.Point(16, 129)
        Me.LinkSettingsBill.Name = "LinkSettingsBill"
        Me.LinkSettingsBill.Size = New System.Drawing.Size(150, 13)
        Me.LinkSettingsBill.TabIndex = 37
        Me.LinkSettingsBill.TabStop = True
        Me.LinkSettingsBill.Tag = ""
        Me.LinkSettingsBill.Text = "Paramètres lettre de change"
        '
        'LinkUpdates
        '
        Me.LinkUpdates.AutoSize = True
        Me.LinkUpdates.Font = New System.Drawing.Font("Segoe UI", 8.25!)
        Me.LinkUpdates.Location = New System.Drawing.Point(16, 154)
        Me.LinkUpdates.Name = "LinkUpdates"
        Me.LinkUpdates.Size = New System.Drawing.Size(65, 13)
        Me.LinkUpdates.TabIndex = 38
        Me.LinkUpdates.TabStop = True
        Me.LinkUpdates.Tag = ""
        Me.LinkUpdates.Text = "Mise à Jour"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.CmbType)
        Me.GroupBox1.Location = New System.Drawing.Point(311, 12)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(223, 55)
        Me.GroupBox1.TabIndex = 3
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "Interface (F12)"
        '
        'CmbType
        '
        Me.CmbType.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.CmbType.FormattingEnabled = True
        Me.CmbType.Items.AddRange(New Object() {"Émetteur", "Récepteur"})
        Me.CmbType.Location = New System.Drawing.Point(7, 22)
        Me.CmbType.Name = "CmbType"
        Me.CmbType.Size = New System.Drawing.Size(209, 21)
        Me.CmbType.TabIndex = 1
        '
        'BtnExit
        '
        Me.BtnExit.Cursor = System.Windows.Forms.Cursors.Hand
        Me.BtnExit.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.BtnExit.Font = New System.Drawing.Font("Tahoma", 8.25!)
        Me.BtnExit.Image = My.Resources.Resources.exit16
        Me.BtnExit.ImageAlign = System.Drawing.ContentAlignment.MiddleRight
        Me.BtnExit.Location = New System.Drawing.Point(439, 201)
        Me.BtnExit.Name = "BtnExit"
        Me.BtnExit.Size = New System.Drawing.Size(95, 25)
        Me.BtnExit.TabIndex = 34
        Me.BtnExit.Text = "&Quitter"
        Me.BtnExit.UseVisualStyleBackColor = True
        '
        'TxtMessage
        '
        Me.TxtMessage.DataBindings.Add(New System.Windows.Forms.Binding("Text", My.MySettings.Default, "str_msg", True, System.Windows.Forms.DataSourceUpdateMode.OnPropertyChanged))
        Me.TxtMessage.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.TxtMessage.Location = New System.Drawing.Point(78, 72)
        Me.TxtMessage.Name = "TxtMessage"
        Me.TxtMessage.Size = New System.Drawing.Size(456, 20)
        Me.TxtMessage.TabIndex = 39
        Me.TxtMessage.Text = My.MySettings.Default.str_msg
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("Microsoft Sans Serif", 8.25!)
        Me.Label6.Location = New System.Drawing.Point(16, 75)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(56, 13)
        Me.Label6.TabIndex = 40
        Me.Label6.Text = "&Message :"
        '
        'FrmPrint
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.CancelButton = Me.BtnExit
        Me.ClientSize = New System.Drawing.Size(544, 236)
        Me.Controls.Add(Me.TxtMessage)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.LinkUpdates)
        Me.Controls.Add(Me.LinkSettingsBill)
        Me.Controls.Add(Me.LinkCompany)
        Me.Controls.Add(Me.LinkAdmin)
        Me.Controls.Add(Me.BtnExit)
        Me.Controls.Add(Me.LinkDownloadAgencyList)
        Me.Controls.Add(Me.GrbPrinter)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.KeyPreview = True
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "FrmPrint"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Paramètres"
        Me.GrbPrinter.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents CmbPrinters As System.Windows.Forms.ComboBox
    Friend WithEvents GrbPrinter As System.Windows.Forms.GroupBox
    Friend WithEvents LinkDownloadAgencyList As System.Windows.Forms.LinkLabel
    Friend WithEvents BtnExit As System.Windows.Forms.Button
    Friend WithEvents LinkAdmin As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkCompany As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkSettingsBill As System.Windows.Forms.LinkLabel
    Friend WithEvents LinkUpdates As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents CmbType As System.Windows.Forms.ComboBox
    Friend WithEvents TxtMessage As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
End Class
