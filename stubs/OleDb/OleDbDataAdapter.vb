' Stands in for System.Data.OleDb.OleDbDataAdapter and OleDbCommandBuilder (Jet provider, Windows
' only). DbDataAdapter does the filling and updating through the OleDbCommand stand-in; the
' builder writes its statements with positional "?" placeholders, as OleDb's does.
Imports System.Data.Common

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' The adapter raises RowUpdating from DbDataAdapter's hook, and the builder subscribes to it
    ''' to supply generated statements.
    ''' </summary>
    Public NotInheritable Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Event RowUpdating(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommand As OleDbCommand)
            Me.SelectCommand = selectCommand
        End Sub

        Protected Overrides Sub OnRowUpdating(ByVal value As RowUpdatingEventArgs)
            RaiseEvent RowUpdating(Me, value)
        End Sub

    End Class

    Public NotInheritable Class OleDbCommandBuilder
        Inherits DbCommandBuilder

        Public Sub New(ByVal adapter As OleDbDataAdapter)
            DataAdapter = adapter
        End Sub

        ''' <summary>
        ''' Empty here, where OleDb's sets each parameter's OleDbType from the column schema.
        ''' </summary>
        Protected Overrides Sub ApplyParameterInfo(ByVal parameter As DbParameter, ByVal datarow As DataRow, ByVal statementType As StatementType, ByVal whereClause As Boolean)
        End Sub

        Protected Overrides Function GetParameterName(ByVal parameterOrdinal As Integer) As String
            Return "p" & parameterOrdinal
        End Function

        Protected Overrides Function GetParameterName(ByVal parameterName As String) As String
            Return "@" & parameterName
        End Function

        Protected Overrides Function GetParameterPlaceholder(ByVal parameterOrdinal As Integer) As String
            Return "?"
        End Function

        Protected Overrides Sub SetRowUpdatingHandler(ByVal adapter As DbDataAdapter)
            Dim oleDbAdapter As OleDbDataAdapter = CType(adapter, OleDbDataAdapter)
            If adapter Is DataAdapter Then
                RemoveHandler oleDbAdapter.RowUpdating, AddressOf OleDbRowUpdatingHandler
            Else
                AddHandler oleDbAdapter.RowUpdating, AddressOf OleDbRowUpdatingHandler
            End If
        End Sub

        Private Sub OleDbRowUpdatingHandler(ByVal sender As Object, ByVal e As RowUpdatingEventArgs)
            RowUpdatingHandler(e)
        End Sub

    End Class

End Namespace
