' The parts of PrintBillDataSet that the other partial files use but do not define: the
' row-change delegates and event classes of the 11 tables and the row classes of TblSociete,
' TblTier, TblUser, V_Bill and V_Bill_Client.
Partial Public Class PrintBillDataSet
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblAgencyRowChangeEventHandler(ByVal sender As Object, ByVal e As TblAgencyRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblBillRowChangeEventHandler(ByVal sender As Object, ByVal e As TblBillRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblBillClientRowChangeEventHandler(ByVal sender As Object, ByVal e As TblBillClientRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblClientRowChangeEventHandler(ByVal sender As Object, ByVal e As TblClientRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblLogoRowChangeEventHandler(ByVal sender As Object, ByVal e As TblLogoRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblParamBillRowChangeEventHandler(ByVal sender As Object, ByVal e As TblParamBillRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblSocieteRowChangeEventHandler(ByVal sender As Object, ByVal e As TblSocieteRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblTierRowChangeEventHandler(ByVal sender As Object, ByVal e As TblTierRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub TblUserRowChangeEventHandler(ByVal sender As Object, ByVal e As TblUserRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub V_BillRowChangeEventHandler(ByVal sender As Object, ByVal e As V_BillRowChangeEvent)
    
    <Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
    Public Delegate Sub V_Bill_ClientRowChangeEventHandler(ByVal sender As Object, ByVal e As V_Bill_ClientRowChangeEvent)
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TblSocieteRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TblTierRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class TblUserRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class V_BillRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Represents strongly named DataRow class.
    '''</summary>
    Public Class V_Bill_ClientRow
        Inherits Global.System.Data.DataRow
        
        <Global.System.Diagnostics.DebuggerNonUserCodeAttribute(),  _
         Global.System.CodeDom.Compiler.GeneratedCodeAttribute("System.Data.Design.TypedDataSetGenerator", "4.0.0.0")>  _
        Friend Sub New(ByVal rb As Global.System.Data.DataRowBuilder)
            MyBase.New(rb)
        End Sub
    End Class
    
    '''<summary>
    '''Row event argument: the row and what happened to it.
    '''</summary>
    Public MustInherit Class RowChangeEvent(Of TRow As Global.System.Data.DataRow)
        Inherits Global.System.EventArgs

        Public ReadOnly Property Row() As TRow

        Public ReadOnly Property Action() As Global.System.Data.DataRowAction

        Protected Sub New(ByVal row As TRow, ByVal action As Global.System.Data.DataRowAction)
            Me.Row = row
            Me.Action = action
        End Sub
    End Class

    Public Class TblAgencyRowChangeEvent
        Inherits RowChangeEvent(Of TblAgencyRow)

        Public Sub New(ByVal row As TblAgencyRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class TblBillRowChangeEvent
        Inherits RowChangeEvent(Of TblBillRow)

        Public Sub New(ByVal row As TblBillRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class TblBillClientRowChangeEvent
        Inherits RowChangeEvent(Of TblBillClientRow)

        Public Sub New(ByVal row As TblBillClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class TblClientRowChangeEvent
        Inherits RowChangeEvent(Of TblClientRow)

        Public Sub New(ByVal row As TblClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class TblLogoRowChangeEvent
        Inherits RowChangeEvent(Of TblLogoRow)

        Public Sub New(ByVal row As TblLogoRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class TblParamBillRowChangeEvent
        Inherits RowChangeEvent(Of TblParamBillRow)

        Public Sub New(ByVal row As TblParamBillRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class TblSocieteRowChangeEvent
        Inherits RowChangeEvent(Of TblSocieteRow)

        Public Sub New(ByVal row As TblSocieteRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class TblTierRowChangeEvent
        Inherits RowChangeEvent(Of TblTierRow)

        Public Sub New(ByVal row As TblTierRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class TblUserRowChangeEvent
        Inherits RowChangeEvent(Of TblUserRow)

        Public Sub New(ByVal row As TblUserRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class V_BillRowChangeEvent
        Inherits RowChangeEvent(Of V_BillRow)

        Public Sub New(ByVal row As V_BillRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class

    Public Class V_Bill_ClientRowChangeEvent
        Inherits RowChangeEvent(Of V_Bill_ClientRow)

        Public Sub New(ByVal row As V_Bill_ClientRow, ByVal action As Global.System.Data.DataRowAction)
            MyBase.New(row, action)
        End Sub
    End Class
End Class
