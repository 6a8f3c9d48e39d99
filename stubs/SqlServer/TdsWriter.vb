' Stand-in for SQL Server: writes the TDS 7.4 tokens with which the stand-in answers SqlClient
' (login, result sets, DONE counts and errors).

Public Class TdsWriter

    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly buffer As New MemoryStream()

    Public Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function

    Public Sub WriteByte(value As Byte)
        buffer.WriteByte(value)
    End Sub

    Public Sub WriteBytes(value As Byte())
        buffer.Write(value, 0, value.Length)
    End Sub

    Public Sub WriteUInt16(value As Integer)
        WriteBytes(BitConverter.GetBytes(CUShort(value)))
    End Sub

    Public Sub WriteInt32(value As Integer)
        WriteBytes(BitConverter.GetBytes(value))
    End Sub

    ''' <summary>A B_VARCHAR: its length in characters in one byte, then UTF-16.</summary>
    Public Sub WriteBVarChar(value As String)
        WriteByte(CByte(value.Length))
        WriteBytes(Encoding.Unicode.GetBytes(value))
    End Sub

    ''' <summary>A token whose body follows a two-byte length.</summary>
    Private Sub WriteToken(token As Byte, body As TdsWriter)
        WriteByte(token)
        Dim bytes = body.ToArray()
        WriteUInt16(bytes.Length)
        WriteBytes(bytes)
    End Sub

    Public Sub WriteLoginAck(database As String)
        Dim env As New TdsWriter()
        env.WriteByte(1)
        env.WriteBVarChar(database)
        env.WriteBVarChar("master")
        WriteToken(&HE3, env)
        Dim collationChange As New TdsWriter()
        collationChange.WriteByte(7)
        collationChange.WriteByte(CByte(Collation.Length))
        collationChange.WriteBytes(Collation)
        collationChange.WriteByte(0)
        WriteToken(&HE3, collationChange)
        Dim ack As New TdsWriter()
        ack.WriteByte(1)
        ack.WriteBytes({&H74, &H0, &H0, &H4})
        ack.WriteBVarChar("SQL Server stand-in")
        ack.WriteBytes({15, 0, 0, 0})
        WriteToken(&HAD, ack)
        WriteDone(&HFD, 0, 0, 0)
    End Sub

    Public Sub WriteError(message As String, procedure As String)
        Dim body As New TdsWriter()
        body.WriteInt32(50000)
        body.WriteByte(1)
        body.WriteByte(16)
        body.WriteUInt16(message.Length)
        body.WriteBytes(Encoding.Unicode.GetBytes(message))
        body.WriteBVarChar("localhost")
        body.WriteBVarChar(procedure)
        body.WriteInt32(1)
        WriteToken(&HAA, body)
    End Sub

    ''' <summary>DONE (FD), DONEPROC (FE) or DONEINPROC (FF), with status, statement kind and row count.</summary>
    Public Sub WriteDone(token As Byte, status As Integer, command As Integer, count As Long)
        WriteByte(token)
        WriteUInt16(status)
        WriteUInt16(command)
        WriteBytes(BitConverter.GetBytes(count))
    End Sub

    Public Sub WriteReturnStatus(value As Integer)
        WriteByte(&H79)
        WriteInt32(value)
    End Sub

    ''' <summary>COLMETADATA then one ROW a row.</summary>
    Public Sub WriteResultSet(columns As List(Of ResultColumn), rows As List(Of Object()))
        WriteByte(&H81)
        WriteUInt16(columns.Count)
        For Each column In columns
            WriteInt32(0)
            WriteUInt16(&H1)
            WriteTypeInfo(column)
            WriteBVarChar(column.Name)
        Next
        For Each row In rows
            WriteByte(&HD1)
            For i = 0 To columns.Count - 1
                WriteValue(columns(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteTypeInfo(column As ResultColumn)
        Select Case column.Type
            Case ColumnType.UniqueIdentifier : WriteBytes({&H24, 16})
            Case ColumnType.Bit : WriteBytes({&H68, 1})
            Case ColumnType.TinyInt : WriteBytes({&H26, 1})
            Case ColumnType.SmallInt : WriteBytes({&H26, 2})
            Case ColumnType.Int : WriteBytes({&H26, 4})
            Case ColumnType.BigInt : WriteBytes({&H26, 8})
            Case ColumnType.Decimal : WriteBytes({&H6A, 17, column.Precision, column.Scale})
            Case ColumnType.DateTime : WriteBytes({&H6F, 8})
            Case ColumnType.DateTimeOffset : WriteBytes({&H2B, 7})
            Case ColumnType.Float : WriteBytes({&H6D, 8})
            Case Else
                WriteByte(&HE7)
                ' Every text column is described as nvarchar of 8000 bytes, whatever the schema
                ' declares; SQL Server describes each column with its declared type and length.
                WriteUInt16(8000)
                WriteBytes(Collation)
        End Select
    End Sub

    Private Sub WriteValue(column As ResultColumn, value As Object)
        If value Is DBNull.Value Then
            If column.Type = ColumnType.NVarChar Then WriteUInt16(&HFFFF) Else WriteByte(0)
            Return
        End If
        Select Case column.Type
            Case ColumnType.UniqueIdentifier : WriteLengthAndBytes(CType(value, Guid).ToByteArray())
            Case ColumnType.Bit : WriteLengthAndBytes({If(CBool(value), CByte(1), CByte(0))})
            Case ColumnType.TinyInt : WriteLengthAndBytes({CByte(value)})
            Case ColumnType.SmallInt : WriteLengthAndBytes(BitConverter.GetBytes(CShort(value)))
            Case ColumnType.Int : WriteLengthAndBytes(BitConverter.GetBytes(CInt(value)))
            Case ColumnType.BigInt : WriteLengthAndBytes(BitConverter.GetBytes(CLng(value)))
            Case ColumnType.Float : WriteLengthAndBytes(BitConverter.GetBytes(CDbl(value)))
            Case ColumnType.Decimal
                Dim number = CDec(value)
                Dim magnitude = New BigInteger(Decimal.Truncate(Math.Abs(number) * CDec(Math.Pow(10, column.Scale)))).ToByteArray()
                Dim bytes(16) As Byte
                bytes(0) = If(number < 0, CByte(0), CByte(1))
                Array.Copy(magnitude, 0, bytes, 1, Math.Min(magnitude.Length, 16))
                WriteLengthAndBytes(bytes)
            Case ColumnType.DateTime
                Dim moment = CDate(value)
                Dim days = CInt((moment.Date - New Date(1900, 1, 1)).TotalDays)
                Dim ticks = CLng(Math.Round(moment.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                If ticks >= 300L * 86400 Then days += 1 : ticks = 0
                WriteByte(8)
                WriteInt32(days)
                WriteInt32(CInt(CUInt(ticks)))
            Case ColumnType.DateTimeOffset
                Dim moment = CType(value, DateTimeOffset)
                Dim utc = moment.UtcDateTime
                WriteByte(10)
                WriteBytes(BitConverter.GetBytes(utc.TimeOfDay.Ticks).Take(5).ToArray())
                WriteBytes(BitConverter.GetBytes(CInt(utc.Date.Ticks \ TimeSpan.TicksPerDay)).Take(3).ToArray())
                WriteBytes(BitConverter.GetBytes(CShort(moment.Offset.TotalMinutes)))
            Case Else
                Dim bytes = Encoding.Unicode.GetBytes(CStr(value))
                ' A value longer than 4000 characters is cut to its first 8000 bytes; SQL Server
                ' sends the whole value of a max-length column.
                WriteUInt16(Math.Min(bytes.Length, 8000))
                buffer.Write(bytes, 0, Math.Min(bytes.Length, 8000))
        End Select
    End Sub

    Private Sub WriteLengthAndBytes(bytes As Byte())
        WriteByte(CByte(bytes.Length))
        WriteBytes(bytes)
    End Sub

End Class
