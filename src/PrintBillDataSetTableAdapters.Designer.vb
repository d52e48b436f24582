' The TableAdapters of PrintBillDataSet and their TableAdapterManager, with the members the forms
' and designers use. Every adapter works on the shared connection ClassCon.sqlcon; a Fill on a
' closed connection opens and closes it, as DbDataAdapter does.
Namespace PrintBillDataSetTableAdapters

    '''<summary>
    '''What every TableAdapter of the forms does: fill its typed table with its SELECT.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Public MustInherit Class FillTableAdapter(Of TTable As Global.System.Data.DataTable)
        Inherits Global.System.ComponentModel.Component

        Friend ReadOnly Adapter As New Global.System.Data.OleDb.OleDbDataAdapter()

        Public Property ClearBeforeFill() As Boolean = True

        Protected Sub New(ByVal selectSql As String)
            Me.Adapter.SelectCommand = New Global.System.Data.OleDb.OleDbCommand(selectSql, Nothing)
        End Sub

        Public Overridable Function Fill(ByVal dataTable As TTable) As Integer
            Me.Adapter.SelectCommand.Connection = ClassCon.sqlcon
            If Me.ClearBeforeFill Then
                dataTable.Clear()
            End If
            Return Me.Adapter.Fill(dataTable)
        End Function
    End Class

    Partial Public Class TblAgencyTableAdapter
        Inherits FillTableAdapter(Of PrintBillDataSet.TblAgencyDataTable)

        Public Sub New()
            MyBase.New("SELECT idagc, lib_agc, adr_agc, cod_devise, rib FROM TblAgency")
        End Sub
    End Class

    '''<summary>
    '''Only the type of a TableAdapterManager property: nothing fills or saves TblBill.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TblBillTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''Only the type of a TableAdapterManager property: nothing fills or saves TblBillClient.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TblBillClientTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    Partial Public Class TblClientTableAdapter
        Inherits FillTableAdapter(Of PrintBillDataSet.TblClientDataTable)

        Public Sub New()
            MyBase.New("SELECT cod_client, nom_client, adr_client, ville, bank_client, adr_bank, cod_devise, rib, aval, cinaval, adraval FROM TblClient")
        End Sub
    End Class

    '''<summary>
    '''Only the type of a TableAdapterManager property: nothing fills or saves TblLogo.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TblLogoTableAdapter
        Inherits Global.System.ComponentModel.Component
    End Class

    '''<summary>
    '''Fills and saves the layout models (TableAdapterManager.UpdateAll).
    '''</summary>
    Partial Public Class TblParamBillTableAdapter
        Inherits FillTableAdapter(Of PrintBillDataSet.TblParamBillDataTable)

        ' The columns after the key idparam, in the order of the INSERT and UPDATE parameters.
        Private Shared ReadOnly Columns() As String = {"lib_param", "ville1xy", "ville2xy", "date1xy", "date2xy", "ech1xy", "ech2xy", "rib1xy", "rib2xy", "mnt1xy", "mnt2xy", "ltrxy", "tier1xy", "tier2xy", "libsoc1xy", "libsoc2xy", "adrsocxy", "libagcxy", "adragcxy", "devisexy", "avalxy", "cinavalxy", "adravalxy", "msgxy"}

        Public Sub New()
            MyBase.New("SELECT idparam, " & String.Join(", ", Columns) & " FROM TblParamBill")
            Me.Adapter.InsertCommand = Command("INSERT INTO TblParamBill (" & String.Join(", ", Columns) & ") VALUES (" & String.Join(", ", Columns.Select(Function(c) "?")) & ")", Columns)
            Me.Adapter.UpdateCommand = Command("UPDATE TblParamBill SET " & String.Join(", ", Columns.Select(Function(c) c & " = ?")) & " WHERE (idparam = ?)", Columns)
            Me.Adapter.UpdateCommand.Parameters.Add(OriginalKey())
            Me.Adapter.DeleteCommand = Command("DELETE FROM TblParamBill WHERE (idparam = ?)", New String() {})
            Me.Adapter.DeleteCommand.Parameters.Add(OriginalKey())
        End Sub

        ''' <summary>
        ''' A command whose "?" take the current values of the given columns, in order.
        ''' </summary>
        Private Shared Function Command(ByVal sql As String, ByVal valueColumns() As String) As Global.System.Data.OleDb.OleDbCommand
            Dim cmd As New Global.System.Data.OleDb.OleDbCommand(sql, Nothing)
            cmd.UpdatedRowSource = Global.System.Data.UpdateRowSource.None
            For Each column In valueColumns
                cmd.Parameters.Add(New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = column, .SourceColumn = column, .SourceVersion = Global.System.Data.DataRowVersion.Current})
            Next
            Return cmd
        End Function

        Private Shared Function OriginalKey() As Global.System.Data.OleDb.OleDbParameter
            Return New Global.System.Data.OleDb.OleDbParameter() With {.ParameterName = "Original_idparam", .SourceColumn = "idparam", .SourceVersion = Global.System.Data.DataRowVersion.Original}
        End Function

        Public Overridable Function Update(ByVal dataRows() As Global.System.Data.DataRow) As Integer
            Me.Adapter.InsertCommand.Connection = ClassCon.sqlcon
            Me.Adapter.UpdateCommand.Connection = ClassCon.sqlcon
            Me.Adapter.DeleteCommand.Connection = ClassCon.sqlcon
            Return Me.Adapter.Update(dataRows)
        End Function
    End Class

    Partial Public Class TblSocieteTableAdapter
        Inherits FillTableAdapter(Of PrintBillDataSet.TblSocieteDataTable)

        Public Sub New()
            MyBase.New("SELECT cod_soc, Lib_Soc, Adr_Soc, ville_soc, Tin, Tel_Soc, Fax_Soc, Mail_Soc, Resp_Soc, Logo, aval, cinaval, adraval FROM TblSociete")
        End Sub
    End Class

    Partial Public Class TblTierTableAdapter
        Inherits FillTableAdapter(Of PrintBillDataSet.TblTierDataTable)

        Public Sub New()
            MyBase.New("SELECT idtier, nom_tier FROM TblTier")
        End Sub
    End Class

    Partial Public Class TblUserTableAdapter
        Inherits FillTableAdapter(Of PrintBillDataSet.TblUserDataTable)

        Public Sub New()
            MyBase.New("SELECT IDUser, User_Login, Pass, Ty_pe FROM TblUser")
        End Sub
    End Class

    Partial Public Class V_BillTableAdapter
        Inherits FillTableAdapter(Of PrintBillDataSet.V_BillDataTable)

        Public Sub New()
            MyBase.New("SELECT idbill, mntbill, datebill, echbill, idtier, nom_tier, idagc, lib_agc, iduser, User_Login, commenttier, cod_soc, Lib_Soc FROM V_Bill ORDER BY idbill")
        End Sub
    End Class

    Partial Public Class V_Bill_ClientTableAdapter
        Inherits FillTableAdapter(Of PrintBillDataSet.V_Bill_ClientDataTable)

        Public Sub New()
            MyBase.New("SELECT idbill, mntbill, datebill, echbill, cod_client, nom_client, bank_client, iduser, User_Login, commentclient, cod_soc, Lib_Soc FROM V_Bill_Client ORDER BY idbill")
        End Sub
    End Class

    '''<summary>
    '''The adapters of the forms' data set, and the save of its changes.
    '''</summary>
    <Global.System.ComponentModel.DesignerCategoryAttribute("code")>  _
    Partial Public Class TableAdapterManager
        Inherits Global.System.ComponentModel.Component

        Public Property UpdateOrder() As UpdateOrderOption

        Public Property TblAgencyTableAdapter() As TblAgencyTableAdapter
        Public Property TblBillTableAdapter() As TblBillTableAdapter
        Public Property TblBillClientTableAdapter() As TblBillClientTableAdapter
        Public Property TblClientTableAdapter() As TblClientTableAdapter
        Public Property TblLogoTableAdapter() As TblLogoTableAdapter
        Public Property TblParamBillTableAdapter() As TblParamBillTableAdapter
        Public Property TblSocieteTableAdapter() As TblSocieteTableAdapter
        Public Property TblTierTableAdapter() As TblTierTableAdapter
        Public Property TblUserTableAdapter() As TblUserTableAdapter

        Public Property BackupDataSetBeforeUpdate() As Boolean

        Public Property Connection() As Global.System.Data.IDbConnection

        '''<summary>
        '''Update all changes to the dataset: the inserted rows, then the updated rows, then the
        '''deleted rows of TblParamBill, the only table whose adapter can save.
        '''</summary>
        Public Overridable Function UpdateAll(ByVal dataSet As PrintBillDataSet) As Integer
            If (dataSet Is Nothing) Then
                Throw New Global.System.ArgumentNullException("dataSet")
            End If
            Dim result As Integer = 0
            If Me.TblParamBillTableAdapter IsNot Nothing Then
                For Each state In {Global.System.Data.DataViewRowState.Added, Global.System.Data.DataViewRowState.ModifiedCurrent, Global.System.Data.DataViewRowState.Deleted}
                    Dim rows() As Global.System.Data.DataRow = dataSet.TblParamBill.Select(Nothing, Nothing, state)
                    If rows.Length > 0 Then
                        result += Me.TblParamBillTableAdapter.Update(rows)
                    End If
                Next
            End If
            Return result
        End Function

        '''<summary>
        '''Update Order Option
        '''</summary>
        Public Enum UpdateOrderOption
            InsertUpdateDelete = 0
        End Enum
    End Class

End Namespace
