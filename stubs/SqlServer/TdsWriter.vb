' SQL Server stand-in over PostgreSQL, written for this program: builds the TDS tokens of a reply (COLMETADATA,
' ROW, DONE, ERROR, RETURNVALUE ...) in memory, and cuts the whole reply into packets for one socket write.
Public Class TdsWriter

    ' Thai_CI_AS (LCID 0x041E, code page 874): the client encodes varchar parameters with this code page.
    Public Shared ReadOnly Collation As Byte() = {&H1E, &H4, &HD0, &H0, &H0}

    Public Const DoneFinal As Integer = 0
    Public Const DoneMore As Integer = &H1
    Public Const DoneError As Integer = &H2
    Public Const DoneCount As Integer = &H10
    Public Const DoneAttn As Integer = &H20

    Private ReadOnly ms As New MemoryStream()

    Public ReadOnly Property Length As Long
        Get
            Return ms.Length
        End Get
    End Property

    Public Sub U8(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub

    Public Sub U16(v As Integer)
        U8(v) : U8(v >> 8)
    End Sub

    Public Sub U16BE(v As Integer)
        U8(v >> 8) : U8(v)
    End Sub

    Public Sub I32(v As Integer)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub U32(v As UInteger)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub I64(v As Long)
        Bytes(BitConverter.GetBytes(v))
    End Sub

    Public Sub Bytes(b As Byte())
        ms.Write(b, 0, b.Length)
    End Sub

    ''' <summary>B_VARCHAR: character count in one byte, then UCS-2.</summary>
    Public Sub BVarChar(s As String)
        s = If(s, "")
        U8(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>US_VARCHAR: character count in two bytes, then UCS-2.</summary>
    Public Sub USVarChar(s As String)
        s = If(s, "")
        U16(s.Length)
        Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ''' <summary>A token whose body is written by body, preceded by its two-byte length.</summary>
    Public Sub LengthToken(token As Integer, body As Action(Of TdsWriter))
        Dim inner As New TdsWriter()
        body(inner)
        U8(token)
        U16(CInt(inner.Length))
        Bytes(inner.ToArray())
    End Sub

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function

    ' ---- tokens ----

    Public Sub EnvChange(type As Integer, newValue As String, oldValue As String)
        LengthToken(&HE3, Sub(w)
                              w.U8(type)
                              w.BVarChar(newValue)
                              w.BVarChar(oldValue)
                          End Sub)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        LengthToken(&HE3, Sub(w)
                              w.U8(type)
                              w.U8(newValue.Length) : w.Bytes(newValue)
                              w.U8(oldValue.Length) : w.Bytes(oldValue)
                          End Sub)
    End Sub

    Public Sub LoginAck()
        LengthToken(&HAD, Sub(w)
                              w.U8(1)
                              w.Bytes({&H74, &H0, &H0, &H4})
                              w.BVarChar("Microsoft SQL Server")
                              w.Bytes({&HC, &H0, &H7, &HD0})
                          End Sub)
    End Sub

    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, rowCount As Long)
        U8(token)
        U16(status)
        U16(curCmd)
        I64(rowCount)
    End Sub

    ''' <summary>
    ''' Unlike SQL Server, which reports the error's real state, procedure and line, this stub
    ''' always sends state 1, a fixed server name, an empty procedure name and line number 1.
    ''' </summary>
    Public Sub [Error](number As Integer, cls As Integer, message As String)
        LengthToken(&HAA, Sub(w)
                              w.I32(number)
                              w.U8(1)
                              w.U8(cls)
                              w.USVarChar(message)
                              w.BVarChar("SQLSTANDIN")
                              w.BVarChar("")
                              w.I32(1)
                          End Sub)
    End Sub

    Public Sub ReturnStatus(v As Integer)
        U8(&H79)
        I32(v)
    End Sub

    Public Sub ColMetadata(cols As List(Of TdsColumn))
        U8(&H81)
        U16(cols.Count)
        For Each c In cols
            U32(0)
            ' Unlike SQL Server, which sets these per column, this stub gives every column the
            ' same user type 0 and the same fixed flags.
            U16(&H9)
            c.WriteTypeInfo(Me)
            BVarChar(c.Name)
        Next
    End Sub

    Public Sub Row(cols As List(Of TdsColumn), values As Object())
        U8(&HD1)
        For i = 0 To cols.Count - 1
            cols(i).WriteValue(Me, values(i))
        Next
    End Sub

    Public Sub ReturnValue(ordinal As Integer, name As String, col As TdsColumn, value As Object)
        U8(&HAC)
        U16(ordinal)
        BVarChar(name)
        U8(1)
        U32(0)
        U16(&H9)
        col.WriteTypeInfo(Me)
        col.WriteValue(Me, value)
    End Sub

    ''' <summary>The reply cut into packets of at most packetSize bytes (type 4, the last one marked end of message).</summary>
    Public Function ToPackets(packetSize As Integer) As Byte()
        Dim data = ToArray()
        Dim room = packetSize - 8
        Dim outStream As New MemoryStream()
        Dim pos = 0
        Dim id = 1
        Do
            Dim n = Math.Min(room, data.Length - pos)
            Dim last = pos + n >= data.Length
            outStream.WriteByte(4)
            outStream.WriteByte(If(last, CByte(1), CByte(0)))
            outStream.WriteByte(CByte((n + 8) >> 8))
            outStream.WriteByte(CByte((n + 8) And &HFF))
            ' Unlike SQL Server, which puts the session's SPID here, this stub always writes zero.
            outStream.WriteByte(0) : outStream.WriteByte(0)
            outStream.WriteByte(CByte(id And &HFF))
            outStream.WriteByte(0)
            outStream.Write(data, pos, n)
            pos += n
            id += 1
            If last Then Exit Do
        Loop
        Return outStream.ToArray()
    End Function

End Class
