' Stand-in for Microsoft SQL Server: TDS 7.4 packets, tokens and value codecs, as far as SqlClient uses them.
Imports System.IO
Imports System.Numerics
Imports System.Text

Namespace SqlServer

    Public Module TdsConst
        Public Const PktBatch As Byte = 1, PktRpc As Byte = 3, PktReply As Byte = 4, PktAttention As Byte = 6, PktTm As Byte = 14, PktLogin7 As Byte = 16, PktPrelogin As Byte = 18
        Public Const TokColMetadata As Byte = &H81, TokRow As Byte = &HD1, TokDone As Byte = &HFD, TokDoneProc As Byte = &HFE, TokDoneInProc As Byte = &HFF
        Public Const TokError As Byte = &HAA, TokInfo As Byte = &HAB, TokLoginAck As Byte = &HAD, TokEnvChange As Byte = &HE3, TokReturnStatus As Byte = &H79, TokReturnValue As Byte = &HAC
        Public Const DoneMore As UShort = 1, DoneError As UShort = 2, DoneCount As UShort = &H10, DoneAttn As UShort = &H20
        Public Const CmdSelect As UShort = &HC1, CmdInsert As UShort = &HC3, CmdDelete As UShort = &HC4, CmdUpdate As UShort = &HC5
        ''' <summary>Czech_CI_AS: LCID 0x405, case-insensitive, sort id 0.</summary>
        Public ReadOnly Collation As Byte() = {&H5, &H4, &HD0, &H0, &H0}
        Public ReadOnly BaseDate As New DateTime(1900, 1, 1)
    End Module

    ''' <summary>Reads and writes whole TDS messages (one or more packets).</summary>
    Public Class TdsStream
        Private ReadOnly s As Stream
        Public PacketSize As Integer = 4096
        Public LastStatus As Byte

        Public Sub New(s As Stream)
            Me.s = s
        End Sub

        Private Function ReadExact(n As Integer) As Byte()
            Dim buf(n - 1) As Byte
            Dim got = 0
            While got < n
                Dim r = s.Read(buf, got, n - got)
                If r <= 0 Then Return Nothing
                got += r
            End While
            Return buf
        End Function

        ''' <summary>The next message: its packet type and payload, or Nothing when the client has gone.</summary>
        Public Function ReadMessage(ByRef type As Byte) As Byte()
            Dim ms As New MemoryStream()
            Dim first = True
            Do
                Dim h = ReadExact(8)
                If h Is Nothing Then Return Nothing
                type = h(0)
                If first Then LastStatus = h(1) : first = False
                Dim len = (CInt(h(2)) << 8) Or h(3)
                If len < 8 Then Return Nothing
                Dim body = ReadExact(len - 8)
                If body Is Nothing Then Return Nothing
                ms.Write(body, 0, body.Length)
                If (h(1) And 1) <> 0 Then Exit Do
            Loop
            Return ms.ToArray()
        End Function

        ''' <summary>One packet of a reply that goes on (not the last one).</summary>
        Public Sub WritePacket(type As Byte, data As Byte())
            Dim pkt(data.Length + 7) As Byte
            pkt(0) = type
            pkt(2) = CByte((data.Length + 8) >> 8) : pkt(3) = CByte((data.Length + 8) And &HFF)
            pkt(6) = 1
            Buffer.BlockCopy(data, 0, pkt, 8, data.Length)
            s.Write(pkt, 0, pkt.Length)
            s.Flush()
        End Sub

        Public Sub WriteMessage(type As Byte, data As Byte())
            Dim max = PacketSize - 8
            Dim pos = 0
            Dim id As Byte = 1
            Do
                Dim n = Math.Min(max, data.Length - pos)
                Dim last = pos + n >= data.Length
                Dim pkt(n + 7) As Byte
                pkt(0) = type : pkt(1) = CByte(If(last, 1, 0))
                pkt(2) = CByte((n + 8) >> 8) : pkt(3) = CByte((n + 8) And &HFF)
                pkt(6) = id : id = CByte((id + 1) And &HFF)
                Buffer.BlockCopy(data, pos, pkt, 8, n)
                s.Write(pkt, 0, pkt.Length)
                pos += n
                If last Then Exit Do
            Loop
            s.Flush()
        End Sub
    End Class

    ''' <summary>Builds a reply out of tokens.</summary>
    Public Class TokenWriter
        Public ReadOnly Buf As New MemoryStream()
        Private lastDoneStatusPos As Long = -1

        Public Sub B(v As Byte)
            Buf.WriteByte(v)
        End Sub
        Public Sub U16(v As Integer)
            Buf.WriteByte(CByte(v And &HFF)) : Buf.WriteByte(CByte((v >> 8) And &HFF))
        End Sub
        Public Sub I32(v As Integer)
            Bytes(BitConverter.GetBytes(v))
        End Sub
        Public Sub I64(v As Long)
            Bytes(BitConverter.GetBytes(v))
        End Sub
        Public Sub Bytes(b As Byte())
            Buf.Write(b, 0, b.Length)
        End Sub
        Public Sub BVarChar(s As String)
            s = If(s, "")
            B(CByte(s.Length)) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub
        Public Sub UsVarChar(s As String)
            s = If(s, "")
            U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
        End Sub

        ''' <summary>A token whose body starts with a 2-byte length.</summary>
        Private Sub WithLength(token As Byte, body As Action(Of TokenWriter))
            Dim t As New TokenWriter()
            body(t)
            B(token) : U16(CInt(t.Buf.Length)) : Bytes(t.Buf.ToArray())
        End Sub

        Public Sub EnvChange(kind As Byte, newValue As String, oldValue As String)
            WithLength(TokEnvChange, Sub(t)
                                         t.B(kind) : t.BVarChar(newValue) : t.BVarChar(oldValue)
                                     End Sub)
        End Sub

        Public Sub EnvChangeBytes(kind As Byte, newValue As Byte(), oldValue As Byte())
            WithLength(TokEnvChange, Sub(t)
                                         t.B(kind)
                                         t.B(CByte(If(newValue Is Nothing, 0, newValue.Length))) : If newValue IsNot Nothing Then t.Bytes(newValue)
                                         t.B(CByte(If(oldValue Is Nothing, 0, oldValue.Length))) : If oldValue IsNot Nothing Then t.Bytes(oldValue)
                                     End Sub)
        End Sub

        Public Sub Message(token As Byte, number As Integer, state As Byte, cls As Byte, text As String, server As String, Optional proc As String = "", Optional line As Integer = 1)
            WithLength(token, Sub(t)
                                  t.I32(number) : t.B(state) : t.B(cls) : t.UsVarChar(text) : t.BVarChar(server) : t.BVarChar(proc) : t.I32(line)
                              End Sub)
        End Sub

        ''' <summary>
        ''' The version argument is ignored; every login acknowledgement carries the same fixed
        ''' interface and program version bytes. A real SQL Server reports the version it actually
        ''' runs and negotiated.
        ''' </summary>
        Public Sub LoginAck(version As Integer)
            WithLength(TokLoginAck, Sub(t)
                                        t.B(1) : t.Bytes({&H74, 0, 0, 4})
                                        t.BVarChar("Microsoft SQL Server")
                                        t.Bytes({15, 0, CByte(2000 >> 8), CByte(2000 And &HFF)})
                                    End Sub)
        End Sub

        Public Sub Done(token As Byte, status As UShort, curCmd As UShort, count As Long)
            B(token)
            lastDoneStatusPos = Buf.Position
            U16(status) : U16(curCmd) : I64(count)
        End Sub

        ''' <summary>Clears the MORE bit of the last DONE written (the end of a reply).</summary>
        Public Sub EndLastDone()
            If lastDoneStatusPos < 0 Then Return
            Dim p = Buf.Position
            Buf.Position = lastDoneStatusPos
            Dim lo = Buf.ReadByte()
            Buf.Position = lastDoneStatusPos
            Buf.WriteByte(CByte(lo And Not DoneMore))
            Buf.Position = p
        End Sub

        Public ReadOnly Property HasDone As Boolean
            Get
                Return lastDoneStatusPos >= 0
            End Get
        End Property

        Public Sub ReturnStatus(v As Integer)
            B(TokReturnStatus) : I32(v)
        End Sub

        Public Sub ColMetadata(names As IList(Of String), types As IList(Of SqlType))
            B(TokColMetadata) : U16(names.Count)
            For i = 0 To names.Count - 1
                ' Every column gets user type 0 and the nullable flag, whatever its values are. A
                ' real SQL Server reports each column's own nullability and flags.
                I32(0) : U16(1) ' user type, flags: nullable
                TypeInfo(types(i))
                BVarChar(names(i))
            Next
        End Sub

        Public Sub Row(types As IList(Of SqlType), values As IList(Of Object))
            B(TokRow)
            For i = 0 To types.Count - 1
                Value(types(i), values(i))
            Next
        End Sub

        Public Sub ReturnValue(ordinal As Integer, name As String, type As SqlType, value As Object)
            B(TokReturnValue) : U16(ordinal) : BVarChar(name) : B(1) : I32(0) : U16(1)
            TypeInfo(type) : Me.Value(type, value)
        End Sub

        Public Sub TypeInfo(t As SqlType)
            Select Case t.Kind
                Case TypeKind.Int : B(&H26) : B(CByte(t.Size))
                Case TypeKind.Bit : B(&H68) : B(1)
                Case TypeKind.DateTime : B(&H6F) : B(8)
                Case TypeKind.Money : B(&H6E) : B(8)
                ' Every decimal column is declared with the 17-byte maximum length whatever its
                ' precision, and Value always sends 17 bytes. A real SQL Server uses 5, 9, 13 or
                ' 17 bytes depending on the precision.
                Case TypeKind.Decimal : B(&H6A) : B(17) : B(t.Precision) : B(t.Scale)
                Case TypeKind.Float : B(&H6D) : B(8)
                ' Every nvarchar column reports the one fixed collation from TdsConst. A real SQL
                ' Server sends the collation of the column or database.
                Case TypeKind.NVarChar : B(&HE7) : U16(If(t.Size < 0, &HFFFF, t.Size * 2)) : Bytes(Collation)
                Case TypeKind.VarBinary : B(&HA5) : U16(&HFFFF)
                Case TypeKind.Guid : B(&H24) : B(16)
            End Select
        End Sub

        Public Sub Value(t As SqlType, v As Object)
            v = t.Convert(v)
            Dim isNull = v Is Nothing
            Select Case t.Kind
                Case TypeKind.Int
                    If isNull Then B(0) : Return
                    B(CByte(t.Size))
                    Dim l = CLng(v)
                    For i = 0 To t.Size - 1
                        B(CByte((l >> (8 * i)) And &HFF))
                    Next
                Case TypeKind.Bit
                    If isNull Then B(0) : Return
                    B(1) : B(CByte(If(CBool(v), 1, 0)))
                Case TypeKind.DateTime
                    If isNull Then B(0) : Return
                    Dim d = CDate(v)
                    ' Dates before 1753 are silently raised to 1753-01-01. A real SQL Server never
                    ' holds such a datetime and rejects the conversion instead.
                    If d < New DateTime(1753, 1, 1) Then d = New DateTime(1753, 1, 1)
                    Dim days = CInt(Math.Floor((d.Date - BaseDate).TotalDays))
                    Dim ticks = CInt(Math.Round(d.TimeOfDay.TotalMilliseconds * 0.3))
                    B(8) : I32(days) : I32(ticks)
                Case TypeKind.Money
                    If isNull Then B(0) : Return
                    Dim m = CLng(Decimal.Round(CDec(v) * 10000D))
                    B(8) : I32(CInt(m >> 32)) : I32(CInt((m << 32) >> 32))
                Case TypeKind.Decimal
                    If isNull Then B(0) : Return
                    Dim d = Decimal.Round(CDec(v), t.Scale)
                    Dim unscaled = New BigInteger(Decimal.Truncate(d * CDec(Math.Pow(10, t.Scale))))
                    B(17) : B(CByte(If(unscaled.Sign < 0, 0, 1)))
                    Dim mag = BigInteger.Abs(unscaled).ToByteArray()
                    Dim b16(15) As Byte
                    Buffer.BlockCopy(mag, 0, b16, 0, Math.Min(16, mag.Length))
                    Bytes(b16)
                Case TypeKind.Float
                    If isNull Then B(0) : Return
                    B(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
                Case TypeKind.NVarChar
                    Dim data = If(isNull, Nothing, Encoding.Unicode.GetBytes(CStr(v)))
                    If t.Size < 0 Then
                        Plp(data)
                    ElseIf isNull Then
                        U16(&HFFFF)
                    Else
                        U16(data.Length) : Bytes(data)
                    End If
                Case TypeKind.VarBinary
                    Plp(If(isNull, Nothing, CType(v, Byte())))
                Case TypeKind.Guid
                    If isNull Then B(0) : Return
                    B(16) : Bytes(CType(v, Guid).ToByteArray())
            End Select
        End Sub

        Private Sub Plp(data As Byte())
            If data Is Nothing Then I64(-1) : Return
            I64(data.Length)
            If data.Length > 0 Then I32(data.Length) : Bytes(data)
            I32(0)
        End Sub
    End Class

    ''' <summary>An RPC parameter as received.</summary>
    Public Class RpcParam
        Public Name As String
        Public IsOutput As Boolean
        Public Type As SqlType
        Public Value As Object
    End Class

    ''' <summary>Reads the payload of a client message.</summary>
    Public Class PayloadReader
        Public ReadOnly Data As Byte()
        Public Pos As Integer

        Public Sub New(data As Byte())
            Me.Data = data
        End Sub

        Public ReadOnly Property AtEnd As Boolean
            Get
                Return Pos >= Data.Length
            End Get
        End Property
        Public Function B() As Byte
            Pos += 1 : Return Data(Pos - 1)
        End Function
        Public Function U16() As Integer
            Pos += 2 : Return Data(Pos - 2) Or (CInt(Data(Pos - 1)) << 8)
        End Function
        Public Function I32() As Integer
            Pos += 4 : Return BitConverter.ToInt32(Data, Pos - 4)
        End Function
        Public Function I64() As Long
            Pos += 8 : Return BitConverter.ToInt64(Data, Pos - 8)
        End Function
        Public Function Take(n As Integer) As Byte()
            Dim r(n - 1) As Byte
            Buffer.BlockCopy(Data, Pos, r, 0, n) : Pos += n : Return r
        End Function
        Public Function Unicode(chars As Integer) As String
            Pos += chars * 2 : Return Encoding.Unicode.GetString(Data, Pos - chars * 2, chars * 2)
        End Function
        Public Function BVarChar() As String
            Return Unicode(B())
        End Function

        ''' <summary>Skips ALL_HEADERS (TDS 7.2+) at the start of a batch, RPC or TM request.</summary>
        Public Sub SkipAllHeaders()
            If Data.Length < 4 Then Return
            Dim total = BitConverter.ToInt32(Data, Pos)
            If total >= 4 AndAlso total <= Data.Length Then Pos += total
        End Sub

        ''' <summary>One RPC parameter: name, status, TYPE_INFO and value.</summary>
        Public Function Param() As RpcParam
            Dim p As New RpcParam With {.Name = BVarChar()}
            p.IsOutput = (B() And 1) <> 0
            Dim tt = B()
            Select Case tt
                Case &H30 : p.Type = New SqlType(TypeKind.Int, 1) : p.Value = B()
                Case &H34 : p.Type = New SqlType(TypeKind.Int, 2) : p.Value = BitConverter.ToInt16(Take(2), 0)
                Case &H38 : p.Type = New SqlType(TypeKind.Int, 4) : p.Value = I32()
                Case &H7F : p.Type = New SqlType(TypeKind.Int, 8) : p.Value = I64()
                Case &H32 : p.Type = New SqlType(TypeKind.Bit, 1) : p.Value = B() <> 0
                Case &H3E : p.Type = New SqlType(TypeKind.Float, 8) : p.Value = BitConverter.ToDouble(Take(8), 0)
                Case &H3B : p.Type = New SqlType(TypeKind.Float, 8) : p.Value = CDbl(BitConverter.ToSingle(Take(4), 0))
                Case &H3D : p.Type = New SqlType(TypeKind.DateTime, 8) : p.Value = ReadDateTime(8)
                Case &H3A : p.Type = New SqlType(TypeKind.DateTime, 8) : p.Value = ReadDateTime(4)
                Case &H3C : p.Type = New SqlType(TypeKind.Money, 8) : p.Value = ReadMoney(8)
                Case &H7A : p.Type = New SqlType(TypeKind.Money, 8) : p.Value = ReadMoney(4)
                Case &H1F : p.Type = New SqlType(TypeKind.Int, 4)
                Case &H26, &H68, &H6D, &H6E, &H6F, &H24
                    Dim max = B()
                    Dim len = B()
                    Select Case tt
                        Case &H26
                            p.Type = New SqlType(TypeKind.Int, max)
                            If len = 1 Then p.Value = B() Else If len = 2 Then p.Value = BitConverter.ToInt16(Take(2), 0) Else If len = 4 Then p.Value = I32() Else If len = 8 Then p.Value = I64()
                        Case &H68 : p.Type = New SqlType(TypeKind.Bit, 1) : If len > 0 Then p.Value = B() <> 0
                        Case &H6D
                            p.Type = New SqlType(TypeKind.Float, 8)
                            If len = 8 Then p.Value = BitConverter.ToDouble(Take(8), 0) Else If len = 4 Then p.Value = CDbl(BitConverter.ToSingle(Take(4), 0))
                        Case &H6E : p.Type = New SqlType(TypeKind.Money, 8) : If len > 0 Then p.Value = ReadMoney(len)
                        Case &H6F : p.Type = New SqlType(TypeKind.DateTime, 8) : If len > 0 Then p.Value = ReadDateTime(len)
                        Case &H24 : p.Type = New SqlType(TypeKind.Guid, 16) : If len = 16 Then p.Value = New Guid(Take(16))
                    End Select
                Case &H6A, &H6C
                    B()
                    Dim prec = B(), scale = B()
                    p.Type = New SqlType(TypeKind.Decimal, 17, prec, scale)
                    Dim len = B()
                    If len > 0 Then
                        Dim sign = B()
                        Dim mag = Take(len - 1)
                        Dim big = New BigInteger(mag.Concat({CByte(0)}).ToArray())
                        Dim d = CDec(big) / CDec(Math.Pow(10, scale))
                        p.Value = If(sign = 0, -d, d)
                    End If
                Case &H28
                    p.Type = New SqlType(TypeKind.DateTime, 8)
                    If B() = 3 Then p.Value = ReadDate()
                Case &H29, &H2A, &H2B
                    Dim scale = B()
                    p.Type = New SqlType(TypeKind.DateTime, 8)
                    Dim len = B()
                    If len > 0 Then
                        Dim tlen = If(scale <= 2, 3, If(scale <= 4, 4, 5))
                        Dim tb = Take(tlen)
                        Dim units As Long = 0
                        For i = tlen - 1 To 0 Step -1
                            units = (units << 8) Or tb(i)
                        Next
                        Dim time = TimeSpan.FromTicks(CLng(units * Math.Pow(10, 7 - scale)))
                        If tt = &H29 Then
                            p.Value = BaseDate + time
                        Else
                            p.Value = ReadDate() + time
                            ' Datetimeoffset becomes a plain DateTime: the offset minutes are
                            ' added to the date and time and then dropped. A real SQL Server keeps
                            ' the value with its offset.
                            If tt = &H2B Then p.Value = CDate(p.Value).AddMinutes(BitConverter.ToInt16(Take(2), 0))
                        End If
                    End If
                Case &HE7, &HEF, &HA7, &HAF, &HA5, &HAD
                    Dim max = U16()
                    Dim isChar = tt <> &HA5 AndAlso tt <> &HAD
                    ' The five collation bytes are skipped, so varchar and text parameters are
                    ' always decoded with AnsiEncoding (code page 1250, or 28591 as a fallback). A
                    ' real SQL Server decodes them with the code page of the collation the client
                    ' sent.
                    If isChar Then Take(5)
                    Dim raw As Byte()
                    If max = &HFFFF Then
                        raw = ReadPlp()
                    Else
                        Dim len = U16()
                        raw = If(len = &HFFFF, Nothing, Take(len))
                    End If
                    If isChar Then
                        p.Type = New SqlType(TypeKind.NVarChar, If(max = &HFFFF, -1, If(tt = &HE7 OrElse tt = &HEF, max \ 2, max)))
                        If raw IsNot Nothing Then p.Value = If(tt = &HE7 OrElse tt = &HEF, Encoding.Unicode.GetString(raw), AnsiEncoding.GetString(raw))
                    Else
                        p.Type = New SqlType(TypeKind.VarBinary, -1)
                        p.Value = raw
                    End If
                Case &H23, &H63, &H22
                    I32()
                    If tt <> &H22 Then Take(5)
                    Dim len = I32()
                    Dim raw = If(len < 0, Nothing, Take(len))
                    If tt = &H22 Then
                        p.Type = New SqlType(TypeKind.VarBinary, -1) : p.Value = raw
                    Else
                        p.Type = New SqlType(TypeKind.NVarChar, -1)
                        If raw IsNot Nothing Then p.Value = If(tt = &H63, Encoding.Unicode.GetString(raw), AnsiEncoding.GetString(raw))
                    End If
                Case Else
                    ' Parameter types not listed above, such as table-valued or sql_variant
                    ' parameters, end the request with an exception here. A real SQL Server
                    ' accepts them.
                    Throw New NotSupportedException("TDS type 0x" & tt.ToString("X2") & " of parameter " & p.Name & " is not served by the stand-in.")
            End Select
            Return p
        End Function

        Public Shared ReadOnly Property AnsiEncoding As Encoding
            Get
                Try
                    Return Encoding.GetEncoding(1250)
                Catch
                    Return Encoding.GetEncoding(28591)
                End Try
            End Get
        End Property

        Private Function ReadDate() As DateTime
            Dim b3 = Take(3)
            Return New DateTime(1, 1, 1).AddDays(b3(0) Or (CInt(b3(1)) << 8) Or (CInt(b3(2)) << 16))
        End Function

        Private Function ReadDateTime(len As Integer) As DateTime
            If len = 4 Then
                Dim days = U16(), mins = U16()
                Return BaseDate.AddDays(days).AddMinutes(mins)
            End If
            Dim d = I32(), ticks = I32()
            Return BaseDate.AddDays(d).AddMilliseconds(Math.Round(ticks * 10.0 / 3.0))
        End Function

        Private Function ReadMoney(len As Integer) As Decimal
            If len = 4 Then Return I32() / 10000D
            Dim hi = CLng(I32()), lo = CLng(CUInt(I32() And &HFFFFFFFFL))
            Return ((hi << 32) Or lo) / 10000D
        End Function

        Private Function ReadPlp() As Byte()
            Dim total = I64()
            If total = -1 Then Return Nothing
            Dim ms As New MemoryStream()
            Do
                Dim n = I32()
                If n = 0 Then Exit Do
                ms.Write(Data, Pos, n) : Pos += n
            Loop
            Return ms.ToArray()
        End Function
    End Class

End Namespace
