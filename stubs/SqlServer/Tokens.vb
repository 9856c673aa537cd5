' Stands in for SQL Server: writes the TDS response tokens (little-endian, UCS-2 text).
Public Class TokenWriter
    Private ReadOnly Ms As New MemoryStream

    Function ToArray() As Byte()
        Return Ms.ToArray()
    End Function

    Sub B(v As Integer)
        Ms.WriteByte(CByte(v And &HFF))
    End Sub
    Sub Bytes(b As Byte())
        Ms.Write(b, 0, b.Length)
    End Sub
    Sub Bytes(b As Byte(), from As Integer, n As Integer)
        Ms.Write(b, from, n)
    End Sub
    Sub U16(v As Integer)
        B(v) : B(v >> 8)
    End Sub
    Sub BigEndian16(v As Integer)
        B(v >> 8) : B(v)
    End Sub
    Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    ''' <summary>B_VARCHAR: length in characters (one byte), then UCS-2.</summary>
    Sub BVarchar(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        B(&HE3) : U16(3 + 2 * (newValue.Length + oldValue.Length))
        B(type) : BVarchar(newValue) : BVarchar(oldValue)
    End Sub

    ''' <summary>DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF). Status bits: 1 more,
    ''' 2 error, 0x10 count valid, 0x20 attention acknowledged.</summary>
    Sub Done(token As Integer, status As Integer, curCmd As Integer, rows As Long)
        B(token) : U16(status) : U16(curCmd) : I64(rows)
    End Sub

    Sub ReturnStatus(v As Integer)
        B(&H79) : I32(v)
    End Sub

    ''' <summary>ERROR token of class 16, so the client raises a SqlException.</summary>
    Sub ErrorToken(number As Integer, message As String)
        If message.Length > 4000 Then message = message.Substring(0, 4000)
        Dim server = "SQLITE"
        ' The server name is fixed, and state and line number are always written as 1, whereas SQL
        ' Server reports its own name, the error's state and the batch line.
        B(&HAA) : U16(4 + 1 + 1 + 2 + message.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        I32(number) : B(1) : B(16)
        U16(message.Length) : Bytes(Encoding.Unicode.GetBytes(message))
        BVarchar(server) : BVarchar("") : I32(1)
    End Sub

    Sub ColMetadata(cols As List(Of ResultColumn), collation As Byte())
        B(&H81) : U16(cols.Count)
        For Each c In cols
            ' Every column is sent with user type 0 and only the nullable flag set, whereas SQL
            ' Server sets these flags from each column's real definition.
            I32(0) : U16(1) ' user type, flags: nullable
            Select Case c.Kind
                Case "int" : B(&H26) : B(4)
                Case "bigint" : B(&H26) : B(8)
                Case "bit" : B(&H68) : B(1)
                Case "float" : B(&H6D) : B(8)
                ' Decimal columns always claim precision 38 here, whatever the source column
                ' declares, unlike SQL Server, which sends the declared precision.
                Case "decimal" : B(&H6A) : B(17) : B(38) : B(c.Scale)
                Case "datetime" : B(&H6F) : B(8)
                Case "date" : B(&H28)
                Case "datetime2" : B(&H2A) : B(7)
                Case "varbinary" : B(&HA5) : U16(If(c.IsMax, &HFFFF, 8000))
                Case Else : B(&HE7) : U16(If(c.IsMax, &HFFFF, 8000)) : Bytes(collation)
            End Select
            Dim name = If(c.Name, "")
            BVarchar(If(name.Length > 128, name.Substring(0, 128), name))
        Next
    End Sub

    Sub Row(cols As List(Of ResultColumn), values As Object())
        B(&HD1)
        For i = 0 To cols.Count - 1
            Dim c = cols(i)
            Dim v = values(i)
            Dim isNull = v Is DBNull.Value OrElse v Is Nothing
            Select Case c.Kind
                Case "int", "bigint", "bit", "float", "datetime", "date", "datetime2", "decimal"
                    If isNull Then B(0) : Continue For
            End Select
            Select Case c.Kind
                Case "int" : B(4) : I32(CInt(v))
                Case "bigint" : B(8) : I64(CLng(v))
                Case "bit" : B(1) : B(If(CBool(v), 1, 0))
                Case "float" : B(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
                Case "decimal"
                    Dim d = CDec(v)
                    Dim scaled = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, c.Scale)))
                    Dim bits = Decimal.GetBits(scaled)
                    B(17) : B(If(d < 0, 0, 1)) : I32(bits(0)) : I32(bits(1)) : I32(bits(2)) : I32(0)
                Case "datetime"
                    Dim d = CDate(v)
                    Dim ticks = CLng(Math.Round(d.TimeOfDay.Ticks / TimeSpan.TicksPerMillisecond * 0.3))
                    Dim days = CInt((d.Date - New DateTime(1900, 1, 1)).TotalDays)
                    If ticks >= 25920000 Then ticks = 0 : days += 1
                    B(8) : I32(days) : I32(CInt(ticks))
                Case "date"
                    B(3) : Date3(CDate(v))
                Case "datetime2"
                    Dim d = CDate(v)
                    B(8) : Bytes(BitConverter.GetBytes(d.TimeOfDay.Ticks), 0, 5) : Date3(d)
                Case "varbinary"
                    Sized(If(isNull, Nothing, CType(v, Byte())), c.IsMax)
                Case Else
                    Sized(If(isNull, Nothing, Encoding.Unicode.GetBytes(CStr(v))), c.IsMax)
            End Select
        Next
    End Sub

    Private Sub Date3(d As DateTime)
        Bytes(BitConverter.GetBytes(CInt(d.Date.Ticks \ TimeSpan.TicksPerDay)), 0, 3)
    End Sub

    ''' <summary>USHORT length (0xFFFF for NULL), or PLP chunks for (max) columns.</summary>
    Private Sub Sized(b As Byte(), plp As Boolean)
        If Not plp Then
            If b Is Nothing Then U16(&HFFFF) Else U16(b.Length) : Bytes(b)
            Return
        End If
        If b Is Nothing Then I64(-1) : Return
        I64(b.Length)
        If b.Length > 0 Then I32(b.Length) : Bytes(b)
        I32(0)
    End Sub
End Class
