' Part of the stand-in for Microsoft SQL Server: a TDS TYPE_INFO (the types SqlClient sends as parameters
' and the types results are sent in), reading and writing its values, and its PostgreSQL counterpart.
Public Class TdsType

    Public Const IntN As Byte = &H26, BitN As Byte = &H68, FloatN As Byte = &H6D, DecimalN As Byte = &H6A, NumericN As Byte = &H6C
    Public Const DateTimeN As Byte = &H6F, Guid As Byte = &H24, NVarChar As Byte = &HE7, NChar As Byte = &HEF
    Public Const VarChar As Byte = &HA7, Chars As Byte = &HAF, VarBinary As Byte = &HA5, Binary As Byte = &HAD
    Public Const NText As Byte = &H63, Text As Byte = &H23, Image As Byte = &H22
    Public Const Max As Integer = -1                                      ' Size of a (max) type, sent as PLP chunks

    ' SQL_Latin1_General_CP1_CI_AS
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}

    Public Id As Byte
    Public Size As Integer                                                  ' length in bytes, or Max
    Public Precision As Byte
    Public Scale As Byte

    Public Sub New(id As Byte, size As Integer)
        Me.Id = id
        Me.Size = size
    End Sub

    Private ReadOnly Property Unicode As Boolean
        Get
            Return Id = NVarChar OrElse Id = NChar OrElse Id = NText
        End Get
    End Property

    ' The TDS type a PostgreSQL result column is sent as.
    Public Shared Function ForColumn(clrType As Type) As TdsType
        If clrType Is GetType(Short) Then Return New TdsType(IntN, 2)
        If clrType Is GetType(Integer) Then Return New TdsType(IntN, 4)
        If clrType Is GetType(Long) Then Return New TdsType(IntN, 8)
        If clrType Is GetType(Boolean) Then Return New TdsType(BitN, 1)
        If clrType Is GetType(Single) Then Return New TdsType(FloatN, 4)
        ' A Decimal column goes out as an 8-byte float here. Real SQL Server sends decimal columns
        ' as DECIMALN or NUMERICN, with their precision and scale.
        If clrType Is GetType(Double) OrElse clrType Is GetType(Decimal) Then Return New TdsType(FloatN, 8)
        If clrType Is GetType(Date) Then Return New TdsType(DateTimeN, 8)
        If clrType Is GetType(Byte()) Then Return New TdsType(VarBinary, Max)
        Return New TdsType(NVarChar, Max)
    End Function

    ' The PostgreSQL type a parameter of this TDS type is given to Npgsql as.
    Public Function PgType() As NpgsqlDbType
        Select Case Id
            Case IntN : Return If(Size = 8, NpgsqlDbType.Bigint, If(Size = 4, NpgsqlDbType.Integer, NpgsqlDbType.Smallint))
            Case BitN : Return NpgsqlDbType.Boolean
            Case FloatN : Return If(Size = 4, NpgsqlDbType.Real, NpgsqlDbType.Double)
            Case DecimalN, NumericN : Return NpgsqlDbType.Numeric
            Case DateTimeN : Return NpgsqlDbType.Timestamp
            Case Guid : Return NpgsqlDbType.Uuid
            Case VarBinary, Binary, Image : Return NpgsqlDbType.Bytea
            Case Else : Return NpgsqlDbType.Text
        End Select
    End Function

    Public Shared Function Read(r As BinaryReader) As TdsType
        Dim t As New TdsType(r.ReadByte(), 0)
        Select Case t.Id
            Case IntN, BitN, FloatN, DateTimeN, Guid
                t.Size = r.ReadByte()
            Case DecimalN, NumericN
                t.Size = r.ReadByte()
                t.Precision = r.ReadByte()
                t.Scale = r.ReadByte()
            Case NVarChar, NChar, VarChar, Chars, VarBinary, Binary
                t.Size = r.ReadUInt16()
                If t.Size = &HFFFF Then t.Size = Max
                ' The collation sent with a character type is read and discarded. Non-Unicode text
                ' is then decoded as code page 1252 whatever collation came with it, whereas SQL
                ' Server uses the collation's code page.
                If t.Id <> VarBinary AndAlso t.Id <> Binary Then r.ReadBytes(5)   ' collation
            Case NText, Text, Image
                t.Size = r.ReadInt32()
                If t.Id <> Image Then r.ReadBytes(5)
            Case Else
                ' Type ids not listed above fail here, including ones SQL Server accepts, such as
                ' datetime2 or money.
                Throw New NotSupportedException("The SQL Server stand-in does not take TDS type 0x" & t.Id.ToString("X2"))
        End Select
        Return t
    End Function

    Public Sub Write(w As BinaryWriter)
        ' legacy long types are answered as their (max) counterparts
        If Id = NText Then Id = NVarChar : Size = Max
        If Id = Text Then Id = VarChar : Size = Max
        If Id = Image Then Id = VarBinary : Size = Max
        w.Write(Id)
        Select Case Id
            Case IntN, BitN, FloatN, DateTimeN, Guid
                w.Write(CByte(Size))
            Case DecimalN, NumericN
                w.Write(CByte(Size))
                w.Write(Precision)
                w.Write(Scale)
            Case Else
                w.Write(CUShort(If(Size = Max, &HFFFF, Size)))
                If Id <> VarBinary AndAlso Id <> Binary Then w.Write(Collation)
        End Select
    End Sub

    Public Function ReadValue(r As BinaryReader) As Object
        Select Case Id
            Case NText, Text, Image
                Dim length As Integer = r.ReadInt32()
                Return If(length = -1, DBNull.Value, Decode(r.ReadBytes(length)))
            Case NVarChar, NChar, VarChar, Chars, VarBinary, Binary
                If Size <> Max Then
                    Dim length As Integer = r.ReadUInt16()
                    Return If(length = &HFFFF, DBNull.Value, Decode(r.ReadBytes(length)))
                End If
                If r.ReadUInt64() = ULong.MaxValue Then Return DBNull.Value
                Dim chunks As New MemoryStream
                Do
                    Dim length As Integer = r.ReadInt32()
                    If length = 0 Then Exit Do
                    chunks.Write(r.ReadBytes(length), 0, length)
                Loop
                Return Decode(chunks.ToArray())
        End Select
        Dim valueLength As Integer = r.ReadByte()
        If valueLength = 0 Then Return DBNull.Value
        Select Case Id
            Case IntN
                Select Case valueLength
                    Case 1 : Return CShort(r.ReadByte())
                    Case 2 : Return r.ReadInt16()
                    Case 4 : Return r.ReadInt32()
                    Case Else : Return r.ReadInt64()
                End Select
            Case BitN : Return r.ReadByte() <> 0
            Case FloatN
                If valueLength = 4 Then Return r.ReadSingle()
                Return r.ReadDouble()
            Case DateTimeN
                If valueLength = 4 Then Return New Date(1900, 1, 1).AddDays(r.ReadUInt16()).AddMinutes(r.ReadUInt16())
                Dim days As Integer = r.ReadInt32()
                Return New Date(1900, 1, 1).AddDays(days).AddTicks(CLng(Math.Round(r.ReadUInt32() * 100000.0 / 3)))
            Case Guid : Return New System.Guid(r.ReadBytes(16))
            Case Else                                                       ' decimal: sign, then the unscaled magnitude
                Dim positive As Boolean = r.ReadByte() = 1
                Dim magnitude As Byte() = r.ReadBytes(valueLength - 1)
                Dim value As Decimal = 0
                For i As Integer = magnitude.Length - 1 To 0 Step -1
                    value = value * 256 + magnitude(i)
                Next
                value /= CDec(Math.Pow(10, Scale))
                Return If(positive, value, -value)
        End Select
    End Function

    Private Function Decode(bytes As Byte()) As Object
        If Id = VarBinary OrElse Id = Binary OrElse Id = Image Then Return bytes
        Return If(Unicode, Encoding.Unicode, Encoding.GetEncoding(1252)).GetString(bytes)
    End Function

    Public Sub WriteValue(w As BinaryWriter, value As Object)
        Dim isNull As Boolean = value Is Nothing OrElse TypeOf value Is DBNull
        Select Case Id
            Case NVarChar, NChar, VarChar, Chars, VarBinary, Binary
                Dim bytes As Byte() = Nothing
                If Not isNull Then
                    bytes = If(TypeOf value Is Byte(), CType(value, Byte()),
                               If(Unicode, Encoding.Unicode, Encoding.GetEncoding(1252)).GetBytes(Convert.ToString(value, Globalization.CultureInfo.InvariantCulture)))
                End If
                If Size <> Max Then
                    w.Write(CUShort(If(isNull, &HFFFF, bytes.Length)))
                    If Not isNull Then w.Write(bytes)
                ElseIf isNull Then
                    w.Write(ULong.MaxValue)
                Else
                    w.Write(CULng(bytes.Length))
                    If bytes.Length > 0 Then
                        w.Write(bytes.Length)
                        w.Write(bytes)
                    End If
                    w.Write(0)
                End If
                Return
        End Select
        If isNull Then
            w.Write(CByte(0))
            Return
        End If
        w.Write(CByte(Size))
        Select Case Id
            Case IntN
                Select Case Size
                    Case 1 : w.Write(Convert.ToByte(value))
                    Case 2 : w.Write(Convert.ToInt16(value))
                    Case 4 : w.Write(Convert.ToInt32(value))
                    Case Else : w.Write(Convert.ToInt64(value))
                End Select
            Case BitN : w.Write(Convert.ToBoolean(value))
            Case FloatN
                If Size = 4 Then w.Write(Convert.ToSingle(value)) Else w.Write(Convert.ToDouble(value))
            Case DateTimeN
                Dim moment As Date = Convert.ToDateTime(value)
                Dim ticks As Long = CLng(Math.Round(moment.TimeOfDay.Ticks * 3 / 100000.0))
                Dim days As Integer = CInt((moment.Date - New Date(1900, 1, 1)).TotalDays)
                If ticks >= 25920000 Then days += 1 : ticks = 0                ' rounded up to midnight
                w.Write(days)
                w.Write(CUInt(ticks))
            Case Guid : w.Write(CType(value, System.Guid).ToByteArray())
            Case Else                                                       ' decimal, at the parameter's scale
                Dim unscaled As Decimal = Decimal.Truncate(Math.Round(Convert.ToDecimal(value), Scale) * CDec(Math.Pow(10, Scale)))
                Dim bits As Integer() = Decimal.GetBits(Math.Abs(unscaled))
                w.Write(CByte(If(unscaled < 0, 0, 1)))
                For i As Integer = 0 To Size - 2
                    w.Write(CByte(If(i < 12, (bits(i \ 4) >> (8 * (i Mod 4))) And &HFF, 0)))
                Next
        End Select
    End Sub

End Class
