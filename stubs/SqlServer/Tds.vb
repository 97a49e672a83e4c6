' Stand-in for Microsoft SQL Server used only for running and testing this project.
' TDS packet framing and token writing (MS-TDS), just what System.Data.SqlClient needs.

Public Class TdsMessage
    Public Type As Byte
    Public Status As Byte
    Public Data As Byte()
End Class

Public Module TdsConst
    Public Const PKT_SQLBATCH As Byte = &H1
    Public Const PKT_RPC As Byte = &H3
    Public Const PKT_REPLY As Byte = &H4
    Public Const PKT_ATTENTION As Byte = &H6
    Public Const PKT_TRANSMGR As Byte = &HE
    Public Const PKT_LOGIN7 As Byte = &H10
    Public Const PKT_PRELOGIN As Byte = &H12

    Public Const DONE_FINAL As UShort = &H0
    Public Const DONE_MORE As UShort = &H1
    Public Const DONE_ERROR As UShort = &H2
    Public Const DONE_COUNT As UShort = &H10
    Public Const DONE_ATTN As UShort = &H20

    Public Const CMD_SELECT As UShort = &HC1
    Public Const CMD_INSERT As UShort = &HC3
    Public Const CMD_DELETE As UShort = &HC4
    Public Const CMD_UPDATE As UShort = &HC5

    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, flags ignore case / kana / width, sort id 52
    Public ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
End Module

Public Class TdsReader
    Private ReadOnly _s As Stream
    Public Sub New(s As Stream)
        _s = s
    End Sub

    Private Function ReadExact(buf As Byte(), off As Integer, count As Integer) As Boolean
        While count > 0
            Dim n = _s.Read(buf, off, count)
            If n <= 0 Then Return False
            off += n : count -= n
        End While
        Return True
    End Function

    ''' Reads packets until end-of-message and returns the reassembled message (Nothing at EOF).
    Public Function ReadMessage() As TdsMessage
        Dim ms As New MemoryStream()
        Dim msg As New TdsMessage()
        Dim first = True
        Dim hdr(7) As Byte
        Do
            If Not ReadExact(hdr, 0, 8) Then Return Nothing
            Dim len = (CInt(hdr(2)) << 8) Or hdr(3)
            If len < 8 Then Return Nothing
            Dim body(len - 9) As Byte
            If len > 8 AndAlso Not ReadExact(body, 0, len - 8) Then Return Nothing
            If first Then
                msg.Type = hdr(0) : msg.Status = hdr(1) : first = False
            End If
            ms.Write(body, 0, len - 8)
            If (hdr(1) And 1) <> 0 Then Exit Do
        Loop
        msg.Data = ms.ToArray()
        Return msg
    End Function
End Class

''' Builds a response token stream and sends it split into packets.
Public Class TdsWriter
    Public Buf As New MemoryStream()
    Public PacketSize As Integer = 4096
    ''' <summary>
    ''' Every reply packet carries this one fixed SPID unless the caller sets another, whereas SQL
    ''' Server gives each session its own SPID.
    ''' </summary>
    Public Spid As Integer = 51

    Public Sub U8(b As Integer)
        Buf.WriteByte(CByte(b And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub
    Public Sub U16BE(v As Integer)
        U8(v >> 8) : U8(v)
    End Sub
    Public Sub I32(v As Integer)
        Buf.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub U32(v As UInteger)
        Buf.Write(BitConverter.GetBytes(v), 0, 4)
    End Sub
    Public Sub I64(v As Long)
        Buf.Write(BitConverter.GetBytes(v), 0, 8)
    End Sub
    Public Sub Bytes(b As Byte())
        Buf.Write(b, 0, b.Length)
    End Sub
    Public Sub BVarChar(s As String)
        If s Is Nothing Then s = ""
        U8(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    Public Sub USVarChar(s As String)
        If s Is Nothing Then s = ""
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' ---- tokens ----
    Public Sub Done(token As Byte, status As Integer, curCmd As Integer, count As Long)
        U8(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Public Sub EnvChangeString(type As Integer, newV As String, oldV As String)
        Dim body As New MemoryStream()
        body.WriteByte(CByte(type))
        body.WriteByte(CByte(newV.Length)) : body.Write(Encoding.Unicode.GetBytes(newV))
        body.WriteByte(CByte(oldV.Length)) : body.Write(Encoding.Unicode.GetBytes(oldV))
        U8(&HE3) : U16(CInt(body.Length)) : Bytes(body.ToArray())
    End Sub

    Public Sub EnvChangeBinary(type As Integer, newV As Byte(), oldV As Byte())
        U8(&HE3) : U16(1 + 1 + newV.Length + 1 + oldV.Length)
        U8(type) : U8(newV.Length) : Bytes(newV) : U8(oldV.Length) : Bytes(oldV)
    End Sub

    Public Sub Message(isError As Boolean, number As Integer, state As Integer, cls As Integer, text As String, Optional procName As String = "", Optional line As Integer = 1)
        Dim body As New MemoryStream()
        body.Write(BitConverter.GetBytes(number))
        body.WriteByte(CByte(state)) : body.WriteByte(CByte(cls))
        body.Write(BitConverter.GetBytes(CUShort(text.Length))) : body.Write(Encoding.Unicode.GetBytes(text))
        ' Every error and info token names the server with this fixed text, whereas SQL Server
        ' reports its own server name.
        Dim server = "SQLSTANDIN"
        body.WriteByte(CByte(server.Length)) : body.Write(Encoding.Unicode.GetBytes(server))
        body.WriteByte(CByte(procName.Length)) : body.Write(Encoding.Unicode.GetBytes(procName))
        body.Write(BitConverter.GetBytes(line))
        U8(If(isError, &HAA, &HAB)) : U16(CInt(body.Length)) : Bytes(body.ToArray())
    End Sub

    ''' Sends the buffered tokens as one message of packets of at most PacketSize bytes.
    Public Sub Flush(s As Stream, Optional type As Byte = PKT_REPLY)
        Dim data = Buf.ToArray()
        Buf = New MemoryStream()
        Dim maxBody = PacketSize - 8
        Dim pos = 0, pid = 1
        Dim out As New MemoryStream()
        Do
            Dim n = Math.Min(maxBody, data.Length - pos)
            Dim last = (pos + n >= data.Length)
            out.WriteByte(type)
            out.WriteByte(If(last, CByte(1), CByte(0)))
            out.WriteByte(CByte((n + 8) >> 8)) : out.WriteByte(CByte((n + 8) And &HFF))
            out.WriteByte(CByte((Spid >> 8) And &HFF)) : out.WriteByte(CByte(Spid And &HFF))
            out.WriteByte(CByte(pid And &HFF)) : out.WriteByte(0)
            out.Write(data, pos, n)
            pos += n : pid += 1
            If last Then Exit Do
        Loop
        If Environment.GetEnvironmentVariable("SQLSTANDIN_TRACE") = "1" Then
            Console.Error.WriteLine("OUT " & BitConverter.ToString(data, 0, Math.Min(data.Length, 2000)))
        End If
        s.Write(out.GetBuffer(), 0, CInt(out.Length))
        s.Flush()
    End Sub
End Class

''' Sequential reader over a request payload.
Public Class ByteReader
    Public Data As Byte()
    Public Pos As Integer
    Public Sub New(d As Byte(), Optional p As Integer = 0)
        Data = d : Pos = p
    End Sub
    Public ReadOnly Property Remaining As Integer
        Get
            Return Data.Length - Pos
        End Get
    End Property
    Public Function U8() As Integer
        Dim v = Data(Pos) : Pos += 1 : Return v
    End Function
    Public Function U16() As Integer
        Dim v = BitConverter.ToUInt16(Data, Pos) : Pos += 2 : Return v
    End Function
    Public Function I32() As Integer
        Dim v = BitConverter.ToInt32(Data, Pos) : Pos += 4 : Return v
    End Function
    Public Function U32() As UInteger
        Dim v = BitConverter.ToUInt32(Data, Pos) : Pos += 4 : Return v
    End Function
    Public Function I64() As Long
        Dim v = BitConverter.ToInt64(Data, Pos) : Pos += 8 : Return v
    End Function
    Public Function U64() As ULong
        Dim v = BitConverter.ToUInt64(Data, Pos) : Pos += 8 : Return v
    End Function
    Public Function Take(n As Integer) As Byte()
        Dim b(n - 1) As Byte
        Array.Copy(Data, Pos, b, 0, n) : Pos += n
        Return b
    End Function
    Public Function UcsString(chars As Integer) As String
        Dim s = Encoding.Unicode.GetString(Data, Pos, chars * 2) : Pos += chars * 2 : Return s
    End Function
    Public Function BVarChar() As String
        Return UcsString(U8())
    End Function
End Class
