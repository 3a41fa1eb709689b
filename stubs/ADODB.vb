' Stand-in for ADODB (ActiveX Data Objects, a COM library): the members of Connection and Recordset
' that MohasebA's new-file job calls. The work goes through the OleDb stand-in (stubs/OleDb.vb), so
' it reaches the same SQLite-held .mdb file. Failures are raised as COM errors carrying ADO's or the
' provider's message, as ADO raises them.
Imports System.Data.OleDb
Imports System.Runtime.InteropServices

Namespace Global.ADODB

    ''' <summary>A connection to a data file; Execute runs one statement.</summary>
    Public Class Connection
        Friend ReadOnly Db As New OleDbConnection()

        Public Property ConnectionString() As String
            Get
                Return Db.ConnectionString
            End Get
            Set(ByVal value As String)
                Db.ConnectionString = value
            End Set
        End Property

        Public Sub Open(Optional ByVal ConnectionString As String = "")
            If Db.State = ConnectionState.Open Then Throw Errors.IsOpen()
            If ConnectionString <> "" Then Me.ConnectionString = ConnectionString
            Errors.Run(Sub() Db.Open())
        End Sub

        Public Sub Execute(ByVal CommandText As String)
            If Db.State <> ConnectionState.Open Then Throw Errors.NoConnection()
            Errors.Run(Sub() Call New OleDbCommand(CommandText, Db).ExecuteNonQuery())
        End Sub

        Public Sub Close()
            If Db.State <> ConnectionState.Open Then Throw Errors.IsClosed()
            Db.Close()
        End Sub
    End Class

    ''' <summary>
    ''' A table opened on an open Connection (ActiveConnection); AddNew stores a new record of the
    ''' table's default values.
    ''' </summary>
    Public Class Recordset
        Private mConnection As Connection
        Private mSource As String

        Public Sub Open(ByVal Source As String, Optional ByVal ActiveConnection As Connection = Nothing)
            If mSource IsNot Nothing Then Throw Errors.IsOpen()
            If ActiveConnection Is Nothing OrElse ActiveConnection.Db.State <> ConnectionState.Open Then Throw Errors.NoConnection()
            Errors.Run(Sub() Call New OleDbCommand("SELECT * FROM [" & Source & "] WHERE 0 = 1", ActiveConnection.Db).ExecuteNonQuery())
            mConnection = ActiveConnection
            mSource = Source
        End Sub

        Public Sub AddNew()
            If mSource Is Nothing Then Throw Errors.IsClosed()
            mConnection.Execute("INSERT INTO [" & mSource & "] DEFAULT VALUES")
        End Sub

        Public Sub Close()
            If mSource Is Nothing Then Throw Errors.IsClosed()
            mSource = Nothing
            mConnection = Nothing
        End Sub
    End Class

    ''' <summary>ADO's errors (3704, 3705, 3709) and the provider's, as COM errors.</summary>
    Friend Module Errors
        Friend Function IsClosed() As COMException
            Return New COMException("Operation is not allowed when the object is closed.", &H800A0E78)
        End Function

        Friend Function IsOpen() As COMException
            Return New COMException("Operation is not allowed when the object is open.", &H800A0E79)
        End Function

        Friend Function NoConnection() As COMException
            Return New COMException("The connection cannot be used to perform this operation. It is either closed or invalid in this context.", &H800A0E7D)
        End Function

        Friend Sub Run(ByVal work As Action)
            Try
                work()
            Catch ex As OleDbException
                Throw New COMException(ex.Message, ex.ErrorCode)
            End Try
        End Sub
    End Module
End Namespace
