' Part of the SQL Server stand-in (see Program.vb): one client connection, the TDS messages it
' sends (PRELOGIN, LOGIN7 and SSPI, SQL batch, RPC, attention) and the answers.
Imports System.Net.Sockets

Class Session
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private Db As Store
    Private User As String = ""
    ' The message being read and the place in it.
    Private Msg As Byte()
    Private Pos As Integer

    Sub New(ByVal client As TcpClient)
        Me.Client = client
        Net = client.GetStream()
    End Sub

    Sub Run()
        Dim type As Byte
        Dim t As Tokens
        Try
            Do
                Msg = Receive(type)
                If Msg Is Nothing Then Exit Do
                Select Case type
                    Case &H12
                        ' PRELOGIN: VERSION 10.50.1600, ENCRYPTION 2 (not supported), INSTOPT, MARS off.
                        Send(New Byte() {0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF, 10, 50, 6, &H40, 0, 0, 2, 0, 0})
                    Case &H10
                        If Not Login() Then Exit Do
                    Case 1
                        Pos = BitConverter.ToInt32(Msg, 0)
                        Send(Reply(Db.Run(Encoding.Unicode.GetString(Msg, Pos, Msg.Length - Pos), New Dictionary(Of String, Object)), False))
                    Case 3
                        Send(Rpc())
                    Case 6
                        t = New Tokens
                        t.Done(&HFD, &H20, 0, 0)
                        Send(t.ToArray())
                End Select
            Loop
        Catch e As Exception
            ' A client that has gone ends its session quietly; anything else is shown.
            If Not TypeOf e Is IOException Then Console.Error.WriteLine(e)
        Finally
            If Db IsNot Nothing Then Db.Close()
            Client.Close()
        End Try
    End Sub

    ''' <summary>A whole message: its packets' data up to the one marked end of message.</summary>
    Private Function Receive(ByRef type As Byte) As Byte()
        Dim body As New MemoryStream
        Dim head(7) As Byte
        Do
            If Not Fill(head) Then Return Nothing
            type = head(0)
            Dim part(((CInt(head(2)) << 8) Or head(3)) - 9) As Byte
            If Not Fill(part) Then Return Nothing
            body.Write(part, 0, part.Length)
        Loop Until (head(1) And 1) = 1
        Return body.ToArray()
    End Function

    Private Function Fill(ByVal buffer As Byte()) As Boolean
        Dim got As Integer = 0
        Dim n As Integer
        While got < buffer.Length
            n = Net.Read(buffer, got, buffer.Length - got)
            If n <= 0 Then Return False
            got += n
        End While
        Return True
    End Function

    ''' <summary>A tabular-result message (type 4) in packets of at most 4096 bytes.</summary>
    Private Sub Send(ByVal data As Byte())
        Dim done As Integer = 0
        Dim id As Integer = 1
        Do
            Dim n As Integer = Math.Min(4088, data.Length - done)
            Dim packet(n + 7) As Byte
            packet(0) = 4 : packet(1) = If(done + n = data.Length, 1, 0)
            packet(2) = CByte((n + 8) >> 8) : packet(3) = CByte((n + 8) And 255) : packet(6) = CByte(id And 255)
            Buffer.BlockCopy(data, done, packet, 8, n)
            Net.Write(packet, 0, packet.Length)
            done += n : id += 1
        Loop While done < data.Length
    End Sub

    ''' <summary>
    ''' LOGIN7. With Windows authentication the client's SSPI token opens an NTLM exchange: the
    ''' server answers with a challenge and takes the client's reply as a signed-in user, as a
    ''' plain sign-in stand-in. Then the database named in the login opens.
    ''' </summary>
    Private Function Login() As Boolean
        Dim database As String = Field(68)
        Dim sspiLength As Integer = BitConverter.ToUInt16(Msg, 80)
        Dim t As New Tokens
        Dim type As Byte
        User = Field(40)
        If sspiLength > 0 Then
            Dim token(sspiLength - 1) As Byte
            Buffer.BlockCopy(Msg, BitConverter.ToUInt16(Msg, 78), token, 0, sspiLength)
            t.Sspi(Ntlm.Challenge(token))
            Send(t.ToArray())
            t = New Tokens
            Dim answer As Byte() = Receive(type)
            If answer Is Nothing Then Return False
            User = Ntlm.UserOf(answer)
        End If
        Try
            Db = Store.Open(If(database = "", "master", database))
        Catch e As SqlError
            t.Message(e)
            t.Message(New SqlError(18456, 1, 14, "Login failed for user '" & User & "'."))
            t.Done(&HFD, 2, 0, 0)
            Send(t.ToArray())
            Return False
        End Try
        t.EnvChange(1, Db.Name, "")
        t.Message(New SqlError(5701, 2, 0, "Changed database context to '" & Db.Name & "'."))
        t.CollationChange()
        t.EnvChange(2, "us_english", "")
        t.LoginAck()
        t.EnvChange(4, BitConverter.ToInt32(Msg, 8).ToString(), "4096")
        t.Done(&HFD, 0, 0, 0)
        Send(t.ToArray())
        Return True
    End Function

    ''' <summary>A LOGIN7 string: its offset and length in characters stand at place at.</summary>
    Private Function Field(ByVal at As Integer) As String
        Return Encoding.Unicode.GetString(Msg, BitConverter.ToUInt16(Msg, at), 2 * BitConverter.ToUInt16(Msg, at + 2))
    End Function

    ''' <summary>
    ''' An RPC: sp_executesql (procedure id 10) with the statement, the parameters' declarations
    ''' and the parameters' values.
    ''' </summary>
    Private Function Rpc() As Byte()
        Dim args As New Dictionary(Of String, Object)(StringComparer.OrdinalIgnoreCase)
        Dim values As New List(Of Object)
        Dim proc As String
        Dim n As Integer
        Pos = BitConverter.ToInt32(Msg, 0)
        Try
            n = Take(2)
            If n = &HFFFF Then
                proc = If(Take(2) = 10, "sp_executesql", "")
            Else
                proc = Encoding.Unicode.GetString(Msg, Pos, 2 * n)
                Pos += 2 * n
            End If
            Take(2)
            While Pos < Msg.Length
                n = Take(1)
                Dim name As String = Encoding.Unicode.GetString(Msg, Pos, 2 * n)
                Pos += 2 * n + 1
                Dim v As Object = Value(values.Count + 1)
                values.Add(v)
                If name <> "" Then args(name) = v
            End While
            If Not proc.Equals("sp_executesql", StringComparison.OrdinalIgnoreCase) Then Throw New SqlError(2812, 62, 16, "Could not find stored procedure '" & proc & "'.")
        Catch e As SqlError
            Return Reply(New List(Of Result) From {New Result With {.Err = e}}, True)
        End Try
        Return Reply(Db.Run(CStr(values(0)), args), True)
    End Function

    ''' <summary>A little-endian number of size bytes at Pos.</summary>
    Private Function Take(ByVal size As Integer) As Long
        Dim v As Long = 0
        Dim i As Integer
        For i = size - 1 To 0 Step -1
            v = (v << 8) Or Msg(Pos + i)
        Next
        Pos += size
        Return v
    End Function

    Private Function Bytes(ByVal n As Integer) As Byte()
        Dim data(n - 1) As Byte
        Buffer.BlockCopy(Msg, Pos, data, 0, n)
        Pos += n
        Return data
    End Function

    ''' <summary>A parameter's TYPE_INFO and value, as SqlClient sends the types it maps SqlDbType to.</summary>
    Private Function Value(ByVal number As Integer) As Object
        Dim type As Integer = Take(1)
        Dim n As Integer
        Dim data As Byte()
        Dim text As Encoding = Nothing
        Select Case type
            Case &H26, &H68, &H6D, &H6E, &H6F
                ' INTN, BITN, FLTN, MONEYN, DATETIMN: the longest length, then length and value.
                Take(1)
                n = Take(1)
                If n = 0 Then Return DBNull.Value
                data = Bytes(n)
                Select Case type
                    Case &H26
                        If n = 8 Then Return BitConverter.ToInt64(data, 0)
                        If n = 4 Then Return BitConverter.ToInt32(data, 0)
                        If n = 2 Then Return CInt(BitConverter.ToInt16(data, 0))
                        Return CInt(data(0))
                    Case &H68
                        Return data(0) <> 0
                    Case &H6D
                        If n = 4 Then Return CDbl(BitConverter.ToSingle(data, 0))
                        Return BitConverter.ToDouble(data, 0)
                    Case &H6E
                        If n = 4 Then Return BitConverter.ToInt32(data, 0) / 10000D
                        Return ((CLng(BitConverter.ToInt32(data, 0)) << 32) Or BitConverter.ToUInt32(data, 4)) / 10000D
                    Case Else
                        If n = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(data, 0)).AddMinutes(BitConverter.ToUInt16(data, 2))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(data, 0)).AddTicks(CLng(BitConverter.ToUInt32(data, 4) * 100000.0 / 3))
                End Select
            Case &H6A, &H6C
                ' DECIMALN, NUMERICN: length, precision, scale; then length, sign, magnitude.
                Take(2)
                Dim scale As Byte = Take(1)
                n = Take(1)
                If n = 0 Then Return DBNull.Value
                Dim positive As Boolean = Take(1) = 1
                Dim magnitude(15) As Byte
                Array.Copy(Bytes(n - 1), magnitude, Math.Min(n - 1, 12))
                Return New Decimal(BitConverter.ToInt32(magnitude, 0), BitConverter.ToInt32(magnitude, 4), BitConverter.ToInt32(magnitude, 8), Not positive, scale)
            Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                ' NVARCHAR, NCHAR, VARCHAR, CHAR (with collation), VARBINARY, BINARY; &HFFFF = (max), sent as PLP.
                n = Take(2)
                If type <> &HA5 And type <> &HAD Then text = Charset(type)
                If n = &HFFFF Then
                    If Take(8) = -1 Then Return DBNull.Value
                    Dim whole As New MemoryStream
                    Do
                        n = Take(4)
                        If n = 0 Then Exit Do
                        whole.Write(Bytes(n), 0, n)
                    Loop
                    data = whole.ToArray()
                Else
                    n = Take(2)
                    If n = &HFFFF Then Return DBNull.Value
                    data = Bytes(n)
                End If
            Case &H63, &H23, &H22
                ' NTEXT, TEXT (with collation), IMAGE: 4-byte lengths.
                Take(4)
                If type <> &H22 Then text = Charset(type)
                Dim length As Long = Take(4)
                If length = &HFFFFFFFFL Then Return DBNull.Value
                data = Bytes(CInt(length))
            Case Else
                Throw New SqlError(8016, 1, 16, "The incoming tabular data stream (TDS) remote procedure call (RPC) protocol stream is incorrect. Parameter " & number & ": Data type 0x" & Hex(type) & " is unknown.")
        End Select
        If text Is Nothing Then Return data
        Return text.GetString(data)
    End Function

    ''' <summary>Reads a collation: Unicode for the N types, else the code page of its LCID.</summary>
    Private Function Charset(ByVal type As Integer) As Encoding
        Dim lcid As Integer = CInt(Take(3)) And &HFFFFF
        Take(2)
        If type = &HE7 Or type = &HEF Or type = &H63 Then Return Encoding.Unicode
        Return Encoding.GetEncoding(New Globalization.CultureInfo(lcid).TextInfo.ANSICodePage)
    End Function

    ''' <summary>
    ''' Each statement's result set and DONE (a batch) or DONEINPROC (an RPC, closed by
    ''' RETURNSTATUS and DONEPROC); DONE_MORE on all but the last, DONE_ERROR after an error.
    ''' </summary>
    Private Function Reply(ByVal results As List(Of Result), ByVal rpc As Boolean) As Byte()
        Dim t As New Tokens
        Dim failed As Boolean = False
        Dim i As Integer
        For i = 0 To results.Count - 1
            Dim r As Result = results(i)
            Dim status As Integer = 0
            If r.Err IsNot Nothing Then t.Message(r.Err) : status = 2 : failed = True
            If r.Names.Count > 0 Then t.Rows(r) : r.Count = r.Rows.Count
            If r.Count >= 0 Then status = status Or &H10
            If rpc Or i < results.Count - 1 Then status = status Or 1
            t.Done(If(rpc, &HFF, &HFD), status, r.Command, Math.Max(r.Count, 0))
        Next
        If rpc Then
            t.ReturnStatus()
            t.Done(&HFE, If(failed, 2, 0), 0, 0)
        ElseIf results.Count = 0 Then
            t.Done(&HFD, 0, 0, 0)
        End If
        Return t.ToArray()
    End Function
End Class
