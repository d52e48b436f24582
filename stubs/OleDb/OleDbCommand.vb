' Stands in for System.Data.OleDb.OleDbCommand (Jet provider, Windows only). The statement runs on
' the connection's SQLite database through Mono.Data.Sqlite; the "?" placeholders are bound by
' position, whatever names the parameters carry, as OleDb does.
Imports System.Data.Common
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Runs each statement on the connection's SQLite database, building a fresh SqliteCommand from
    ''' CommandText and the parameters on every execute. Unlike OleDb, CommandTimeout, CommandType
    ''' and the transaction are kept but never passed to SQLite, and Prepare and Cancel do nothing.
    ''' </summary>
    Public NotInheritable Class OleDbCommand
        Inherits DbCommand

        Private _connection As OleDbConnection
        Private _transaction As DbTransaction
        Private ReadOnly _parameters As New OleDbParameterCollection()

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _connection = connection
        End Sub

        Public Overrides Property CommandText() As String = ""

        Public Overrides Property CommandTimeout() As Integer = 30

        Public Overrides Property CommandType() As CommandType = CommandType.Text

        Public Overrides Property DesignTimeVisible() As Boolean

        Public Overrides Property UpdatedRowSource() As UpdateRowSource = UpdateRowSource.Both

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As OleDbConnection)
                _connection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return _connection
            End Get
            Set(ByVal value As DbConnection)
                _connection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return _parameters
            End Get
        End Property

        Protected Overrides Property DbTransaction() As DbTransaction
            Get
                Return _transaction
            End Get
            Set(ByVal value As DbTransaction)
                _transaction = value
            End Set
        End Property

        ''' <summary>
        ''' The SQLite command for this statement, with one unnamed parameter per "?" in order.
        ''' </summary>
        Private Function CreateInner() As SqliteCommand
            If _connection Is Nothing OrElse _connection.State <> ConnectionState.Open Then
                Throw New InvalidOperationException("La connexion n'est pas ouverte.")
            End If
            Dim cmd As SqliteCommand = _connection.Inner.CreateCommand()
            ' Jet's "@@IDENTITY", the last number its connection gave a new row, is SQLite's
            ' last_insert_rowid().
            cmd.CommandText = Replace(CommandText, "@@IDENTITY", "last_insert_rowid()", 1, -1, CompareMethod.Text)
            For Each p As OleDbParameter In _parameters
                Dim inner As New SqliteParameter()
                inner.Value = If(p.Value Is Nothing, DBNull.Value, p.Value)
                cmd.Parameters.Add(inner)
            Next
            Return cmd
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using cmd As SqliteCommand = CreateInner()
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return ExecuteReader(CommandBehavior.Default)
        End Function

        Public Shadows Function ExecuteReader(ByVal behavior As CommandBehavior) As OleDbDataReader
            Dim cmd As SqliteCommand = CreateInner()
            Return New OleDbDataReader(cmd, cmd.ExecuteReader(behavior))
        End Function

        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader(behavior)
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using reader As OleDbDataReader = ExecuteReader()
                If reader.Read() Then Return reader.GetValue(0)
                Return Nothing
            End Using
        End Function

        Public Overrides Sub Prepare()
        End Sub

        Public Overrides Sub Cancel()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

    End Class

End Namespace
