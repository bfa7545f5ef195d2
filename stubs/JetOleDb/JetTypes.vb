' Stand-in for the Jet engine's column types: maps the declared (Jet) type kept in SQLite to the
' .NET type and OleDbType the Jet provider reports, and converts values both ways.
Imports System.Globalization

Namespace System.Data.OleDb

    Friend Module JetTypes

        ''' <summary>The type word of a declared type: "TEXT(50)" gives "TEXT".</summary>
        Public Function BaseType(declType As String) As String
            If String.IsNullOrEmpty(declType) Then Return ""
            Dim s As String = declType.Trim().ToUpperInvariant()
            Dim p As Integer = s.IndexOfAny(New Char() {"("c, " "c})
            If p >= 0 Then s = s.Substring(0, p)
            Return s
        End Function

        Public Function TypeSize(declType As String) As Integer
            If String.IsNullOrEmpty(declType) Then Return 0
            Dim p As Integer = declType.IndexOf("("c)
            If p < 0 Then Return 0
            Dim q As Integer = declType.IndexOfAny(New Char() {")"c, ","c}, p)
            If q < 0 Then Return 0
            Dim n As Integer
            Integer.TryParse(declType.Substring(p + 1, q - p - 1).Trim(), n)
            Return n
        End Function

        ''' <summary>.NET type for a declared type; Nothing when the type is not known.</summary>
        Public Function ClrType(declType As String) As Type
            Select Case BaseType(declType)
                Case "INTEGER", "INT", "LONG", "COUNTER", "AUTOINCREMENT", "INTEGER4" : Return GetType(Integer)
                Case "SHORT", "SMALLINT", "INTEGER2" : Return GetType(Short)
                Case "BYTE", "TINYINT", "INTEGER1" : Return GetType(Byte)
                Case "YESNO", "BIT", "BOOLEAN", "LOGICAL", "BOOL" : Return GetType(Boolean)
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP" : Return GetType(DateTime)
                Case "CURRENCY", "MONEY", "DECIMAL", "NUMERIC" : Return GetType(Decimal)
                Case "DOUBLE", "FLOAT", "NUMBER" : Return GetType(Double)
                Case "SINGLE", "REAL" : Return GetType(Single)
                Case "TEXT", "VARCHAR", "CHAR", "LONGTEXT", "MEMO", "NVARCHAR", "CHARACTER" : Return GetType(String)
                Case "LONGBINARY", "BINARY", "VARBINARY", "BLOB", "OLEOBJECT", "IMAGE" : Return GetType(Byte())
                Case "GUID", "UNIQUEIDENTIFIER" : Return GetType(Guid)
            End Select
            Return Nothing
        End Function

        Public Function ProviderType(declType As String) As OleDbType
            Select Case BaseType(declType)
                Case "INTEGER", "INT", "LONG", "COUNTER", "AUTOINCREMENT", "INTEGER4" : Return OleDbType.Integer
                Case "SHORT", "SMALLINT", "INTEGER2" : Return OleDbType.SmallInt
                Case "BYTE", "TINYINT", "INTEGER1" : Return OleDbType.UnsignedTinyInt
                Case "YESNO", "BIT", "BOOLEAN", "LOGICAL", "BOOL" : Return OleDbType.Boolean
                Case "DATETIME", "DATE", "TIME", "TIMESTAMP" : Return OleDbType.Date
                Case "CURRENCY", "MONEY" : Return OleDbType.Currency
                Case "DECIMAL", "NUMERIC" : Return OleDbType.Numeric
                Case "DOUBLE", "FLOAT", "NUMBER" : Return OleDbType.Double
                Case "SINGLE", "REAL" : Return OleDbType.Single
                Case "LONGTEXT", "MEMO" : Return OleDbType.LongVarWChar
                Case "LONGBINARY", "BLOB", "OLEOBJECT", "IMAGE" : Return OleDbType.LongVarBinary
                Case "BINARY", "VARBINARY" : Return OleDbType.Binary
                Case "GUID", "UNIQUEIDENTIFIER" : Return OleDbType.Guid
            End Select
            Return OleDbType.VarWChar
        End Function

        Public Function IsLong(declType As String) As Boolean
            Dim t = ProviderType(declType)
            Return t = OleDbType.LongVarWChar OrElse t = OleDbType.LongVarBinary
        End Function

        Public Function ParseDate(s As String) As Object
            Dim d As DateTime
            If DateTime.TryParseExact(s, JetSql.DateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            If DateTime.TryParse(s, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
            If DateTime.TryParse(s, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return d
            Return Nothing
        End Function

        ''' <summary>A value read from SQLite as the Jet provider would give it for the declared type.</summary>
        Public Function ToJet(declType As String, raw As Object) As Object
            Dim target As Type = ClrType(declType)
            If raw Is Nothing OrElse IsDBNull(raw) Then
                If target Is GetType(Boolean) Then Return False
                Return DBNull.Value
            End If
            If target Is Nothing Then
                If TypeOf raw Is Long Then
                    Dim l As Long = CLng(raw)
                    If l >= Integer.MinValue AndAlso l <= Integer.MaxValue Then Return CInt(l)
                End If
                ' an expression over a date column (Max(D), IIf(…, D, …)) gives the stored date text
                Dim d As DateTime
                If TypeOf raw Is String AndAlso CStr(raw).Length = JetSql.DateFormat.Length AndAlso DateTime.TryParseExact(CStr(raw), JetSql.DateFormat, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then Return d
                Return raw
            End If
            If target.IsInstanceOfType(raw) Then Return raw
            Try
                If target Is GetType(Boolean) Then
                    If TypeOf raw Is String Then
                        Dim s As String = CStr(raw)
                        Dim b As Boolean
                        If Boolean.TryParse(s, b) Then Return b
                        Return Val(s) <> 0
                    End If
                    Return Convert.ToDouble(raw, CultureInfo.InvariantCulture) <> 0
                ElseIf target Is GetType(DateTime) Then
                    If TypeOf raw Is String Then
                        Dim d = ParseDate(CStr(raw))
                        If d IsNot Nothing Then Return d
                        Return raw
                    End If
                    ' a number as Jet's day count from 30 Dec 1899
                    Return DateTime.FromOADate(Convert.ToDouble(raw, CultureInfo.InvariantCulture))
                ElseIf target Is GetType(String) Then
                    If TypeOf raw Is Byte() Then Return Text.Encoding.Unicode.GetString(CType(raw, Byte()))
                    Return Convert.ToString(raw, CultureInfo.InvariantCulture)
                ElseIf target Is GetType(Byte()) Then
                    If TypeOf raw Is String Then Return Text.Encoding.Unicode.GetBytes(CStr(raw))
                    Return raw
                ElseIf target Is GetType(Guid) Then
                    If TypeOf raw Is Byte() Then Return New Guid(CType(raw, Byte()))
                    Return New Guid(CStr(raw))
                Else
                    If TypeOf raw Is String Then
                        Dim s As String = CStr(raw)
                        If s.Trim().Length = 0 Then Return DBNull.Value
                        Return Convert.ChangeType(Double.Parse(s, CultureInfo.InvariantCulture), target, CultureInfo.InvariantCulture)
                    End If
                    Return Convert.ChangeType(raw, target, CultureInfo.InvariantCulture)
                End If
            Catch ex As Exception When TypeOf ex Is FormatException OrElse TypeOf ex Is InvalidCastException OrElse TypeOf ex Is OverflowException
                Return raw
            End Try
        End Function

        ''' <summary>A parameter value as it is stored in SQLite (dates as text, Yes as -1).</summary>
        Public Function ToSqlite(value As Object, type As OleDbType) As Object
            If value Is Nothing OrElse IsDBNull(value) Then Return DBNull.Value
            If TypeOf value Is DateTime Then Return CDate(value).ToString(JetSql.DateFormat, CultureInfo.InvariantCulture)
            If TypeOf value Is DateTimeOffset Then Return CType(value, DateTimeOffset).DateTime.ToString(JetSql.DateFormat, CultureInfo.InvariantCulture)
            If TypeOf value Is Boolean Then Return If(CBool(value), -1L, 0L)
            If TypeOf value Is Decimal Then Return Convert.ToDouble(value, CultureInfo.InvariantCulture)
            ' a Single as the shortest double that reads back as it (1.1F as 1.1), so a value stored
            ' from a Double compares equal to the same value read back as Single
            If TypeOf value Is Single Then Return Double.Parse(CSng(value).ToString("R", CultureInfo.InvariantCulture), CultureInfo.InvariantCulture)
            If TypeOf value Is Guid Then Return CType(value, Guid).ToString("B").ToUpperInvariant()
            If TypeOf value Is Char Then Return value.ToString()
            If TypeOf value Is [Enum] Then Return Convert.ToInt64(value, CultureInfo.InvariantCulture)
            If TypeOf value Is String Then
                Select Case type
                    Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp
                        Dim d As DateTime
                        If DateTime.TryParse(CStr(value), d) Then Return d.ToString(JetSql.DateFormat, CultureInfo.InvariantCulture)
                    Case OleDbType.Boolean
                        Dim b As Boolean
                        If Boolean.TryParse(CStr(value), b) Then Return If(b, -1L, 0L)
                End Select
            End If
            Return value
        End Function

        ''' <summary>The OleDbType of a .NET value, as the provider infers it.</summary>
        Public Function InferType(value As Object) As OleDbType
            If value Is Nothing OrElse IsDBNull(value) Then Return OleDbType.Empty
            ' DateTime gives OleDbType.Date here, but the public OleDbParameter infers DBTimeStamp
            ' for it. Char, TimeSpan, SByte and the unsigned integers fall through to Variant
            ' here, while the public provider gives them Char, DBTime, TinyInt and the unsigned
            ' OleDbTypes.
            Select Case Type.GetTypeCode(value.GetType())
                Case TypeCode.Boolean : Return OleDbType.Boolean
                Case TypeCode.Byte : Return OleDbType.UnsignedTinyInt
                Case TypeCode.Int16 : Return OleDbType.SmallInt
                Case TypeCode.Int32 : Return OleDbType.Integer
                Case TypeCode.Int64 : Return OleDbType.BigInt
                Case TypeCode.Single : Return OleDbType.Single
                Case TypeCode.Double : Return OleDbType.Double
                Case TypeCode.Decimal : Return OleDbType.Decimal
                Case TypeCode.DateTime : Return OleDbType.Date
                Case TypeCode.String : Return OleDbType.VarWChar
            End Select
            If TypeOf value Is Byte() Then Return OleDbType.VarBinary
            If TypeOf value Is Guid Then Return OleDbType.Guid
            Return OleDbType.Variant
        End Function

        Public Function ToDbType(t As OleDbType) As DbType
            Select Case t
                Case OleDbType.Boolean : Return DbType.Boolean
                Case OleDbType.UnsignedTinyInt : Return DbType.Byte
                Case OleDbType.TinyInt : Return DbType.SByte
                Case OleDbType.SmallInt : Return DbType.Int16
                Case OleDbType.Integer : Return DbType.Int32
                Case OleDbType.BigInt : Return DbType.Int64
                Case OleDbType.Single : Return DbType.Single
                Case OleDbType.Double : Return DbType.Double
                Case OleDbType.Currency : Return DbType.Currency
                Case OleDbType.Decimal, OleDbType.Numeric, OleDbType.VarNumeric : Return DbType.Decimal
                Case OleDbType.Date, OleDbType.DBDate, OleDbType.DBTimeStamp, OleDbType.Filetime : Return DbType.DateTime
                Case OleDbType.DBTime : Return DbType.Time
                Case OleDbType.Guid : Return DbType.Guid
                Case OleDbType.Binary, OleDbType.VarBinary, OleDbType.LongVarBinary : Return DbType.Binary
                Case OleDbType.Char, OleDbType.VarChar, OleDbType.LongVarChar : Return DbType.AnsiString
                Case OleDbType.Variant, OleDbType.Empty : Return DbType.Object
            End Select
            Return DbType.String
        End Function

        Public Function FromDbType(t As DbType) As OleDbType
            Select Case t
                Case DbType.Boolean : Return OleDbType.Boolean
                Case DbType.Byte : Return OleDbType.UnsignedTinyInt
                Case DbType.SByte : Return OleDbType.TinyInt
                Case DbType.Int16 : Return OleDbType.SmallInt
                Case DbType.Int32 : Return OleDbType.Integer
                Case DbType.Int64 : Return OleDbType.BigInt
                Case DbType.Single : Return OleDbType.Single
                Case DbType.Double : Return OleDbType.Double
                Case DbType.Currency : Return OleDbType.Currency
                Case DbType.Decimal : Return OleDbType.Decimal
                ' DbType.Date and DbType.DateTime both give OleDbType.Date here, but the public
                ' OleDbParameter maps them to DBDate and DBTimeStamp. The unsigned DbTypes reach
                ' VarWChar below, where the public mapping gives the unsigned OleDbTypes.
                Case DbType.Date, DbType.DateTime, DbType.DateTime2 : Return OleDbType.Date
                Case DbType.Time : Return OleDbType.DBTime
                Case DbType.Guid : Return OleDbType.Guid
                Case DbType.Binary : Return OleDbType.VarBinary
                Case DbType.AnsiString, DbType.AnsiStringFixedLength : Return OleDbType.VarChar
                Case DbType.Object : Return OleDbType.Variant
            End Select
            Return OleDbType.VarWChar
        End Function

    End Module

End Namespace
