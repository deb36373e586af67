' Stand-in for the Jet OLE DB provider (System.Data.OleDb), which runs only on Windows.
' The program's SQL is handed to SQLite through Mono.Data.Sqlite, with the Jet behaviours the
' program relies on: ? parameters filled by position, Select @@Identity, |DataDirectory| in the
' connection string, dates written as text read back as Date, and the database created from the
' schema file YleisLastu.sql beside the program where the file is missing.
Imports System.Data.Common
Imports System.Globalization
Imports System.IO
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Inherits DbConnection

        Private _yhteys As String = ""
        Friend Sisä As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            _yhteys = connectionString
        End Sub

        Public Overrides Property ConnectionString As String
            Get
                Return _yhteys
            End Get
            Set(ByVal value As String)
                _yhteys = value
            End Set
        End Property

        ''' <summary>The database file that Data Source names, with |DataDirectory| resolved.</summary>
        Public Shared Function Tiedosto(ByVal connectionString As String) As String
            Dim polku As String = ""
            For Each osa As String In connectionString.Split(";"c)
                Dim i As Integer = osa.IndexOf("="c)
                If i > 0 AndAlso osa.Substring(0, i).Trim().Equals("Data Source", StringComparison.OrdinalIgnoreCase) Then
                    polku = osa.Substring(i + 1).Trim()
                End If
            Next
            Dim hakemisto As Object = AppDomain.CurrentDomain.GetData("DataDirectory")
            If hakemisto Is Nothing Then hakemisto = AppDomain.CurrentDomain.BaseDirectory
            polku = polku.Replace("|DataDirectory|", CStr(hakemisto).TrimEnd("\"c, "/"c) & "\")
            Return polku.Replace("\"c, Path.DirectorySeparatorChar)
        End Function

        ''' <summary>
        ''' Unlike the real class, Open here creates the folder and a new database from
        ''' YleisLastu.sql when the file is missing. The real class raises an error for a missing
        ''' Jet file. Opening an already open connection also passes silently here, where the real
        ''' class throws InvalidOperationException.
        ''' </summary>
        Public Overrides Sub Open()
            Dim polku As String = Tiedosto(_yhteys)
            Dim uusi As Boolean = Not File.Exists(polku)
            If uusi AndAlso Path.GetDirectoryName(polku) <> "" Then Directory.CreateDirectory(Path.GetDirectoryName(polku))
            Sisä = New SqliteConnection("Data Source=" & polku & ";Version=3")
            Sisä.Open()
            If uusi Then
                Using luonti As SqliteCommand = Sisä.CreateCommand()
                    luonti.CommandText = File.ReadAllText(Path.Combine(AppDomain.CurrentDomain.BaseDirectory, "YleisLastu.sql"))
                    luonti.ExecuteNonQuery()
                End Using
            End If
        End Sub

        Public Overrides Sub Close()
            If Sisä IsNot Nothing Then Sisä.Close()
            Sisä = Nothing
        End Sub

        Public Overrides ReadOnly Property State As ConnectionState
            Get
                If Sisä Is Nothing Then Return ConnectionState.Closed
                Return Sisä.State
            End Get
        End Property

        Public Overrides ReadOnly Property Database As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property DataSource As String
            Get
                Return Tiedosto(_yhteys)
            End Get
        End Property

        ''' <summary>
        ''' Fixed at "4.0" even while closed, where the real class asks the provider and throws
        ''' InvalidOperationException on a closed connection.
        ''' </summary>
        Public Overrides ReadOnly Property ServerVersion As String
            Get
                Return "4.0"
            End Get
        End Property

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
        End Sub

        ''' <summary>
        ''' The isolation level is ignored, and a SQLite transaction is returned instead of an
        ''' OleDbTransaction.
        ''' </summary>
        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            Return Sisä.BeginTransaction()
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    Public Class OleDbParameter
        Inherits DbParameter

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Overrides Property DbType As DbType
        Public Overrides Property Direction As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable As Boolean
        Public Overrides Property ParameterName As String
        Public Overrides Property Size As Integer
        Public Overrides Property SourceColumn As String
        Public Overrides Property SourceColumnNullMapping As Boolean
        Public Overrides Property Value As Object

        Public Overrides Sub ResetDbType()
        End Sub
    End Class

    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Private ReadOnly _lista As New List(Of OleDbParameter)

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Dim p As New OleDbParameter(parameterName, value)
            _lista.Add(p)
            Return p
        End Function

        Public Overrides Function Add(ByVal value As Object) As Integer
            _lista.Add(CType(value, OleDbParameter))
            Return _lista.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As Object In values
                Add(p)
            Next
        End Sub

        Public Overrides Sub Clear()
            _lista.Clear()
        End Sub

        Public Overrides Function Contains(ByVal value As Object) As Boolean
            Return _lista.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(_lista, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides ReadOnly Property Count As Integer
            Get
                Return _lista.Count
            End Get
        End Property

        Public Overrides Function GetEnumerator() As IEnumerator
            Return _lista.GetEnumerator()
        End Function

        Public Overrides Function IndexOf(ByVal value As Object) As Integer
            Return _lista.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return _lista.FindIndex(Function(p) p.ParameterName = parameterName)
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            _lista.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides ReadOnly Property IsFixedSize As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsReadOnly As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides ReadOnly Property IsSynchronized As Boolean
            Get
                Return False
            End Get
        End Property

        Public Overrides Sub Remove(ByVal value As Object)
            _lista.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub RemoveAt(ByVal index As Integer)
            _lista.RemoveAt(index)
        End Sub

        Public Overrides Sub RemoveAt(ByVal parameterName As String)
            _lista.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            _lista(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            _lista(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub

        Public Overrides ReadOnly Property SyncRoot As Object
            Get
                Return _lista
            End Get
        End Property

        Protected Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return _lista(index)
        End Function

        Protected Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            Return _lista(IndexOf(parameterName))
        End Function
    End Class

    Public Class OleDbCommand
        Inherits DbCommand

        Private ReadOnly _parametrit As New OleDbParameterCollection
        Private _yhteys As OleDbConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            CommandText = cmdText
            _yhteys = connection
        End Sub

        Public Overrides Property CommandText As String = ""
        ''' <summary>
        ''' Left at 0 and never passed on, where the real OleDbCommand defaults to 30 seconds.
        ''' </summary>
        Public Overrides Property CommandTimeout As Integer
        Public Overrides Property CommandType As CommandType = CommandType.Text
        Public Overrides Property DesignTimeVisible As Boolean
        Public Overrides Property UpdatedRowSource As UpdateRowSource

        Public Shadows Property Connection As OleDbConnection
            Get
                Return _yhteys
            End Get
            Set(ByVal value As OleDbConnection)
                _yhteys = value
            End Set
        End Property

        Protected Overrides Property DbConnection As DbConnection
            Get
                Return _yhteys
            End Get
            Set(ByVal value As DbConnection)
                _yhteys = CType(value, OleDbConnection)
            End Set
        End Property

        ''' <summary>
        ''' Stored but never given to the SQLite command, where the real class throws
        ''' InvalidOperationException if the connection has a pending transaction the command does
        ''' not carry.
        ''' </summary>
        Protected Overrides Property DbTransaction As DbTransaction

        Public Shadows ReadOnly Property Parameters As OleDbParameterCollection
            Get
                Return _parametrit
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection As DbParameterCollection
            Get
                Return _parametrit
            End Get
        End Property

        ''' <summary>The SQLite command: Jet's @@Identity asks for the last row id of this connection,
        ''' and the ? marks take the parameters in the order they were added, whatever their names.</summary>
        Private Function Sqlite() As SqliteCommand
            ' CommandType, Direction and DbType are not read. A closed connection fails here with
            ' NullReferenceException on Sisä instead of the real class's
            ' InvalidOperationException.
            Dim k As SqliteCommand = _yhteys.Sisä.CreateCommand()
            ' Only these two spellings are rewritten, while Jet reads @@Identity in any letter
            ' case.
            k.CommandText = CommandText.Replace("@@Identity", "last_insert_rowid()").Replace("@@IDENTITY", "last_insert_rowid()")
            For Each p As OleDbParameter In _parametrit
                Dim arvo As Object = p.Value
                If arvo Is Nothing Then arvo = DBNull.Value
                k.Parameters.Add(New SqliteParameter() With {.Value = arvo})
            Next
            Return k
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using k As SqliteCommand = Sqlite()
                Return k.ExecuteNonQuery()
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using k As SqliteCommand = Sqlite()
                Return k.ExecuteScalar()
            End Using
        End Function

        Public Shadows Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Sqlite().ExecuteReader())
        End Function

        ''' <summary>
        ''' The CommandBehavior is dropped, so CloseConnection does not close the connection with
        ''' the reader as the real class does.
        ''' </summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Return ExecuteReader()
        End Function

        Public Overrides Sub Cancel()
        End Sub

        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function
    End Class

    Public Class OleDbDataReader
        Inherits DbDataReader

        Private ReadOnly _sisä As SqliteDataReader

        Friend Sub New(ByVal sisä As SqliteDataReader)
            _sisä = sisä
        End Sub

        ''' <summary>A date column that holds text gives a Date, as Jet does: ISO text, or a dotted
        ''' or slashed date read month first.</summary>
        Public Overrides Function GetValue(ByVal ordinal As Integer) As Object
            ' Only a column whose declared type starts with DATE is parsed, and the first number
            ' of a dotted or slashed text is read as the month. Text in none of these formats
            ' throws FormatException, while Jet hands back the stored Date.
            If _sisä.IsDBNull(ordinal) Then Return DBNull.Value
            Dim tyyppi As String = _sisä.GetDataTypeName(ordinal).ToUpperInvariant()
            If tyyppi.StartsWith("DATE") Then
                Dim teksti As String = _sisä.GetString(ordinal)
                Dim muodot() As String = {"yyyy-MM-dd", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF", "M.d.yyyy", "M/d/yyyy", "M.d.yyyy H:mm:ss", "M/d/yyyy H:mm:ss"}
                Return Date.ParseExact(teksti, muodot, CultureInfo.InvariantCulture, DateTimeStyles.None)
            End If
            Return _sisä.GetValue(ordinal)
        End Function

        Default Public Overrides ReadOnly Property Item(ByVal ordinal As Integer) As Object
            Get
                Return GetValue(ordinal)
            End Get
        End Property

        Default Public Overrides ReadOnly Property Item(ByVal name As String) As Object
            Get
                Return GetValue(_sisä.GetOrdinal(name))
            End Get
        End Property

        Public Overrides Function Read() As Boolean
            Return _sisä.Read()
        End Function

        Public Overrides ReadOnly Property HasRows As Boolean
            Get
                Return _sisä.HasRows
            End Get
        End Property

        Public Overrides Sub Close()
            _sisä.Close()
        End Sub

        Public Overrides ReadOnly Property FieldCount As Integer
            Get
                Return _sisä.FieldCount
            End Get
        End Property

        Public Overrides Function GetName(ByVal ordinal As Integer) As String
            Return _sisä.GetName(ordinal)
        End Function

        Public Overrides Function GetOrdinal(ByVal name As String) As Integer
            Return _sisä.GetOrdinal(name)
        End Function

        ''' <summary>
        ''' Converts any value and gives "" for DBNull, where the real reader throws for a null or
        ''' non-text column.
        ''' </summary>
        Public Overrides Function GetString(ByVal ordinal As Integer) As String
            Return Convert.ToString(GetValue(ordinal))
        End Function

        Public Overrides Function IsDBNull(ByVal ordinal As Integer) As Boolean
            Return _sisä.IsDBNull(ordinal)
        End Function

        Public Overrides Function GetFieldType(ByVal ordinal As Integer) As Type
            Return _sisä.GetFieldType(ordinal)
        End Function

        Public Overrides Function GetDataTypeName(ByVal ordinal As Integer) As String
            Return _sisä.GetDataTypeName(ordinal)
        End Function

        Public Overrides Function GetValues(ByVal values() As Object) As Integer
            Dim n As Integer = Math.Min(values.Length, FieldCount)
            For i As Integer = 0 To n - 1
                values(i) = GetValue(i)
            Next
            Return n
        End Function

        ''' <summary>
        ''' These typed getters go through Convert, so a value of another type is converted rather
        ''' than raising the real reader's InvalidCastException.
        ''' </summary>
        Public Overrides Function GetBoolean(ByVal ordinal As Integer) As Boolean
            Return Convert.ToBoolean(GetValue(ordinal))
        End Function

        Public Overrides Function GetByte(ByVal ordinal As Integer) As Byte
            Return Convert.ToByte(GetValue(ordinal))
        End Function

        Public Overrides Function GetBytes(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Byte, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _sisä.GetBytes(ordinal, dataOffset, buffer, bufferOffset, length)
        End Function

        Public Overrides Function GetChar(ByVal ordinal As Integer) As Char
            Return Convert.ToChar(GetValue(ordinal))
        End Function

        Public Overrides Function GetChars(ByVal ordinal As Integer, ByVal dataOffset As Long, ByVal buffer() As Char, ByVal bufferOffset As Integer, ByVal length As Integer) As Long
            Return _sisä.GetChars(ordinal, dataOffset, buffer, bufferOffset, length)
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
            Return _sisä.GetGuid(ordinal)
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

        Public Overrides Function GetEnumerator() As IEnumerator
            Return New DbEnumerator(Me)
        End Function

        Public Overrides Function NextResult() As Boolean
            Return _sisä.NextResult()
        End Function

        Public Overrides ReadOnly Property Depth As Integer
            Get
                Return 0
            End Get
        End Property

        Public Overrides ReadOnly Property IsClosed As Boolean
            Get
                Return _sisä.IsClosed
            End Get
        End Property

        Public Overrides ReadOnly Property RecordsAffected As Integer
            Get
                Return _sisä.RecordsAffected
            End Get
        End Property
    End Class

    ''' <summary>Fills a table from its select command, column by column of the same name.</summary>
    Public Class OleDbDataAdapter
        Inherits ComponentModel.Component

        Public Property SelectCommand As OleDbCommand

        ''' <summary>
        ''' Only columns already in the table are filled, and every row is added as new. The real
        ''' Fill adds missing columns and, when the table has a primary key, merges rows with the
        ''' same key.
        ''' </summary>
        Public Function Fill(ByVal dataTable As DataTable) As Integer
            Dim suljettu As Boolean = SelectCommand.Connection.State = ConnectionState.Closed
            If suljettu Then SelectCommand.Connection.Open()
            Dim lkm As Integer = 0
            Try
                Using lukija As OleDbDataReader = SelectCommand.ExecuteReader()
                    While lukija.Read()
                        Dim rivi As DataRow = dataTable.NewRow()
                        For i As Integer = 0 To lukija.FieldCount - 1
                            If dataTable.Columns.Contains(lukija.GetName(i)) Then rivi(lukija.GetName(i)) = lukija.GetValue(i)
                        Next
                        dataTable.Rows.Add(rivi)
                        lkm += 1
                    End While
                End Using
            Finally
                If suljettu Then SelectCommand.Connection.Close()
            End Try
            dataTable.AcceptChanges()
            Return lkm
        End Function
    End Class

End Namespace
