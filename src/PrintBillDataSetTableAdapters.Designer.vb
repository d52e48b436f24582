' The TableAdapters of PrintBillDataSet and their TableAdapterManager, with the members the forms
' and designers use. Every adapter works on the shared connection ClassCon.sqlcon; a Fill on a
' closed connection opens and closes it, as DbDataAdapter does.
Namespace PrintBillDataSetTableAdapters
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblAgencyTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT idagc, lib_agc, adr_agc, cod_devise, rib FROM TblAgency", Nothing)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Fill(ByVal dataTable As PrintBillDataSet.TblAgencyDataTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblBillTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblBillClientTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblClientTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT cod_client, nom_client, adr_client, ville, bank_client, adr_bank, cod_devise, rib, aval, cinaval, adraval FROM TblClient", Nothing)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Fill(ByVal dataTable As PrintBillDataSet.TblClientDataTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblLogoTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblParamBillTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT idparam, lib_param, ville1xy, ville2xy, date1xy, date2xy, ech1xy, ech2xy, rib1xy, rib2xy, mnt1xy, mnt2xy, ltrxy, tier1xy, tier2xy, libsoc1xy, libsoc2xy, adrsocxy, libagcxy, adragcxy, devisexy, avalxy, cinavalxy, adravalxy, msgxy FROM TblParamBill", Nothing)
            Me._adapter.DeleteCommand = New Global.System.Data.OleDb.OleDbCommand("DELETE FROM TblParamBill WHERE (idparam = ?)", Nothing)
            Me._adapter.DeleteCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.None
            Me._adapter.DeleteCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "Original_idparam", .SourceColumn = "idparam", .SourceVersion = Global.System.Data.DataRowVersion.Original})
            Me._adapter.InsertCommand = New Global.System.Data.OleDb.OleDbCommand("INSERT INTO TblParamBill (lib_param, ville1xy, ville2xy, date1xy, date2xy, ech1xy, ech2xy, rib1xy, rib2xy, mnt1xy, mnt2xy, ltrxy, tier1xy, tier2xy, libsoc1xy, libsoc2xy, adrsocxy, libagcxy, adragcxy, devisexy, avalxy, cinavalxy, adravalxy, msgxy) VALUES (?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?, ?)", Nothing)
            Me._adapter.InsertCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.None
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "lib_param", .SourceColumn = "lib_param", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ville1xy", .SourceColumn = "ville1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ville2xy", .SourceColumn = "ville2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "date1xy", .SourceColumn = "date1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "date2xy", .SourceColumn = "date2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ech1xy", .SourceColumn = "ech1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ech2xy", .SourceColumn = "ech2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "rib1xy", .SourceColumn = "rib1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "rib2xy", .SourceColumn = "rib2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "mnt1xy", .SourceColumn = "mnt1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "mnt2xy", .SourceColumn = "mnt2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ltrxy", .SourceColumn = "ltrxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "tier1xy", .SourceColumn = "tier1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "tier2xy", .SourceColumn = "tier2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "libsoc1xy", .SourceColumn = "libsoc1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "libsoc2xy", .SourceColumn = "libsoc2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "adrsocxy", .SourceColumn = "adrsocxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "libagcxy", .SourceColumn = "libagcxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "adragcxy", .SourceColumn = "adragcxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "devisexy", .SourceColumn = "devisexy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "avalxy", .SourceColumn = "avalxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "cinavalxy", .SourceColumn = "cinavalxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "adravalxy", .SourceColumn = "adravalxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.InsertCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "msgxy", .SourceColumn = "msgxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand = New Global.System.Data.OleDb.OleDbCommand("UPDATE TblParamBill SET lib_param = ?, ville1xy = ?, ville2xy = ?, date1xy = ?, date2xy = ?, ech1xy = ?, ech2xy = ?, rib1xy = ?, rib2xy = ?, mnt1xy = ?, mnt2xy = ?, ltrxy = ?, tier1xy = ?, tier2xy = ?, libsoc1xy = ?, libsoc2xy = ?, adrsocxy = ?, libagcxy = ?, adragcxy = ?, devisexy = ?, avalxy = ?, cinavalxy = ?, adravalxy = ?, msgxy = ? WHERE (idparam = ?)", Nothing)
            Me._adapter.UpdateCommand.UpdatedRowSource = Global.System.Data.UpdateRowSource.None
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "lib_param", .SourceColumn = "lib_param", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ville1xy", .SourceColumn = "ville1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ville2xy", .SourceColumn = "ville2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "date1xy", .SourceColumn = "date1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "date2xy", .SourceColumn = "date2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ech1xy", .SourceColumn = "ech1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ech2xy", .SourceColumn = "ech2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "rib1xy", .SourceColumn = "rib1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "rib2xy", .SourceColumn = "rib2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "mnt1xy", .SourceColumn = "mnt1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "mnt2xy", .SourceColumn = "mnt2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "ltrxy", .SourceColumn = "ltrxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "tier1xy", .SourceColumn = "tier1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "tier2xy", .SourceColumn = "tier2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "libsoc1xy", .SourceColumn = "libsoc1xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "libsoc2xy", .SourceColumn = "libsoc2xy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "adrsocxy", .SourceColumn = "adrsocxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "libagcxy", .SourceColumn = "libagcxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "adragcxy", .SourceColumn = "adragcxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "devisexy", .SourceColumn = "devisexy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "avalxy", .SourceColumn = "avalxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "cinavalxy", .SourceColumn = "cinavalxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "adravalxy", .SourceColumn = "adravalxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "msgxy", .SourceColumn = "msgxy", .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Me._adapter.UpdateCommand.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "Original_idparam", .SourceColumn = "idparam", .SourceVersion = Global.System.Data.DataRowVersion.Original})
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Fill(ByVal dataTable As PrintBillDataSet.TblParamBillDataTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Me.Adapter.InsertCommand.Connection = ClassCon.sqlcon
            Me.Adapter.UpdateCommand.Connection = ClassCon.sqlcon
            Me.Adapter.DeleteCommand.Connection = ClassCon.sqlcon
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblSocieteTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT cod_soc, Lib_Soc, Adr_Soc, ville_soc, Tin, Tel_Soc, Fax_Soc, Mail_Soc, Resp_Soc, Logo, aval, cinaval, adraval FROM TblSociete", Nothing)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Fill(ByVal dataTable As PrintBillDataSet.TblSocieteDataTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblTierTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT idtier, nom_tier FROM TblTier", Nothing)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Fill(ByVal dataTable As PrintBillDataSet.TblTierDataTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TblUserTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT IDUser, User_Login, Pass, Ty_pe FROM TblUser", Nothing)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Fill(ByVal dataTable As PrintBillDataSet.TblUserDataTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class V_BillTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT idbill, mntbill, datebill, echbill, idtier, nom_tier, idagc, lib_agc, iduser, User_Login, commenttier, cod_soc, Lib_Soc FROM V_Bill ORDER BY idbill", Nothing)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Fill(ByVal dataTable As PrintBillDataSet.V_BillDataTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''Represents the connection and commands used to retrieve and save data.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class V_Bill_ClientTableAdapter
        Inherits Global.System.ComponentModel.Component
        
        Private WithEvents _adapter As Global.System.Data.OleDb.OleDbDataAdapter
        
        Private _clearBeforeFill As Boolean
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.ClearBeforeFill = true
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend ReadOnly Property Adapter() As Global.System.Data.OleDb.OleDbDataAdapter
            Get
                If (Me._adapter Is Nothing) Then
                    Me.InitAdapter
                End If
                Return Me._adapter
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property ClearBeforeFill() As Boolean
            Get
                Return Me._clearBeforeFill
            End Get
            Set
                Me._clearBeforeFill = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitAdapter()
            Me._adapter = New Global.System.Data.OleDb.OleDbDataAdapter()
            Me._adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand("SELECT idbill, mntbill, datebill, echbill, cod_client, nom_client, bank_client, iduser, User_Login, commentclient, cod_soc, Lib_Soc FROM V_Bill_Client ORDER BY idbill", Nothing)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function Fill(ByVal dataTable As PrintBillDataSet.V_Bill_ClientDataTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If (Me.ClearBeforeFill = true) Then
                dataTable.Clear
            End If
            Dim returnValue As Integer = Me.Adapter.Fill(dataTable)
            Return returnValue
        End Function
    End Class
    
    '''<summary>
    '''TableAdapterManager is used to coordinate TableAdapters in the dataset to enable Hierarchical Update scenarios
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
     Global.System.ComponentModel.ToolboxItem(true)>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component
        
        Private _updateOrder As UpdateOrderOption
        
        Private _tblAgencyTableAdapter As TblAgencyTableAdapter
        
        Private _tblBillTableAdapter As TblBillTableAdapter
        
        Private _tblBillClientTableAdapter As TblBillClientTableAdapter
        
        Private _tblClientTableAdapter As TblClientTableAdapter
        
        Private _tblLogoTableAdapter As TblLogoTableAdapter
        
        Private _tblParamBillTableAdapter As TblParamBillTableAdapter
        
        Private _tblSocieteTableAdapter As TblSocieteTableAdapter
        
        Private _tblTierTableAdapter As TblTierTableAdapter
        
        Private _tblUserTableAdapter As TblUserTableAdapter
        
        Private _backupDataSetBeforeUpdate As Boolean
        
        Private _connection As Global.System.Data.IDbConnection
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property UpdateOrder() As UpdateOrderOption
            Get
                Return Me._updateOrder
            End Get
            Set
                Me._updateOrder = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblAgencyTableAdapter() As TblAgencyTableAdapter
            Get
                Return Me._tblAgencyTableAdapter
            End Get
            Set
                Me._tblAgencyTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblBillTableAdapter() As TblBillTableAdapter
            Get
                Return Me._tblBillTableAdapter
            End Get
            Set
                Me._tblBillTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblBillClientTableAdapter() As TblBillClientTableAdapter
            Get
                Return Me._tblBillClientTableAdapter
            End Get
            Set
                Me._tblBillClientTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblClientTableAdapter() As TblClientTableAdapter
            Get
                Return Me._tblClientTableAdapter
            End Get
            Set
                Me._tblClientTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblLogoTableAdapter() As TblLogoTableAdapter
            Get
                Return Me._tblLogoTableAdapter
            End Get
            Set
                Me._tblLogoTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblParamBillTableAdapter() As TblParamBillTableAdapter
            Get
                Return Me._tblParamBillTableAdapter
            End Get
            Set
                Me._tblParamBillTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblSocieteTableAdapter() As TblSocieteTableAdapter
            Get
                Return Me._tblSocieteTableAdapter
            End Get
            Set
                Me._tblSocieteTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblTierTableAdapter() As TblTierTableAdapter
            Get
                Return Me._tblTierTableAdapter
            End Get
            Set
                Me._tblTierTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property TblUserTableAdapter() As TblUserTableAdapter
            Get
                Return Me._tblUserTableAdapter
            End Get
            Set
                Me._tblUserTableAdapter = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property BackupDataSetBeforeUpdate() As Boolean
            Get
                Return Me._backupDataSetBeforeUpdate
            End Get
            Set
                Me._backupDataSetBeforeUpdate = value
            End Set
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Property Connection() As Global.System.Data.IDbConnection
            Get
                Return Me._connection
            End Get
            Set
                Me._connection = value
            End Set
        End Property
        
        '''<summary>
        '''Update all changes to the dataset: the inserted rows, then the updated rows, then the
        '''deleted rows of TblParamBill, the only table whose adapter can save.
        '''</summary>
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overridable Function UpdateAll(ByVal dataSet As PrintBillDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            If (dataSet.HasChanges = false) Then
                Return 0
            End If
            Dim result As Integer = 0
            If (Not (Me._tblParamBillTableAdapter) Is Nothing) Then
                Dim addedRows() As Global.System.Data.DataRow = dataSet.TblParamBill.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Added)
                If ((Not (addedRows) Is Nothing) AndAlso (0 < addedRows.Length)) Then
                    result = (result + Me._tblParamBillTableAdapter.Update(addedRows))
                End If
                Dim updatedRows() As Global.System.Data.DataRow = dataSet.TblParamBill.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.ModifiedCurrent)
                If ((Not (updatedRows) Is Nothing) AndAlso (0 < updatedRows.Length)) Then
                    result = (result + Me._tblParamBillTableAdapter.Update(updatedRows))
                End If
                Dim deletedRows() As Global.System.Data.DataRow = dataSet.TblParamBill.Select(Nothing, Nothing, Global.System.Data.DataViewRowState.Deleted)
                If ((Not (deletedRows) Is Nothing) AndAlso (0 < deletedRows.Length)) Then
                    result = (result + Me._tblParamBillTableAdapter.Update(deletedRows))
                End If
            End If
            Return result
        End Function
        
        '''<summary>
        '''Update Order Option
        '''</summary>
        <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Enum UpdateOrderOption
            
            InsertUpdateDelete = 0
        End Enum
    End Class

End Namespace
