' Stands in for the VBA functions and operators of Jet SQL: SQLite functions registered through Mono.Data.Sqlite.
Namespace System.Data.OleDb

    Friend Module JetFunctions

        Private bRegistered As Boolean = False

        Sub pr_register()
            If bRegistered Then Return
            bRegistered = True
            For Each ty As Type In {GetType(JetFnCat), GetType(JetFnAdd), GetType(JetFnSub), GetType(JetFnIdiv), GetType(JetFnRight), GetType(JetFnToday),
                                    GetType(JetFnNow), GetType(JetFnNz), GetType(JetFnLcase), GetType(JetFnUcase), GetType(JetFnCstr), GetType(JetFnLen),
                                    GetType(JetFnMid), GetType(JetFnCint), GetType(JetFnClng), GetType(JetFnCdbl), GetType(JetFnCcur), GetType(JetFnVal),
                                    GetType(JetFnInt), GetType(JetFnFix), GetType(JetFnCdate), GetType(JetFnYear), GetType(JetFnMonth), GetType(JetFnDay),
                                    GetType(JetFnWeekday), GetType(JetFnFormat), GetType(JetFnDateAdd), GetType(JetFnDateDiff), GetType(JetFnDatePart)}
                Mono.Data.Sqlite.SqliteFunction.RegisterFunction(ty)
            Next
        End Sub

        ' a date stored as text, or a number of days since 1899-12-30 (Nothing: not a date)
        Function fn_date(ByVal v As Object) As Object
            If TypeOf v Is DateTime Then Return v
            If TypeOf v Is String Then
                Dim s As String = CStr(v).Trim
                If s.Length >= 3 AndAlso (Char.IsDigit(s(0)) OrElse s.Contains(" ")) Then
                    Try
                        Return DateTime.ParseExact(JetSql.fn_jet_date(s), JetSql.C_DATE_FORMAT, Globalization.CultureInfo.InvariantCulture)
                    Catch ex As Exception
                    End Try
                End If
                Dim dt As DateTime
                If DateTime.TryParse(s, Globalization.CultureInfo.CurrentCulture, Globalization.DateTimeStyles.None, dt) Then Return dt
                Return Nothing
            End If
            If TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer Then Return DateTime.FromOADate(CDbl(v))
            Return Nothing
        End Function

        Function fn_is_date_text(ByVal v As Object) As Boolean
            If Not TypeOf v Is String Then Return False
            Dim s As String = CStr(v)
            Return s.Length = 19 AndAlso s(4) = "-"c AndAlso s(7) = "-"c AndAlso s(10) = " "c AndAlso s(13) = ":"c AndAlso s(16) = ":"c AndAlso Char.IsDigit(s(0))
        End Function

        Function fn_date_text(ByVal dt As DateTime) As String
            Return dt.ToString(JetSql.C_DATE_FORMAT, Globalization.CultureInfo.InvariantCulture)
        End Function

        ' a value as Jet shows it in text: numbers and dates as VBA's CStr gives them
        Function fn_str(ByVal v As Object) As String
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return ""
            If fn_is_date_text(v) Then Return CStr(CDate(fn_date(v)))
            If TypeOf v Is Byte() Then Return Text.Encoding.Unicode.GetString(CType(v, Byte()))
            Return CStr(v)
        End Function

        Private Function fn_is_number(ByVal v As Object) As Boolean
            Return TypeOf v Is Long OrElse TypeOf v Is Double OrElse TypeOf v Is Integer OrElse TypeOf v Is Decimal
        End Function

        ' VBA's date formats (m month, n minute ...) as .NET's
        Private Function fn_vba_format(ByVal sFormat As String) As String
            Dim sb As New Text.StringBuilder, i As Integer = 0, bHour As Boolean = False
            While i < sFormat.Length
                Dim c As Char = sFormat(i)
                Dim j As Integer = i
                While j < sFormat.Length AndAlso Char.ToLowerInvariant(sFormat(j)) = Char.ToLowerInvariant(c)
                    j += 1
                End While
                Dim sRun As String = sFormat.Substring(i, j - i)
                Select Case Char.ToLowerInvariant(c)
                    Case "m"c
                        sb.Append(If(bHour AndAlso sRun.Length <= 2, sRun.ToLowerInvariant, sRun.ToUpperInvariant))
                    Case "n"c
                        sb.Append(New String("m"c, sRun.Length))
                    Case "h"c
                        sb.Append(sRun.ToUpperInvariant)
                        bHour = True
                    Case "y"c, "d"c, "s"c
                        sb.Append(sRun.ToLowerInvariant)
                        If c <> "s"c Then bHour = False
                    Case Else
                        sb.Append(sRun)
                End Select
                i = j
            End While
            Return sb.ToString
        End Function

        Function fn_invoke(ByVal sName As String, ByVal a() As Object) As Object
            Dim v As Object = If(a.Length > 0, a(0), Nothing)
            Select Case sName
                Case "jet_cat"
                    Return fn_str(a(0)) & fn_str(a(1))
                Case "jet_add", "jet_sub"
                    If TypeOf a(0) Is DBNull OrElse TypeOf a(1) Is DBNull Then Return DBNull.Value
                    Dim bDate0 As Boolean = fn_is_date_text(a(0)), bDate1 As Boolean = fn_is_date_text(a(1))
                    If sName = "jet_add" AndAlso TypeOf a(0) Is String AndAlso TypeOf a(1) Is String AndAlso Not (bDate0 AndAlso bDate1) Then
                        Return CStr(a(0)) & CStr(a(1))
                    End If
                    If bDate0 OrElse bDate1 Then
                        Dim d0 As Double = If(bDate0, CDate(fn_date(a(0))).ToOADate, CDbl(a(0)))
                        Dim d1 As Double = If(bDate1, CDate(fn_date(a(1))).ToOADate, CDbl(a(1)))
                        If sName = "jet_sub" AndAlso bDate0 AndAlso bDate1 Then Return d0 - d1
                        Return fn_date_text(DateTime.FromOADate(If(sName = "jet_add", d0 + d1, d0 - d1)))
                    End If
                    If TypeOf a(0) Is String AndAlso Not IsNumeric(a(0)) Then Return CStr(a(0)) & fn_str(a(1))
                    If TypeOf a(1) Is String AndAlso Not IsNumeric(a(1)) Then Return fn_str(a(0)) & CStr(a(1))
                    If TypeOf a(0) Is Long AndAlso TypeOf a(1) Is Long Then Return If(sName = "jet_add", CLng(a(0)) + CLng(a(1)), CLng(a(0)) - CLng(a(1)))
                    Return If(sName = "jet_add", CDbl(a(0)) + CDbl(a(1)), CDbl(a(0)) - CDbl(a(1)))
                Case "jet_idiv"
                    If TypeOf a(0) Is DBNull OrElse TypeOf a(1) Is DBNull Then Return DBNull.Value
                    Return CLng(a(0)) \ CLng(a(1))
                Case "jet_right"
                    If TypeOf v Is DBNull Then Return DBNull.Value
                    Return Microsoft.VisualBasic.Right(fn_str(v), CInt(a(1)))
                Case "jet_today"
                    Return fn_date_text(DateTime.Today)
                Case "now"
                    Return fn_date_text(DateTime.Now)
                Case "nz"
                    If TypeOf v Is DBNull Then Return If(a.Length > 1, a(1), "")
                    Return v
            End Select
            ' the rest give Null for Null
            If v Is Nothing OrElse TypeOf v Is DBNull Then Return DBNull.Value
            Select Case sName
                Case "lcase" : Return fn_str(v).ToLower
                Case "ucase" : Return fn_str(v).ToUpper
                Case "cstr" : Return fn_str(v)
                Case "len" : Return CLng(fn_str(v).Length)
                Case "mid" : Return If(a.Length > 2, Mid(fn_str(v), CInt(a(1)), CInt(a(2))), Mid(fn_str(v), CInt(a(1))))
                Case "cint", "clng" : Return CLng(If(TypeOf v Is String AndAlso fn_is_date_text(v), CDate(fn_date(v)).ToOADate, v))
                Case "cdbl" : Return CDbl(v)
                Case "ccur" : Return Math.Round(CDbl(v), 4)
                Case "val" : Return Val(fn_str(v))
                Case "int", "fix"
                    If TypeOf v Is Long Then Return v
                    Dim d As Double = If(fn_is_date_text(v), CDate(fn_date(v)).ToOADate, CDbl(v))
                    Return If(sName = "int", Math.Floor(d), Math.Truncate(d))
                Case "cdate"
                    Dim o As Object = fn_date(v)
                    If o Is Nothing Then Throw New InvalidCastException("Data type mismatch in criteria expression.")
                    Return fn_date_text(CDate(o))
                Case "year" : Return CLng(CDate(fn_date(v)).Year)
                Case "month" : Return CLng(CDate(fn_date(v)).Month)
                Case "day" : Return CLng(CDate(fn_date(v)).Day)
                Case "weekday"
                    Return CLng(Weekday(CDate(fn_date(v)), If(a.Length > 1, CType(CInt(a(1)), FirstDayOfWeek), FirstDayOfWeek.Sunday)))
                Case "format"
                    Dim sFormat As String = If(a.Length > 1, fn_str(a(1)), "")
                    If fn_is_date_text(v) Then Return CDate(fn_date(v)).ToString(fn_vba_format(sFormat), Globalization.CultureInfo.CurrentCulture)
                    Return Format(v, sFormat)
            End Select
            ' DateAdd, DateDiff and DatePart take Jet's quoted intervals ('d', 'm', 'ww', 'yyyy' ...), as VBA's do
            Dim sInterval As String = fn_str(v)
            Select Case sName
                Case "dateadd"
                    If TypeOf a(1) Is DBNull OrElse TypeOf a(2) Is DBNull Then Return DBNull.Value
                    Return fn_date_text(DateAdd(sInterval, Fix(CDbl(a(1))), CDate(fn_date(a(2)))))
                Case "datediff"
                    If TypeOf a(1) Is DBNull OrElse TypeOf a(2) Is DBNull Then Return DBNull.Value
                    Return DateDiff(sInterval, CDate(fn_date(a(1))), CDate(fn_date(a(2))), If(a.Length > 3, CType(CInt(a(3)), FirstDayOfWeek), FirstDayOfWeek.Sunday))
                Case "datepart"
                    If TypeOf a(1) Is DBNull Then Return DBNull.Value
                    Return CLng(DatePart(sInterval, CDate(fn_date(a(1))), If(a.Length > 2, CType(CInt(a(2)), FirstDayOfWeek), FirstDayOfWeek.Sunday)))
            End Select
            Throw New NotSupportedException("Undefined function '" & sName & "' in expression.")
        End Function

    End Module

    ' one SQLite function; the subclasses below only name it
    Friend MustInherit Class JetFn
        Inherits Mono.Data.Sqlite.SqliteFunction
        Private ReadOnly sName As String
        Protected Sub New(ByVal sName As String)
            Me.sName = sName
        End Sub
        Public Overrides Function Invoke(ByVal args() As Object) As Object
            Return JetFunctions.fn_invoke(sName, args)
        End Function
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="jet_cat", Arguments:=2, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnCat
        Inherits JetFn
        Public Sub New()
            MyBase.New("jet_cat")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="jet_add", Arguments:=2, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnAdd
        Inherits JetFn
        Public Sub New()
            MyBase.New("jet_add")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="jet_sub", Arguments:=2, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnSub
        Inherits JetFn
        Public Sub New()
            MyBase.New("jet_sub")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="jet_idiv", Arguments:=2, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnIdiv
        Inherits JetFn
        Public Sub New()
            MyBase.New("jet_idiv")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="jet_right", Arguments:=2, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnRight
        Inherits JetFn
        Public Sub New()
            MyBase.New("jet_right")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="jet_today", Arguments:=0, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnToday
        Inherits JetFn
        Public Sub New()
            MyBase.New("jet_today")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="now", Arguments:=0, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnNow
        Inherits JetFn
        Public Sub New()
            MyBase.New("now")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="nz", Arguments:=-1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnNz
        Inherits JetFn
        Public Sub New()
            MyBase.New("nz")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="lcase", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnLcase
        Inherits JetFn
        Public Sub New()
            MyBase.New("lcase")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="ucase", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnUcase
        Inherits JetFn
        Public Sub New()
            MyBase.New("ucase")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="cstr", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnCstr
        Inherits JetFn
        Public Sub New()
            MyBase.New("cstr")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="len", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnLen
        Inherits JetFn
        Public Sub New()
            MyBase.New("len")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="mid", Arguments:=-1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnMid
        Inherits JetFn
        Public Sub New()
            MyBase.New("mid")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="cint", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnCint
        Inherits JetFn
        Public Sub New()
            MyBase.New("cint")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="clng", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnClng
        Inherits JetFn
        Public Sub New()
            MyBase.New("clng")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="cdbl", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnCdbl
        Inherits JetFn
        Public Sub New()
            MyBase.New("cdbl")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="ccur", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnCcur
        Inherits JetFn
        Public Sub New()
            MyBase.New("ccur")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="val", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnVal
        Inherits JetFn
        Public Sub New()
            MyBase.New("val")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="int", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnInt
        Inherits JetFn
        Public Sub New()
            MyBase.New("int")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="fix", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnFix
        Inherits JetFn
        Public Sub New()
            MyBase.New("fix")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="cdate", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnCdate
        Inherits JetFn
        Public Sub New()
            MyBase.New("cdate")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="year", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnYear
        Inherits JetFn
        Public Sub New()
            MyBase.New("year")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="month", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnMonth
        Inherits JetFn
        Public Sub New()
            MyBase.New("month")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="day", Arguments:=1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnDay
        Inherits JetFn
        Public Sub New()
            MyBase.New("day")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="weekday", Arguments:=-1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnWeekday
        Inherits JetFn
        Public Sub New()
            MyBase.New("weekday")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="format", Arguments:=2, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnFormat
        Inherits JetFn
        Public Sub New()
            MyBase.New("format")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="dateadd", Arguments:=3, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnDateAdd
        Inherits JetFn
        Public Sub New()
            MyBase.New("dateadd")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="datediff", Arguments:=-1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnDateDiff
        Inherits JetFn
        Public Sub New()
            MyBase.New("datediff")
        End Sub
    End Class

    <Mono.Data.Sqlite.SqliteFunction(Name:="datepart", Arguments:=-1, FuncType:=Mono.Data.Sqlite.FunctionType.Scalar)>
    Friend Class JetFnDatePart
        Inherits JetFn
        Public Sub New()
            MyBase.New("datepart")
        End Sub
    End Class

End Namespace
