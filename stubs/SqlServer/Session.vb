' SQL Server stand-in: one client connection in TDS 7.4, as much of it as SqlClient uses here:
' PRELOGIN (no encryption), LOGIN7, SQL batches, RPC requests by procedure name with NVARCHAR and
' VARBINARY parameters, and attention. Results go back as COLMETADATA, ROW and DONE tokens, every
' column as NVARCHAR(MAX) or VARBINARY(MAX); a failure goes back as an ERROR token.
Imports System.IO
Imports System.Net.Sockets
Imports System.Text

Class Session

    Private Const PacketSize As Integer = 4096
    Private Const DoneMore As UShort = &H1US
    Private Const DoneError As UShort = &H2US
    Private Const DoneCount As UShort = &H10US
    Private Const DoneAttention As UShort = &H20US
    ' Latin1_General_CI_AS
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Private ReadOnly Client As TcpClient
    Private ReadOnly Stream As NetworkStream
    Private ReadOnly Data As Database

    Public Sub New(ByVal client As TcpClient, ByVal data As Database)
        Me.Client = client
        Me.Stream = client.GetStream()
        Me.Data = data
    End Sub

    Public Sub Run()
        Try
            Dim type As Byte
            Dim message As Byte() = ReadMessage(type)
            While message IsNot Nothing
                Select Case type
                    Case &H12 : Send(PreLoginAnswer())
                    Case &H10 : Send(LoginAnswer())
                    Case &H1 : Send(BatchAnswer(message))
                    Case &H3 : Send(RpcAnswer(message))
                    Case &H6 : Send(Done(New MemoryStream, &HFD, DoneAttention, 0))
                End Select
                message = ReadMessage(type)
            End While
        Catch ex As Exception
            Console.WriteLine("connection ended: " & ex.Message)
        Finally
            Client.Close()
        End Try
    End Sub

    ' The payload of one client message, whose packets end at the one marked end-of-message;
    ' Nothing once the client has gone.
    Private Function ReadMessage(ByRef type As Byte) As Byte()
        Dim payload As New MemoryStream
        Dim header(7) As Byte
        Do
            If Not ReadExactly(header) Then Return Nothing
            type = header(0)
            Dim body((header(2) * 256 + header(3)) - 9) As Byte
            If Not ReadExactly(body) Then Return Nothing
            payload.Write(body, 0, body.Length)
        Loop Until (header(1) And 1) = 1
        Return payload.ToArray()
    End Function

    Private Function ReadExactly(ByVal buffer As Byte()) As Boolean
        Dim done As Integer = 0
        While done < buffer.Length
            Dim count As Integer = Stream.Read(buffer, done, buffer.Length - done)
            If count = 0 Then Return False
            done += count
        End While
        Return True
    End Function

    ' Sends the token stream as tabular-result packets.
    Private Sub Send(ByVal tokens As MemoryStream)
        Dim bytes As Byte() = tokens.ToArray()
        Dim offset As Integer = 0
        Dim packetId As Byte = 1
        Do
            Dim size As Integer = Math.Min(PacketSize - 8, bytes.Length - offset)
            Dim last As Boolean = offset + size = bytes.Length
            Dim header As Byte() = {&H4, CByte(If(last, 1, 0)), CByte((size + 8) >> 8), CByte((size + 8) And &HFF), 0, 0, packetId, 0}
            Stream.Write(header, 0, 8)
            Stream.Write(bytes, offset, size)
            offset += size
            packetId = CByte((packetId + 1) And &HFF)
        Loop Until offset = bytes.Length
    End Sub

    Private Function PreLoginAnswer() As MemoryStream
        ' Options VERSION, ENCRYPTION (2: not supported, so the whole session stays in clear),
        ' INSTOPT and MARS, each as token, offset and length (big-endian), then their data.
        Dim answer As New MemoryStream
        answer.Write({0, 0, 21, 0, 6, 1, 0, 27, 0, 1, 2, 0, 28, 0, 1, 4, 0, 29, 0, 1, &HFF}, 0, 21)
        answer.Write({11, 0, 0, 0, 0, 0, 2, 0, 0}, 0, 9)
        Return answer
    End Function

    Private Function LoginAnswer() As MemoryStream
        Dim answer As New MemoryStream
        Dim w As New BinaryWriter(answer, Encoding.Unicode)
        ' ENVCHANGE: packet size.
        Dim size As String = PacketSize.ToString()
        w.Write(CByte(&HE3))
        w.Write(CUShort(3 + 4 * size.Length))
        w.Write(CByte(4))
        WriteBVarChar(w, size)
        WriteBVarChar(w, size)
        ' ENVCHANGE: the collation, which SqlClient sends back with its NVARCHAR parameters.
        w.Write({CByte(&HE3), CByte(8), CByte(0), CByte(7), CByte(5)})
        w.Write(Collation)
        w.Write(CByte(0))
        ' LOGINACK: interface SQL_TSQL, TDS 7.4, program name and version 11.0.
        Dim name As String = "SQL Server stand-in"
        w.Write(CByte(&HAD))
        w.Write(CUShort(10 + 2 * name.Length))
        w.Write(CByte(1))
        w.Write({CByte(&H74), CByte(0), CByte(0), CByte(4)})
        WriteBVarChar(w, name)
        w.Write({CByte(11), CByte(0), CByte(0), CByte(0)})
        Return Done(answer, &HFD, 0, 0)
    End Function

    Private Function BatchAnswer(ByVal message As Byte()) As MemoryStream
        Dim headers As Integer = BitConverter.ToInt32(message, 0)
        Dim sql As String = Encoding.Unicode.GetString(message, headers, message.Length - headers)
        Dim answer As New MemoryStream
        Try
            Dim result As Database.Result = Data.Execute(sql, New Dictionary(Of String, Object))
            WriteResult(answer, result)
            Done(answer, &HFD, DoneCount, result.Affected)
        Catch ex As Exception
            WriteError(answer, ex.Message, "")
            Done(answer, &HFD, DoneError, 0)
        End Try
        Return answer
    End Function

    Private Function RpcAnswer(ByVal message As Byte()) As MemoryStream
        Dim r As New BinaryReader(New MemoryStream(message))
        r.BaseStream.Position = r.ReadInt32()
        Dim name As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadUInt16() * 2))
        r.ReadUInt16()
        Dim answer As New MemoryStream
        Try
            Dim parameters As New Dictionary(Of String, Object)
            While r.BaseStream.Position < message.Length AndAlso message(CInt(r.BaseStream.Position)) <> &H80 AndAlso message(CInt(r.BaseStream.Position)) <> &HFF
                Dim parameterName As String = Encoding.Unicode.GetString(r.ReadBytes(r.ReadByte() * 2))
                r.ReadByte()
                parameters(parameterName) = ReadValue(r)
            End While
            Dim result As Database.Result = Data.RunProcedure(name, parameters)
            WriteResult(answer, result)
            Done(answer, &HFF, DoneCount Or DoneMore, result.Affected)
            answer.Write({&H79, 0, 0, 0, 0}, 0, 5)
            Done(answer, &HFE, 0, 0)
        Catch ex As Exception
            WriteError(answer, ex.Message, name)
            Done(answer, &HFE, DoneError, 0)
        End Try
        Return answer
    End Function

    ' One parameter value, by its TYPE_INFO: NVARCHAR as text, VARBINARY as bytes, either one in
    ' its (max) form as PLP chunks; Nothing for NULL.
    Private Shared Function ReadValue(ByVal r As BinaryReader) As Object
        Dim type As Byte = r.ReadByte()
        If type <> &HE7 AndAlso type <> &HA5 Then Throw New NotSupportedException("Parameter type 0x" & type.ToString("X2") & " is not served.")
        Dim maxLength As UShort = r.ReadUInt16()
        If type = &HE7 Then r.ReadBytes(5)
        Dim bytes As Byte()
        If maxLength = &HFFFF Then
            If r.ReadUInt64() = &HFFFFFFFFFFFFFFFFUL Then Return Nothing
            Dim chunks As New MemoryStream
            Dim chunk As Integer = r.ReadInt32()
            While chunk <> 0
                chunks.Write(r.ReadBytes(chunk), 0, chunk)
                chunk = r.ReadInt32()
            End While
            bytes = chunks.ToArray()
        Else
            Dim length As UShort = r.ReadUInt16()
            If length = &HFFFF Then Return Nothing
            bytes = r.ReadBytes(length)
        End If
        If type = &HE7 Then Return Encoding.Unicode.GetString(bytes)
        Return bytes
    End Function

    ' COLMETADATA and one ROW for each row, each value as PLP: one chunk, then the terminator.
    Private Shared Sub WriteResult(ByVal answer As MemoryStream, ByVal result As Database.Result)
        If result.Names.Count = 0 Then Return
        Dim w As New BinaryWriter(answer, Encoding.Unicode)
        w.Write(CByte(&H81))
        w.Write(CUShort(result.Names.Count))
        For i As Integer = 0 To result.Names.Count - 1
            w.Write(0)
            w.Write(CUShort(1))
            w.Write(CByte(If(result.Binary(i), &HA5, &HE7)))
            w.Write(CUShort(&HFFFF))
            If Not result.Binary(i) Then w.Write(Collation)
            WriteBVarChar(w, result.Names(i))
        Next
        For Each row As Object() In result.Rows
            w.Write(CByte(&HD1))
            For Each value As Object In row
                If value Is Nothing Then
                    w.Write(&HFFFFFFFFFFFFFFFFUL)
                    Continue For
                End If
                Dim bytes As Byte() = If(TypeOf value Is String, Encoding.Unicode.GetBytes(CStr(value)), CType(value, Byte()))
                w.Write(CULng(bytes.Length))
                If bytes.Length > 0 Then
                    w.Write(bytes.Length)
                    w.Write(bytes)
                End If
                w.Write(0)
            Next
        Next
    End Sub

    ' ERROR: state 1, class 16, so that SqlClient raises a SqlException with the text. A repeated
    ' key (every unique column of the schema is a primary key) has SQL Server's number for a
    ' primary key violation, 2627; any other failure has 50000.
    Private Shared Sub WriteError(ByVal answer As MemoryStream, ByVal text As String, ByVal procedure As String)
        Dim w As New BinaryWriter(answer, Encoding.Unicode)
        Dim server As String = "127.0.0.1"
        w.Write(CByte(&HAA))
        w.Write(CUShort(16 + 2 * (text.Length + server.Length + procedure.Length)))
        w.Write(If(text.Contains("UNIQUE constraint failed"), 2627, 50000))
        w.Write(CByte(1))
        w.Write(CByte(16))
        w.Write(CUShort(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
        WriteBVarChar(w, server)
        WriteBVarChar(w, procedure)
        w.Write(1)
    End Sub

    ' Adds DONE (0xFD), DONEPROC (0xFE) or DONEINPROC (0xFF): status, current command, row count.
    Private Shared Function Done(ByVal answer As MemoryStream, ByVal token As Byte, ByVal status As UShort, ByVal count As Long) As MemoryStream
        Dim w As New BinaryWriter(answer)
        w.Write(token)
        w.Write(status)
        w.Write(CUShort(0))
        w.Write(count)
        Return answer
    End Function

    Private Shared Sub WriteBVarChar(ByVal w As BinaryWriter, ByVal text As String)
        w.Write(CByte(text.Length))
        w.Write(Encoding.Unicode.GetBytes(text))
    End Sub

End Class
