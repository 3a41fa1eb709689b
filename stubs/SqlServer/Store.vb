' Part of the SQL Server stand-in (see Program.vb): a database as a SQLite file, the T-SQL that
' MohasebS sends handed on to SQLite, and SQLite's errors raised as SQL Server raises them.
Imports System.Text.RegularExpressions
Imports Mono.Data.Sqlite

''' <summary>An error as SQL Server raises it: number, state, class (severity) and text.</summary>
Class SqlError
    Inherits Exception
    Public ReadOnly Number, State, [Class] As Integer

    Sub New(ByVal number As Integer, ByVal state As Integer, ByVal severity As Integer, ByVal text As String)
        MyBase.New(text)
        Me.Number = number : Me.State = state : Me.Class = severity
    End Sub
End Class

''' <summary>One statement's outcome: a result set, or a row count (-1: none), or an error.</summary>
Class Result
    Public Names As New List(Of String)
    Public Types As New List(Of String)
    Public Rows As New List(Of Object())
    Public Count As Long = -1
    ''' <summary>DONE's CurCmd: &HC1 SELECT, &HC3 INSERT, &HC4 DELETE, &HC5 UPDATE.</summary>
    Public Command As Integer
    Public Err As SqlError
End Class

''' <summary>The collation the schema names: case and trailing blanks ignored, as SQL Server compares.</summary>
<SqliteFunction(Name:="Arabic_CI_AS", FuncType:=FunctionType.Collation)>
Class ArabicCiAs
    Inherits SqliteFunction

    Public Overrides Function Compare(ByVal param1 As String, ByVal param2 As String) As Integer
        Return String.Compare(param1.TrimEnd(" "c), param2.TrimEnd(" "c), StringComparison.OrdinalIgnoreCase)
    End Function
End Class

Class Store
    ''' <summary>One statement at a time across all sessions.</summary>
    Private Shared ReadOnly Gate As New Object
    Private Shared ReadOnly SystemNames As String() = {"master", "tempdb", "model", "msdb"}
    Public ReadOnly Name As String
    Private ReadOnly Connection As SqliteConnection

    Private Class Statement
        Public Text As New StringBuilder
        Public Variables As New List(Of String)
    End Class

    Shared Sub New()
        SqliteFunction.RegisterFunction(GetType(ArabicCiAs))
    End Sub

    Private Sub New(ByVal name As String, ByVal file As String)
        Me.Name = name
        Connection = New SqliteConnection("Data Source=" & file)
        Connection.Open()
    End Sub

    Sub Close()
        Connection.Close()
    End Sub

    ''' <summary>The file of a database, whatever the case of its name; Nothing when there's none.</summary>
    Private Shared Function FileOf(ByVal name As String) As String
        For Each file As String In Directory.GetFiles(DataFolder, "*.db")
            If Path.GetFileNameWithoutExtension(file).Equals(name, StringComparison.OrdinalIgnoreCase) Then Return file
        Next
        Return Nothing
    End Function

    ''' <summary>master, tempdb, model, msdb (each session's own, in memory) and the data folder's files.</summary>
    Shared Function Open(ByVal name As String) As Store
        If Array.IndexOf(SystemNames, name.ToLowerInvariant()) >= 0 Then Return New Store(name.ToLowerInvariant(), ":memory:")
        Dim file As String = FileOf(name)
        If file Is Nothing Then Throw New SqlError(4060, 1, 11, "Cannot open database """ & name & """ requested by the login. The login failed.")
        Return New Store(Path.GetFileNameWithoutExtension(file), file)
    End Function

    ''' <summary>Creates database name by its script, unless its file is there already.</summary>
    Shared Sub Create(ByVal name As String, ByVal script As String)
        If FileOf(name) IsNot Nothing Then Return
        Dim file As String = Path.Combine(DataFolder, name & ".db")
        Try
            Using c As New SqliteConnection("Data Source=" & file)
                c.Open()
                Using command As New SqliteCommand(IO.File.ReadAllText(script), c)
                    command.ExecuteNonQuery()
                End Using
            End Using
        Catch
            IO.File.Delete(file)
            Throw
        End Try
    End Sub

    ''' <summary>Runs a batch statement by statement, up to the first that fails.</summary>
    Function Run(ByVal sql As String, ByVal args As Dictionary(Of String, Object)) As List(Of Result)
        Dim results As New List(Of Result)
        Dim r As Result
        For Each s As Statement In Parse(sql)
            Try
                SyncLock Gate
                    r = RunOne(s, args)
                End SyncLock
            Catch e As SqlError
                r = New Result With {.Err = e}
            Catch e As SqliteException
                r = New Result With {.Err = Raise(e, s.Text.ToString())}
            Catch e As Exception
                r = New Result With {.Err = New SqlError(50000, 1, 16, e.Message)}
            End Try
            results.Add(r)
            If r.Err IsNot Nothing Then Exit For
        Next
        Return results
    End Function

    ''' <summary>
    ''' Splits a batch at semicolons outside quotes and brackets, drops the N of N'...' literals
    ''' (every SQLite string is Unicode) and notes the @variables each statement names.
    ''' </summary>
    Private Shared Function Parse(ByVal sql As String) As List(Of Statement)
        Dim list As New List(Of Statement)
        Dim s As New Statement
        Dim i As Integer = 0
        Dim j As Integer
        While i < sql.Length
            Dim c As Char = sql(i)
            If c = "'"c Or c = """"c Or c = "["c Then
                Dim close As Char = If(c = "["c, "]"c, c)
                j = sql.IndexOf(close, i + 1)
                While j >= 0 AndAlso j + 1 < sql.Length AndAlso sql(j + 1) = close
                    j = sql.IndexOf(close, j + 2)
                End While
                If j < 0 Then j = sql.Length - 1
                Dim n As Integer = s.Text.Length
                If c = "'"c AndAlso n > 0 AndAlso Char.ToUpperInvariant(s.Text(n - 1)) = "N"c AndAlso (n = 1 OrElse Not IsWord(s.Text(n - 2))) Then s.Text.Length = n - 1
                s.Text.Append(sql, i, j - i + 1)
                i = j + 1
            ElseIf c = "@"c Then
                j = i + 1
                While j < sql.Length AndAlso IsWord(sql(j))
                    j += 1
                End While
                s.Variables.Add(sql.Substring(i, j - i))
                s.Text.Append(sql, i, j - i)
                i = j
            ElseIf c = ";"c Then
                list.Add(s)
                s = New Statement
                i += 1
            Else
                s.Text.Append(c)
                i += 1
            End If
        End While
        list.Add(s)
        Return list.FindAll(Function(x) x.Text.ToString().Trim() <> "")
    End Function

    Private Shared Function IsWord(ByVal c As Char) As Boolean
        Return Char.IsLetterOrDigit(c) Or c = "_"c Or c = "@"c Or c = "#"c Or c = "$"c
    End Function

    Private Function RunOne(ByVal s As Statement, ByVal args As Dictionary(Of String, Object)) As Result
        Dim sql As String = s.Text.ToString().Trim()
        Dim r As New Result
        Dim m As Match
        Dim i As Integer
        Const Literal As String = "(@\w+|'(?:[^']|'')*')"
        ' SET options (NOCOUNT, DATEFORMAT ...) change nothing here.
        If Regex.IsMatch(sql, "^set\s", RegexOptions.IgnoreCase) Then Return r
        m = Regex.Match(sql, "^backup\s+database\s+\[?(\w+)\]?\s+to\s+disk\s*=\s*" & Literal, RegexOptions.IgnoreCase)
        If m.Success Then
            ' A backup is a copy of the database's file.
            Dim file As String = FileOf(m.Groups(1).Value)
            If file Is Nothing Then Throw New SqlError(911, 11, 16, "Database '" & m.Groups(1).Value & "' does not exist. Make sure that the name is entered correctly.")
            Dim target As String = Arg(m.Groups(2).Value, args)
            Try
                IO.File.Copy(file, Local(target), True)
            Catch e As Exception When TypeOf e Is IOException OrElse TypeOf e Is UnauthorizedAccessException
                Throw New SqlError(3201, 1, 16, "Cannot open backup device '" & target & "'. Operating system error: " & e.Message)
            End Try
            Return r
        End If
        m = Regex.Match(sql, "^exec(?:ute)?\s+sp_attach_db\s+" & Literal & "\s*,\s*" & Literal, RegexOptions.IgnoreCase)
        If m.Success Then
            ' Attaching takes a copy of the primary file (a SQLite file) as the database's own.
            Dim name As String = Arg(m.Groups(1).Value, args)
            Dim primary As String = Arg(m.Groups(2).Value, args)
            If FileOf(name) IsNot Nothing Then Throw New SqlError(1801, 3, 16, "Database '" & name & "' already exists. Choose a different database name.")
            If Not IO.File.Exists(Local(primary)) Then Throw New SqlError(5120, 101, 16, "Unable to open the physical file """ & primary & """. Operating system error 2: ""2(The system cannot find the file specified.)"".")
            IO.File.Copy(Local(primary), Path.Combine(DataFolder, name & ".db"))
            Return r
        End If
        If Regex.IsMatch(sql, "master\.dbo\.sysdatabases", RegexOptions.IgnoreCase) Then
            ' The databases as a table of this connection; every one grants access.
            Using command As New SqliteCommand("CREATE TEMP TABLE IF NOT EXISTS sysdatabases (name nvarchar(128) COLLATE Arabic_CI_AS); DELETE FROM temp.sysdatabases", Connection)
                command.ExecuteNonQuery()
            End Using
            Dim names As New List(Of String)(SystemNames)
            For Each file As String In Directory.GetFiles(DataFolder, "*.db")
                names.Add(Path.GetFileNameWithoutExtension(file))
            Next
            For Each name As String In names
                Using command As New SqliteCommand("INSERT INTO temp.sysdatabases VALUES (@name)", Connection)
                    command.Parameters.AddWithValue("@name", name)
                    command.ExecuteNonQuery()
                End Using
            Next
            sql = Regex.Replace(sql, "master\.dbo\.sysdatabases", "temp.sysdatabases", RegexOptions.IgnoreCase)
            sql = Regex.Replace(sql, "has_dbaccess\s*\(\s*\w+\s*\)", "1", RegexOptions.IgnoreCase)
        End If

        Using command As New SqliteCommand(sql, Connection)
            For Each v As String In s.Variables.Distinct()
                command.Parameters.AddWithValue(v, Bindable(Arg(v, args)))
            Next
            Using reader As SqliteDataReader = command.ExecuteReader()
                If reader.FieldCount = 0 Then
                    r.Count = reader.RecordsAffected
                    Select Case sql.Split(" "c, ControlChars.Tab, ControlChars.Cr, ControlChars.Lf)(0).ToUpperInvariant()
                        Case "INSERT" : r.Command = &HC3
                        Case "DELETE" : r.Command = &HC4
                        Case "UPDATE" : r.Command = &HC5
                        Case Else : r.Count = -1
                    End Select
                    Return r
                End If
                r.Command = &HC1
                For i = 0 To reader.FieldCount - 1
                    r.Names.Add(reader.GetName(i))
                Next
                ' Types are asked for after the first row is read: Mono.Data.Sqlite keeps the type it
                ' first reports for an expression, which before a row is read is integer.
                While reader.Read()
                    If r.Types.Count = 0 Then Declared(reader, r)
                    Dim row(reader.FieldCount - 1) As Object
                    For i = 0 To row.Length - 1
                        Try
                            row(i) = reader.GetValue(i)
                        Catch e As FormatException
                            row(i) = DBNull.Value
                        End Try
                    Next
                    r.Rows.Add(row)
                End While
                If r.Types.Count = 0 Then Declared(reader, r)
            End Using
        End Using
        For i = 0 To r.Names.Count - 1
            r.Types(i) = ColumnType(r, i)
        Next
        Return r
    End Function

    Private Shared Sub Declared(ByVal reader As SqliteDataReader, ByVal r As Result)
        Dim i As Integer
        For i = 0 To reader.FieldCount - 1
            r.Types.Add(reader.GetDataTypeName(i))
        Next
    End Sub

    ''' <summary>A variable's value, or a quoted literal's text.</summary>
    Private Shared Function Arg(ByVal text As String, ByVal args As Dictionary(Of String, Object)) As Object
        If text.StartsWith("'") Then Return text.Substring(1, text.Length - 2).Replace("''", "'")
        If Not args.ContainsKey(text) Then Throw New SqlError(137, 2, 15, "Must declare the scalar variable """ & text & """.")
        Return args(text)
    End Function

    ''' <summary>A path as Windows reads it: backslashes separate folders.</summary>
    Private Shared Function Local(ByVal file As String) As String
        Return file.Replace("\"c, Path.DirectorySeparatorChar)
    End Function

    ''' <summary>Values as SQLite stores them; dates as sortable text.</summary>
    Private Shared Function Bindable(ByVal v As Object) As Object
        If TypeOf v Is Date Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff")
        If TypeOf v Is Decimal Then Return CDbl(v)
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        Return v
    End Function

    ''' <summary>
    ''' The SQL Server type of a result column: by the column's declared type, or for an
    ''' expression by its values; each value brought to that type.
    ''' </summary>
    Private Shared Function ColumnType(ByVal r As Result, ByVal column As Integer) As String
        Dim type As String
        Dim row As Object()
        Select Case Regex.Replace(r.Types(column).ToLowerInvariant(), "\W.*", "")
            Case "int", "integer", "smallint", "tinyint" : type = "int"
            Case "bigint" : type = "bigint"
            Case "bit" : type = "bit"
            Case "float", "real", "double" : type = "float"
            Case "money", "smallmoney", "decimal", "numeric" : type = "money"
            Case "datetime", "smalldatetime", "date" : type = "datetime"
            Case "image", "varbinary", "binary", "blob" : type = "binary"
            Case "nvarchar", "varchar", "nchar", "char", "ntext", "text", "sysname" : type = "nvarchar"
            Case Else
                ' Without a value to go by, an expression is taken as float, as arithmetic on the
                ' schema's amounts is.
                type = "float"
                For Each row In r.Rows
                    If Not IsDBNull(row(column)) Then
                        If TypeOf row(column) Is Long Or TypeOf row(column) Is Integer Then type = "int"
                        If TypeOf row(column) Is Decimal Then type = "money"
                        If TypeOf row(column) Is Date Then type = "datetime"
                        If TypeOf row(column) Is Boolean Then type = "bit"
                        If TypeOf row(column) Is Byte() Then type = "binary"
                        If TypeOf row(column) Is String Then type = "nvarchar"
                        Exit For
                    End If
                Next
        End Select
        For Each row In r.Rows
            Dim v As Object = row(column)
            If IsDBNull(v) Then Continue For
            If type = "int" AndAlso Not (TypeOf v Is Integer) AndAlso Math.Abs(Number(v)) > Integer.MaxValue Then type = "bigint"
            If type = "nvarchar" AndAlso TypeOf v Is String AndAlso CStr(v).Length > 4000 Then type = "ntext"
        Next
        For Each row In r.Rows
            Dim v As Object = row(column)
            If IsDBNull(v) Then Continue For
            Select Case type
                Case "int" : row(column) = CInt(Math.Round(Number(v)))
                Case "bigint" : row(column) = CLng(Math.Round(Number(v)))
                Case "bit" : row(column) = Number(v) <> 0
                Case "float" : row(column) = Number(v)
                Case "money" : row(column) = CDec(Number(v))
                Case "datetime" : If Not TypeOf v Is Date Then row(column) = DBNull.Value
                Case "binary" : If Not TypeOf v Is Byte() Then row(column) = Encoding.Unicode.GetBytes(CStr(v))
                Case Else : row(column) = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
            End Select
        Next
        Return type
    End Function

    ''' <summary>A value as a number; text that is none counts 0, as SQLite reads it.</summary>
    Private Shared Function Number(ByVal v As Object) As Double
        If TypeOf v Is Boolean Then Return If(CBool(v), 1, 0)
        If TypeOf v Is String Then Return Val(v)
        If TypeOf v Is Date OrElse TypeOf v Is Byte() Then Return 0
        Return Convert.ToDouble(v)
    End Function

    ''' <summary>SQLite's error as the SQL Server error of the same cause.</summary>
    Private Function Raise(ByVal e As SqliteException, ByVal sql As String) As SqlError
        Dim text As String = e.Message.Replace("SQLite error", "").Trim()
        Dim m As Match
        m = Regex.Match(text, "no such table: (?:\w+\.)?(\S+)")
        If m.Success Then Return New SqlError(208, 1, 16, "Invalid object name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(text, "(?:no such column: |has no column named )(?:\w+\.)?(\S+)")
        If m.Success Then Return New SqlError(207, 1, 16, "Invalid column name '" & m.Groups(1).Value & "'.")
        m = Regex.Match(text, "UNIQUE constraint failed: (\w+)\.")
        If m.Success Then Return New SqlError(2627, 1, 14, "Violation of PRIMARY KEY constraint 'PK_" & m.Groups(1).Value & "'. Cannot insert duplicate key in object 'dbo." & m.Groups(1).Value & "'.")
        m = Regex.Match(text, "NOT NULL constraint failed: (\w+)\.(\w+)")
        If m.Success Then Return New SqlError(515, 2, 16, "Cannot insert the value NULL into column '" & m.Groups(2).Value & "', table '" & Name & ".dbo." & m.Groups(1).Value & "'; column does not allow nulls. " & sql.Trim().Split(" "c)(0).ToUpperInvariant() & " fails.")
        m = Regex.Match(text, "near ""([^""]*)"": syntax error")
        If m.Success Then Return New SqlError(102, 1, 15, "Incorrect syntax near '" & m.Groups(1).Value & "'.")
        Return New SqlError(50000, 1, 16, text)
    End Function
End Class
