' Stand-in for Microsoft SQL Server Express, named instance SQLEXPRESS on this machine, as MohasebS
' reaches it through System.Data.SqlClient: the SQL Browser answer on UDP 1434 and a TDS server on
' TCP that hands each statement on to SQLite, one database file <data folder>/<name>.db per
' database name.
'
' mono SqlServer.exe <data folder> [<NAME>.sql ...] [-port <tcp port>]
' Each <NAME>.sql creates database NAME when <data folder>/NAME.db does not exist yet.
Imports System.Net
Imports System.Net.Sockets
Imports System.Threading

Module Program
    Public DataFolder As String
    Public TcpPort As Integer = 1433
    Public ReadOnly ServerName As String = Dns.GetHostName() & "\SQLEXPRESS"

    Function Main(ByVal args As String()) As Integer
        Dim scripts As New List(Of String)
        Dim i As Integer
        For i = 0 To args.Length - 1
            If args(i) = "-port" And i < args.Length - 1 Then
                i += 1 : TcpPort = CInt(args(i))
            ElseIf DataFolder Is Nothing Then
                DataFolder = Path.GetFullPath(args(i))
            Else
                scripts.Add(args(i))
            End If
        Next
        If DataFolder Is Nothing Then
            Console.Error.WriteLine("usage: SqlServer.exe <data folder> [<NAME>.sql ...] [-port <tcp port>]")
            Return 2
        End If
        Directory.CreateDirectory(DataFolder)
        For Each script As String In scripts
            Store.Create(Path.GetFileNameWithoutExtension(script), script)
        Next

        Dim listener As New TcpListener(IPAddress.Any, TcpPort)
        listener.Start()
        Dim browser As New Thread(AddressOf Browse)
        browser.IsBackground = True
        browser.Start()
        Console.WriteLine(ServerName & " listening on TCP " & TcpPort & ", data in " & DataFolder)
        Do
            Dim client As TcpClient = listener.AcceptTcpClient()
            Dim session As New Session(client)
            Dim worker As New Thread(AddressOf session.Run)
            worker.IsBackground = True
            worker.Start()
        Loop
    End Function

    ''' <summary>
    ''' SQL Browser: a client asks on UDP 1434 for the instance (CLNT_UCAST_INST, 4, then the
    ''' instance name) or for all instances (2, 3) and gets SVR_RESP (5, length, the text).
    ''' </summary>
    Private Sub Browse()
        Using udp As New UdpClient(New IPEndPoint(IPAddress.Any, 1434))
            Do
                Dim peer As New IPEndPoint(IPAddress.Any, 0)
                Dim ask As Byte()
                Try
                    ask = udp.Receive(peer)
                Catch e As SocketException
                    Continue Do
                End Try
                If ask.Length = 0 OrElse ask(0) < 2 OrElse ask(0) > 4 Then Continue Do
                If ask(0) = 4 AndAlso Not Encoding.ASCII.GetString(ask, 1, ask.Length - 1).TrimEnd(ChrW(0)).Equals("SQLEXPRESS", StringComparison.OrdinalIgnoreCase) Then Continue Do
                Dim text As Byte() = Encoding.ASCII.GetBytes("ServerName;" & Dns.GetHostName() & ";InstanceName;SQLEXPRESS;IsClustered;No;Version;10.50.1600.1;tcp;" & TcpPort & ";;")
                Dim answer(text.Length + 2) As Byte
                answer(0) = 5 : answer(1) = CByte(text.Length And 255) : answer(2) = CByte(text.Length >> 8)
                text.CopyTo(answer, 3)
                udp.Send(answer, answer.Length, peer)
            Loop
        End Using
    End Sub
End Module
