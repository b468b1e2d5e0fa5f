' Stand-in for Microsoft SQL Server: the TDS wire format (packets, tokens, data types) that the
' replacement reads from and writes to System.Data.SqlClient. Written from the MS-TDS specification.
Imports System.IO
Imports System.Numerics
Imports System.Text

Public Module TdsConst
    ' Server collation: Thai_CI_AS (LCID 0x041E, case/kana/width-insensitive, Windows sort), code page 874.
    Public ReadOnly Collation As Byte() = {&H1E, &H4, &HD0, &H0, &H0}
    Public AnsiEncoding As Encoding
    Public Const DoneMore As Integer = 1, DoneError As Integer = 2, DoneCount As Integer = &H10, DoneAttn As Integer = &H20
    Public Const CmdSelect As Integer = &HC1, CmdOther As Integer = &HC3
End Module

' One message in and out over the socket, split into packets.
Public Class TdsStream
    Private ReadOnly s As Stream
    Public PacketSize As Integer = 4096

    Public Sub New(stream As Stream)
        s = stream
    End Sub

    Private Function ReadExact(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Dim got = 0
        While got < n
            Dim k = s.Read(b, got, n - got)
            If k <= 0 Then Return Nothing
            got += k
        End While
        Return b
    End Function

    ' Returns Nothing when the client has gone.
    Public Function ReadMessage(ByRef type As Byte, ByRef status As Byte) As Byte()
        Dim ms As New MemoryStream
        Dim first = True
        Do
            Dim hdr = ReadExact(8)
            If hdr Is Nothing Then Return Nothing
            If first Then type = hdr(0) : status = hdr(1) : first = False
            Dim len = hdr(2) * 256 + hdr(3)
            If len > 8 Then
                Dim body = ReadExact(len - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
            End If
            If (hdr(1) And 1) <> 0 Then Exit Do
        Loop
        Return ms.ToArray()
    End Function

    Public Sub SendMessage(type As Byte, data As Byte())
        Dim max = PacketSize - 8, pos = 0, id = 1
        Do
            Dim n = Math.Min(max, data.Length - pos)
            Dim p(n + 7) As Byte
            p(0) = type
            p(1) = If(pos + n >= data.Length, CByte(1), CByte(0))
            p(2) = CByte((n + 8) >> 8) : p(3) = CByte((n + 8) And 255)
            ' Header bytes 4 and 5 stay zero, so no SPID is sent, unlike SQL Server, which puts
            ' the session's SPID there.
            p(6) = CByte(id And 255)
            Buffer.BlockCopy(data, pos, p, 8, n)
            s.Write(p, 0, p.Length)
            pos += n : id += 1
        Loop Until pos >= data.Length
        s.Flush()
    End Sub
End Class

' Reads the little-endian fields of a request.
Public Class TdsReader
    Public ReadOnly Buf As Byte()
    Public Pos As Integer

    Public Sub New(b As Byte(), Optional start As Integer = 0)
        Buf = b : Pos = start
    End Sub

    Public ReadOnly Property AtEnd As Boolean
        Get
            Return Pos >= Buf.Length
        End Get
    End Property

    Public Function U8() As Byte
        Pos += 1
        Return Buf(Pos - 1)
    End Function
    Public Function U16() As Integer
        Pos += 2
        Return BitConverter.ToUInt16(Buf, Pos - 2)
    End Function
    Public Function I32() As Integer
        Pos += 4
        Return BitConverter.ToInt32(Buf, Pos - 4)
    End Function
    Public Function U32() As UInteger
        Pos += 4
        Return BitConverter.ToUInt32(Buf, Pos - 4)
    End Function
    Public Function U64() As ULong
        Pos += 8
        Return BitConverter.ToUInt64(Buf, Pos - 8)
    End Function
    Public Function Bytes(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Buffer.BlockCopy(Buf, Pos, b, 0, n)
        Pos += n
        Return b
    End Function
    Public Function Unicode(chars As Integer) As String
        Pos += chars * 2
        Return Encoding.Unicode.GetString(Buf, Pos - chars * 2, chars * 2)
    End Function
    Public Function BVarChar() As String
        Return Unicode(U8())
    End Function
    Public Function UsVarChar() As String
        Return Unicode(U16())
    End Function
    ' ALL_HEADERS at the start of SQLBatch, RPC and transaction-manager requests.
    Public Sub SkipAllHeaders()
        If Buf.Length >= 4 Then
            ' Only the total length is read and every header is skipped unread, so a transaction
            ' descriptor in them is ignored, unlike SQL Server, which uses it to pick the
            ' transaction the request runs in.
            Dim total = BitConverter.ToInt32(Buf, Pos)
            If total >= 4 AndAlso total <= Buf.Length - Pos Then Pos += total
        End If
    End Sub
End Class

' Writes tokens into one response message.
Public Class TdsWriter
    Public ReadOnly Ms As New MemoryStream

    Public Sub U8(v As Integer)
        Ms.WriteByte(CByte(v And 255))
    End Sub
    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub
    Public Sub Bytes(b As Byte())
        Ms.Write(b, 0, b.Length)
    End Sub
    Public Sub BVarChar(s As String)
        s = If(s, "")
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub UsVarChar(s As String)
        s = If(s, "")
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' Writes a token whose body is preceded by its USHORT length.
    Public Sub Token(type As Integer, body As Action(Of TdsWriter))
        Dim w As New TdsWriter
        body(w)
        U8(type) : U16(CInt(w.Ms.Length)) : Bytes(w.Ms.ToArray())
    End Sub

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        Token(&HE3, Sub(w)
                        w.U8(type) : w.BVarChar(newValue) : w.BVarChar(oldValue)
                    End Sub)
    End Sub

    Public Sub EnvChangeBin(type As Integer, newValue As Byte(), oldValue As Byte())
        Token(&HE3, Sub(w)
                        w.U8(type)
                        w.U8(newValue.Length) : w.Bytes(newValue)
                        w.U8(oldValue.Length) : w.Bytes(oldValue)
                    End Sub)
    End Sub

    Public Sub LoginAck(tdsVersion As UInteger)
        Token(&HAD, Sub(w)
                        w.U8(1)
                        w.U8(CInt(tdsVersion >> 24)) : w.U8(CInt((tdsVersion >> 16) And 255))
                        w.U8(CInt((tdsVersion >> 8) And 255)) : w.U8(CInt(tdsVersion And 255))
                        w.BVarChar("Microsoft SQL Server")
                        ' The version reported here is fixed, where SQL Server reports the build
                        ' that is actually running.
                        w.U8(11) : w.U8(0) : w.U8(12) : w.U8(&H38)
                    End Sub)
    End Sub

    ' ERROR (0xAA) or INFO (0xAB).
    Public Sub Message(kind As Integer, number As Integer, cls As Integer, text As String, Optional proc As String = "")
        Token(kind, Sub(w)
                         ' The state and the line number are always 1 and the server name is
                         ' fixed. SQL Server sends the message's own state, its own server name
                         ' and the line that raised it.
                         w.I32(number) : w.U8(1) : w.U8(cls)
                         w.UsVarChar(text) : w.BVarChar("FENVORIX") : w.BVarChar(proc) : w.I32(1)
                     End Sub)
    End Sub

    Private lastDone As Long = -1

    Public Sub Done(kind As Integer, status As Integer, curCmd As Integer, count As Long)
        lastDone = Ms.Length
        U8(kind) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    ' The last DONE of a response is the final one: clears its DONE_MORE bit.
    Public Sub FinishDone()
        If lastDone >= 0 Then
            Dim b = Ms.GetBuffer()
            b(CInt(lastDone) + 1) = CByte(b(CInt(lastDone) + 1) And &HFE)
        End If
    End Sub

    Public Sub ReturnStatus(v As Integer)
        U8(&H79) : I32(v)
    End Sub

    Public Sub ColMetadata(cols As List(Of TdsType), names As List(Of String))
        U8(&H81) : U16(cols.Count)
        For i = 0 To cols.Count - 1
            ' Every column gets user type 0 and the same fixed flags, so nullability and the other
            ' column properties are not reported per column as SQL Server reports them.
            I32(0) : U16(&H9)
            cols(i).WriteTypeInfo(Me)
            BVarChar(names(i))
        Next
    End Sub

    Public Sub Row(cols As List(Of TdsType), values As Object())
        ' The row is made apart first, so a value that cannot be sent leaves no half row behind
        ' and its error reaches the client as an error token.
        Dim rw As New TdsWriter
        rw.U8(&HD1)
        For i = 0 To cols.Count - 1
            cols(i).WriteValue(rw, values(i))
        Next
        Bytes(rw.Ms.ToArray())
    End Sub

    Public Sub ReturnValue(ordinal As Integer, name As String, t As TdsType, value As Object)
        U8(&HAC) : U16(ordinal) : BVarChar(name) : U8(1) : I32(0) : U16(&H9)
        t.WriteTypeInfo(Me)
        t.WriteValue(Me, value)
    End Sub
End Class

' A TDS data type (TYPE_INFO), with reading and writing of its values.
Public Class TdsType
    Public Code As Integer
    Public Len As Integer
    Public Prec As Integer
    Public Scale As Integer
    Public Coll As Byte()

    Public ReadOnly Property Plp As Boolean
        Get
            Return Len = &HFFFF AndAlso (Code = &HE7 OrElse Code = &HA5 OrElse Code = &HA7 OrElse Code = &HEF OrElse Code = &HAD OrElse Code = &HAF)
        End Get
    End Property

    Public Sub New(code As Integer, Optional len As Integer = 0, Optional prec As Integer = 0, Optional scale As Integer = 0)
        Me.Code = code : Me.Len = len : Me.Prec = prec : Me.Scale = scale
    End Sub

    Public Shared Function NVarChar(Optional max As Boolean = False) As TdsType
        Return New TdsType(&HE7, If(max, &HFFFF, 8000))
    End Function

    ' The type that carries a .NET value type coming from MariaDB.
    Public Shared Function ForClr(t As Type, size As Long, prec As Integer, scale As Integer) As TdsType
        Select Case Type.GetTypeCode(t)
            Case TypeCode.Boolean : Return New TdsType(&H68, 1)
            Case TypeCode.Byte : Return New TdsType(&H26, 1)
            Case TypeCode.SByte, TypeCode.Int16 : Return New TdsType(&H26, 2)
            Case TypeCode.UInt16, TypeCode.Int32 : Return New TdsType(&H26, 4)
            Case TypeCode.UInt32, TypeCode.Int64, TypeCode.UInt64 : Return New TdsType(&H26, 8)
            Case TypeCode.Single : Return New TdsType(&H6D, 4)
            Case TypeCode.Double : Return New TdsType(&H6D, 8)
            Case TypeCode.Decimal
                If prec <= 0 OrElse prec > 38 Then prec = 38
                scale = Math.Max(0, Math.Min(scale, Math.Min(prec, 28)))
                Return New TdsType(&H6A, 17, prec, scale)
            Case TypeCode.DateTime : Return New TdsType(&H6F, 8)
        End Select
        If t Is GetType(Byte()) Then Return New TdsType(&HA5, If(size > 8000 OrElse size <= 0, &HFFFF, 8000))
        If t Is GetType(DateTimeOffset) Then Return New TdsType(&H6F, 8)
        Return NVarChar(size > 4000)
    End Function

    ' The type to send an output parameter back in, from the type the client declared.
    Public Function ForOutput() As TdsType
        Select Case Code
            Case &H26, &H68, &H6D
                Return New TdsType(Code, Len)
            Case &H6F, &H6E : Return New TdsType(Code, 8)
            Case &H38 : Return New TdsType(&H26, 4)
            Case &H30 : Return New TdsType(&H26, 1)
            Case &H34 : Return New TdsType(&H26, 2)
            Case &H7F : Return New TdsType(&H26, 8)
            Case &H32 : Return New TdsType(&H68, 1)
            Case &H3E : Return New TdsType(&H6D, 8)
            Case &H3B : Return New TdsType(&H6D, 4)
            Case &H3D, &H3A, &H28, &H2A, &H2B : Return New TdsType(&H6F, 8)
            Case &H6A, &H6C : Return New TdsType(&H6A, 17, If(Prec = 0, 38, Prec), Scale)
            Case &HA5, &HAD, &H22 : Return New TdsType(&HA5, If(Plp OrElse Code = &H22, &HFFFF, 8000))
        End Select
        Return NVarChar(Plp OrElse Code = &H23 OrElse Code = &H63)
    End Function

    Public Sub WriteTypeInfo(w As TdsWriter)
        w.U8(Code)
        Select Case Code
            Case &H26, &H68, &H6D, &H6F, &H6E : w.U8(Len)
            Case &H6A, &H6C : w.U8(Len) : w.U8(Prec) : w.U8(Scale)
            Case &HE7 : w.U16(Len) : w.Bytes(Collation)
            Case &HA5 : w.U16(Len)
        End Select
    End Sub

    Public Sub WriteValue(w As TdsWriter, v As Object)
        If v Is Nothing OrElse TypeOf v Is DBNull Then
            Select Case Code
                Case &HE7, &HA5
                    If Plp Then w.I64(-1) Else w.U16(&HFFFF)
                Case Else : w.U8(0)
            End Select
            Return
        End If
        Select Case Code
            Case &H26
                Dim n = Convert.ToInt64(v)
                w.U8(Len)
                Select Case Len
                    Case 1 : w.U8(CInt(n And 255))
                    Case 2 : w.U16(CInt(n And &HFFFF))
                    Case 4 : w.I32(CInt(n))
                    Case Else : w.I64(n)
                End Select
            Case &H68
                w.U8(1) : w.U8(If(Convert.ToBoolean(v), 1, 0))
            Case &H6D
                If Len = 4 Then
                    w.U8(4) : w.Bytes(BitConverter.GetBytes(Convert.ToSingle(v)))
                Else
                    w.U8(8) : w.Bytes(BitConverter.GetBytes(Convert.ToDouble(v)))
                End If
            Case &H6E
                Dim m = CLng(Decimal.Round(Convert.ToDecimal(v) * 10000D))
                w.U8(8) : w.I32(CInt(m >> 32)) : w.I32(CInt(m And &HFFFFFFFFL))
            Case &H6A, &H6C
                Dim d = Convert.ToDecimal(v)
                Dim bits = Decimal.GetBits(d)
                Dim mant = New BigInteger(bits(0) And &HFFFFFFFFL) + (New BigInteger(bits(1) And &HFFFFFFFFL) << 32) + (New BigInteger(bits(2) And &HFFFFFFFFL) << 64)
                Dim sc = (bits(3) >> 16) And 255
                If sc < Scale Then mant *= BigInteger.Pow(10, Scale - sc)
                If sc > Scale Then mant = BigInteger.Divide(mant + BigInteger.Pow(10, sc - Scale) / 2, BigInteger.Pow(10, sc - Scale))
                Dim raw = mant.ToByteArray()
                Dim b(15) As Byte
                Buffer.BlockCopy(raw, 0, b, 0, Math.Min(16, raw.Length))
                w.U8(17) : w.U8(If(d < 0, 0, 1)) : w.Bytes(b)
            Case &H6F
                Dim dt As DateTime = If(TypeOf v Is DateTimeOffset, CType(v, DateTimeOffset).DateTime, Convert.ToDateTime(v))
                If dt.Year < 1753 Then w.U8(0) : Return ' MariaDB's zero date: SQL Server's datetime has no such value
                Dim days = CInt((dt.Date - New DateTime(1900, 1, 1)).TotalDays)
                Dim ticks = CLng(Math.Round(dt.TimeOfDay.Ticks / 10000.0 * 0.3))
                ' A time that rounds up to the next day is held at the day's last tick. For
                ' 23:59:59.999, 86399999 ms times 0.3 rounds to 25920000 and is cut to 25919999.
                ' SQL Server's datetime rolls that value over to midnight of the next day.
                If ticks >= 25920000 Then ticks = 25919999
                w.U8(8) : w.I32(days) : w.I32(CInt(ticks))
            Case &HA5
                Dim b As Byte() = If(TypeOf v Is Byte(), CType(v, Byte()), Encoding.UTF8.GetBytes(v.ToString()))
                If Plp Then
                    w.I64(b.Length)
                    If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
                    w.I32(0)
                Else
                    w.U16(b.Length) : w.Bytes(b)
                End If
            Case Else ' NVARCHAR
                Dim s As String
                If TypeOf v Is DateTime Then
                    s = CDate(v).ToString("yyyy-MM-dd HH:mm:ss.fff")
                ElseIf TypeOf v Is Byte() Then
                    s = Encoding.UTF8.GetString(CType(v, Byte()))
                Else
                    s = Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
                End If
                Dim b = Encoding.Unicode.GetBytes(s)
                If Plp Then
                    w.I64(b.Length)
                    If b.Length > 0 Then w.I32(b.Length) : w.Bytes(b)
                    w.I32(0)
                Else
                    If b.Length > 8000 Then b = b.Take(8000).ToArray()
                    w.U16(b.Length) : w.Bytes(b)
                End If
        End Select
    End Sub

    ' TYPE_INFO of an RPC parameter.
    Public Shared Function Read(r As TdsReader) As TdsType
        Dim t As New TdsType(r.U8())
        Select Case t.Code
            Case &H30, &H32 : t.Len = 1
            Case &H34 : t.Len = 2
            Case &H38, &H3B, &H3A, &H7A : t.Len = 4
            Case &H3E, &H3D, &H3C, &H7F : t.Len = 8
            Case &H28 : t.Len = 3
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24 : t.Len = r.U8()
            Case &H6A, &H6C : t.Len = r.U8() : t.Prec = r.U8() : t.Scale = r.U8()
            Case &H29, &H2A, &H2B : t.Scale = r.U8()
            Case &HA7, &HAF, &HE7, &HEF : t.Len = r.U16() : t.Coll = r.Bytes(5)
            Case &HA5, &HAD : t.Len = r.U16()
            Case &H23, &H63 : t.Len = r.I32() : t.Coll = r.Bytes(5)
            Case &H22 : t.Len = r.I32()
            Case &H62 : t.Len = r.I32()
            Case &HF1 : If r.U8() <> 0 Then r.BVarChar() : r.BVarChar() : r.UsVarChar()
            Case Else : Throw New NotSupportedException("TDS type 0x" & t.Code.ToString("X2"))
        End Select
        Return t
    End Function

    Private Function Chars(b As Byte()) As String
        If Code = &HE7 OrElse Code = &HEF OrElse Code = &H63 OrElse Code = &HF1 Then Return Encoding.Unicode.GetString(b)
        ' Non-Unicode text is always decoded with the server's code page and ignores the collation
        ' the parameter carries in Coll, which SQL Server honours.
        Return AnsiEncoding.GetString(b)
    End Function

    Private Shared Function IntLE(b As Byte(), start As Integer, n As Integer) As Long
        Dim v As Long = 0
        For i = n - 1 To 0 Step -1
            v = (v << 8) Or b(start + i)
        Next
        Return v
    End Function

    ' A parameter value; DBNull for NULL.
    Public Function ReadValue(r As TdsReader) As Object
        Select Case Code
            Case &H30 : Return CInt(r.U8())
            Case &H32 : Return r.U8() <> 0
            Case &H34 : Return CShort(r.U16() - If(r.Buf(r.Pos - 1) >= 128, 65536, 0))
            Case &H38 : Return r.I32()
            Case &H7F : Return CLng(r.U64())
            Case &H3B : Return BitConverter.ToSingle(r.Bytes(4), 0)
            Case &H3E : Return BitConverter.ToDouble(r.Bytes(8), 0)
            Case &H3D, &H3A, &H3C, &H7A : Return Fixed(r.Bytes(Len), Code)
            Case &H26, &H68, &H6D, &H6F, &H6E, &H24, &H6A, &H6C, &H28, &H29, &H2A, &H2B
                Dim n = r.U8()
                If n = 0 Then Return DBNull.Value
                Dim b = r.Bytes(n)
                Select Case Code
                    Case &H26
                        Select Case n
                            Case 1 : Return CInt(b(0))
                            Case 2 : Return CInt(BitConverter.ToInt16(b, 0))
                            Case 4 : Return BitConverter.ToInt32(b, 0)
                            Case Else : Return BitConverter.ToInt64(b, 0)
                        End Select
                    Case &H68 : Return b(0) <> 0
                    Case &H6D : Return If(n = 4, CDbl(BitConverter.ToSingle(b, 0)), BitConverter.ToDouble(b, 0))
                    Case &H6F : Return Fixed(b, If(n = 4, &H3A, &H3D))
                    Case &H6E : Return Fixed(b, If(n = 4, &H7A, &H3C))
                    Case &H24 : Return New Guid(b).ToString()
                    Case &H6A, &H6C
                        Dim m As New BigInteger(b.Skip(1).Concat(New Byte() {0}).ToArray())
                        Dim d = CDec(m) / CDec(BigInteger.Pow(10, Scale))
                        Return If(b(0) = 0, -d, d)
                    Case &H28 : Return New DateTime(1, 1, 1).AddDays(IntLE(b, 0, 3))
                    Case &H29 : Return New DateTime(1900, 1, 1).Add(New TimeSpan(IntLE(b, 0, n) * CLng(Math.Pow(10, 7 - Scale))))
                    Case Else
                        Dim timeLen = If(Code = &H2B, n - 5, n - 3)
                        Dim dt = New DateTime(1, 1, 1).AddDays(IntLE(b, timeLen, 3)).AddTicks(IntLE(b, 0, timeLen) * CLng(Math.Pow(10, 7 - Scale)))
                        If Code = &H2B Then dt = dt.AddMinutes(CShort(IntLE(b, n - 2, 2)))
                        Return dt
                End Select
            Case &HA7, &HAF, &HE7, &HEF, &HA5, &HAD
                Dim b As Byte()
                If Plp Then
                    If r.U64() = ULong.MaxValue Then Return DBNull.Value
                    Dim ms As New MemoryStream
                    Do
                        Dim cl = r.I32()
                        If cl = 0 Then Exit Do
                        ms.Write(r.Bytes(cl), 0, cl)
                    Loop
                    b = ms.ToArray()
                Else
                    Dim n = r.U16()
                    If n = &HFFFF Then Return DBNull.Value
                    b = r.Bytes(n)
                End If
                If Code = &HA5 OrElse Code = &HAD Then Return b
                Return Chars(b)
            Case &H23, &H63, &H22, &H62
                Dim n = r.I32()
                If n = -1 Then Return DBNull.Value
                Dim b = r.Bytes(n)
                If Code = &H22 Then Return b
                ' A parameter of type 0x62 comes back as NULL whatever its bytes are, unlike SQL
                ' Server, which keeps its value.
                If Code = &H62 Then Return DBNull.Value
                Return Chars(b)
            Case &HF1
                If r.U64() = ULong.MaxValue Then Return DBNull.Value
                Dim ms As New MemoryStream
                Do
                    Dim cl = r.I32()
                    If cl = 0 Then Exit Do
                    ms.Write(r.Bytes(cl), 0, cl)
                Loop
                Return Encoding.Unicode.GetString(ms.ToArray())
        End Select
        Throw New NotSupportedException("TDS type 0x" & Code.ToString("X2"))
    End Function

    Private Shared Function Fixed(b As Byte(), code As Integer) As Object
        Select Case code
            Case &H3D
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToInt32(b, 0)).AddMilliseconds(Math.Round(BitConverter.ToUInt32(b, 4) * 10 / 3.0))
            Case &H3A
                Return New DateTime(1900, 1, 1).AddDays(BitConverter.ToUInt16(b, 0)).AddMinutes(BitConverter.ToUInt16(b, 2))
            Case &H3C
                Return CDec((CLng(BitConverter.ToInt32(b, 0)) << 32) Or BitConverter.ToUInt32(b, 4)) / 10000D
            Case Else
                Return CDec(BitConverter.ToInt32(b, 0)) / 10000D
        End Select
    End Function
End Class
