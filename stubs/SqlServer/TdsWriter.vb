' Stand-in for SQL Server: builds the TDS tokens of a server response (MS-TDS 2.2.7) in memory.

Public Class TdsWriter
    ' SQL_Latin1_General_CP1_CI_AS: LCID 0x0409, flags IgnoreCase|IgnoreWidth|IgnoreKana, sort id 52 (code page 1252)
    Public Shared ReadOnly Collation As Byte() = {&H9, &H4, &HD0, &H0, &H34}
    Public Shared ReadOnly Latin1 As Encoding = Encoding.GetEncoding(1252)

    Private ReadOnly ms As New MemoryStream()

    Public ReadOnly Property Length As Long
        Get
            Return ms.Length
        End Get
    End Property

    Public Function ToArray() As Byte()
        Return ms.ToArray()
    End Function

    Public Sub B(v As Integer)
        ms.WriteByte(CByte(v And &HFF))
    End Sub
    Public Sub U16(v As Integer)
        B(v) : B(v >> 8)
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
    Public Sub Bytes(data As Byte())
        ms.Write(data, 0, data.Length)
    End Sub
    ' B_VARCHAR: length in characters (1 byte) + UTF-16
    Public Sub BVarChar(s As String)
        B(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub
    ' US_VARCHAR: length in characters (2 bytes) + UTF-16
    Public Sub UsVarChar(s As String)
        U16(s.Length) : Bytes(Encoding.Unicode.GetBytes(s))
    End Sub

    ' ---- tokens ----

    Public Sub EnvChangeString(type As Integer, newValue As String, oldValue As String)
        B(&HE3) : U16(1 + 1 + newValue.Length * 2 + 1 + oldValue.Length * 2)
        B(type) : BVarChar(newValue) : BVarChar(oldValue)
    End Sub

    Public Sub EnvChangeBytes(type As Integer, newValue As Byte(), oldValue As Byte())
        B(&HE3) : U16(1 + 1 + newValue.Length + 1 + oldValue.Length)
        B(type) : B(newValue.Length) : Bytes(newValue) : B(oldValue.Length) : Bytes(oldValue)
    End Sub

    Public Sub LoginAck()
        Dim prog = "Microsoft SQL Server"
        ' Whatever the client sent, the login is acknowledged with interface T-SQL, TDS 7.4 and
        ' the fixed version 15.0.2000. SQL Server reports its own version and the TDS version it
        ' agreed on with the client.
        B(&HAD) : U16(1 + 4 + 1 + prog.Length * 2 + 4)
        B(1)                                 ' interface: SQL_TSQL
        B(&H74) : B(0) : B(0) : B(4)         ' TDS 7.4
        BVarChar(prog)
        B(15) : B(0) : B(&H7) : B(&HD0)      ' 15.0.2000
    End Sub

    Public Sub Info(number As Integer, message As String, cls As Integer)
        WriteMessage(&HAB, number, message, cls)
    End Sub

    Public Sub [Error](number As Integer, message As String)
        WriteMessage(&HAA, number, message, 16)
    End Sub

    Private Sub WriteMessage(token As Integer, number As Integer, text As String, cls As Integer)
        If text.Length > 4000 Then text = text.Substring(0, 4000)
        Dim server = "SqlServerStub"
        B(token) : U16(4 + 1 + 1 + 2 + text.Length * 2 + 1 + server.Length * 2 + 1 + 4)
        I32(number) : B(1) : B(cls)
        UsVarChar(text) : BVarChar(server) : BVarChar("") : I32(1)
    End Sub

    Public Const DONE_MORE = &H1, DONE_ERROR = &H2, DONE_INXACT = &H4, DONE_COUNT = &H10, DONE_ATTN = &H20

    ' token: &HFD DONE, &HFE DONEPROC, &HFF DONEINPROC
    Public Sub Done(token As Integer, status As Integer, curCmd As Integer, count As Long)
        B(token) : U16(status) : U16(curCmd) : I64(count)
    End Sub

    Public Sub ReturnStatus(value As Integer)
        B(&H79) : I32(value)
    End Sub

    Public Sub FeatureExtAck()
        B(&HAE) : B(&HFF)
    End Sub

    ' ---- result sets ----

    ' The wire type chosen for a result column.
    Private Enum Kind
        Int4
        Int8
        Money
        Dec
        VarChar
        NVarChar
        DateOnly
        Time
        DateTime
        Bit
        Float
        Binary
    End Enum

    Private Class ColType
        Public Kind As Kind
        Public Len As Integer      ' max length in bytes for strings / binary; -1 = max (PLP)
        Public Precision As Integer
        Public Scale As Integer
    End Class

    Private Shared Function DeclLength(decl As String, ByRef a As Integer, ByRef b As Integer) As Boolean
        Dim m = System.Text.RegularExpressions.Regex.Match(decl, "\(\s*(\d+)\s*(,\s*(\d+)\s*)?\)")
        If Not m.Success Then Return False
        a = CInt(Math.Min(Long.Parse(m.Groups(1).Value), Integer.MaxValue))
        If m.Groups(3).Success Then b = Integer.Parse(m.Groups(3).Value)
        Return True
    End Function

    Private Shared Function ColumnTypeOf(col As ResultColumn, rows As List(Of Object()), index As Integer) As ColType
        Dim d = col.DeclType
        Dim t As New ColType()
        Dim n = 0, s = 0
        Dim name = System.Text.RegularExpressions.Regex.Replace(d, "\(.*$", "").Trim()
        Select Case name
            ' smallint and tinyint are sent as a 4-byte INTN here, where SQL Server sends INTN of
            ' length 2 and 1. Likewise, smallmoney below goes out as an 8-byte MONEYN, where SQL
            ' Server uses 4 bytes.
            Case "int", "integer", "smallint", "tinyint"
                t.Kind = Kind.Int4
            Case "bigint"
                t.Kind = Kind.Int8
            Case "money", "smallmoney"
                t.Kind = Kind.Money
            Case "decimal", "numeric"
                t.Kind = Kind.Dec : t.Precision = 18 : t.Scale = 0
                If DeclLength(d, n, s) Then t.Precision = Math.Min(n, 38) : t.Scale = s
            Case "varchar", "char", "text"
                t.Kind = Kind.VarChar : t.Len = 8000
                If DeclLength(d, n, s) Then t.Len = n
                If name = "text" OrElse t.Len > 8000 Then t.Len = -1
            Case "nvarchar", "nchar", "ntext"
                t.Kind = Kind.NVarChar : t.Len = 8000
                If DeclLength(d, n, s) Then t.Len = If(n > 4000, -1, n * 2)
                If name = "ntext" Then t.Len = -1
            Case "date"
                t.Kind = Kind.DateOnly
            Case "time"
                t.Kind = Kind.Time
            ' All three types are sent as an 8-byte DATETIMEN. SQL Server sends smalldatetime as a
            ' 4-byte DATETIMEN and datetime2 as DATETIME2N.
            Case "datetime", "datetime2", "smalldatetime"
                t.Kind = Kind.DateTime
            Case "bit", "boolean"
                t.Kind = Kind.Bit
            ' real is sent as an 8-byte FLTN, where SQL Server sends it as 4 bytes.
            Case "float", "real", "double"
                t.Kind = Kind.Float
            ' Any declared length is dropped and the column goes out as varbinary(max). SQL Server
            ' keeps the declared length for binary and varbinary.
            Case "varbinary", "binary", "blob", "image"
                t.Kind = Kind.Binary : t.Len = -1
            Case Else
                ' No declared type (an expression): infer from the first non-null value.
                Dim v As Object = Nothing
                For Each r In rows
                    If r(index) IsNot Nothing Then v = r(index) : Exit For
                Next
                If TypeOf v Is Long OrElse TypeOf v Is Integer Then
                    t.Kind = Kind.Int8
                    If rows.All(Function(r) r(index) Is Nothing OrElse (CLng(r(index)) >= Integer.MinValue AndAlso CLng(r(index)) <= Integer.MaxValue)) Then t.Kind = Kind.Int4
                ElseIf TypeOf v Is Double OrElse TypeOf v Is Single Then
                    t.Kind = Kind.Float
                ElseIf TypeOf v Is Decimal Then
                    t.Kind = Kind.Money
                ElseIf TypeOf v Is Boolean Then
                    t.Kind = Kind.Bit
                ElseIf TypeOf v Is Byte() Then
                    t.Kind = Kind.Binary : t.Len = -1
                ElseIf TypeOf v Is DateTime Then
                    t.Kind = Kind.DateTime
                Else
                    t.Kind = Kind.NVarChar : t.Len = -1
                End If
        End Select
        Return t
    End Function

    Public Sub ResultSet(res As StatementResult)
        Dim types = New List(Of ColType)
        For i = 0 To res.Columns.Count - 1
            types.Add(ColumnTypeOf(res.Columns(i), res.Rows, i))
        Next
        ' COLMETADATA
        B(&H81) : U16(res.Columns.Count)
        For i = 0 To res.Columns.Count - 1
            Dim t = types(i)
            ' Every column is flagged nullable, where SQL Server sets that flag from the column's
            ' declaration.
            I32(0) : U16(&H9) ' user type; flags: nullable, updatable unknown
            Select Case t.Kind
                Case Kind.Int4 : B(&H26) : B(4)
                Case Kind.Int8 : B(&H26) : B(8)
                Case Kind.Money : B(&H6E) : B(8)
                Case Kind.Dec : B(&H6A) : B(17) : B(t.Precision) : B(t.Scale)
                Case Kind.VarChar : B(&HA7) : U16(If(t.Len < 0, &HFFFF, t.Len)) : Bytes(Collation)
                Case Kind.NVarChar : B(&HE7) : U16(If(t.Len < 0, &HFFFF, t.Len)) : Bytes(Collation)
                Case Kind.DateOnly : B(&H28)
                Case Kind.Time : B(&H29) : B(7)
                Case Kind.DateTime : B(&H6F) : B(8)
                Case Kind.Bit : B(&H68) : B(1)
                Case Kind.Float : B(&H6D) : B(8)
                Case Kind.Binary : B(&HA5) : U16(&HFFFF)
            End Select
            BVarChar(res.Columns(i).Name)
        Next
        ' ROWs
        For Each row In res.Rows
            B(&HD1)
            For i = 0 To res.Columns.Count - 1
                WriteValue(types(i), row(i))
            Next
        Next
    End Sub

    Private Sub WriteValue(t As ColType, v As Object)
        Select Case t.Kind
            Case Kind.Int4, Kind.Int8, Kind.Money, Kind.Dec, Kind.DateOnly, Kind.Time, Kind.DateTime, Kind.Bit, Kind.Float
                If v Is Nothing Then B(0) : Return
        End Select
        Select Case t.Kind
            Case Kind.Int4 : B(4) : I32(CInt(v))
            Case Kind.Int8 : B(8) : I64(CLng(v))
            Case Kind.Money
                Dim m = CLng(Math.Round(ToDec(v) * 10000D, MidpointRounding.AwayFromZero))
                B(8) : I32(CInt(m >> 32)) : U32(CUInt(m And &HFFFFFFFFL))
            Case Kind.Dec
                Dim d = Math.Round(ToDec(v), Math.Min(t.Scale, 28), MidpointRounding.AwayFromZero)
                Dim scaled = Decimal.Truncate(Math.Abs(d) * CDec(Math.Pow(10, t.Scale)))
                Dim bits = Decimal.GetBits(scaled)
                B(17) : B(If(d < 0, 0, 1)) : I32(bits(0)) : I32(bits(1)) : I32(bits(2)) : I32(0)
            Case Kind.DateOnly
                Dim days = (ToDate(v).Date - New DateTime(1, 1, 1)).Days
                B(3) : B(days) : B(days >> 8) : B(days >> 16)
            Case Kind.Time
                Dim ticks = ToTime(v).Ticks
                B(5) : For k = 0 To 4 : B(CInt((ticks >> (8 * k)) And &HFF)) : Next
            Case Kind.DateTime
                Dim dt = ToDate(v)
                Dim days = (dt.Date - New DateTime(1900, 1, 1)).Days
                Dim t300 = CLng(Math.Round(dt.TimeOfDay.Ticks * 300.0 / TimeSpan.TicksPerSecond))
                B(8) : I32(days) : U32(CUInt(t300))
            Case Kind.Bit : B(1) : B(If(ToBool(v), 1, 0))
            Case Kind.Float : B(8) : Bytes(BitConverter.GetBytes(CDbl(v)))
            Case Kind.VarChar, Kind.NVarChar, Kind.Binary
                Dim data As Byte() = Nothing
                If v IsNot Nothing Then
                    If TypeOf v Is Byte() Then
                        data = DirectCast(v, Byte())
                    Else
                        Dim s = ToText(v)
                        data = If(t.Kind = Kind.VarChar, Latin1.GetBytes(s), Encoding.Unicode.GetBytes(s))
                    End If
                End If
                If t.Len < 0 Then ' PLP
                    If data Is Nothing Then I64(-1) : Return
                    I64(data.Length)
                    If data.Length > 0 Then I32(data.Length) : Bytes(data)
                    I32(0)
                Else
                    If data Is Nothing Then U16(&HFFFF) : Return
                    U16(data.Length) : Bytes(data)
                End If
        End Select
    End Sub

    Private Shared Function ToDec(v As Object) As Decimal
        If TypeOf v Is String Then Return Decimal.Parse(CStr(v), Globalization.CultureInfo.InvariantCulture)
        If TypeOf v Is Double Then Return CDec(CDbl(v))
        Return Convert.ToDecimal(v, Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToDate(v As Object) As DateTime
        If TypeOf v Is DateTime Then Return CDate(v)
        Return DateTime.Parse(CStr(v), Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToTime(v As Object) As TimeSpan
        If TypeOf v Is TimeSpan Then Return CType(v, TimeSpan)
        If TypeOf v Is DateTime Then Return CDate(v).TimeOfDay
        Return TimeSpan.Parse(CStr(v), Globalization.CultureInfo.InvariantCulture)
    End Function

    Private Shared Function ToBool(v As Object) As Boolean
        If TypeOf v Is Boolean Then Return CBool(v)
        If TypeOf v Is String Then Return CStr(v) = "1" OrElse String.Equals(CStr(v), "true", StringComparison.OrdinalIgnoreCase)
        Return Convert.ToInt64(v) <> 0
    End Function

    Private Shared Function ToText(v As Object) As String
        If TypeOf v Is DateTime Then Return CDate(v).ToString("yyyy-MM-dd HH:mm:ss", Globalization.CultureInfo.InvariantCulture)
        If TypeOf v Is Double Then Return CDbl(v).ToString("R", Globalization.CultureInfo.InvariantCulture)
        Return Convert.ToString(v, Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
