'''<summary>
'''Represents a strongly typed in-memory cache of data.
'''</summary>
<Global.System.Serializable(),  _
 Global.System.ComponentModel.DesignerCategoryAttribute("code"),  _
 Global.System.ComponentModel.ToolboxItem(true),  _
 Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedDataSetSchema"),  _
 Global.System.Xml.Serialization.XmlRootAttribute("PrintBillDataSet"),  _
 Global.System.ComponentModel.Design.HelpKeywordAttribute("vs.data.DataSet")>  _
Partial Public Class PrintBillDataSet
    Inherits Global.System.Data.DataSet
    
    Private tableTblAgency As TblAgencyDataTable
    
    Private tableTblBill As TblBillDataTable
    
    Private tableTblBillClient As TblBillClientDataTable
    
    Private tableTblClient As TblClientDataTable
    
    Private tableTblLogo As TblLogoDataTable
    
    Private tableTblParamBill As TblParamBillDataTable
    
    Private tableTblSociete As TblSocieteDataTable
    
    Private tableTblTier As TblTierDataTable
    
    Private tableTblUser As TblUserDataTable
    
    Private tableV_Bill As V_BillDataTable
    
    Private tableV_Bill_Client As V_Bill_ClientDataTable
    
    Private relationTblAgencyTblBill As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblBill As Global.System.Data.DataRelation
    
    Private relationTblTierTblBill As Global.System.Data.DataRelation
    
    Private relationTblUserTblBill As Global.System.Data.DataRelation
    
    Private relationTblClientTblBillClient As Global.System.Data.DataRelation
    
    Private relationTblSocieteTblBillClient As Global.System.Data.DataRelation
    
    Private _schemaSerializationMode As Global.System.Data.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Sub New()
        MyBase.New
        Me.BeginInit
        Me.InitClass
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler MyBase.Relations.CollectionChanged, schemaChangedHandler
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
        MyBase.New(info, context, false)
        If (Me.IsBinarySerialized(info, context) = true) Then
            Me.InitVars(false)
            Dim schemaChangedHandler1 As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
            AddHandler Me.Tables.CollectionChanged, schemaChangedHandler1
            AddHandler Me.Relations.CollectionChanged, schemaChangedHandler1
            Return
        End If
        Dim strSchema As String = CType(info.GetValue("XmlSchema", GetType(String)),String)
        If (Me.DetermineSchemaSerializationMode(info, context) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
            If (Not (ds.Tables("TblAgency")) Is Nothing) Then
                MyBase.Tables.Add(New TblAgencyDataTable(ds.Tables("TblAgency")))
            End If
            If (Not (ds.Tables("TblBill")) Is Nothing) Then
                MyBase.Tables.Add(New TblBillDataTable(ds.Tables("TblBill")))
            End If
            If (Not (ds.Tables("TblBillClient")) Is Nothing) Then
                MyBase.Tables.Add(New TblBillClientDataTable(ds.Tables("TblBillClient")))
            End If
            If (Not (ds.Tables("TblClient")) Is Nothing) Then
                MyBase.Tables.Add(New TblClientDataTable(ds.Tables("TblClient")))
            End If
            If (Not (ds.Tables("TblLogo")) Is Nothing) Then
                MyBase.Tables.Add(New TblLogoDataTable(ds.Tables("TblLogo")))
            End If
            If (Not (ds.Tables("TblParamBill")) Is Nothing) Then
                MyBase.Tables.Add(New TblParamBillDataTable(ds.Tables("TblParamBill")))
            End If
            If (Not (ds.Tables("TblSociete")) Is Nothing) Then
                MyBase.Tables.Add(New TblSocieteDataTable(ds.Tables("TblSociete")))
            End If
            If (Not (ds.Tables("TblTier")) Is Nothing) Then
                MyBase.Tables.Add(New TblTierDataTable(ds.Tables("TblTier")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("V_Bill")) Is Nothing) Then
                MyBase.Tables.Add(New V_BillDataTable(ds.Tables("V_Bill")))
            End If
            If (Not (ds.Tables("V_Bill_Client")) Is Nothing) Then
                MyBase.Tables.Add(New V_Bill_ClientDataTable(ds.Tables("V_Bill_Client")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXmlSchema(New Global.System.Xml.XmlTextReader(New Global.System.IO.StringReader(strSchema)))
        End If
        Me.GetSerializationData(info, context)
        Dim schemaChangedHandler As Global.System.ComponentModel.CollectionChangeEventHandler = AddressOf Me.SchemaChanged
        AddHandler MyBase.Tables.CollectionChanged, schemaChangedHandler
        AddHandler Me.Relations.CollectionChanged, schemaChangedHandler
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblAgency() As TblAgencyDataTable
        Get
            Return Me.tableTblAgency
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblBill() As TblBillDataTable
        Get
            Return Me.tableTblBill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblBillClient() As TblBillClientDataTable
        Get
            Return Me.tableTblBillClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblClient() As TblClientDataTable
        Get
            Return Me.tableTblClient
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblLogo() As TblLogoDataTable
        Get
            Return Me.tableTblLogo
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblParamBill() As TblParamBillDataTable
        Get
            Return Me.tableTblParamBill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblSociete() As TblSocieteDataTable
        Get
            Return Me.tableTblSociete
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblTier() As TblTierDataTable
        Get
            Return Me.tableTblTier
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property TblUser() As TblUserDataTable
        Get
            Return Me.tableTblUser
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_Bill() As V_BillDataTable
        Get
            Return Me.tableV_Bill
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.Browsable(false),  _
     Global.System.ComponentModel.DesignerSerializationVisibility(Global.System.ComponentModel.DesignerSerializationVisibility.Content)>  _
    Public ReadOnly Property V_Bill_Client() As V_Bill_ClientDataTable
        Get
            Return Me.tableV_Bill_Client
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.BrowsableAttribute(true),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Visible)>  _
    Public Overrides Property SchemaSerializationMode() As Global.System.Data.SchemaSerializationMode
        Get
            Return Me._schemaSerializationMode
        End Get
        Set
            Me._schemaSerializationMode = value
        End Set
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Tables() As Global.System.Data.DataTableCollection
        Get
            Return MyBase.Tables
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
     Global.System.ComponentModel.DesignerSerializationVisibilityAttribute(Global.System.ComponentModel.DesignerSerializationVisibility.Hidden)>  _
    Public Shadows ReadOnly Property Relations() As Global.System.Data.DataRelationCollection
        Get
            Return MyBase.Relations
        End Get
    End Property
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub InitializeDerivedDataSet()
        Me.BeginInit
        Me.InitClass
        Me.EndInit
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Overrides Function Clone() As Global.System.Data.DataSet
        Dim cln As PrintBillDataSet = CType(MyBase.Clone,PrintBillDataSet)
        cln.InitVars
        cln.SchemaSerializationMode = Me.SchemaSerializationMode
        Return cln
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeTables() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function ShouldSerializeRelations() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Sub ReadXmlSerializable(ByVal reader As Global.System.Xml.XmlReader)
        If (Me.DetermineSchemaSerializationMode(reader) = Global.System.Data.SchemaSerializationMode.IncludeSchema) Then
            Me.Reset
            Dim ds As Global.System.Data.DataSet = New Global.System.Data.DataSet()
            ds.ReadXml(reader)
            If (Not (ds.Tables("TblAgency")) Is Nothing) Then
                MyBase.Tables.Add(New TblAgencyDataTable(ds.Tables("TblAgency")))
            End If
            If (Not (ds.Tables("TblBill")) Is Nothing) Then
                MyBase.Tables.Add(New TblBillDataTable(ds.Tables("TblBill")))
            End If
            If (Not (ds.Tables("TblBillClient")) Is Nothing) Then
                MyBase.Tables.Add(New TblBillClientDataTable(ds.Tables("TblBillClient")))
            End If
            If (Not (ds.Tables("TblClient")) Is Nothing) Then
                MyBase.Tables.Add(New TblClientDataTable(ds.Tables("TblClient")))
            End If
            If (Not (ds.Tables("TblLogo")) Is Nothing) Then
                MyBase.Tables.Add(New TblLogoDataTable(ds.Tables("TblLogo")))
            End If
            If (Not (ds.Tables("TblParamBill")) Is Nothing) Then
                MyBase.Tables.Add(New TblParamBillDataTable(ds.Tables("TblParamBill")))
            End If
            If (Not (ds.Tables("TblSociete")) Is Nothing) Then
                MyBase.Tables.Add(New TblSocieteDataTable(ds.Tables("TblSociete")))
            End If
            If (Not (ds.Tables("TblTier")) Is Nothing) Then
                MyBase.Tables.Add(New TblTierDataTable(ds.Tables("TblTier")))
            End If
            If (Not (ds.Tables("TblUser")) Is Nothing) Then
                MyBase.Tables.Add(New TblUserDataTable(ds.Tables("TblUser")))
            End If
            If (Not (ds.Tables("V_Bill")) Is Nothing) Then
                MyBase.Tables.Add(New V_BillDataTable(ds.Tables("V_Bill")))
            End If
            If (Not (ds.Tables("V_Bill_Client")) Is Nothing) Then
                MyBase.Tables.Add(New V_Bill_ClientDataTable(ds.Tables("V_Bill_Client")))
            End If
            Me.DataSetName = ds.DataSetName
            Me.Prefix = ds.Prefix
            Me.Namespace = ds.Namespace
            Me.Locale = ds.Locale
            Me.CaseSensitive = ds.CaseSensitive
            Me.EnforceConstraints = ds.EnforceConstraints
            Me.Merge(ds, false, Global.System.Data.MissingSchemaAction.Add)
            Me.InitVars
        Else
            Me.ReadXml(reader)
            Me.InitVars
        End If
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Protected Overrides Function GetSchemaSerializable() As Global.System.Xml.Schema.XmlSchema
        Dim stream As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
        Me.WriteXmlSchema(New Global.System.Xml.XmlTextWriter(stream, Nothing))
        stream.Position = 0
        Return Global.System.Xml.Schema.XmlSchema.Read(New Global.System.Xml.XmlTextReader(stream), Nothing)
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars()
        Me.InitVars(true)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Friend Overloads Sub InitVars(ByVal initTable As Boolean)
        Me.tableTblAgency = CType(MyBase.Tables("TblAgency"),TblAgencyDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblAgency) Is Nothing) Then
                Me.tableTblAgency.InitVars
            End If
        End If
        Me.tableTblBill = CType(MyBase.Tables("TblBill"),TblBillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblBill) Is Nothing) Then
                Me.tableTblBill.InitVars
            End If
        End If
        Me.tableTblBillClient = CType(MyBase.Tables("TblBillClient"),TblBillClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblBillClient) Is Nothing) Then
                Me.tableTblBillClient.InitVars
            End If
        End If
        Me.tableTblClient = CType(MyBase.Tables("TblClient"),TblClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblClient) Is Nothing) Then
                Me.tableTblClient.InitVars
            End If
        End If
        Me.tableTblLogo = CType(MyBase.Tables("TblLogo"),TblLogoDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblLogo) Is Nothing) Then
                Me.tableTblLogo.InitVars
            End If
        End If
        Me.tableTblParamBill = CType(MyBase.Tables("TblParamBill"),TblParamBillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblParamBill) Is Nothing) Then
                Me.tableTblParamBill.InitVars
            End If
        End If
        Me.tableTblSociete = CType(MyBase.Tables("TblSociete"),TblSocieteDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblSociete) Is Nothing) Then
                Me.tableTblSociete.InitVars
            End If
        End If
        Me.tableTblTier = CType(MyBase.Tables("TblTier"),TblTierDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblTier) Is Nothing) Then
                Me.tableTblTier.InitVars
            End If
        End If
        Me.tableTblUser = CType(MyBase.Tables("TblUser"),TblUserDataTable)
        If (initTable = true) Then
            If (Not (Me.tableTblUser) Is Nothing) Then
                Me.tableTblUser.InitVars
            End If
        End If
        Me.tableV_Bill = CType(MyBase.Tables("V_Bill"),V_BillDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Bill) Is Nothing) Then
                Me.tableV_Bill.InitVars
            End If
        End If
        Me.tableV_Bill_Client = CType(MyBase.Tables("V_Bill_Client"),V_Bill_ClientDataTable)
        If (initTable = true) Then
            If (Not (Me.tableV_Bill_Client) Is Nothing) Then
                Me.tableV_Bill_Client.InitVars
            End If
        End If
        Me.relationTblAgencyTblBill = Me.Relations("TblAgencyTblBill")
        Me.relationTblSocieteTblBill = Me.Relations("TblSocieteTblBill")
        Me.relationTblTierTblBill = Me.Relations("TblTierTblBill")
        Me.relationTblUserTblBill = Me.Relations("TblUserTblBill")
        Me.relationTblClientTblBillClient = Me.Relations("TblClientTblBillClient")
        Me.relationTblSocieteTblBillClient = Me.Relations("TblSocieteTblBillClient")
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub InitClass()
        Me.DataSetName = "PrintBillDataSet"
        Me.Prefix = ""
        Me.Namespace = "http://tempuri.org/PrintBillDataSet.xsd"
        Me.EnforceConstraints = true
        Me.SchemaSerializationMode = Global.System.Data.SchemaSerializationMode.IncludeSchema
        Me.tableTblAgency = New TblAgencyDataTable()
        MyBase.Tables.Add(Me.tableTblAgency)
        Me.tableTblBill = New TblBillDataTable()
        MyBase.Tables.Add(Me.tableTblBill)
        Me.tableTblBillClient = New TblBillClientDataTable()
        MyBase.Tables.Add(Me.tableTblBillClient)
        Me.tableTblClient = New TblClientDataTable()
        MyBase.Tables.Add(Me.tableTblClient)
        Me.tableTblLogo = New TblLogoDataTable()
        MyBase.Tables.Add(Me.tableTblLogo)
        Me.tableTblParamBill = New TblParamBillDataTable()
        MyBase.Tables.Add(Me.tableTblParamBill)
        Me.tableTblSociete = New TblSocieteDataTable()
        MyBase.Tables.Add(Me.tableTblSociete)
        Me.tableTblTier = New TblTierDataTable()
        MyBase.Tables.Add(Me.tableTblTier)
        Me.tableTblUser = New TblUserDataTable()
        MyBase.Tables.Add(Me.tableTblUser)
        Me.tableV_Bill = New V_BillDataTable()
        MyBase.Tables.Add(Me.tableV_Bill)
        Me.tableV_Bill_Client = New V_Bill_ClientDataTable()
        MyBase.Tables.Add(Me.tableV_Bill_Client)
        Me.relationTblAgencyTblBill = New Global.System.Data.DataRelation("TblAgencyTblBill", New Global.System.Data.DataColumn() {Me.tableTblAgency.idagcColumn}, New Global.System.Data.DataColumn() {Me.tableTblBill.idagcColumn}, false)
        Me.Relations.Add(Me.relationTblAgencyTblBill)
        Me.relationTblSocieteTblBill = New Global.System.Data.DataRelation("TblSocieteTblBill", New Global.System.Data.DataColumn() {Me.tableTblSociete.cod_socColumn}, New Global.System.Data.DataColumn() {Me.tableTblBill.cod_socColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblBill)
        Me.relationTblTierTblBill = New Global.System.Data.DataRelation("TblTierTblBill", New Global.System.Data.DataColumn() {Me.tableTblTier.idtierColumn}, New Global.System.Data.DataColumn() {Me.tableTblBill.idtierColumn}, false)
        Me.Relations.Add(Me.relationTblTierTblBill)
        Me.relationTblUserTblBill = New Global.System.Data.DataRelation("TblUserTblBill", New Global.System.Data.DataColumn() {Me.tableTblUser.IDUserColumn}, New Global.System.Data.DataColumn() {Me.tableTblBill.iduserColumn}, false)
        Me.Relations.Add(Me.relationTblUserTblBill)
        Me.relationTblClientTblBillClient = New Global.System.Data.DataRelation("TblClientTblBillClient", New Global.System.Data.DataColumn() {Me.tableTblClient.cod_clientColumn}, New Global.System.Data.DataColumn() {Me.tableTblBillClient.cod_clientColumn}, false)
        Me.Relations.Add(Me.relationTblClientTblBillClient)
        Me.relationTblSocieteTblBillClient = New Global.System.Data.DataRelation("TblSocieteTblBillClient", New Global.System.Data.DataColumn() {Me.tableTblSociete.cod_socColumn}, New Global.System.Data.DataColumn() {Me.tableTblBillClient.cod_socColumn}, false)
        Me.Relations.Add(Me.relationTblSocieteTblBillClient)
    End Sub
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblAgency() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblBill() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblBillClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblClient() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblLogo() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblParamBill() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblSociete() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblTier() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeTblUser() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeV_Bill() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Function ShouldSerializeV_Bill_Client() As Boolean
        Return false
    End Function
    
    <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
     Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Private Sub SchemaChanged(ByVal sender As Object, ByVal e As Global.System.ComponentModel.CollectionChangeEventArgs)
        If (e.Action = Global.System.ComponentModel.CollectionChangeAction.Remove) Then
            Me.InitVars
        End If
    End Sub
    
End Class
