' Stand-in for SQL Server: reads what SqlClient sends in a TDS 7.4 message: SQL batch text and
' RPC calls with their typed parameters.

''' <summary>One RPC call: the procedure's name and its parameters by name, in order.</summary>
Public Class RpcCall
    Public Name As String
    Public Parameters As New List(Of KeyValuePair(Of String, Object))
End Class

Public Class TdsReader

    Private ReadOnly data As Byte()
    Private position As Integer

    Public Sub New(data As Byte())
        Me.data = data
    End Sub

    Private Function ReadBytes(count As Integer) As Byte()
        Dim bytes(count - 1) As Byte
        Array.Copy(data, position, bytes, 0, count)
        position += count
        Return bytes
    End Function

    Private Function ReadByte() As Byte
        position += 1
        Return data(position - 1)
    End Function

    Private Function ReadUInt16() As Integer
        position += 2
        Return BitConverter.ToUInt16(data, position - 2)
    End Function

    Private Function ReadUnicode(characters As Integer) As String
        Return Encoding.Unicode.GetString(ReadBytes(characters * 2))
    End Function

    Private Sub SkipAllHeaders()
        position = BitConverter.ToInt32(data, 0)
    End Sub

    Public Function ReadBatch() As String
        SkipAllHeaders()
        Return Encoding.Unicode.GetString(data, position, data.Length - position)
    End Function

    Public Function ReadRpc() As RpcCall
        SkipAllHeaders()
        Dim rpc As New RpcCall()
        Dim nameLength = ReadUInt16()
        If nameLength = &HFFFF Then
            ' Any procedure id other than this one becomes sp_unknown, which ExecuteProcedure then
            ' reports as not found; SQL Server also runs its other built-in procedures.
            rpc.Name = If(ReadUInt16() = 10, "sp_executesql", "sp_unknown")
        Else
            rpc.Name = ReadUnicode(nameLength)
        End If
        ReadUInt16()
        While position < data.Length AndAlso data(position) <> &H80 AndAlso data(position) <> &HFF
            Dim name = ReadUnicode(ReadByte())
            ' The status byte that marks an output parameter is skipped, and no value is sent back
            ' for it; SQL Server returns each output parameter's value after the call.
            ReadByte()
            rpc.Parameters.Add(New KeyValuePair(Of String, Object)(name, ReadValue()))
        End While
        Return rpc
    End Function

    ''' <summary>A TYPE_INFO and the value after it, as a .NET value (DBNull for NULL).</summary>
    Private Function ReadValue() As Object
        Dim type = ReadByte()
        Select Case type
            Case &H24, &H68, &H26, &H6D, &H6F
                ReadByte()
                Dim length = ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim bytes = ReadBytes(length)
                Select Case type
                    Case &H24 : Return New Guid(bytes)
                    Case &H68 : Return bytes(0) <> 0
                    Case &H6D : Return If(length = 4, CDbl(BitConverter.ToSingle(bytes, 0)), BitConverter.ToDouble(bytes, 0))
                    Case &H6F
                        If length = 4 Then Return New Date(1900, 1, 1).AddDays(BitConverter.ToUInt16(bytes, 0)).AddMinutes(BitConverter.ToUInt16(bytes, 2))
                        Dim ticks = CLng(Math.Round(BitConverter.ToUInt32(bytes, 4) * TimeSpan.TicksPerSecond / 300.0))
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(bytes, 0)).AddTicks(ticks)
                End Select
                Select Case length
                    Case 1 : Return bytes(0)
                    Case 2 : Return BitConverter.ToInt16(bytes, 0)
                    Case 4 : Return BitConverter.ToInt32(bytes, 0)
                End Select
                Return BitConverter.ToInt64(bytes, 0)
            Case &H6A, &H6C
                ReadByte()
                ReadByte()
                Dim scale = ReadByte()
                Dim length = ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim positive = ReadByte() = 1
                Dim magnitude = New Numerics.BigInteger(ReadBytes(length - 1).Concat({CByte(0)}).ToArray())
                Dim number = CDec(magnitude) / CDec(Math.Pow(10, scale))
                Return If(positive, number, -number)
            Case &H2B, &H2A, &H28
                Dim scale = If(type = &H28, 0, ReadByte())
                Dim length = ReadByte()
                If length = 0 Then Return DBNull.Value
                Dim timeLength = If(type = &H28, 0, If(type = &H2B, length - 5, length - 3))
                Dim time = BitConverter.ToInt64(ReadBytes(timeLength).Concat(New Byte(7) {}).ToArray(), 0) * CLng(Math.Pow(10, 7 - scale))
                Dim days = BitConverter.ToInt32(ReadBytes(3).Concat({CByte(0)}).ToArray(), 0)
                Dim moment = New Date(days * TimeSpan.TicksPerDay + time)
                If type <> &H2B Then Return moment
                Dim offset = TimeSpan.FromMinutes(BitConverter.ToInt16(ReadBytes(2), 0))
                Return New DateTimeOffset(moment + offset, offset)
            Case &HA7, &HAF, &HE7, &HEF
                Dim maxLength = ReadUInt16()
                Dim collation = ReadBytes(5)
                Dim bytes As Byte()
                If maxLength = &HFFFF Then
                    bytes = ReadPartiallyLengthPrefixed()
                    If bytes Is Nothing Then Return DBNull.Value
                Else
                    Dim length = ReadUInt16()
                    If length = &HFFFF Then Return DBNull.Value
                    bytes = ReadBytes(length)
                End If
                ' The collation read above is ignored, and non-Unicode text is always decoded with
                ' code page 1252; SQL Server uses the code page of the collation that was sent.
                Return If(type = &HE7 OrElse type = &HEF, Encoding.Unicode, Encoding.GetEncoding(1252)).GetString(bytes)
        End Select
        Throw New NotSupportedException("The stand-in takes no parameters of TDS type 0x" & type.ToString("X2") & ".")
    End Function

    ''' <summary>A PLP value (a max-length type): its chunks joined, or Nothing for NULL.</summary>
    Private Function ReadPartiallyLengthPrefixed() As Byte()
        Dim total = BitConverter.ToUInt64(ReadBytes(8), 0)
        If total = UInt64.MaxValue Then Return Nothing
        Dim bytes As New List(Of Byte)
        Do
            Dim chunk = BitConverter.ToInt32(ReadBytes(4), 0)
            If chunk = 0 Then Exit Do
            bytes.AddRange(ReadBytes(chunk))
        Loop
        Return bytes.ToArray()
    End Function

End Class
