' Stands in for SQL Server: one client connection speaking TDS 7.4 (MS-TDS) as
' System.Data.SqlClient uses it: PRELOGIN without encryption, LOGIN7, SQL batches and the RPC
' sp_executesql with typed parameters. Answers carry COLMETADATA, ROW, DONE and ERROR tokens.
Public Class TdsSession
    Private ReadOnly Client As TcpClient
    Private ReadOnly Net As NetworkStream
    Private PacketSize As Integer = 4096
    Private Database As String
    ' Turkish_CI_AS: LCID 0x041F, ignore case/kana/width; varchar parameters come in code page 1254.
    Private Shared ReadOnly Collation As Byte() = {&H1F, &H4, &HD0, &H0, &H0}

    Sub New(c As TcpClient)
        Client = c
        Client.NoDelay = True
        Net = c.GetStream()
    End Sub

    Sub Run()
        Try
            Do
                Dim type As Integer
                Dim msg = ReadMessage(type)
                If msg Is Nothing Then Exit Do
                Select Case type
                    Case &H12 : Send(Prelogin())
                    Case &H10 : Send(Login(msg))
                    Case &H1 : Send(Batch(msg))
                    Case &H3 : Send(Rpc(msg))
                    Case &H6 ' attention: everything is answered already, so just acknowledge
                        Dim w As New TokenWriter : w.Done(&HFD, &H20, 0, 0) : Send(w)
                    Case Else
                        Dim w As New TokenWriter
                        w.ErrorToken(50000, "The SQL Server stand-in does not support TDS message type " & type & ".")
                        w.Done(&HFD, 2, 0, 0)
                        Send(w)
                End Select
            Loop
        Catch ex As IOException
        Catch ex As ObjectDisposedException
        Catch ex As Exception
            Console.Error.WriteLine("connection error: " & ex.ToString())
        Finally
            Client.Close()
        End Try
    End Sub

    ' ---------------------------------------------------------------- packets

    Private Function ReadExact(n As Integer) As Byte()
        Dim buf(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = Net.Read(buf, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return buf
    End Function

    ''' <summary>Reads packets up to the one with the end-of-message bit. The status bit
    ''' RESETCONNECTION is ignored: there is no session state to reset.</summary>
    Private Function ReadMessage(ByRef type As Integer) As Byte()
        Dim ms As New MemoryStream
        Do
            Dim h = ReadExact(8)
            If h Is Nothing Then Return Nothing
            type = h(0)
            Dim len = (CInt(h(2)) << 8) Or h(3)
            If len < 8 Then Throw New IOException("bad packet length")
            Dim body = ReadExact(len - 8)
            If body Is Nothing Then Return Nothing
            ms.Write(body, 0, body.Length)
            If (h(1) And 1) <> 0 Then Return ms.ToArray()
        Loop
    End Function

    Private Sub Send(w As TokenWriter)
        Dim data = w.ToArray()
        Dim max = PacketSize - 8
        Dim pos = 0
        Dim id = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim last = pos + n >= data.Length
            Dim packet(n + 7) As Byte
            packet(0) = 4
            packet(1) = If(last, 1, 0)
            packet(2) = CByte((n + 8) >> 8)
            packet(3) = CByte((n + 8) And &HFF)
            packet(4) = 0 : packet(5) = 51
            packet(6) = CByte(id And &HFF)
            Buffer.BlockCopy(data, pos, packet, 8, n)
            Net.Write(packet, 0, packet.Length)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
    End Sub

    ' ---------------------------------------------------------------- login

    Private Function Prelogin() As TokenWriter
        ' Options VERSION, ENCRYPTION (2 = not supported), INSTOPT, MARS, then the data.
        Dim w As New TokenWriter
        Dim opts = {New Byte() {0, &HC, 0, 7, &HD0, 0, 0}, New Byte() {1, 2}, New Byte() {2, 0}, New Byte() {4, 0}}
        Dim offset = opts.Length * 5 + 1
        For Each o In opts
            w.B(o(0)) : w.BigEndian16(offset) : w.BigEndian16(o.Length - 1)
            offset += o.Length - 1
        Next
        w.B(&HFF)
        For Each o In opts : w.Bytes(o, 1, o.Length - 1) : Next
        Return w
    End Function

    Private Function Login(msg As Byte()) As TokenWriter
        Dim asked = BitConverter.ToInt32(msg, 8)
        Dim ib = BitConverter.ToUInt16(msg, 68), cch = BitConverter.ToUInt16(msg, 70)
        ' User name and password in LOGIN7 are never read, so every login succeeds, where SQL
        ' Server checks them and fails with error 18456; an unknown database name is accepted too,
        ' where SQL Server answers with error 4060.
        Database = If(cch > 0, Encoding.Unicode.GetString(msg, ib, cch * 2), "master")
        Dim w As New TokenWriter
        w.EnvChange(1, Database, "master")
        w.B(&HE3) : w.U16(3 + Collation.Length) : w.B(7) : w.B(Collation.Length) : w.Bytes(Collation) : w.B(0)
        w.EnvChange(2, "us_english", "")
        ' LOGINACK: interface SQL, TDS 7.4, program name, version 12.0.2000.
        Dim prog = "Microsoft SQL Server"
        w.B(&HAD) : w.U16(1 + 4 + 1 + prog.Length * 2 + 4)
        w.B(1) : w.Bytes({&H74, 0, 0, 4}) : w.BVarchar(prog) : w.Bytes({12, 0, 7, &HD0})
        Dim old = PacketSize
        If asked >= 512 AndAlso asked <= 32767 Then PacketSize = asked
        w.EnvChange(4, PacketSize.ToString(), old.ToString())
        w.Done(&HFD, 0, 0, 0)
        Return w
    End Function

    ' ---------------------------------------------------------------- requests

    Private Shared Function SkipHeaders(msg As Byte()) As Integer
        If msg.Length >= 4 Then
            Dim total = BitConverter.ToInt32(msg, 0)
            If total >= 4 AndAlso total <= msg.Length Then Return total
        End If
        Return 0
    End Function

    Private Function Batch(msg As Byte()) As TokenWriter
        Dim p = SkipHeaders(msg)
        Dim text = Encoding.Unicode.GetString(msg, p, msg.Length - p)
        Dim w As New TokenWriter
        WriteResults(w, Sql.Execute(text, Nothing, Database), False)
        Return w
    End Function

    Private Function Rpc(msg As Byte()) As TokenWriter
        Dim r As New ParamReader(msg, SkipHeaders(msg))
        Dim nameLen = r.U16()
        Dim proc As String
        If nameLen = &HFFFF Then
            Dim id = r.U16()
            proc = If(id = 10, "sp_executesql", "procid " & id)
        Else
            proc = r.Unicode(nameLen)
        End If
        r.U16() ' option flags
        Dim params As New List(Of KeyValuePair(Of String, Object))
        Dim w As New TokenWriter
        Try
            While r.Pos < msg.Length AndAlso msg(r.Pos) <> &H80 AndAlso msg(r.Pos) < &HFE
                Dim name = r.Unicode(r.U8())
                r.U8() ' status flags
                params.Add(New KeyValuePair(Of String, Object)(name, r.Value()))
            End While
        Catch ex As Exception
            w.ErrorToken(8016, ex.Message)
            w.Done(&HFE, 2, 0, 0)
            Return w
        End Try
        Dim bare = proc.ToLowerInvariant().Replace("[", "").Replace("]", "").Replace("dbo.", "").Replace("sys.", "")
        If bare = "sp_executesql" AndAlso params.Count >= 1 Then
            Dim stmt = CStr(params(0).Value)
            ' The second parameter, the declaration list, is skipped unread, so the declared names
            ' and types are never checked against the values the way SQL Server checks them.
            WriteResults(w, Sql.Execute(stmt, params.Skip(2).ToList(), Database), True)
        ElseIf bare = "sp_reset_connection" Then
            w.ReturnStatus(0) : w.Done(&HFE, 0, 0, 0)
        Else
            w.ErrorToken(2812, "Could not find stored procedure '" & proc & "' (the SQL Server stand-in runs only sp_executesql).")
            w.Done(&HFE, 2, 0, 0)
        End If
        Return w
    End Function

    ''' <summary>Each statement gives its rows and a DONE (DONEINPROC inside an RPC, closed by
    ''' RETURNSTATUS and DONEPROC); a failure gives ERROR and a final DONE with the error bit.</summary>
    Private Sub WriteResults(w As TokenWriter, results As List(Of StatementResult), inProc As Boolean)
        Dim doneToken = If(inProc, &HFF, &HFD)
        For k = 0 To results.Count - 1
            Dim r = results(k)
            If r.ErrorText IsNot Nothing Then
                w.ErrorToken(r.ErrorNumber, r.ErrorText)
                w.Done(If(inProc, &HFE, &HFD), 2, 0, 0)
                Return
            End If
            Dim more = inProc OrElse k < results.Count - 1
            If r.Columns IsNot Nothing Then
                w.ColMetadata(r.Columns, Collation)
                For Each row In r.Rows : w.Row(r.Columns, row) : Next
                w.Done(doneToken, If(more, 1, 0) Or &H10, &HC1, r.Rows.Count)
            Else
                w.Done(doneToken, If(more, 1, 0) Or If(r.Affected >= 0, &H10, 0), &HC3, Math.Max(r.Affected, 0))
            End If
        Next
        If inProc Then
            w.ReturnStatus(0)
            w.Done(&HFE, 0, 0, 0)
        ElseIf results.Count = 0 Then
            w.Done(&HFD, 0, 0, 0)
        End If
    End Sub
End Class

''' <summary>Reads RPC parameter values by their TYPE_INFO; dates and datetimes become the
''' sortable text kept in SQLite, numbers Long or Double, character data String.</summary>
Public Class ParamReader
    Private ReadOnly M As Byte()
    Public Pos As Integer

    Sub New(msg As Byte(), start As Integer)
        M = msg : Pos = start
    End Sub

    Function U8() As Integer
        Pos += 1 : Return M(Pos - 1)
    End Function
    Function U16() As Integer
        Pos += 2 : Return BitConverter.ToUInt16(M, Pos - 2)
    End Function
    Function Take(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(M, Pos, b, 0, n)
        Pos += n
        Return b
    End Function
    Function Unicode(chars As Integer) As String
        Pos += chars * 2 : Return Encoding.Unicode.GetString(M, Pos - chars * 2, chars * 2)
    End Function
    Private Shared Function LittleEndian(b As Byte(), from As Integer, n As Integer) As Long
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1 : v = (v << 8) Or b(from + i) : Next
        Return v
    End Function

    Function Value() As Object
        Dim t = U8()
        Select Case t
            Case &H26, &H68, &H6D, &H6F ' INTN BITN FLTN DATETIMN
                U8()
                Dim n = U8()
                If n = 0 Then Return Nothing
                Return Fixed(t, Take(n))
            Case &H6A, &H6C ' DECIMALN NUMERICN
                U8() : U8()
                Dim scale = U8()
                Dim n = U8()
                If n = 0 Then Return Nothing
                Dim b = Take(n)
                ' A .NET Decimal fills at most 96 of the 128 magnitude bits.
                Dim mag(15) As Byte
                Buffer.BlockCopy(b, 1, mag, 0, n - 1)
                Dim lo = BitConverter.ToInt32(mag, 0), mid = BitConverter.ToInt32(mag, 4), hi = BitConverter.ToInt32(mag, 8)
                ' The decimal reaches SQLite as a Double, so values with more than about 15
                ' significant digits lose precision that a SQL Server decimal parameter keeps.
                Return CDbl(New Decimal(lo, mid, hi, b(0) = 0, CByte(scale)))
            Case &H28 ' DATEN
                Dim n = U8()
                If n = 0 Then Return Nothing
                Return Sql.DateText(New DateTime(LittleEndian(Take(3), 0, 3) * TimeSpan.TicksPerDay))
            Case &HE7, &HA7 ' NVARCHAR VARCHAR
                Dim maxLen = U16()
                Dim coll = Take(5)
                Dim b As Byte()
                If maxLen = &HFFFF Then
                    b = Plp()
                Else
                    Dim n = U16()
                    b = If(n = &HFFFF, Nothing, Take(n))
                End If
                Return Chars(t, coll, b)
            ' DATETIME2, VARBINARY, UNIQUEIDENTIFIER and any other type not listed above end here,
            ' and Rpc then fails the whole call with error 8016, though SQL Server accepts them.
            Case Else
                Throw New NotSupportedException("parameter type 0x" & t.ToString("X2") & " is not supported by the SQL Server stand-in")
        End Select
    End Function

    Private Function Plp() As Byte()
        Dim total = BitConverter.ToUInt64(M, Pos) : Pos += 8
        If total = ULong.MaxValue Then Return Nothing
        Dim ms As New MemoryStream
        Do
            Dim n = BitConverter.ToInt32(M, Pos) : Pos += 4
            If n = 0 Then Exit Do
            ms.Write(M, Pos, n) : Pos += n
        Loop
        Return ms.ToArray()
    End Function

    Private Shared Function Chars(t As Integer, coll As Byte(), b As Byte()) As Object
        If b Is Nothing Then Return Nothing
        If t = &HE7 Then Return Encoding.Unicode.GetString(b)
        ' Code page from the collation: Turkish LCIDs use 1254, the rest 1252.
        Dim lcid = coll(0) Or (CInt(coll(1)) << 8) Or ((CInt(coll(2)) And &HF) << 16)
        ' SQL Server decodes varchar by each collation's own code page, such as 1251 for Cyrillic
        ' collations, so text sent under those collations is read here with a code page it was not
        ' written in.
        Return Encoding.GetEncoding(If((lcid And &H3FF) = &H1F, 1254, 1252)).GetString(b)
    End Function

    Private Shared Function Fixed(t As Integer, b As Byte()) As Object
        Select Case t
            Case &H26, &H68
                If b.Length = 1 Then Return CLng(b(0))
                If b.Length = 2 Then Return CLng(BitConverter.ToInt16(b, 0))
                If b.Length = 4 Then Return CLng(BitConverter.ToInt32(b, 0))
                Return BitConverter.ToInt64(b, 0)
            Case &H6D
                Return If(b.Length = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
            Case Else ' DATETIMN
                If b.Length = 4 Then Return Sql.DateText(New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2)))
                Dim d = New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0))
                Return Sql.DateText(d.AddTicks(CLng(Math.Round(BitConverter.ToUInt32(b, 4) * 10000000.0 / 300 / 10000)) * 10000))
        End Select
    End Function
End Class
