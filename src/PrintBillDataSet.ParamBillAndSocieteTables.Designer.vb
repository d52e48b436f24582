Option Strict Off
Option Explicit On

Partial Public Class PrintBillDataSet
    Inherits Global.System.Data.DataSet
    
    Partial Public Class TblParamBillDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblParamBillRow)
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property tier2xyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columntier2xy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property libsoc1xyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibsoc1xy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property libsoc2xyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibsoc2xy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adrsocxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadrsocxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property libagcxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnlibagcxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adragcxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadragcxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property devisexyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columndevisexy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property avalxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnavalxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cinavalxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncinavalxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property adravalxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnadravalxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property msgxyColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnmsgxy
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0"),  _
         Global.System.ComponentModel.Browsable(false)>  _
        Public ReadOnly Property Count() As Integer
            Get
                Return Me.Rows.Count
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Default ReadOnly Property Item(ByVal index As Integer) As TblParamBillRow
            Get
                Return CType(Me.Rows(index),TblParamBillRow)
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Sub AddTblParamBillRow(ByVal row As TblParamBillRow)
            Me.Rows.Add(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overloads Function AddTblParamBillRow( _
                    ByVal lib_param As String,  _
                    ByVal ville1xy As String,  _
                    ByVal ville2xy As String,  _
                    ByVal date1xy As String,  _
                    ByVal date2xy As String,  _
                    ByVal ech1xy As String,  _
                    ByVal ech2xy As String,  _
                    ByVal rib1xy As String,  _
                    ByVal rib2xy As String,  _
                    ByVal mnt1xy As String,  _
                    ByVal mnt2xy As String,  _
                    ByVal ltrxy As String,  _
                    ByVal tier1xy As String,  _
                    ByVal tier2xy As String,  _
                    ByVal libsoc1xy As String,  _
                    ByVal libsoc2xy As String,  _
                    ByVal adrsocxy As String,  _
                    ByVal libagcxy As String,  _
                    ByVal adragcxy As String,  _
                    ByVal devisexy As String,  _
                    ByVal avalxy As String,  _
                    ByVal cinavalxy As String,  _
                    ByVal adravalxy As String,  _
                    ByVal msgxy As String) As TblParamBillRow
            Dim rowTblParamBillRow As TblParamBillRow = CType(Me.NewRow,TblParamBillRow)
            Dim columnValuesArray() As Object = New Object() {Nothing, lib_param, ville1xy, ville2xy, date1xy, date2xy, ech1xy, ech2xy, rib1xy, rib2xy, mnt1xy, mnt2xy, ltrxy, tier1xy, tier2xy, libsoc1xy, libsoc2xy, adrsocxy, libagcxy, adragcxy, devisexy, avalxy, cinavalxy, adravalxy, msgxy}
            rowTblParamBillRow.ItemArray = columnValuesArray
            Me.Rows.Add(rowTblParamBillRow)
            Return rowTblParamBillRow
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function FindByidparam(ByVal idparam As Integer) As TblParamBillRow
            Return CType(Me.Rows.Find(New Object() {idparam}),TblParamBillRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Overrides Function Clone() As Global.System.Data.DataTable
            Dim cln As TblParamBillDataTable = CType(MyBase.Clone,TblParamBillDataTable)
            cln.InitVars
            Return cln
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function CreateInstance() As Global.System.Data.DataTable
            Return New TblParamBillDataTable()
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub InitVars()
            Me.columnidparam = Me.Columns("idparam")
            Me.columnlib_param = Me.Columns("lib_param")
            Me.columnville1xy = Me.Columns("ville1xy")
            Me.columnville2xy = Me.Columns("ville2xy")
            Me.columndate1xy = Me.Columns("date1xy")
            Me.columndate2xy = Me.Columns("date2xy")
            Me.columnech1xy = Me.Columns("ech1xy")
            Me.columnech2xy = Me.Columns("ech2xy")
            Me.columnrib1xy = Me.Columns("rib1xy")
            Me.columnrib2xy = Me.Columns("rib2xy")
            Me.columnmnt1xy = Me.Columns("mnt1xy")
            Me.columnmnt2xy = Me.Columns("mnt2xy")
            Me.columnltrxy = Me.Columns("ltrxy")
            Me.columntier1xy = Me.Columns("tier1xy")
            Me.columntier2xy = Me.Columns("tier2xy")
            Me.columnlibsoc1xy = Me.Columns("libsoc1xy")
            Me.columnlibsoc2xy = Me.Columns("libsoc2xy")
            Me.columnadrsocxy = Me.Columns("adrsocxy")
            Me.columnlibagcxy = Me.Columns("libagcxy")
            Me.columnadragcxy = Me.Columns("adragcxy")
            Me.columndevisexy = Me.Columns("devisexy")
            Me.columnavalxy = Me.Columns("avalxy")
            Me.columncinavalxy = Me.Columns("cinavalxy")
            Me.columnadravalxy = Me.Columns("adravalxy")
            Me.columnmsgxy = Me.Columns("msgxy")
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Private Sub InitClass()
            Me.columnidparam = New Global.System.Data.DataColumn("idparam", GetType(Integer), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnidparam)
            Me.columnlib_param = New Global.System.Data.DataColumn("lib_param", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlib_param)
            Me.columnville1xy = New Global.System.Data.DataColumn("ville1xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnville1xy)
            Me.columnville2xy = New Global.System.Data.DataColumn("ville2xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnville2xy)
            Me.columndate1xy = New Global.System.Data.DataColumn("date1xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndate1xy)
            Me.columndate2xy = New Global.System.Data.DataColumn("date2xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndate2xy)
            Me.columnech1xy = New Global.System.Data.DataColumn("ech1xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnech1xy)
            Me.columnech2xy = New Global.System.Data.DataColumn("ech2xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnech2xy)
            Me.columnrib1xy = New Global.System.Data.DataColumn("rib1xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnrib1xy)
            Me.columnrib2xy = New Global.System.Data.DataColumn("rib2xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnrib2xy)
            Me.columnmnt1xy = New Global.System.Data.DataColumn("mnt1xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnmnt1xy)
            Me.columnmnt2xy = New Global.System.Data.DataColumn("mnt2xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnmnt2xy)
            Me.columnltrxy = New Global.System.Data.DataColumn("ltrxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnltrxy)
            Me.columntier1xy = New Global.System.Data.DataColumn("tier1xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntier1xy)
            Me.columntier2xy = New Global.System.Data.DataColumn("tier2xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columntier2xy)
            Me.columnlibsoc1xy = New Global.System.Data.DataColumn("libsoc1xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlibsoc1xy)
            Me.columnlibsoc2xy = New Global.System.Data.DataColumn("libsoc2xy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlibsoc2xy)
            Me.columnadrsocxy = New Global.System.Data.DataColumn("adrsocxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnadrsocxy)
            Me.columnlibagcxy = New Global.System.Data.DataColumn("libagcxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnlibagcxy)
            Me.columnadragcxy = New Global.System.Data.DataColumn("adragcxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnadragcxy)
            Me.columndevisexy = New Global.System.Data.DataColumn("devisexy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columndevisexy)
            Me.columnavalxy = New Global.System.Data.DataColumn("avalxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnavalxy)
            Me.columncinavalxy = New Global.System.Data.DataColumn("cinavalxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columncinavalxy)
            Me.columnadravalxy = New Global.System.Data.DataColumn("adravalxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnadravalxy)
            Me.columnmsgxy = New Global.System.Data.DataColumn("msgxy", GetType(String), Nothing, Global.System.Data.MappingType.Element)
            Me.Columns.Add(Me.columnmsgxy)
            Me.Constraints.Add(New Global.System.Data.UniqueConstraint("Constraint1", New Global.System.Data.DataColumn() {Me.columnidparam}, true))
            Me.columnidparam.AutoIncrement = true
            Me.columnidparam.AutoIncrementSeed = -1
            Me.columnidparam.AutoIncrementStep = -1
            Me.columnidparam.AllowDBNull = false
            Me.columnidparam.Unique = true
            Me.columnlib_param.MaxLength = 100
            Me.columnville1xy.MaxLength = 20
            Me.columnville2xy.MaxLength = 20
            Me.columndate1xy.MaxLength = 20
            Me.columndate2xy.MaxLength = 20
            Me.columnech1xy.MaxLength = 20
            Me.columnech2xy.MaxLength = 20
            Me.columnrib1xy.MaxLength = 20
            Me.columnrib2xy.MaxLength = 20
            Me.columnmnt1xy.MaxLength = 20
            Me.columnmnt2xy.MaxLength = 20
            Me.columnltrxy.MaxLength = 20
            Me.columntier1xy.MaxLength = 20
            Me.columntier2xy.MaxLength = 20
            Me.columnlibsoc1xy.MaxLength = 20
            Me.columnlibsoc2xy.MaxLength = 20
            Me.columnadrsocxy.MaxLength = 20
            Me.columnlibagcxy.MaxLength = 20
            Me.columnadragcxy.MaxLength = 20
            Me.columndevisexy.MaxLength = 20
            Me.columnavalxy.MaxLength = 20
            Me.columncinavalxy.MaxLength = 20
            Me.columnadravalxy.MaxLength = 20
            Me.columnmsgxy.MaxLength = 20
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Function NewTblParamBillRow() As TblParamBillRow
            Return CType(Me.NewRow,TblParamBillRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function NewRowFromBuilder(ByVal builder As Global.System.Data.DataRowBuilder) As Global.System.Data.DataRow
            Return New TblParamBillRow(builder)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Function GetRowType() As Global.System.Type
            Return GetType(TblParamBillRow)
        End Function
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanged(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanged(e)
            If (Not (Me.TblParamBillRowChangedEvent) Is Nothing) Then
                RaiseEvent TblParamBillRowChanged(Me, New TblParamBillRowChangeEvent(CType(e.Row,TblParamBillRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowChanging(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowChanging(e)
            If (Not (Me.TblParamBillRowChangingEvent) Is Nothing) Then
                RaiseEvent TblParamBillRowChanging(Me, New TblParamBillRowChangeEvent(CType(e.Row,TblParamBillRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleted(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleted(e)
            If (Not (Me.TblParamBillRowDeletedEvent) Is Nothing) Then
                RaiseEvent TblParamBillRowDeleted(Me, New TblParamBillRowChangeEvent(CType(e.Row,TblParamBillRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Overrides Sub OnRowDeleting(ByVal e As Global.System.Data.DataRowChangeEventArgs)
            MyBase.OnRowDeleting(e)
            If (Not (Me.TblParamBillRowDeletingEvent) Is Nothing) Then
                RaiseEvent TblParamBillRowDeleting(Me, New TblParamBillRowChangeEvent(CType(e.Row,TblParamBillRow), e.Action))
            End If
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub RemoveTblParamBillRow(ByVal row As TblParamBillRow)
            Me.Rows.Remove(row)
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Shared Function GetTypedTableSchema(ByVal xs As Global.System.Xml.Schema.XmlSchemaSet) As Global.System.Xml.Schema.XmlSchemaComplexType
            Dim type As Global.System.Xml.Schema.XmlSchemaComplexType = New Global.System.Xml.Schema.XmlSchemaComplexType()
            Dim sequence As Global.System.Xml.Schema.XmlSchemaSequence = New Global.System.Xml.Schema.XmlSchemaSequence()
            Dim ds As PrintBillDataSet = New PrintBillDataSet()
            Dim any1 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any1.Namespace = "http://www.w3.org/2001/XMLSchema"
            any1.MinOccurs = New Decimal(0)
            any1.MaxOccurs = Decimal.MaxValue
            any1.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any1)
            Dim any2 As Global.System.Xml.Schema.XmlSchemaAny = New Global.System.Xml.Schema.XmlSchemaAny()
            any2.Namespace = "urn:schemas-microsoft-com:xml-diffgram-v1"
            any2.MinOccurs = New Decimal(1)
            any2.ProcessContents = Global.System.Xml.Schema.XmlSchemaContentProcessing.Lax
            sequence.Items.Add(any2)
            Dim attribute1 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute1.Name = "namespace"
            attribute1.FixedValue = ds.Namespace
            type.Attributes.Add(attribute1)
            Dim attribute2 As Global.System.Xml.Schema.XmlSchemaAttribute = New Global.System.Xml.Schema.XmlSchemaAttribute()
            attribute2.Name = "tableTypeName"
            attribute2.FixedValue = "TblParamBillDataTable"
            type.Attributes.Add(attribute2)
            type.Particle = sequence
            Dim dsSchema As Global.System.Xml.Schema.XmlSchema = ds.GetSchemaSerializable
            If xs.Contains(dsSchema.TargetNamespace) Then
                Dim s1 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Dim s2 As Global.System.IO.MemoryStream = New Global.System.IO.MemoryStream()
                Try 
                    Dim schema As Global.System.Xml.Schema.XmlSchema = Nothing
                    dsSchema.Write(s1)
                    Dim schemas As Global.System.Collections.IEnumerator = xs.Schemas(dsSchema.TargetNamespace).GetEnumerator
                    Do While schemas.MoveNext
                        schema = CType(schemas.Current,Global.System.Xml.Schema.XmlSchema)
                        s2.SetLength(0)
                        schema.Write(s2)
                        If (s1.Length = s2.Length) Then
                            s1.Position = 0
                            s2.Position = 0
                            
                            Do While ((s1.Position <> s1.Length)  _
                                        AndAlso (s1.ReadByte = s2.ReadByte))
                                
                                
                            Loop
                            If (s1.Position = s1.Length) Then
                                Return type
                            End If
                        End If
                        
                    Loop
                Finally
                    If (Not (s1) Is Nothing) Then
                        s1.Close
                    End If
                    If (Not (s2) Is Nothing) Then
                        s2.Close
                    End If
                End Try
            End If
            xs.Add(dsSchema)
            Return type
        End Function
    End Class
    
    '''<summary>
    '''Represents the strongly named DataTable class.
    '''</summary>
    <Global.System.Serializable(),  _
     Global.System.Xml.Serialization.XmlSchemaProviderAttribute("GetTypedTableSchema")>  _
    Partial Public Class TblSocieteDataTable
        Inherits Global.System.Data.TypedTableBase(Of TblSocieteRow)
        
        Private columncod_soc As Global.System.Data.DataColumn
        
        Private columnLib_Soc As Global.System.Data.DataColumn
        
        Private columnAdr_Soc As Global.System.Data.DataColumn
        
        Private columnville_soc As Global.System.Data.DataColumn
        
        Private columnTin As Global.System.Data.DataColumn
        
        Private columnTel_Soc As Global.System.Data.DataColumn
        
        Private columnFax_Soc As Global.System.Data.DataColumn
        
        Private columnMail_Soc As Global.System.Data.DataColumn
        
        Private columnResp_Soc As Global.System.Data.DataColumn
        
        Private columnLogo As Global.System.Data.DataColumn
        
        Private columnaval As Global.System.Data.DataColumn
        
        Private columncinaval As Global.System.Data.DataColumn
        
        Private columnadraval As Global.System.Data.DataColumn
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public Sub New()
            MyBase.New
            Me.TableName = "TblSociete"
            Me.BeginInit
            Me.InitClass
            Me.EndInit
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal table As Global.System.Data.DataTable)
            MyBase.New
            Me.TableName = table.TableName
            If (table.CaseSensitive <> table.DataSet.CaseSensitive) Then
                Me.CaseSensitive = table.CaseSensitive
            End If
            If (table.Locale.ToString <> table.DataSet.Locale.ToString) Then
                Me.Locale = table.Locale
            End If
            If (table.Namespace <> table.DataSet.Namespace) Then
                Me.Namespace = table.Namespace
            End If
            Me.Prefix = table.Prefix
            Me.MinimumCapacity = table.MinimumCapacity
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Protected Sub New(ByVal info As Global.System.Runtime.Serialization.SerializationInfo, ByVal context As Global.System.Runtime.Serialization.StreamingContext)
            MyBase.New(info, context)
            Me.InitVars
        End Sub
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property cod_socColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columncod_soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Lib_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnLib_Soc
            End Get
        End Property
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Public ReadOnly Property Adr_SocColumn() As Global.System.Data.DataColumn
            Get
                Return Me.columnAdr_Soc
            End Get
        End Property
        
    End Class
    
End Class
