' Part of the SQL Server stand-in (see Program.vb): Windows authentication as a plain sign-in
' stand-in. SqlClient under Mono signs in through GSSAPI (SPNEGO carrying NTLM, from Debian's
' gss-ntlmssp with NTLM_USER_FILE); the server answers the client's NEGOTIATE with a CHALLENGE
' and takes the AUTHENTICATE that follows as the signed-in user without checking it.
Module Ntlm
    Private Const Signature As String = "NTLMSSP"

    ''' <summary>Where the NTLM message begins inside a token (at 0, or inside SPNEGO).</summary>
    Private Function Start(ByVal token As Byte()) As Integer
        Dim i As Integer
        For i = 0 To token.Length - 8
            If token(i + 7) = 0 AndAlso Encoding.ASCII.GetString(token, i, 7) = Signature Then Return i
        Next
        Return -1
    End Function

    ''' <summary>The CHALLENGE for the client's NEGOTIATE, in SPNEGO when the client used SPNEGO.</summary>
    Function Challenge(ByVal token As Byte()) As Byte()
        Dim at As Integer = Start(token)
        ' The client's flags less OEM, plus target info and a domain target.
        Dim flags As Integer = If(at < 0, &HE2088235, BitConverter.ToInt32(token, at + 12) And Not 2) Or &H810000
        Dim host As String = Net.Dns.GetHostName()
        Dim domain As String = host.Split("."c)(0).ToUpperInvariant()
        Dim info As New MemoryStream
        Dim w As New BinaryWriter(info)
        For Each pair As KeyValuePair(Of Short, String) In {New KeyValuePair(Of Short, String)(2, domain), New KeyValuePair(Of Short, String)(1, domain), New KeyValuePair(Of Short, String)(4, host), New KeyValuePair(Of Short, String)(3, host)}
            w.Write(pair.Key) : w.Write(CShort(2 * pair.Value.Length)) : w.Write(Encoding.Unicode.GetBytes(pair.Value))
        Next
        w.Write(7S) : w.Write(8S) : w.Write(Date.UtcNow.ToFileTimeUtc())
        w.Write(0)
        Dim target As Byte() = Encoding.Unicode.GetBytes(domain)
        Dim nonce(7) As Byte
        Dim random As New Random
        random.NextBytes(nonce)

        Dim message As New MemoryStream
        w = New BinaryWriter(message)
        w.Write(Encoding.ASCII.GetBytes(Signature)) : w.Write(CByte(0)) : w.Write(2)
        w.Write(CShort(target.Length)) : w.Write(CShort(target.Length)) : w.Write(56)
        w.Write(flags) : w.Write(nonce) : w.Write(0L)
        w.Write(CShort(info.Length)) : w.Write(CShort(info.Length)) : w.Write(56 + target.Length)
        w.Write(New Byte() {6, 1, &HB1, &H1D, 0, 0, 0, 15})
        w.Write(target) : w.Write(info.ToArray())
        If at <= 0 Then Return message.ToArray()

        ' NegTokenResp: accept-incomplete, mechanism NTLM, the challenge as response token.
        Dim ntlmOid As Byte() = {6, 10, &H2B, 6, 1, 4, 1, &H82, &H37, 2, 2, 10}
        Dim fields As New List(Of Byte)(New Byte() {&HA0, 3, 10, 1, 1, &HA1, CByte(ntlmOid.Length)})
        fields.AddRange(ntlmOid)
        fields.AddRange(Der(&HA2, Der(4, message.ToArray())))
        Return Der(&HA1, Der(&H30, fields.ToArray()))
    End Function

    ''' <summary>A DER element: tag, length, contents.</summary>
    Private Function Der(ByVal tag As Byte, ByVal contents As Byte()) As Byte()
        Dim element As New List(Of Byte) From {tag}
        If contents.Length < 128 Then
            element.Add(CByte(contents.Length))
        Else
            element.AddRange(New Byte() {&H82, CByte(contents.Length >> 8), CByte(contents.Length And 255)})
        End If
        element.AddRange(contents)
        Return element.ToArray()
    End Function

    ''' <summary>DOMAIN\user from the client's AUTHENTICATE.</summary>
    Function UserOf(ByVal token As Byte()) As String
        Dim at As Integer = Start(token)
        If at < 0 Then Return ""
        Return Text(token, at, 28) & "\" & Text(token, at, 36)
    End Function

    Private Function Text(ByVal token As Byte(), ByVal at As Integer, ByVal field As Integer) As String
        Return Encoding.Unicode.GetString(token, at + BitConverter.ToInt32(token, at + field + 4), BitConverter.ToUInt16(token, at + field))
    End Function
End Module
