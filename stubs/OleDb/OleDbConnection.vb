' Stands in for System.Data.OleDb.OleDbConnection with the Jet provider (Microsoft.Jet.OLEDB.4.0),
' which does not exist outside Windows. The database named by the connection string's Data Source
' is opened as an SQLite file through Mono.Data.Sqlite. Provider, Persist Security Info and the
' Jet password are ignored.
Imports System.Data.Common
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public NotInheritable Class OleDbConnection
        Inherits DbConnection

        Private _connectionString As String = ""
        Friend Inner As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _connectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return _connectionString
            End Get
            Set(ByVal value As String)
                _connectionString = value
            End Set
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        ''' <summary>
        ''' The database file: Data Source, with |DataDirectory| replaced by the AppDomain's
        ''' "DataDirectory" or else the program's folder, and "\" read as the folder separator.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim builder As New DbConnectionStringBuilder()
                builder.ConnectionString = _connectionString
                Dim source As String = ""
                If builder.ContainsKey("Data Source") Then source = CStr(builder("Data Source"))
                If source.Contains("|DataDirectory|") Then
                    Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                    source = source.Replace("|DataDirectory|", folder)
                End If
                Return source.Replace("\"c, Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' Throws NullReferenceException while closed, where OleDb's ServerVersion throws
                ' InvalidOperationException.
                Return Inner.ServerVersion
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                If Inner Is Nothing Then Return ConnectionState.Closed
                Return Inner.State
            End Get
        End Property

        Public Overrides Sub Open()
            If State = ConnectionState.Open Then Throw New InvalidOperationException("La connexion est déjà ouverte.")
            Close()
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = DataSource
            builder.FailIfMissing = True
            Dim connection As New SqliteConnection(builder.ToString())
            connection.Open()
            Inner = connection
        End Sub

        Public Overrides Sub Close()
            If Inner IsNot Nothing Then
                Inner.Dispose()
                Inner = Nothing
            End If
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Throw New NotSupportedException()
        End Function

        Public Shadows Function CreateCommand() As OleDbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return CreateCommand()
        End Function

    End Class

End Namespace
