' Stands in for System.Data.OleDb.OleDbDataReader (Jet provider, Windows only). It reads an SQLite
' result through Mono.Data.Sqlite and gives the values Jet would: columns declared DATETIME or
' DECIMAL hold the text the program wrote (a short date "14/12/2026", an amount "1250,5") and are
' read back as Date and Decimal under the current culture; whole numbers come back as Integer.
Imports System.Data.Common
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>
    ''' Wraps the SqliteDataReader together with the SqliteCommand that made it, and Close closes
    ''' the reader and disposes the command. Every typed getter except GetBytes, GetChars and
    ''' GetGuid converts the result of GetValue. GetValue turns SQLite text in Date and Decimal
    ''' columns into those types, and a Long within Integer's range into Integer.
    ''' </summary>
    Public NotInheritable Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _command As SqliteCommand
        Private ReadOnly _reader As SqliteDataReader

        Friend Sub New(ByVal command As SqliteCommand, ByVal reader As SqliteDataReader)
            _command = command
            _reader = reader
        End Sub

        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            If _reader.IsDBNull(ordinal) Then Return DBNull.Value
            Dim declared As Type = _reader.GetFieldType(ordinal)
            If declared Is GetType(Date) OrElse declared Is GetType(Decimal) Then
                Dim text As String = StoredText(ordinal)
                If text IsNot Nothing Then
                    If declared Is GetType(Date) Then
                        Dim d As Date
                        If Date.TryParse(text, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
                    Else
                        Dim m As Decimal
                        If Decimal.TryParse(text, NumberStyles.Float, CultureInfo.CurrentCulture, m) OrElse
                           Decimal.TryParse(text, NumberStyles.Float, CultureInfo.InvariantCulture, m) Then Return m
                    End If
                    ' Text that parses under neither culture comes back as the String itself,
                    ' where a Jet column of that type always gives a Date or a Decimal.
                    Return text
                End If
            End If
            Dim value As Object = _reader.GetValue(ordinal)
            If TypeOf value Is Long AndAlso CLng(value) >= Integer.MinValue AndAlso CLng(value) <= Integer.MaxValue Then
                Return CInt(value)
            End If
            Return value
        End Function

        ''' <summary>
        ''' The value as stored when SQLite holds it as text, else Nothing.
        ''' </summary>
        Private Function StoredText(ByVal ordinal As Integer) As String
            Try
                Return _reader.GetString(ordinal)
            Catch ex As InvalidCastException
                Return Nothing
            End Try
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Dim t As Type = _reader.GetFieldType(ordinal)
            If t Is GetType(Long) Then Return GetType(Integer)
            Return t
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim count As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To count - 1
                values(i) = GetValue(i)
            Next
            Return count
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _reader.Read()
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _reader.NextResult()
        End Function

        Public Overrides Sub Close()
            _reader.Close()
            _command.Dispose()
        End Sub

        Public Overrides ReadOnly Property IsClosed() As Boolean
            Get
                Return _reader.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property FieldCount() As Integer
            Get
                Return _reader.FieldCount
            End Get
        End Property

        Public Overrides ReadOnly Property HasRows() As Boolean
            Get
                Return _reader.HasRows
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected() As Integer
            Get
                Return _reader.RecordsAffected
            End Get
        End Property

        Public Overrides ReadOnly Property Depth() As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _reader.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _reader.GetOrdinal(name)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _reader.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetSchemaTable() As DataTable
            Return _reader.GetSchemaTable()
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _reader.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _reader.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _reader.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetDateTime(ByVal ordinal As Integer) As Date
            Return Convert.ToDateTime(GetValue(ordinal))
        End Function

        Public Overrides Function GetDecimal(ByVal ordinal As Integer) As Decimal
            Return Convert.ToDecimal(GetValue(ordinal))
        End Function

        Public Overrides Function GetDouble(ByVal ordinal As Integer) As Double
            Return Convert.ToDouble(GetValue(ordinal))
        End Function

        Public Overrides Function GetFloat(ByVal ordinal As Integer) As Single
            Return Convert.ToSingle(GetValue(ordinal))
        End Function

        Public Overrides Function GetGuid(ByVal ordinal As Integer) As Guid
            Return _reader.GetGuid(ordinal)
        End Function

        Public Overrides Function GetInt16(ByVal ordinal As Integer) As Short
            Return Convert.ToInt16(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt32(ByVal ordinal As Integer) As Integer
            Return Convert.ToInt32(GetValue(ordinal))
        End Function

        Public Overrides Function GetInt64(ByVal ordinal As Integer) As Long
            Return Convert.ToInt64(GetValue(ordinal))
        End Function

        ''' <summary>
        ''' Converts any value, with DBNull giving an empty String, where OleDb's GetString throws
        ''' InvalidCastException on a column that is not text.
        ''' </summary>
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

    End Class

End Namespace
