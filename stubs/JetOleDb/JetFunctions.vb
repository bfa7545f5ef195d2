' Stand-in for the Jet engine's built-in VBA functions in SQL (IIf, Nz, Now, Format, DateAdd, …):
' registered in SQLite as JET<name> user functions; JetSql renames the calls.
Imports System.Globalization
Imports Mono.Data.Sqlite

Namespace System.Data.OleDb

    Friend Module JetFunctions

        Private _registered As Boolean
        Private ReadOnly _lock As New Object

        Public Sub RegisterAll()
            SyncLock _lock
                If _registered Then Return
                For Each t In GetType(JetFunctions).Assembly.GetTypes()
                    If t.IsSubclassOf(GetType(JetFunction)) AndAlso Not t.IsAbstract Then SqliteFunction.RegisterFunction(t)
                Next
                _registered = True
            End SyncLock
        End Sub

        Private Function IsNull(v As Object) As Boolean
            Return v Is Nothing OrElse TypeOf v Is DBNull
        End Function

        Private Function AsDate(v As Object) As Object
            If IsNull(v) Then Return Nothing
            If TypeOf v Is DateTime Then Return v
            If TypeOf v Is String Then Return JetTypes.ParseDate(CStr(v))
            If TypeOf v Is Double OrElse TypeOf v Is Long Then Return DateTime.FromOADate(Convert.ToDouble(v))
            Return Nothing
        End Function

        Private Function DateOut(d As Object) As Object
            If d Is Nothing Then Return DBNull.Value
            Return CDate(d).ToString(JetSql.DateFormat, CultureInfo.InvariantCulture)
        End Function

        Private Function Truthy(v As Object) As Boolean
            If IsNull(v) Then Return False
            If TypeOf v Is String Then
                Dim b As Boolean
                If Boolean.TryParse(CStr(v), b) Then Return b
                Return Val(CStr(v)) <> 0
            End If
            Return Convert.ToDouble(v, CultureInfo.InvariantCulture) <> 0
        End Function

        Private Function Num(v As Object) As Double
            If IsNull(v) Then Return 0
            If TypeOf v Is String Then
                Dim d = AsDate(v)
                If d IsNot Nothing AndAlso Not IsNumeric(v) Then Return CDate(d).ToOADate()
                Return Val(CStr(v))
            End If
            Return Convert.ToDouble(v, CultureInfo.InvariantCulture)
        End Function

        Private Function Str1(v As Object) As String
            If TypeOf v Is Double Then Return CDbl(v).ToString(CultureInfo.InvariantCulture)
            Return Convert.ToString(v, CultureInfo.InvariantCulture)
        End Function

        ''' <summary>A VBA date format (m = month, n = minute, AM/PM) as a .NET one; named formats stay.</summary>
        Private Function VbaDateFormat(fmt As String) As String
            If fmt.Length = 0 OrElse fmt.Contains(" Date") OrElse fmt.Contains(" Time") Then Return fmt
            Dim sb As New Text.StringBuilder
            Dim i As Integer = 0
            Dim lastWasHour As Boolean = False
            While i < fmt.Length
                Dim c As Char = fmt(i)
                Dim j As Integer = i
                While j < fmt.Length AndAlso Char.ToLowerInvariant(fmt(j)) = Char.ToLowerInvariant(c)
                    j += 1
                End While
                Dim run As String = fmt.Substring(i, j - i)
                Select Case Char.ToLowerInvariant(c)
                    Case "m"c
                        If lastWasHour AndAlso run.Length <= 2 Then sb.Append(run.ToLowerInvariant()) Else sb.Append(run.ToUpperInvariant())
                    Case "n"c : sb.Append(New String("m"c, run.Length))
                    Case "h"c : sb.Append(run.ToUpperInvariant()) : lastWasHour = True : i = j : Continue While
                    Case "y"c, "d"c, "s"c : sb.Append(run.ToLowerInvariant())
                    Case "a"c
                        If String.Compare(fmt, i, "AM/PM", 0, 5, StringComparison.OrdinalIgnoreCase) = 0 Then
                            sb.Append("tt")
                            j = i + 5
                            ' 12-hour clock
                            Dim s0 As String = sb.ToString().Replace("HH", "hh")
                            sb.Clear().Append(s0)
                        Else
                            sb.Append(run)
                        End If
                    Case Else : sb.Append(run)
                End Select
                If Char.IsLetter(c) Then lastWasHour = False
                i = j
            End While
            Return sb.ToString()
        End Function

        Private Function Bool(b As Boolean) As Object
            Return If(b, -1L, 0L)
        End Function

        ''' <summary>The Jet function by name, over SQLite values (Int64, Double, String, Byte(), DBNull).</summary>
        Public Function Calc(name As String, a As Object()) As Object
            Select Case name
                Case "IIF" : Return If(Truthy(a(0)), a(1), a(2))
                Case "NZ"
                    If Not IsNull(a(0)) Then Return a(0)
                    Return If(a.Length > 1, a(1), CObj(""))
                ' NOW, DATE and TIME, like every date result that passes through DateOut, return
                ' text in JetSql.DateFormat, whereas Jet returns a Date/Time value.
                Case "NOW" : Return DateOut(DateTime.Now)
                Case "DATE" : Return DateOut(DateTime.Today)
                Case "TIME" : Return DateOut(New DateTime(1899, 12, 30) + DateTime.Now.TimeOfDay)
                Case "ISNULL" : Return Bool(IsNull(a(0)))
            End Select
            ' the rest give Null for a Null argument
            For Each v In a
                If IsNull(v) AndAlso name <> "NZ" Then Return DBNull.Value
            Next
            Select Case name
                Case "FORMAT"
                    Dim fmt As String = If(a.Length > 1, Str1(a(1)), "")
                    Dim d = If(TypeOf a(0) Is String AndAlso Not IsNumeric(a(0)), AsDate(a(0)), Nothing)
                    If d IsNot Nothing Then Return Strings.Format(CDate(d), VbaDateFormat(fmt))
                    If TypeOf a(0) Is String Then Return Strings.Format(a(0), fmt)
                    Return Strings.Format(Num(a(0)), fmt)
                Case "DATEADD" : Return DateOut(DateAndTime.DateAdd(Str1(a(0)), Num(a(1)), CDate(AsDate(a(2)))))
                ' DateDiff and DatePart ignore any firstdayofweek and firstweekofyear arguments
                ' and always use the Sunday and 1 January defaults, where Jet honours those
                ' arguments.
                Case "DATEDIFF" : Return DateAndTime.DateDiff(Str1(a(0)), CDate(AsDate(a(1))), CDate(AsDate(a(2))))
                Case "DATEPART" : Return CLng(DateAndTime.DatePart(Str1(a(0)), CDate(AsDate(a(1)))))
                Case "DATESERIAL" : Return DateOut(DateAndTime.DateSerial(CInt(Num(a(0))), CInt(Num(a(1))), CInt(Num(a(2)))))
                Case "DATEVALUE", "CDATE"
                    Dim d = AsDate(a(0))
                    If d Is Nothing Then Throw New InvalidCastException("Data type mismatch in criteria expression.")
                    Return DateOut(If(name = "DATEVALUE", CDate(d).Date, CDate(d)))
                Case "YEAR" : Return CLng(CDate(AsDate(a(0))).Year)
                Case "MONTH" : Return CLng(CDate(AsDate(a(0))).Month)
                Case "DAY" : Return CLng(CDate(AsDate(a(0))).Day)
                Case "HOUR" : Return CLng(CDate(AsDate(a(0))).Hour)
                Case "MINUTE" : Return CLng(CDate(AsDate(a(0))).Minute)
                Case "SECOND" : Return CLng(CDate(AsDate(a(0))).Second)
                ' A firstdayofweek argument is ignored, so weeks always start on Sunday and a
                ' Sunday gives 1, where Jet's Weekday honours that argument.
                Case "WEEKDAY" : Return CLng(DateAndTime.Weekday(CDate(AsDate(a(0)))))
                Case "VAL" : Return Conversion.Val(Str1(a(0)))
                Case "LEFT" : Return Strings.Left(Str1(a(0)), CInt(Num(a(1))))
                Case "RIGHT" : Return Strings.Right(Str1(a(0)), CInt(Num(a(1))))
                Case "MID"
                    If a.Length > 2 Then Return Strings.Mid(Str1(a(0)), CInt(Num(a(1))), CInt(Num(a(2))))
                    Return Strings.Mid(Str1(a(0)), CInt(Num(a(1))))
                Case "LEN" : Return CLng(Str1(a(0)).Length)
                Case "UCASE" : Return Str1(a(0)).ToUpper()
                Case "LCASE" : Return Str1(a(0)).ToLower()
                Case "TRIM" : Return Str1(a(0)).Trim(" "c)
                Case "LTRIM" : Return Str1(a(0)).TrimStart(" "c)
                Case "RTRIM" : Return Str1(a(0)).TrimEnd(" "c)
                Case "INSTR"
                    ' Any fourth argument (the comparison) is ignored and the search is always
                    ' case-insensitive, whereas Jet's InStr honours its compare argument.
                    If a.Length > 2 AndAlso Not TypeOf a(0) Is String Then Return CLng(Strings.InStr(CInt(Num(a(0))), Str1(a(1)), Str1(a(2)), CompareMethod.Text))
                    Return CLng(Strings.InStr(Str1(a(0)), Str1(a(1)), CompareMethod.Text))
                Case "CSTR"
                    If TypeOf a(0) Is String AndAlso Not IsNumeric(a(0)) AndAlso AsDate(a(0)) IsNot Nothing Then Return CStr(CDate(AsDate(a(0))))
                    Return Str1(a(0))
                ' CInt gets no Integer range check, so 40000 comes back as 40000, where Jet's CInt
                ' raises an overflow.
                Case "CINT", "CLNG" : Return CLng(Math.Round(Num(a(0)), MidpointRounding.ToEven))
                ' CSng and CCur return the full Double, so CCur(1.23456) stays 1.23456, where Jet
                ' rounds a Currency value to four decimals (1.2346).
                Case "CDBL", "CSNG", "CCUR" : Return Num(a(0))
                ' Text that is neither True/False nor a number reads as 0 through Val and gives
                ' False, where Jet's CBool raises a type mismatch.
                Case "CBOOL" : Return Bool(Truthy(a(0)))
                Case "INT" : Return Math.Floor(Num(a(0)))
                Case "FIX" : Return Math.Truncate(Num(a(0)))
                Case "SGN" : Return CLng(Math.Sign(Num(a(0))))
                Case "SPACE" : Return New String(" "c, CInt(Num(a(0))))
                Case "STR" : Return If(Num(a(0)) >= 0, " ", "") & Num(a(0)).ToString(CultureInfo.InvariantCulture)
                ' Only the first three arguments are used, so start, count and compare are ignored
                ' if given. Every match from the first character is replaced without regard to
                ' case, where Jet's Replace honours those arguments.
                Case "REPLACE" : Return Strings.Replace(Str1(a(0)), Str1(a(1)), Str1(a(2)), 1, -1, CompareMethod.Text)
                Case "ISNUMERIC" : Return Bool(Not TypeOf a(0) Is String OrElse IsNumeric(a(0)))
                Case "ISDATE" : Return Bool(AsDate(a(0)) IsNot Nothing)
                ' Asc and Chr work on UTF-16 code units through AscW and ChrW, where Jet's Asc and
                ' Chr use the ANSI code page, so codes 128 to 255 can differ.
                Case "ASC" : Return CLng(AscW(Str1(a(0))))
                Case "CHR" : Return ChrW(CInt(Num(a(0)))).ToString()
            End Select
            Return DBNull.Value
        End Function

    End Module

    ''' <summary>A Jet function as a SQLite scalar function; the subclasses below name each one.</summary>
    Friend MustInherit Class JetFunction
        Inherits SqliteFunction

        Private _name As String

        Public Overrides Function Invoke(args() As Object) As Object
            If _name Is Nothing Then _name = CType(Attribute.GetCustomAttribute(Me.GetType(), GetType(SqliteFunctionAttribute)), SqliteFunctionAttribute).Name.Substring(3)
            Return JetFunctions.Calc(_name, args)
        End Function

    End Class

    <SqliteFunction(Name:="JETIIF", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetIifFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETNZ", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetNzFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETNOW", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetNowFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETDATE", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDateFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETTIME", Arguments:=0, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetTimeFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETFORMAT", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetFormatFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETDATEADD", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDateaddFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETDATEDIFF", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDatediffFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETDATEPART", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDatepartFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETDATESERIAL", Arguments:=3, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDateserialFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETDATEVALUE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDatevalueFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETYEAR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetYearFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETMONTH", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetMonthFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETDAY", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetDayFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETHOUR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetHourFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETMINUTE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetMinuteFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETSECOND", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetSecondFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETWEEKDAY", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetWeekdayFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETVAL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetValFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETLEFT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetLeftFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETRIGHT", Arguments:=2, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetRightFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETMID", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetMidFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETLEN", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetLenFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETUCASE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetUcaseFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETLCASE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetLcaseFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETTRIM", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetTrimFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETLTRIM", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetLtrimFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETRTRIM", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetRtrimFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETINSTR", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetInstrFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETISNULL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetIsnullFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCSTR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetCstrFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCINT", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetCintFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCLNG", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetClngFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCDBL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetCdblFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCSNG", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetCsngFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCCUR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetCcurFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetCdateFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCBOOL", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetCboolFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETINT", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetIntFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETFIX", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetFixFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETSPACE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetSpaceFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETSTR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetStrFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETREPLACE", Arguments:=-1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetReplaceFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETISNUMERIC", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetIsnumericFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETISDATE", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetIsdateFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETASC", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetAscFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETCHR", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetChrFunction
        Inherits JetFunction
    End Class

    <SqliteFunction(Name:="JETSGN", Arguments:=1, FuncType:=FunctionType.Scalar)>
    Friend NotInheritable Class JetSgnFunction
        Inherits JetFunction
    End Class

End Namespace
