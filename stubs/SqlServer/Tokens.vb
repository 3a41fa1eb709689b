' Part of the SQL Server stand-in (see Program.vb): the TDS 7.3 tokens the server sends.
Class Tokens
    Private ReadOnly Buffer As New MemoryStream
    Private ReadOnly W As New BinaryWriter(Buffer)

    ''' <summary>Arabic_CI_AS: LCID 0x0401, case, kana and width ignored, no sort id.</summary>
    Private Shared ReadOnly Collation As Byte() = {1, 4, &HD0, 0, 0}

    Function ToArray() As Byte()
        Return Buffer.ToArray()
    End Function

    Private Sub BVarChar(ByVal s As String)
        W.Write(CByte(s.Length)) : W.Write(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>The token, its body's length and the body.</summary>
    Private Sub Chunk(ByVal token As Byte, ByVal body As Tokens)
        Dim data As Byte() = body.ToArray()
        W.Write(token) : W.Write(CUShort(data.Length)) : W.Write(data)
    End Sub

    ''' <summary>DONE (&HFD), DONEPROC (&HFE) or DONEINPROC (&HFF).</summary>
    Sub Done(ByVal token As Byte, ByVal status As Integer, ByVal command As Integer, ByVal count As Long)
        W.Write(token) : W.Write(CUShort(status)) : W.Write(CUShort(command)) : W.Write(count)
    End Sub

    ''' <summary>ERROR (&HAA) from class 11 up, INFO (&HAB) below.</summary>
    Sub Message(ByVal e As SqlError)
        Dim body As New Tokens
        body.W.Write(e.Number) : body.W.Write(CByte(e.State)) : body.W.Write(CByte(e.Class))
        body.W.Write(CUShort(e.Message.Length)) : body.W.Write(Encoding.Unicode.GetBytes(e.Message))
        ' Every message goes out with an empty procedure name and line number 1, whereas SQL
        ' Server sends the procedure and the line the error came from.
        body.BVarChar(ServerName) : body.BVarChar("") : body.W.Write(1)
        Chunk(If(e.Class > 10, &HAA, &HAB), body)
    End Sub

    ''' <summary>ENVCHANGE: 1 database, 2 language, 4 packet size.</summary>
    Sub EnvChange(ByVal type As Byte, ByVal newValue As String, ByVal oldValue As String)
        Dim body As New Tokens
        body.W.Write(type) : body.BVarChar(newValue) : body.BVarChar(oldValue)
        Chunk(&HE3, body)
    End Sub

    Sub CollationChange()
        Dim body As New Tokens
        body.W.Write(CByte(7)) : body.W.Write(CByte(5)) : body.W.Write(Collation) : body.W.Write(CByte(0))
        Chunk(&HE3, body)
    End Sub

    ''' <summary>LOGINACK: SQL interface, TDS 7.3B, server version 10.50.1600.</summary>
    Sub LoginAck()
        Dim body As New Tokens
        body.W.Write(New Byte() {1, &H73, &HB, 0, 3}) : body.BVarChar("Microsoft SQL Server") : body.W.Write(New Byte() {10, 50, 6, &H40})
        Chunk(&HAD, body)
    End Sub

    Sub Sspi(ByVal data As Byte())
        W.Write(CByte(&HED)) : W.Write(CUShort(data.Length)) : W.Write(data)
    End Sub

    Sub ReturnStatus()
        ' The return status is always 0 here, whereas SQL Server sends the value the procedure
        ' returned.
        W.Write(CByte(&H79)) : W.Write(0)
    End Sub

    ''' <summary>COLMETADATA, then a ROW per row; Store has brought each value to its column's type.</summary>
    Sub Rows(ByVal r As Result)
        Dim i As Integer
        W.Write(CByte(&H81)) : W.Write(CUShort(r.Names.Count))
        For i = 0 To r.Names.Count - 1
            ' Each column gets user type 0 and flags 1, which marks it nullable whatever its
            ' definition, whereas SQL Server takes the nullable flag from the column itself.
            W.Write(0) : W.Write(CUShort(1))
            Select Case r.Types(i)
                Case "int" : W.Write(New Byte() {&H26, 4})
                Case "bigint" : W.Write(New Byte() {&H26, 8})
                Case "bit" : W.Write(New Byte() {&H68, 1})
                Case "float" : W.Write(New Byte() {&H6D, 8})
                Case "money" : W.Write(New Byte() {&H6E, 8})
                Case "datetime" : W.Write(New Byte() {&H6F, 8})
                Case "binary" : W.Write(CByte(&HA5)) : W.Write(UShort.MaxValue)
                Case "ntext" : W.Write(CByte(&HE7)) : W.Write(UShort.MaxValue) : W.Write(Collation)
                Case Else : W.Write(CByte(&HE7)) : W.Write(CUShort(8000)) : W.Write(Collation)
            End Select
            BVarChar(r.Names(i))
        Next
        For Each row As Object() In r.Rows
            W.Write(CByte(&HD1))
            For i = 0 To row.Length - 1
                Value(r.Types(i), row(i))
            Next
        Next
    End Sub

    Private Sub Value(ByVal type As String, ByVal v As Object)
        Dim data As Byte()
        If IsDBNull(v) Then
            Select Case type
                Case "nvarchar" : W.Write(UShort.MaxValue)
                Case "ntext", "binary" : W.Write(ULong.MaxValue)
                Case Else : W.Write(CByte(0))
            End Select
            Return
        End If
        Select Case type
            Case "int" : W.Write(CByte(4)) : W.Write(CInt(v))
            Case "bigint" : W.Write(CByte(8)) : W.Write(CLng(v))
            Case "bit" : W.Write(CByte(1)) : W.Write(CBool(v))
            Case "float" : W.Write(CByte(8)) : W.Write(CDbl(v))
            Case "money"
                Dim m As Long = CLng(Math.Round(CDec(v) * 10000))
                W.Write(CByte(8)) : W.Write(CInt(m >> 32)) : W.Write(CUInt(m And &HFFFFFFFFL))
            Case "datetime"
                Dim d As Date = CDate(v)
                W.Write(CByte(8)) : W.Write((d.Date - New Date(1900, 1, 1)).Days)
                W.Write(CUInt(Math.Min(25919999, Math.Round(d.TimeOfDay.Ticks * 3 / 100000))))
            Case "nvarchar"
                data = Encoding.Unicode.GetBytes(CStr(v))
                W.Write(CUShort(data.Length)) : W.Write(data)
            Case Else
                ' PLP: the whole length, one chunk, the zero-length terminator.
                data = If(type = "binary", DirectCast(v, Byte()), Encoding.Unicode.GetBytes(CStr(v)))
                W.Write(CULng(data.Length))
                If data.Length > 0 Then W.Write(data.Length) : W.Write(data)
                W.Write(0)
        End Select
    End Sub
End Class
