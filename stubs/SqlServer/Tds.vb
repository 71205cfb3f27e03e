' SQL Server's stand-in, written for SolleRio's tests and example: it is not SQL Server.
' The TDS 7.4 encodings it needs: the tokens of a reply, and the typed values that come and go
' (int, bit, nvarchar, date, time, datetime, datetime2, datetimeoffset).

'''<summary>Builds the token stream of one reply.</summary>
Friend Class TdsReply
    Private Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Private ReadOnly buffer As New MemoryStream()
    Private ReadOnly writer As New BinaryWriter(buffer, Encoding.Unicode)

    Public Function ToArray() As Byte()
        Return buffer.ToArray()
    End Function

    Public Sub Clear()
        buffer.SetLength(0)
    End Sub

    Public Sub LoginAck()
        writer.Write(New Byte() {&HE3, 8, 0, 7, 5})   ' ENVCHANGE: SQL collation
        writer.Write(Collation)
        writer.Write(CByte(0))
        Const Name As String = "SqlServerStandIn"
        writer.Write(CByte(&HAD))
        writer.Write(CUShort(1 + 4 + 1 + Name.Length * 2 + 4))
        writer.Write(New Byte() {1, &H74, 0, 0, 4})
        WriteBVarChar(Name)
        writer.Write(New Byte() {16, 0, &H10, 0})
        Done(0, 0, 0)
    End Sub

    Public Sub Done(status As Integer, command As Integer, count As Long)
        writer.Write(CByte(&HFD))
        writer.Write(CUShort(status))
        writer.Write(CUShort(command))
        writer.Write(count)
    End Sub

    Public Sub [Error](number As Integer, message As String)
        writer.Write(CByte(&HAA))
        writer.Write(CUShort(4 + 1 + 1 + 2 + message.Length * 2 + 1 + 1 + 4))
        writer.Write(number)
        ' Every error is sent with state 1 and class 16, whatever failed, unlike SQL Server, which
        ' sends each error's own state and severity.
        writer.Write(New Byte() {1, 16})   ' state, class 16: SqlException, the connection stays usable
        writer.Write(CUShort(message.Length))
        writer.Write(Encoding.Unicode.GetBytes(message))
        writer.Write(New Byte() {0, 0})    ' server and procedure names, empty
        writer.Write(0)
    End Sub

    '''<summary>COLMETADATA for columns of the given SQL types (DATE, TIME, DATETIME, DATETIME2, BIT, INT, NVARCHAR or MAX).</summary>
    Public Sub Columns(names As IList(Of String), types As IList(Of String))
        writer.Write(CByte(&H81))
        writer.Write(CUShort(names.Count))
        For i As Integer = 0 To names.Count - 1
            writer.Write(0)
            ' All columns get the same flags, unlike SQL Server, which marks non-nullable and
            ' identity columns apart.
            writer.Write(CUShort(9))
            Select Case types(i)
                Case "INT" : writer.Write(New Byte() {&H26, 4})
                Case "BIT" : writer.Write(New Byte() {&H68, 1})
                Case "DATE" : writer.Write(CByte(&H28))
                Case "TIME" : writer.Write(New Byte() {&H29, 7})
                Case "DATETIME" : writer.Write(New Byte() {&H6F, 8})
                Case "DATETIME2" : writer.Write(New Byte() {&H2A, 7})
                Case "MAX" : writer.Write(New Byte() {&HE7, &HFF, &HFF}) : writer.Write(Collation)
                ' nvarchar columns are always announced at 8000 bytes, unlike SQL Server, which
                ' sends each column's declared length.
                Case Else : writer.Write(CByte(&HE7)) : writer.Write(CUShort(8000)) : writer.Write(Collation)
            End Select
            WriteBVarChar(names(i))
        Next
    End Sub

    '''<summary>A ROW whose values are already of the columns' .NET types (Nothing for NULL).</summary>
    Public Sub Row(values As IList(Of Object), types As IList(Of String))
        writer.Write(CByte(&HD1))
        For i As Integer = 0 To values.Count - 1
            Dim value As Object = values(i)
            If value Is Nothing Then
                Select Case types(i)
                    Case "MAX" : writer.Write(ULong.MaxValue)
                    Case "NVARCHAR" : writer.Write(UShort.MaxValue)
                    Case Else : writer.Write(CByte(0))
                End Select
                Continue For
            End If
            Select Case types(i)
                Case "INT" : writer.Write(CByte(4)) : writer.Write(CInt(value))
                Case "BIT" : writer.Write(CByte(1)) : writer.Write(CByte(If(CBool(value), 1, 0)))
                Case "DATE" : writer.Write(CByte(3)) : WriteDays(CDate(value))
                Case "TIME" : writer.Write(CByte(5)) : WriteTime(CType(value, TimeSpan))
                Case "DATETIME2" : writer.Write(CByte(8)) : WriteTime(CDate(value).TimeOfDay) : WriteDays(CDate(value))
                Case "DATETIME"
                    Dim d As Date = CDate(value)
                    Dim threeHundredths As Long = CLng(Math.Floor(d.TimeOfDay.Ticks / TimeSpan.TicksPerMillisecond * 0.3 + 0.5))
                    writer.Write(CByte(8))
                    writer.Write((d.Date - New Date(1900, 1, 1)).Days)
                    writer.Write(CUInt(threeHundredths))
                Case "MAX"
                    Dim bytes As Byte() = Encoding.Unicode.GetBytes(CStr(value))
                    writer.Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then writer.Write(bytes.Length) : writer.Write(bytes)
                    writer.Write(0)
                Case Else
                    Dim bytes As Byte() = Encoding.Unicode.GetBytes(CStr(value))
                    writer.Write(CUShort(bytes.Length))
                    writer.Write(bytes)
            End Select
        Next
    End Sub

    Private Sub WriteBVarChar(text As String)
        writer.Write(CByte(text.Length))
        writer.Write(Encoding.Unicode.GetBytes(text))
    End Sub

    Private Sub WriteDays(d As Date)
        writer.Write(BitConverter.GetBytes((d.Date - Date.MinValue).Days), 0, 3)
    End Sub

    Private Sub WriteTime(t As TimeSpan)
        writer.Write(BitConverter.GetBytes(t.Ticks), 0, 5)
    End Sub

    '''<summary>Reads one typed value of an RPC parameter: TYPE_INFO, then the value. Date-only values come as DateOnly,
    '''datetimeoffset as its local part (UTC + offset), as SQL Server converts it.</summary>
    Public Shared Function ReadValue(reader As BinaryReader) As Object
        Dim type As Byte = reader.ReadByte()
        Select Case type
            Case &H26, &H68, &H6F   ' INTN, BITN, DATETIMN
                reader.ReadByte()
                Dim length As Integer = reader.ReadByte()
                If length = 0 Then Return Nothing
                Dim bytes As Byte() = reader.ReadBytes(length)
                Select Case type
                    Case &H68 : Return bytes(0) <> 0
                    Case &H6F
                        Dim milliseconds As Double = Math.Floor(BitConverter.ToUInt32(bytes, 4) / 0.3 + 0.5)
                        Return New Date(1900, 1, 1).AddDays(BitConverter.ToInt32(bytes, 0)).AddMilliseconds(milliseconds)
                    Case Else
                        Dim wide(7) As Byte
                        Array.Copy(bytes, wide, length)
                        If bytes(length - 1) >= &H80 Then Array.Fill(wide, CByte(&HFF), length, 8 - length)
                        Return BitConverter.ToInt64(wide, 0)
                End Select
            Case &H28, &H29, &H2A, &H2B   ' DATEN, TIMEN, DATETIME2N, DATETIMEOFFSETN
                Dim scale As Integer = If(type = &H28, 0, reader.ReadByte())
                Dim length As Integer = reader.ReadByte()
                If length = 0 Then Return Nothing
                Dim bytes As Byte() = reader.ReadBytes(length)
                If type = &H28 Then Return DateOnly.MinValue.AddDays(ReadInteger(bytes, 0, 3))
                Dim timeLength As Integer = If(type = &H29, length, If(type = &H2A, length - 3, length - 5))
                Dim time As New TimeSpan(ReadInteger(bytes, 0, timeLength) * CLng(Math.Pow(10, 7 - scale)))
                If type = &H29 Then Return time
                Dim moment As Date = Date.MinValue.AddDays(ReadInteger(bytes, timeLength, 3)).Add(time)
                If type = &H2B Then moment = moment.AddMinutes(BitConverter.ToInt16(bytes, timeLength + 3))
                Return moment
            Case &HE7   ' NVARCHAR
                Dim maxLength As Integer = reader.ReadUInt16()
                reader.ReadBytes(5)
                If maxLength <> &HFFFF Then
                    Dim length As Integer = reader.ReadUInt16()
                    If length = &HFFFF Then Return Nothing
                    Return Encoding.Unicode.GetString(reader.ReadBytes(length))
                End If
                If reader.ReadUInt64() = ULong.MaxValue Then Return Nothing
                Dim text As New MemoryStream()
                Do
                    Dim chunk As Integer = reader.ReadInt32()
                    If chunk = 0 Then Exit Do
                    text.Write(reader.ReadBytes(chunk))
                Loop
                Return Encoding.Unicode.GetString(text.ToArray())
            Case Else
                ' Parameter types outside this list, such as float, decimal or varbinary, are
                ' refused here, though SQL Server accepts them.
                Throw New NotSupportedException($"TDS type 0x{type:X2} is not supported by SQL Server's stand-in")
        End Select
    End Function

    Private Shared Function ReadInteger(bytes As Byte(), start As Integer, length As Integer) As Long
        Dim value As Long = 0
        For i As Integer = length - 1 To 0 Step -1
            value = (value << 8) Or bytes(start + i)
        Next
        Return value
    End Function
End Class
