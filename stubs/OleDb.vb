' Stand-in for System.Data.OleDb with the Jet 4.0 provider (Microsoft Access .mdb files): the classes
' and members that MohasebA calls. Compiled into MohasebA's projects, these source classes take the
' place of the framework's (Mono's throw NotImplementedException). The .mdb file named by the
' connection string holds a SQLite database (made from 003_MohasebA/src/MOHASEB.sql); the work is
' handed on to it through Mono.Data.Sqlite. Only the Jet SQL that MohasebA sends is translated.
' Dates are stored as text yyyy-MM-dd HH:mm:ss, so they compare and sort in order.
Imports System.Data.Common
Imports System.Globalization
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    ''' <summary>An error that Jet reports; the message is worded as Jet words it.</summary>
    Public Class OleDbException
        Inherits Global.System.Runtime.InteropServices.ExternalException

        Friend Sub New(ByVal message As String, ByVal inner As Exception)
            MyBase.New(message, inner)
            HResult = &H80004005
        End Sub
    End Class

    ''' <summary>A connection to the .mdb file of "Provider=...;Data Source=file".</summary>
    Public Class OleDbConnection
        Inherits DbConnection

        Private mConnectionString As String = ""
        ' The open SQLite connection, Nothing while closed.
        Friend Db As SqliteConnection

        Public Sub New()
        End Sub

        Public Sub New(ByVal connectionString As String)
            mConnectionString = connectionString
        End Sub

        Public Overrides Property ConnectionString() As String
            Get
                Return mConnectionString
            End Get
            Set(ByVal value As String)
                mConnectionString = If(value, "")
            End Set
        End Property

        ''' <summary>
        ''' The file of the connection string's Data Source. |DataDirectory| is the AppDomain's
        ''' "DataDirectory" data, else the program folder; \ separators become this system's.
        ''' </summary>
        Public Overrides ReadOnly Property DataSource() As String
            Get
                Dim file As String = ""
                For Each part As String In mConnectionString.Split(";"c)
                    Dim eq As Integer = part.IndexOf("="c)
                    If eq > 0 AndAlso String.Equals(part.Substring(0, eq).Trim(), "Data Source", StringComparison.OrdinalIgnoreCase) Then
                        file = part.Substring(eq + 1).Trim()
                    End If
                Next
                If file.StartsWith("|DataDirectory|", StringComparison.OrdinalIgnoreCase) Then
                    Dim folder As String = TryCast(AppDomain.CurrentDomain.GetData("DataDirectory"), String)
                    If String.IsNullOrEmpty(folder) Then folder = AppDomain.CurrentDomain.BaseDirectory
                    file = folder.TrimEnd("\"c, "/"c) & "/" & file.Substring(15).TrimStart("\"c, "/"c)
                End If
                Return file.Replace("\"c, IO.Path.DirectorySeparatorChar)
            End Get
        End Property

        Public Overrides ReadOnly Property Database() As String
            Get
                Return ""
            End Get
        End Property

        Public Overrides ReadOnly Property ServerVersion() As String
            Get
                ' While closed this gives an empty string, and while open it gives SQLite's
                ' version; the framework's OleDbConnection throws InvalidOperationException for a
                ' closed connection and reports the provider's version instead.
                Return If(Db Is Nothing, "", Db.ServerVersion)
            End Get
        End Property

        Public Overrides ReadOnly Property State() As ConnectionState
            Get
                Return If(Db Is Nothing, ConnectionState.Closed, ConnectionState.Open)
            End Get
        End Property

        ''' <summary>Opens the file; a missing file is an error, as with Jet.</summary>
        Public Overrides Sub Open()
            If Db IsNot Nothing Then Throw New InvalidOperationException("The connection was not closed. The connection's current state is open.")
            Dim file As String = DataSource
            If Not IO.File.Exists(file) Then Throw New OleDbException("Could not find file '" & file & "'.", Nothing)
            Dim builder As New SqliteConnectionStringBuilder()
            builder.DataSource = file
            Dim c As New SqliteConnection(builder.ToString())
            Try
                c.Open()
            Catch ex As SqliteException
                Throw JetSql.Fail(ex)
            End Try
            Db = c
        End Sub

        Public Overrides Sub Close()
            If Db Is Nothing Then Return
            Db.Dispose()
            Db = Nothing
        End Sub

        Public Overrides Sub ChangeDatabase(ByVal databaseName As String)
            Throw New NotSupportedException()
        End Sub

        Protected Overrides Function BeginDbTransaction(ByVal isolationLevel As IsolationLevel) As DbTransaction
            ' The transaction returned is SQLite's, not an OleDbTransaction; on a closed
            ' connection Db is Nothing, so this throws NullReferenceException where the framework
            ' throws InvalidOperationException.
            Return Db.BeginTransaction(isolationLevel)
        End Function

        Protected Overrides Function CreateDbCommand() As DbCommand
            Return New OleDbCommand("", Me)
        End Function

        Protected Overrides Sub Dispose(ByVal disposing As Boolean)
            If disposing Then Close()
            MyBase.Dispose(disposing)
        End Sub
    End Class

    ''' <summary>A Jet SQL statement with ? parameters bound in order.</summary>
    Public Class OleDbCommand
        Inherits DbCommand

        Private mCommandText As String = ""
        Private mConnection As OleDbConnection
        Private ReadOnly mParameters As New OleDbParameterCollection()
        Private mTimeout As Integer = 30
        Private mRowSource As UpdateRowSource = UpdateRowSource.Both

        Public Sub New()
        End Sub

        Public Sub New(ByVal cmdText As String)
            mCommandText = cmdText
        End Sub

        Public Sub New(ByVal cmdText As String, ByVal connection As OleDbConnection)
            mCommandText = cmdText
            mConnection = connection
        End Sub

        Public Overrides Property CommandText() As String
            Get
                Return mCommandText
            End Get
            Set(ByVal value As String)
                mCommandText = If(value, "")
            End Set
        End Property

        Public Shadows Property Connection() As OleDbConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As OleDbConnection)
                mConnection = value
            End Set
        End Property

        Protected Overrides Property DbConnection() As DbConnection
            Get
                Return mConnection
            End Get
            Set(ByVal value As DbConnection)
                mConnection = CType(value, OleDbConnection)
            End Set
        End Property

        Public Shadows ReadOnly Property Parameters() As OleDbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        Protected Overrides ReadOnly Property DbParameterCollection() As DbParameterCollection
            Get
                Return mParameters
            End Get
        End Property

        ''' <summary>Only plain SQL text, the one kind of command that MohasebA sends.</summary>
        Public Overrides Property CommandType() As CommandType
            Get
                Return CommandType.Text
            End Get
            Set(ByVal value As CommandType)
                ' Only Text is accepted, and the getter always gives Text; the framework's command
                ' also takes StoredProcedure and TableDirect.
                If value <> CommandType.Text Then Throw New NotSupportedException()
            End Set
        End Property

        Public Overrides Property CommandTimeout() As Integer
            Get
                Return mTimeout
            End Get
            Set(ByVal value As Integer)
                mTimeout = value
            End Set
        End Property

        Public Overrides Property DesignTimeVisible() As Boolean

        Public Overrides Property UpdatedRowSource() As UpdateRowSource
            Get
                Return mRowSource
            End Get
            Set(ByVal value As UpdateRowSource)
                mRowSource = value
            End Set
        End Property

        ' SQLite's transactions are the connection's own, so every command takes part in them.
        Protected Overrides Property DbTransaction() As DbTransaction

        ''' <summary>
        ''' An empty body, so nothing is cancelled, whereas the framework's Cancel asks the provider
        ''' to stop the running command.
        ''' </summary>
        Public Overrides Sub Cancel()
        End Sub

        ''' <summary>
        ''' Does nothing, even on a closed connection; the framework's Prepare sends the statement
        ''' to the provider and throws InvalidOperationException when the connection is not open.
        ''' </summary>
        Public Overrides Sub Prepare()
        End Sub

        Protected Overrides Function CreateDbParameter() As DbParameter
            Return New OleDbParameter()
        End Function

        Public Overrides Function ExecuteNonQuery() As Integer
            Using c As SqliteCommand = ToSqlite()
                Try
                    Return c.ExecuteNonQuery()
                Catch ex As SqliteException
                    Throw JetSql.Fail(ex)
                End Try
            End Using
        End Function

        Public Overrides Function ExecuteScalar() As Object
            Using c As SqliteCommand = ToSqlite()
                Try
                    Return c.ExecuteScalar()
                Catch ex As SqliteException
                    Throw JetSql.Fail(ex)
                End Try
            End Using
        End Function

        ''' <summary>The rows, read by the data adapter's Fill (and its Update).</summary>
        Protected Overrides Function ExecuteDbDataReader(ByVal behavior As CommandBehavior) As DbDataReader
            Try
                ' The reader is SQLite's, not an OleDbDataReader, and ExecuteReader is not
                ' shadowed, so callers get it typed as DbDataReader; the framework's
                ' OleDbCommand.ExecuteReader returns an OleDbDataReader.
                Return ToSqlite().ExecuteReader(behavior)
            Catch ex As SqliteException
                Throw JetSql.Fail(ex)
            End Try
        End Function

        ''' <summary>The statement in SQLite's words, with the parameters' values in the order of the ?s.</summary>
        Private Function ToSqlite() As SqliteCommand
            If mConnection Is Nothing OrElse mConnection.Db Is Nothing Then
                Throw New InvalidOperationException("The command needs an open and available Connection. The connection's current state is closed.")
            End If
            Dim count As Integer
            Dim c As New SqliteCommand(JetSql.Translate(mCommandText, count), mConnection.Db)
            c.CommandTimeout = mTimeout
            If mParameters.Count < count Then Throw New OleDbException("No value given for one or more required parameters.", Nothing)
            For i As Integer = 0 To count - 1
                c.Parameters.Add(New SqliteParameter("@p" & i, mParameters.Items(i).SqliteValue()))
            Next
            Return c
        End Function
    End Class

    ''' <summary>A ? parameter: its value goes to SQLite as the OleDbType says.</summary>
    Public Class OleDbParameter
        Inherits DbParameter

        Private mType As OleDbType
        ' False until a type is given; the value's own type is used then.
        Private mTyped As Boolean

        Public Sub New()
        End Sub

        Public Sub New(ByVal name As String, ByVal value As Object)
            ParameterName = name
            Me.Value = value
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType)
            ParameterName = name
            mType = dataType
            mTyped = True
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal sourceColumn As String)
            Me.New(name, dataType)
            Me.Size = size
            Me.SourceColumn = sourceColumn
        End Sub

        Public Sub New(ByVal name As String, ByVal dataType As OleDbType, ByVal size As Integer, ByVal direction As ParameterDirection, ByVal isNullable As Boolean, ByVal precision As Byte, ByVal scale As Byte, ByVal srcColumn As String, ByVal srcVersion As DataRowVersion, ByVal value As Object)
            ' Precision and scale are dropped here, while the framework's parameter keeps both.
            Me.New(name, dataType, size, srcColumn)
            Me.Direction = direction
            Me.IsNullable = isNullable
            SourceVersion = srcVersion
            Me.Value = value
        End Sub

        Public Overrides Property ParameterName() As String = ""
        Public Overrides Property Value() As Object
        Public Overrides Property Size() As Integer
        Public Overrides Property SourceColumn() As String = ""
        Public Overrides Property SourceVersion() As DataRowVersion = DataRowVersion.Current
        Public Overrides Property SourceColumnNullMapping() As Boolean
        Public Overrides Property Direction() As ParameterDirection = ParameterDirection.Input
        Public Overrides Property IsNullable() As Boolean
        ''' <summary>
        ''' DbType is not tied to the OleDbType given to the constructors, and there is no OleDbType
        ''' property; in the framework, setting either of these two properties changes the other.
        ''' </summary>
        Public Overrides Property DbType() As DbType = DbType.String

        Public Overrides Sub ResetDbType()
            DbType = DbType.String
        End Sub

        ''' <summary>
        ''' The value as SQLite stores it: text, a Double, a Long, 1/0 for yes/no, bytes, or text
        ''' yyyy-MM-dd HH:mm:ss for a date (DBDate keeps the day only). A value that does not fit the
        ''' type is Jet's "Data type mismatch".
        ''' </summary>
        Friend Function SqliteValue() As Object
            Dim v As Object = Value
            If v Is Nothing Then Throw New OleDbException("Parameter " & ParameterName & " has no default value.", Nothing)
            If TypeOf v Is DBNull Then Return v
            Try
                If Not mTyped Then
                    If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                    If TypeOf v Is Boolean Then Return If(CBool(v), 1L, 0L)
                    Return v
                End If
                Select Case mType
                    Case OleDbType.Boolean
                        Return If(Convert.ToBoolean(v), 1L, 0L)
                    Case OleDbType.DBDate
                        Return Convert.ToDateTime(v).ToString("yyyy-MM-dd 00:00:00", CultureInfo.InvariantCulture)
                    Case OleDbType.Date, OleDbType.DBTimeStamp
                        Return Convert.ToDateTime(v).ToString("yyyy-MM-dd HH:mm:ss", CultureInfo.InvariantCulture)
                    Case OleDbType.Double, OleDbType.Single, OleDbType.Currency, OleDbType.Decimal, OleDbType.Numeric
                        Return Convert.ToDouble(v)
                    Case OleDbType.Integer, OleDbType.SmallInt, OleDbType.TinyInt, OleDbType.BigInt, OleDbType.UnsignedTinyInt
                        Return Convert.ToInt64(v)
                    Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary
                        Return CType(v, Byte())
                    Case Else
                        Return Convert.ToString(v)
                End Select
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Throw New OleDbException("Data type mismatch in criteria expression.", ex)
            End Try
        End Function
    End Class

    ''' <summary>The parameters of a command, in the order of its ?s.</summary>
    Public Class OleDbParameterCollection
        Inherits DbParameterCollection

        Friend ReadOnly Items As New List(Of OleDbParameter)

        Public Overloads Function Add(ByVal parameter As OleDbParameter) As OleDbParameter
            ' Any argument is appended, Nothing included; the framework's collection throws
            ' ArgumentNullException for Nothing and ArgumentException for a parameter already held
            ' by another collection.
            Items.Add(parameter)
            Return parameter
        End Function

        Public Overloads Function Add(ByVal parameterName As String, ByVal oleDbType As OleDbType) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, oleDbType))
        End Function

        Public Function AddWithValue(ByVal parameterName As String, ByVal value As Object) As OleDbParameter
            Return Add(New OleDbParameter(parameterName, value))
        End Function

        Public Overloads Overrides Function Add(ByVal value As Object) As Integer
            Items.Add(CType(value, OleDbParameter))
            Return Items.Count - 1
        End Function

        Public Overrides Sub AddRange(ByVal values As Array)
            For Each p As OleDbParameter In values
                Items.Add(p)
            Next
        End Sub

        Public Overrides ReadOnly Property Count() As Integer
            Get
                Return Items.Count
            End Get
        End Property

        Public Overrides ReadOnly Property SyncRoot() As Object
            Get
                Return CType(Items, ICollection).SyncRoot
            End Get
        End Property

        Public Overrides Sub Clear()
            Items.Clear()
        End Sub

        Public Overloads Overrides Function Contains(ByVal value As Object) As Boolean
            Return Items.Contains(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function Contains(ByVal value As String) As Boolean
            Return IndexOf(value) >= 0
        End Function

        Public Overrides Sub CopyTo(ByVal array As Array, ByVal index As Integer)
            CType(Items, ICollection).CopyTo(array, index)
        End Sub

        Public Overrides Function GetEnumerator() As IEnumerator
            Return Items.GetEnumerator()
        End Function

        Public Overloads Overrides Function IndexOf(ByVal value As Object) As Integer
            Return Items.IndexOf(TryCast(value, OleDbParameter))
        End Function

        Public Overloads Overrides Function IndexOf(ByVal parameterName As String) As Integer
            Return Items.FindIndex(Function(p) String.Equals(p.ParameterName, parameterName, StringComparison.OrdinalIgnoreCase))
        End Function

        Public Overrides Sub Insert(ByVal index As Integer, ByVal value As Object)
            Items.Insert(index, CType(value, OleDbParameter))
        End Sub

        Public Overrides Sub Remove(ByVal value As Object)
            Items.Remove(CType(value, OleDbParameter))
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal index As Integer)
            Items.RemoveAt(index)
        End Sub

        Public Overloads Overrides Sub RemoveAt(ByVal parameterName As String)
            Items.RemoveAt(IndexOf(parameterName))
        End Sub

        Protected Overloads Overrides Function GetParameter(ByVal index As Integer) As DbParameter
            Return Items(index)
        End Function

        Protected Overloads Overrides Function GetParameter(ByVal parameterName As String) As DbParameter
            ' A name that is not found makes IndexOf give -1, so the list throws
            ' ArgumentOutOfRangeException, as in the other by-name members; the framework throws
            ' IndexOutOfRangeException for a missing name.
            Return Items(IndexOf(parameterName))
        End Function

        Protected Overloads Overrides Sub SetParameter(ByVal index As Integer, ByVal value As DbParameter)
            Items(index) = CType(value, OleDbParameter)
        End Sub

        Protected Overloads Overrides Sub SetParameter(ByVal parameterName As String, ByVal value As DbParameter)
            Items(IndexOf(parameterName)) = CType(value, OleDbParameter)
        End Sub
    End Class

    ''' <summary>
    ''' Fills datasets from its SelectCommand and stores their changes through its Insert, Update and
    ''' Delete commands (DbDataAdapter does the row work; a row that no longer matches its Original_
    ''' values is a concurrency error, as with Jet).
    ''' </summary>
    Public Class OleDbDataAdapter
        Inherits DbDataAdapter

        Public Sub New()
        End Sub

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            SelectCommand = New OleDbCommand(selectCommandText, selectConnection)
        End Sub

        Public Shadows Property SelectCommand() As OleDbCommand
            Get
                Return CType(MyBase.SelectCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.SelectCommand = value
            End Set
        End Property

        Public Shadows Property InsertCommand() As OleDbCommand
            Get
                Return CType(MyBase.InsertCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.InsertCommand = value
            End Set
        End Property

        Public Shadows Property UpdateCommand() As OleDbCommand
            Get
                Return CType(MyBase.UpdateCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.UpdateCommand = value
            End Set
        End Property

        Public Shadows Property DeleteCommand() As OleDbCommand
            Get
                Return CType(MyBase.DeleteCommand, OleDbCommand)
            End Get
            Set(ByVal value As OleDbCommand)
                MyBase.DeleteCommand = value
            End Set
        End Property
    End Class

    ''' <summary>Jet SQL as MohasebA sends it, put into SQLite's words; SQLite errors in Jet's words.</summary>
    Friend Module JetSql

        ''' <summary>
        ''' "DELETE * FROM t" loses its *; the column name LIMIT (a keyword of SQLite's, none of Jet's)
        ''' is bracketed; each ? becomes @p0, @p1... in order, and count tells how many. Quoted text
        ''' and [names] stay as they are. A column set against a number by &lt;, &gt;, &lt;= or &gt;=
        ''' is read as a number, as Jet reads a text column there (SQLite would put "10" before "9").
        ''' </summary>
        Friend Function Translate(ByVal sql As String, ByRef count As Integer) As String
            Dim sb As New Text.StringBuilder()
            count = 0
            Dim i As Integer = 0
            Do While i < sql.Length
                Dim ch As Char = sql(i)
                Dim j As Integer = i + 1
                If ch = "'"c OrElse ch = "["c Then
                    j = sql.IndexOf(If(ch = "["c, "]"c, ch), i + 1) + 1
                    If j = 0 Then j = sql.Length
                    sb.Append(sql, i, j - i)
                ElseIf ch = "?"c Then
                    sb.Append("@p").Append(count)
                    count += 1
                ElseIf Char.IsLetter(ch) Then
                    Do While j < sql.Length AndAlso (Char.IsLetterOrDigit(sql(j)) OrElse sql(j) = "_"c)
                        j += 1
                    Loop
                    Dim word As String = sql.Substring(i, j - i)
                    Select Case word.ToUpperInvariant()
                        Case "LIMIT" : word = "[LIMIT]"
                    End Select
                    sb.Append(word)
                Else
                    sb.Append(ch)
                End If
                i = j
            Loop
            Dim text As String = Regex.Replace(sb.ToString(), "'[^']*'|\[[^\]]*\]|(?<![@\w.])([A-Za-z_]\w*(?:\.[A-Za-z_]\w*)?)(\s*(?:<=|>=|<|>)\s*-?\d)",
                Function(m) If(m.Groups(1).Success, "CAST(" & m.Groups(1).Value & " AS REAL)" & m.Groups(2).Value, m.Value))
            Return Regex.Replace(text, "^\s*DELETE\s+\*\s+FROM\b", "DELETE FROM", RegexOptions.IgnoreCase)
        End Function

        ''' <summary>A SQLite error as the OleDbException that Jet would raise.</summary>
        Friend Function Fail(ByVal ex As SqliteException) As OleDbException
            Dim m As Match = Regex.Match(ex.Message, "(UNIQUE|NOT NULL) constraint failed: ([\w.]+)|no such (table|column): ([\w.]+)|file is not a database")
            Dim text As String = ex.Message
            If m.Groups(1).Value = "UNIQUE" Then
                text = "The changes you requested to the table were not successful because they would create duplicate values in the index, primary key, or relationship. Change the data in the field or fields that contain duplicate data, remove the index, or redefine the index to permit duplicate entries and try again."
            ElseIf m.Groups(1).Value = "NOT NULL" Then
                text = "The field '" & m.Groups(2).Value & "' cannot contain a Null value because the Required property for this field is set to True. Enter a value in this field."
            ElseIf m.Groups(3).Value = "table" Then
                text = "The Microsoft Jet database engine cannot find the input table or query '" & m.Groups(4).Value & "'. Make sure it exists and that its name is spelled correctly."
            ElseIf m.Groups(3).Value = "column" Then
                text = "No value given for one or more required parameters."
            ElseIf m.Success Then
                text = "Unrecognized database format."
            End If
            Return New OleDbException(text, ex)
        End Function
    End Module
End Namespace
