' Stands in for the Jet engine's SQL dialect: turns the Jet SQL the program writes into SQLite SQL and runs Jet DDL on SQLite.
Namespace System.Data.OleDb

    Friend Module JetSql

        ' dates are stored as this text in SQLite, so that = and < compare them as Jet does
        Public Const C_DATE_FORMAT As String = "yyyy-MM-dd HH:mm:ss"

        Friend Class Node
            Public K As Char                ' i ident, n number, s string, d #date#, p parameter, o operator, g group, r ready text, c CASE ... END
            Public T As String
            Public Kids As List(Of Node)
            Sub New(ByVal k As Char, ByVal t As String)
                Me.K = k
                Me.T = t
            End Sub
            Function IsWord(ByVal s As String) As Boolean
                Return K = "i"c AndAlso String.Equals(T, s, StringComparison.OrdinalIgnoreCase)
            End Function
        End Class

        Private Class Item
            Public T As String
            Public Ty As Type
            Public IsOp As Boolean
        End Class

        ' a select list entry: its alias (or "") and the CLR type Jet would give it
        Friend Class ColType
            Public Name As String
            Public Ty As Type
        End Class

        ' the statement is SQL Server's T-SQL (a SQLOLEDB connection), not Jet's
        <ThreadStatic> Private bTSql As Boolean

        Private ReadOnly aBoundary As New HashSet(Of String)(StringComparer.OrdinalIgnoreCase) From {
            "select", "distinct", "from", "where", "and", "or", "not", "as", "on", "join", "inner", "left", "right", "outer",
            "full", "cross", "group", "order", "by", "having", "union", "all", "between", "in", "is", "like", "exists", "asc",
            "desc", "set", "values", "into", "insert", "update", "delete", "limit", "case", "when", "then", "else", "end", "escape"}

#Region "tokens"

        Function fn_tokens(ByVal s As String) As List(Of Node)
            Dim lst As New List(Of Node), i As Integer = 0, n As Integer = s.Length, j As Integer
            While i < n
                Dim c As Char = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                ElseIf c = "'"c OrElse c = """"c OrElse ((c = "N"c OrElse c = "n"c) AndAlso i + 1 < n AndAlso s(i + 1) = "'"c) Then
                    If c = "N"c OrElse c = "n"c Then
                        i += 1
                        c = "'"c
                    End If
                    Dim sb As New Text.StringBuilder
                    j = i + 1
                    Do While j < n
                        If s(j) = c Then
                            If j + 1 < n AndAlso s(j + 1) = c Then
                                sb.Append(c)
                                j += 2
                                Continue Do
                            End If
                            Exit Do
                        End If
                        sb.Append(s(j))
                        j += 1
                    Loop
                    lst.Add(New Node("s"c, sb.ToString))
                    i = j + 1
                ElseIf c = "#"c AndAlso s.IndexOf("#"c, i + 1) > i Then
                    j = s.IndexOf("#"c, i + 1)
                    lst.Add(New Node("d"c, s.Substring(i + 1, j - i - 1)))
                    i = j + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < n AndAlso Char.IsDigit(s(i + 1))) Then
                    j = i
                    While j < n AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c)
                        j += 1
                    End While
                    If j < n AndAlso (s(j) = "e"c OrElse s(j) = "E"c) AndAlso j + 1 < n AndAlso (Char.IsDigit(s(j + 1)) OrElse s(j + 1) = "-"c OrElse s(j + 1) = "+"c) Then
                        j += 2
                        While j < n AndAlso Char.IsDigit(s(j))
                            j += 1
                        End While
                    End If
                    lst.Add(New Node("n"c, s.Substring(i, j - i)))
                    i = j
                ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "["c OrElse (c = "@"c AndAlso i + 1 < n AndAlso s(i + 1) = "@"c) Then
                    j = i
                    Do
                        If j < n AndAlso s(j) = "["c Then
                            Dim k As Integer = s.IndexOf("]"c, j)
                            If k < 0 Then k = n - 1
                            j = k + 1
                        ElseIf j < n AndAlso s(j) = "*"c Then
                            j += 1
                        Else
                            While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c OrElse s(j) = "@"c OrElse s(j) = "$"c)
                                j += 1
                            End While
                        End If
                        If j + 1 < n AndAlso s(j) = "."c AndAlso (Char.IsLetter(s(j + 1)) OrElse s(j + 1) = "_"c OrElse s(j + 1) = "["c OrElse s(j + 1) = "*"c) Then
                            j += 1
                        Else
                            Exit Do
                        End If
                    Loop
                    lst.Add(New Node("i"c, s.Substring(i, j - i)))
                    i = j
                ElseIf c = "@"c OrElse c = "?"c Then
                    j = i + 1
                    While j < n AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c)
                        j += 1
                    End While
                    lst.Add(New Node("p"c, s.Substring(i, j - i)))
                    i = j
                Else
                    Dim s2 As String = If(i + 1 < n, s.Substring(i, 2), "")
                    If s2 = "<>" OrElse s2 = "<=" OrElse s2 = ">=" OrElse s2 = "!=" OrElse s2 = "||" Then
                        lst.Add(New Node("o"c, s2))
                        i += 2
                    Else
                        lst.Add(New Node("o"c, c.ToString))
                        i += 1
                    End If
                End If
            End While
            Return lst
        End Function

        ' nests the tokens into groups at each pair of parentheses
        Function fn_nest(ByVal lst As List(Of Node), ByRef iPos As Integer) As List(Of Node)
            Dim lstOut As New List(Of Node)
            While iPos < lst.Count
                Dim nd As Node = lst(iPos)
                iPos += 1
                If nd.K = "o"c AndAlso nd.T = "(" Then
                    Dim g As New Node("g"c, "")
                    g.Kids = fn_nest(lst, iPos)
                    lstOut.Add(g)
                ElseIf nd.K = "o"c AndAlso nd.T = ")" Then
                    Return lstOut
                Else
                    lstOut.Add(nd)
                End If
            End While
            Return lstOut
        End Function

        Function fn_parse(ByVal sSql As String) As List(Of Node)
            Return fn_nest(fn_tokens(sSql), 0)
        End Function

        Function fn_quote(ByVal s As String) As String
            Return "'" & s.Replace("'", "''") & "'"
        End Function

        ' the text of nodes that need no more translation
        Function fn_text(ByVal lst As List(Of Node)) As String
            Dim sb As New Text.StringBuilder
            For Each nd As Node In lst
                If sb.Length > 0 Then sb.Append(" ")
                Select Case nd.K
                    Case "g"c : sb.Append("(" & fn_text(nd.Kids) & ")")
                    Case "s"c : sb.Append(fn_quote(nd.T))
                    Case "d"c : sb.Append(fn_quote(fn_jet_date(nd.T)))
                    Case Else : sb.Append(nd.T)
                End Select
            Next
            Return sb.ToString
        End Function

        ' splits a node list at its commas
        Function fn_split(ByVal lst As List(Of Node)) As List(Of List(Of Node))
            Dim lstOut As New List(Of List(Of Node)), cur As New List(Of Node)
            For Each nd As Node In lst
                If nd.K = "o"c AndAlso nd.T = "," Then
                    lstOut.Add(cur)
                    cur = New List(Of Node)
                Else
                    cur.Add(nd)
                End If
            Next
            lstOut.Add(cur)
            Return lstOut
        End Function

        Function fn_unbracket(ByVal s As String) As String
            Return s.Replace("[", "").Replace("]", "").Replace("""", "")
        End Function

#End Region

#Region "values"

        Function fn_jet_date(ByVal s As String) As String
            Dim dt As DateTime
            Dim aFormats() As String = {"yyyy-M-d", "yyyy-M-d H:m:s", "yyyy-M-d H:m", "M/d/yyyy", "M/d/yyyy H:m:s", "M/d/yyyy H:m", "H:m:s", "H:m"}
            s = s.Trim
            If Not DateTime.TryParseExact(s, aFormats, Globalization.CultureInfo.InvariantCulture, Globalization.DateTimeStyles.NoCurrentDateDefault, dt) Then
                dt = DateTime.Parse(s, Globalization.CultureInfo.InvariantCulture)
            End If
            If dt.Year = 1 Then dt = New DateTime(1899, 12, 30) + dt.TimeOfDay
            Return dt.ToString(C_DATE_FORMAT, Globalization.CultureInfo.InvariantCulture)
        End Function

        ' the CLR type Jet gives a column of this declared type (Nothing: unknown)
        Function fn_decl_type(ByVal sDecl As String) As Type
            If String.IsNullOrEmpty(sDecl) Then Return Nothing
            Dim s As String = sDecl.ToUpperInvariant
            If s.Contains("INT") OrElse s.Contains("COUNTER") OrElse s.Contains("LONG") OrElse s = "SHORT" OrElse s = "BYTE" Then Return GetType(Integer)
            If s.Contains("CURRENCY") OrElse s.Contains("DECIMAL") OrElse s.Contains("NUMERIC") OrElse s.Contains("MONEY") Then Return GetType(Decimal)
            If s.Contains("DOUB") OrElse s.Contains("REAL") OrElse s.Contains("FLOA") OrElse s.Contains("SINGLE") Then Return GetType(Double)
            If s.Contains("DATE") OrElse s.Contains("TIME") Then Return GetType(DateTime)
            If s.Contains("YESNO") OrElse s.Contains("BIT") OrElse s.Contains("BOOL") Then Return GetType(Boolean)
            If s.Contains("BLOB") OrElse s.Contains("OLE") OrElse s.Contains("BINARY") OrElse s.Contains("IMAGE") Then Return GetType(Byte())
            If s.Contains("CHAR") OrElse s.Contains("TEXT") OrElse s.Contains("MEMO") OrElse s.Contains("CLOB") Then Return GetType(String)
            Return Nothing
        End Function

        ' the SQLite declared type for a Jet DDL type (type word plus its size group, if any)
        Function fn_sqlite_type(ByVal sType As String, ByVal sSize As String) As String
            Select Case sType.ToLowerInvariant
                Case "varchar", "char", "text", "nvarchar", "nchar", "string", "alphanumeric", "character", "varying"
                    If sSize <> "" AndAlso Not sSize.ToLowerInvariant.Contains("max") Then Return "VARCHAR" & sSize & " COLLATE NOCASE"
                    Return "TEXT COLLATE NOCASE"
                Case "memo", "longtext", "longchar", "note", "ntext"
                    Return "TEXT COLLATE NOCASE"
                Case "long", "integer", "int", "integer4", "smallint", "short", "integer2", "byte", "tinyint", "integer1", "bigint"
                    Return "INTEGER"
                Case "currency", "money", "smallmoney"
                    Return "CURRENCY"
                Case "decimal", "numeric", "dec"
                    Return "DECIMAL" & sSize
                Case "double", "float", "float8", "real", "single", "float4", "ieeedouble", "ieeesingle", "number"
                    Return "DOUBLE"
                Case "datetime", "date", "time", "timestamp", "smalldatetime", "datetime2"
                    Return "DATETIME"
                Case "yesno", "bit", "logical", "logical1", "boolean"
                    Return "YESNO"
                Case "oleobject", "longbinary", "image", "general", "binary", "varbinary"
                    Return "BLOB"
                Case "counter", "autoincrement"
                    Return "INTEGER PRIMARY KEY AUTOINCREMENT"
            End Select
            Return sType & sSize
        End Function

        ' the SQLite declared type for a column of a CLR type (SELECT ... INTO)
        Function fn_type_decl(ByVal ty As Type) As String
            If ty Is GetType(Integer) Then Return "INTEGER"
            If ty Is GetType(Decimal) Then Return "CURRENCY"
            If ty Is GetType(Double) Then Return "DOUBLE"
            If ty Is GetType(DateTime) Then Return "DATETIME"
            If ty Is GetType(Boolean) Then Return "YESNO"
            If ty Is GetType(Byte()) Then Return "BLOB"
            If ty Is GetType(String) Then Return "TEXT COLLATE NOCASE"
            Return ""
        End Function

        Private Function fn_numeric(ByVal ty As Type) As Boolean
            Return ty Is GetType(Integer) OrElse ty Is GetType(Decimal) OrElse ty Is GetType(Double) OrElse ty Is GetType(Boolean)
        End Function

        ' the type of a result made of two values of these types
        Private Function fn_mix(ByVal ty1 As Type, ByVal ty2 As Type) As Type
            If ty1 Is Nothing Then Return ty2
            If ty2 Is Nothing OrElse ty1 Is ty2 Then Return ty1
            If fn_numeric(ty1) AndAlso fn_numeric(ty2) Then
                If ty1 Is GetType(Double) OrElse ty2 Is GetType(Double) Then Return GetType(Double)
                If ty1 Is GetType(Decimal) OrElse ty2 Is GetType(Decimal) Then Return GetType(Decimal)
                Return GetType(Integer)
            End If
            If ty1 Is GetType(DateTime) AndAlso fn_numeric(ty2) Then Return ty1
            If ty2 Is GetType(DateTime) AndAlso fn_numeric(ty1) Then Return ty2
            Return GetType(String)
        End Function

#End Region

#Region "expressions"

        ' translates one statement of Jet DML into SQLite; lstTypes gets the select list's types
        Function fn_translate(ByVal sSql As String, ByVal fLookup As Func(Of String, String), ByVal iIdentity As Long, ByVal lstTypes As List(Of ColType), ByRef sIntoTable As String, Optional ByVal bServer As Boolean = False) As String
            Dim lst As List(Of Node) = fn_parse(sSql)
            bTSql = bServer
            sIntoTable = ""
            If lst.Count > 0 AndAlso lst(0).IsWord("select") Then
                For i As Integer = 1 To lst.Count - 2
                    If lst(i).IsWord("from") Then Exit For
                    If lst(i).IsWord("into") Then
                        sIntoTable = fn_unbracket(lst(i + 1).T)
                        lst.RemoveRange(i, 2)
                        Exit For
                    End If
                Next
            ElseIf lst.Count > 0 AndAlso lst(0).IsWord("update") Then
                ' (the SQLOLEDB path sends some of Jet's UPDATE ... JOIN as well)
                Dim iJoin As Integer = lst.FindIndex(Function(x) x.IsWord("join")), iSet As Integer = lst.FindIndex(Function(x) x.IsWord("set"))
                lst = If(bServer AndAlso iSet >= 0 AndAlso iSet < iJoin, fn_update_from(lst), fn_update_join(lst))
            End If
            Dim sOut As String = fn_text(fn_rewrite(lst, lstTypes, fLookup, iIdentity))
            If bServer Then sOut = Text.RegularExpressions.Regex.Replace(sOut, "\bn?varchar\s*\(\s*max\s*\)", "TEXT", Text.RegularExpressions.RegexOptions.IgnoreCase)
            Return sOut
        End Function

        ' Jet's UPDATE t JOIN x ON c SET ... WHERE w becomes SQLite's UPDATE t SET ... FROM x WHERE c AND w
        Private Function fn_update_join(ByVal lst As List(Of Node)) As List(Of Node)
            Dim iJoin As Integer = -1, iOn As Integer = -1, iSet As Integer = -1, iWhere As Integer = -1
            For i As Integer = 0 To lst.Count - 1
                If iJoin < 0 AndAlso lst(i).IsWord("join") Then iJoin = i
                If iJoin >= 0 AndAlso iOn < 0 AndAlso lst(i).IsWord("on") Then iOn = i
                If iOn >= 0 AndAlso iSet < 0 AndAlso lst(i).IsWord("set") Then iSet = i
                If iSet >= 0 AndAlso iWhere < 0 AndAlso lst(i).IsWord("where") Then iWhere = i
            Next
            If iJoin < 0 OrElse iOn < 0 OrElse iSet < 0 Then Return lst
            Dim sTable As String = lst(1).T
            Dim bLeft As Boolean = lst(2).IsWord("left")
            Dim lstX As List(Of Node) = lst.GetRange(iJoin + 1, iOn - iJoin - 1)
            Dim lstCond As List(Of Node) = lst.GetRange(iOn + 1, iSet - iOn - 1)
            Dim iEnd As Integer = If(iWhere < 0, lst.Count, iWhere)
            Dim lstSet As List(Of Node) = lst.GetRange(iSet + 1, iEnd - iSet - 1)
            ' SET targets lose their table name
            For i As Integer = 0 To lstSet.Count - 1
                If lstSet(i).K = "i"c AndAlso (i = 0 OrElse (lstSet(i - 1).K = "o"c AndAlso lstSet(i - 1).T = ",")) AndAlso lstSet(i).T.Contains(".") Then
                    lstSet(i) = New Node("i"c, lstSet(i).T.Substring(lstSet(i).T.LastIndexOf("."c) + 1))
                End If
            Next
            Dim lstOut As New List(Of Node) From {New Node("i"c, "update"), New Node("i"c, sTable), New Node("i"c, "set")}
            lstOut.AddRange(lstSet)
            lstOut.Add(New Node("i"c, "from"))
            If bLeft Then
                ' every row of t is updated, so the join is made inside a derived table keyed on t's rowid
                Dim sAlias As String = lstX(lstX.Count - 1).T
                Dim g As New Node("g"c, "")
                g.Kids = New List(Of Node) From {New Node("i"c, "select"), New Node("r"c, sTable & ".rowid"), New Node("i"c, "as"), New Node("i"c, "jet_rowid"), New Node("o"c, ","), New Node("r"c, sAlias & ".*"), New Node("i"c, "from"), New Node("i"c, sTable), New Node("i"c, "left"), New Node("i"c, "join")}
                g.Kids.AddRange(lstX)
                g.Kids.Add(New Node("i"c, "on"))
                g.Kids.AddRange(lstCond)
                lstOut.Add(g)
                lstOut.Add(New Node("i"c, sAlias))
                lstOut.Add(New Node("i"c, "where"))
                lstOut.Add(New Node("r"c, sTable & ".rowid = " & sAlias & ".jet_rowid"))
            Else
                lstOut.AddRange(lstX)
                lstOut.Add(New Node("i"c, "where"))
                Dim g As New Node("g"c, "")
                g.Kids = lstCond
                lstOut.Add(g)
            End If
            If iWhere >= 0 Then
                Dim g As New Node("g"c, "")
                g.Kids = lst.GetRange(iWhere + 1, lst.Count - iWhere - 1)
                lstOut.Add(New Node("i"c, "and"))
                lstOut.Add(g)
            End If
            Return lstOut
        End Function

        ' T-SQL's UPDATE a SET ... FROM t a JOIN x b ON c WHERE w becomes SQLite's UPDATE t AS a SET ... FROM x b WHERE c AND w
        Private Function fn_update_from(ByVal lst As List(Of Node)) As List(Of Node)
            Dim iSet As Integer = -1, iFrom As Integer = -1, iJoin As Integer = -1, iOn As Integer = -1, iWhere As Integer = -1
            For i As Integer = 0 To lst.Count - 1
                If iSet < 0 AndAlso lst(i).IsWord("set") Then iSet = i
                If iSet >= 0 AndAlso iFrom < 0 AndAlso lst(i).IsWord("from") Then iFrom = i
                If iFrom >= 0 AndAlso iJoin < 0 AndAlso lst(i).IsWord("join") Then iJoin = i
                If iJoin >= 0 AndAlso iOn < 0 AndAlso lst(i).IsWord("on") Then iOn = i
                If iFrom >= 0 AndAlso iWhere < 0 AndAlso lst(i).IsWord("where") Then iWhere = i
            Next
            If iSet < 0 OrElse iFrom < 0 OrElse iJoin < 0 OrElse iOn < 0 Then Return lst
            If lst(iFrom + 2).IsWord("left") Then
                ' UPDATE t SET ... FROM t LEFT JOIN x ON c updates every row of t: Jet's form of it does that
                Dim lstJet As New List(Of Node) From {New Node("i"c, "update"), lst(iFrom + 1), New Node("i"c, "left"), New Node("i"c, "join")}
                lstJet.AddRange(lst.GetRange(iJoin + 1, If(iWhere < 0, lst.Count, iWhere) - iJoin - 1))
                lstJet.Add(New Node("i"c, "set"))
                lstJet.AddRange(lst.GetRange(iSet + 1, iFrom - iSet - 1))
                If iWhere >= 0 Then lstJet.AddRange(lst.GetRange(iWhere, lst.Count - iWhere))
                Return fn_update_join(lstJet)
            End If
            Dim lstSet As List(Of Node) = lst.GetRange(iSet + 1, iFrom - iSet - 1)
            For i As Integer = 0 To lstSet.Count - 1
                If lstSet(i).K = "i"c AndAlso (i = 0 OrElse (lstSet(i - 1).K = "o"c AndAlso lstSet(i - 1).T = ",")) AndAlso lstSet(i).T.Contains(".") Then
                    lstSet(i) = New Node("i"c, lstSet(i).T.Substring(lstSet(i).T.LastIndexOf("."c) + 1))
                End If
            Next
            Dim iEnd As Integer = If(iWhere < 0, lst.Count, iWhere)
            Dim lstOut As New List(Of Node) From {New Node("i"c, "update"), lst(iFrom + 1), New Node("i"c, "as"), New Node("i"c, lst(1).T), New Node("i"c, "set")}
            lstOut.AddRange(lstSet)
            lstOut.Add(New Node("i"c, "from"))
            lstOut.AddRange(lst.GetRange(iJoin + 1, iOn - iJoin - 1))
            lstOut.Add(New Node("i"c, "where"))
            Dim g As New Node("g"c, "")
            g.Kids = lst.GetRange(iOn + 1, iEnd - iOn - 1)
            lstOut.Add(g)
            If iWhere >= 0 Then
                Dim g2 As New Node("g"c, "")
                g2.Kids = lst.GetRange(iWhere + 1, lst.Count - iWhere - 1)
                lstOut.Add(New Node("i"c, "and"))
                lstOut.Add(g2)
            End If
            Return lstOut
        End Function

        Private Function fn_is_boundary(ByVal nd As Node) As Boolean
            If nd.K = "o"c Then Return nd.T = "," OrElse nd.T = "=" OrElse nd.T = "<>" OrElse nd.T = "<" OrElse nd.T = ">" OrElse nd.T = "<=" OrElse nd.T = ">=" OrElse nd.T = "!=" OrElse nd.T = ";"
            Return nd.K = "i"c AndAlso aBoundary.Contains(nd.T)
        End Function

        ' rewrites one level of a statement (and, through its groups, the levels below)
        Function fn_rewrite(ByVal lst As List(Of Node), ByVal lstTypes As List(Of ColType), ByVal fLookup As Func(Of String, String), ByVal iIdentity As Long) As List(Of Node)
            Dim lstOut As New List(Of Node), seg As New List(Of Node)
            Dim sLimit As String = ""
            Dim bCollect As Boolean = True, bSeenSelect As Boolean = False, bFirst As Boolean = True, bAlias As Boolean = False
            lst = New List(Of Node)(lst)
            ' TOP n becomes LIMIT n
            For i As Integer = 0 To lst.Count - 3
                If lst(i).IsWord("select") Then
                    Dim j As Integer = If(lst(i + 1).IsWord("distinct"), i + 2, i + 1)
                    If j + 1 < lst.Count AndAlso lst(j).IsWord("top") AndAlso lst(j + 1).K = "n"c Then
                        sLimit = lst(j + 1).T
                        lst.RemoveRange(j, 2)
                    End If
                End If
            Next
            ' T-SQL: a CASE ... END inside an expression (x + case ... end + y) is one operand
            For i As Integer = lst.Count - 1 To 0 Step -1
                If lst(i).IsWord("case") Then
                    Dim j As Integer = i, iDepth As Integer = 0
                    Do While j < lst.Count
                        If lst(j).IsWord("case") Then iDepth += 1
                        If lst(j).IsWord("end") Then iDepth -= 1
                        If iDepth = 0 Then Exit Do
                        j += 1
                    Loop
                    If j < lst.Count AndAlso ((i > 0 AndAlso fn_is_arith(lst(i - 1))) OrElse (j + 1 < lst.Count AndAlso fn_is_arith(lst(j + 1)))) Then
                        Dim c As New Node("c"c, "") With {.Kids = lst.GetRange(i + 1, j - i - 1)}
                        lst.RemoveRange(i, j - i + 1)
                        lst.Insert(i, c)
                    End If
                End If
            Next
            Dim flush As Action =
                Sub()
                    If seg.Count = 0 Then Return
                    Dim ty As Type = Nothing
                    Dim s As String = fn_expr(seg, ty, fLookup, iIdentity)
                    lstOut.Add(New Node("r"c, s))
                    If bCollect AndAlso lstTypes IsNot Nothing Then
                        If bFirst Then
                            lstTypes.Add(New ColType With {.Name = "", .Ty = ty})
                            bFirst = False
                        ElseIf bAlias AndAlso lstTypes.Count > 0 Then
                            lstTypes(lstTypes.Count - 1).Name = fn_unbracket(s)
                        End If
                    End If
                    bAlias = False
                    seg.Clear()
                End Sub
            For i As Integer = 0 To lst.Count - 1
                Dim nd As Node = lst(i)
                ' LEFT and RIGHT are keywords, but for the functions Left() and Right()
                If fn_is_boundary(nd) AndAlso Not ((nd.IsWord("left") OrElse nd.IsWord("right")) AndAlso i + 1 < lst.Count AndAlso lst(i + 1).K = "g"c) Then
                    flush()
                    lstOut.Add(nd)
                    If nd.IsWord("select") AndAlso Not bSeenSelect Then
                        bSeenSelect = True
                        bCollect = True
                        bFirst = True
                        If lstTypes IsNot Nothing Then lstTypes.Clear()
                    ElseIf nd.IsWord("from") OrElse nd.IsWord("into") OrElse nd.IsWord("union") Then
                        bCollect = False
                    ElseIf nd.K = "o"c AndAlso nd.T = "," Then
                        bFirst = True
                    ElseIf nd.IsWord("as") Then
                        bAlias = True
                    ElseIf bFirst AndAlso bCollect AndAlso lstTypes IsNot Nothing AndAlso Not nd.IsWord("distinct") Then
                        ' an item that starts with a keyword (CASE ...): its type comes from its values
                        lstTypes.Add(New ColType With {.Name = "", .Ty = Nothing})
                        bFirst = False
                    End If
                Else
                    seg.Add(nd)
                End If
            Next
            flush()
            If sLimit <> "" Then
                lstOut.Add(New Node("i"c, "limit"))
                lstOut.Add(New Node("n"c, sLimit))
            End If
            Return lstOut
        End Function

        Private Function fn_is_arith(ByVal nd As Node) As Boolean
            Return nd.K = "o"c AndAlso (nd.T = "+" OrElse nd.T = "-" OrElse nd.T = "*" OrElse nd.T = "/" OrElse nd.T = "&")
        End Function

        Private Function fn_level(ByVal it As Item) As Integer
            If Not it.IsOp Then Return -1
            Select Case it.T.ToLowerInvariant
                Case "&" : Return 0
                Case "+", "-" : Return 1
                Case "mod" : Return 2
                Case "\" : Return 3
                Case "*", "/" : Return 4
            End Select
            Return -1
        End Function

        ' one expression between commas, comparisons and keywords
        Private Function fn_expr(ByVal seg As List(Of Node), ByRef ty As Type, ByVal fLookup As Func(Of String, String), ByVal iIdentity As Long) As String
            Dim items As New List(Of Item)
            Dim i As Integer = 0
            While i < seg.Count
                Dim nd As Node = seg(i)
                Dim it As New Item
                If nd.K = "i"c AndAlso i + 1 < seg.Count AndAlso seg(i + 1).K = "g"c AndAlso Not nd.T.Contains(".") AndAlso Not nd.IsWord("mod") Then
                    it.T = fn_call(nd.T, seg(i + 1).Kids, it.Ty, fLookup, iIdentity)
                    i += 1
                ElseIf nd.K = "c"c Then
                    it.T = "(case " & fn_text(fn_rewrite(nd.Kids, Nothing, fLookup, iIdentity)) & " end)"
                ElseIf nd.K = "g"c Then
                    Dim lstSub As New List(Of ColType)
                    it.T = "(" & fn_text(fn_rewrite(nd.Kids, lstSub, fLookup, iIdentity)) & ")"
                    If lstSub.Count = 1 Then it.Ty = lstSub(0).Ty
                ElseIf nd.K = "i"c Then
                    Select Case nd.T.ToLowerInvariant
                        Case "true" : it.T = "-1" : it.Ty = GetType(Boolean)
                        Case "false" : it.T = "0" : it.Ty = GetType(Boolean)
                        Case "now" : it.T = "now()" : it.Ty = GetType(DateTime)
                        Case "null" : it.T = "NULL"
                        Case "@@identity" : it.T = iIdentity.ToString : it.Ty = GetType(Integer)
                        Case "mod" : it.T = "mod" : it.IsOp = True
                        Case Else
                            it.T = nd.T
                            Dim sCol As String = fn_unbracket(nd.T)
                            If fLookup IsNot Nothing Then it.Ty = fn_decl_type(fLookup(sCol.Substring(sCol.LastIndexOf("."c) + 1)))
                    End Select
                ElseIf nd.K = "n"c Then
                    it.T = nd.T
                    it.Ty = If(nd.T.Contains(".") OrElse nd.T.ToLowerInvariant.Contains("e"), GetType(Double), GetType(Integer))
                ElseIf nd.K = "s"c Then
                    it.T = fn_quote(nd.T) : it.Ty = GetType(String)
                ElseIf nd.K = "d"c Then
                    it.T = fn_quote(fn_jet_date(nd.T)) : it.Ty = GetType(DateTime)
                ElseIf nd.K = "p"c Then
                    it.T = "?"
                ElseIf nd.K = "o"c AndAlso (nd.T = "+" OrElse nd.T = "-" OrElse nd.T = "*" OrElse nd.T = "/" OrElse nd.T = "\" OrElse nd.T = "&") Then
                    it.T = nd.T : it.IsOp = True
                ElseIf nd.K = "o"c AndAlso nd.T = "%" AndAlso bTSql Then
                    it.T = "mod" : it.IsOp = True                   ' T-SQL's modulo
                Else
                    it.T = nd.T
                End If
                items.Add(it)
                i += 1
            End While
            Dim p As Integer = 0
            Try
                Dim s As String = fn_binary(items, p, 0, ty)
                If p = items.Count Then Return s
            Catch ex As FormatException
            End Try
            ' not an expression (a table with its alias, a star ...): the parts as they are
            ty = If(items.Count = 1, items(0).Ty, Nothing)
            Return String.Join(" ", items.Select(Function(x) x.T))
        End Function

        Private Function fn_binary(ByVal items As List(Of Item), ByRef p As Integer, ByVal iLevel As Integer, ByRef ty As Type) As String
            If iLevel = 5 Then
                If p < items.Count AndAlso items(p).IsOp AndAlso (items(p).T = "-" OrElse items(p).T = "+") Then
                    Dim sOp As String = items(p).T
                    p += 1
                    Dim s As String = fn_binary(items, p, 5, ty)
                    Return If(sOp = "-", "(-" & s & ")", s)
                End If
                If p >= items.Count OrElse items(p).IsOp Then Throw New FormatException
                ty = items(p).Ty
                p += 1
                Return items(p - 1).T
            End If
            Dim sLeft As String = fn_binary(items, p, iLevel + 1, ty)
            While p < items.Count AndAlso fn_level(items(p)) = iLevel
                Dim sOp As String = items(p).T.ToLowerInvariant
                p += 1
                Dim ty2 As Type = Nothing
                Dim sRight As String = fn_binary(items, p, iLevel + 1, ty2)
                Select Case sOp
                    Case "&"
                        sLeft = "(jet_cat(" & sLeft & ", " & sRight & ") COLLATE NOCASE)" : ty = GetType(String)
                    Case "+"
                        ty = fn_mix(ty, ty2)
                        sLeft = "jet_add(" & sLeft & ", " & sRight & ")"
                        ' text made here compares and sorts without regard to case, as Jet's does
                        If ty Is GetType(String) Then sLeft = "(" & sLeft & " COLLATE NOCASE)"
                    Case "-"
                        If ty Is GetType(DateTime) OrElse ty2 Is GetType(DateTime) Then
                            sLeft = "jet_sub(" & sLeft & ", " & sRight & ")"
                            ty = If(ty Is ty2, GetType(Double), GetType(DateTime))
                        Else
                            sLeft = "(" & sLeft & " - " & sRight & ")" : ty = fn_mix(ty, ty2)
                        End If
                    Case "mod"
                        sLeft = "(" & sLeft & " % " & sRight & ")" : ty = GetType(Integer)
                    Case "\"
                        sLeft = "jet_idiv(" & sLeft & ", " & sRight & ")" : ty = GetType(Integer)
                    Case "*"
                        sLeft = "(" & sLeft & " * " & sRight & ")" : ty = fn_mix(ty, ty2)
                    Case "/"
                        If bTSql AndAlso ty Is GetType(Integer) AndAlso ty2 Is GetType(Integer) Then
                            ' T-SQL divides whole numbers as whole numbers; money and decimals as they are
                            sLeft = "(" & sLeft & " / " & sRight & ")" : ty = fn_mix(ty, ty2)
                        Else
                            sLeft = "(CAST(" & sLeft & " AS REAL) / " & sRight & ")" : ty = GetType(Double)
                        End If
                End Select
            End While
            Return sLeft
        End Function

        ' a function call: Jet's VBA functions are SQLite functions (JetFunctions.vb) but for the keywords
        Private Function fn_call(ByVal sName As String, ByVal lstArgs As List(Of Node), ByRef ty As Type, ByVal fLookup As Func(Of String, String), ByVal iIdentity As Long) As String
            Dim lstTypes As New List(Of ColType)
            Dim lstOut As List(Of Node) = fn_rewrite(lstArgs, lstTypes, fLookup, iIdentity)
            Dim aArgs As List(Of String) = fn_split(lstOut).Select(Function(x) fn_text(x)).ToList
            Dim sArgs As String = fn_text(lstOut)
            Dim t0 As Type = If(lstTypes.Count > 0, lstTypes(0).Ty, Nothing)
            Dim sLower As String = sName.ToLowerInvariant
            If bTSql Then
                Dim sT As String = fn_tsql_call(sLower, lstArgs, aArgs, lstTypes, ty)
                If sT IsNot Nothing Then Return sT
            End If
            Select Case sLower
                Case "isnull"
                    ty = GetType(Boolean)
                    Return "(" & sArgs & " IS NULL)"
                Case "left"
                    ty = GetType(String)
                    Return "substr(" & aArgs(0) & ", 1, " & aArgs(1) & ")"
                Case "right"
                    ty = GetType(String)
                    Return "jet_right(" & sArgs & ")"
                Case "date"
                    If aArgs.Count = 1 AndAlso aArgs(0) = "" Then
                        ty = GetType(DateTime)
                        Return "jet_today()"
                    End If
                Case "count"
                    ty = GetType(Integer)
                Case "sum", "min", "max", "first", "last", "abs", "round", "nz"
                    ty = t0
                Case "int", "fix"
                    ty = If(t0 Is GetType(Integer), t0, GetType(Double))
                Case "avg", "cdbl", "val", "csng"
                    ty = GetType(Double)
                Case "ccur"
                    ty = GetType(Decimal)
                Case "cbool"
                    ty = GetType(Boolean)
                Case "iif"
                    If lstTypes.Count = 3 Then ty = fn_mix(lstTypes(1).Ty, lstTypes(2).Ty)
                Case "dateadd", "cdate", "now", "dateserial", "datevalue", "timevalue", "timeserial"
                    ty = GetType(DateTime)
                Case "datediff", "datepart", "weekday", "year", "month", "day", "hour", "minute", "second", "len", "instr", "cint", "clng", "sgn"
                    ty = GetType(Integer)
                Case "cstr", "format", "lcase", "ucase", "lower", "upper", "trim", "ltrim", "rtrim", "mid", "space", "replace", "chr", "string", "monthname", "weekdayname"
                    ty = GetType(String)
            End Select
            Return sLower & "(" & sArgs & ")"
        End Function

        ' T-SQL functions with no SQLite or VBA twin of the same form (Nothing: none of them)
        Private Function fn_tsql_call(ByVal sLower As String, ByVal lstArgs As List(Of Node), ByVal aArgs As List(Of String), ByVal lstTypes As List(Of ColType), ByRef ty As Type) As String
            Select Case sLower
                Case "isnull"
                    If aArgs.Count = 2 Then
                        ty = If(lstTypes.Count = 2, fn_mix(lstTypes(0).Ty, lstTypes(1).Ty), Nothing)
                        Return "coalesce(" & aArgs(0) & ", " & aArgs(1) & ")"
                    End If
                Case "getdate"
                    ty = GetType(DateTime)
                    Return "now()"
                Case "convert", "cast"
                    ' convert(type, x [, style]) and cast(x as type)
                    Dim sType As String, sValue As String
                    If sLower = "convert" Then
                        sType = aArgs(0).ToLowerInvariant
                        sValue = aArgs(1)
                        If lstArgs.Count > 2 AndAlso lstArgs(2).K = "s"c Then sValue = fn_quote(fn_jet_date(lstArgs(2).T)) & " "
                    Else
                        Dim iAs As Integer = lstArgs.FindLastIndex(Function(x) x.IsWord("as"))
                        If iAs < 0 Then Return Nothing
                        sType = fn_text(lstArgs.GetRange(iAs + 1, lstArgs.Count - iAs - 1)).ToLowerInvariant
                        sValue = fn_text(fn_rewrite(lstArgs.GetRange(0, iAs), Nothing, Nothing, 0))
                    End If
                    If sType.Contains("date") Then
                        ty = GetType(DateTime)
                        Return If(sValue.EndsWith("' "), sValue.Trim, "cdate(" & sValue & ")")
                    ElseIf sType.Contains("char") OrElse sType.Contains("text") Then
                        ty = GetType(String)
                        Return "cstr(" & sValue & ")"
                    ElseIf sType.Contains("int") Then
                        ty = GetType(Integer)
                        Return "clng(" & sValue & ")"
                    ElseIf sType.Contains("money") OrElse sType.Contains("dec") OrElse sType.Contains("numeric") Then
                        ty = GetType(Decimal)
                        Return "ccur(" & sValue & ")"
                    End If
                    ty = GetType(Double)
                    Return "cdbl(" & sValue & ")"
                Case "dateadd", "datediff", "datepart", "datename"
                    ' bare intervals (d, m, ww, yyyy ...) are VBA's quoted ones
                    Dim sInterval As String = aArgs(0).ToLowerInvariant
                    Select Case sInterval
                        Case "day", "dd" : sInterval = "d"
                        Case "month", "mm" : sInterval = "m"
                        Case "year", "yy" : sInterval = "yyyy"
                        Case "week", "wk" : sInterval = "ww"
                        Case "weekday", "dw" : sInterval = "w"
                        Case "minute", "mi" : sInterval = "n"
                        Case "hour", "hh" : sInterval = "h"
                        Case "second", "ss" : sInterval = "s"
                        Case "quarter", "qq" : sInterval = "q"
                        Case "dayofyear", "dy" : sInterval = "y"
                    End Select
                    If sLower = "datename" Then
                        ty = GetType(String)
                        Return "format(" & aArgs(1) & ", '" & If(sInterval = "m", "mmmm", "dddd") & "')"
                    End If
                    ty = If(sLower = "dateadd", GetType(DateTime), GetType(Integer))
                    Return sLower & "('" & sInterval & "', " & String.Join(", ", aArgs.Skip(1)) & ")"
                Case "charindex"
                    ty = GetType(Integer)
                    Return "instr(" & aArgs(1) & ", " & aArgs(0) & ")"
                Case "substring"
                    ty = GetType(String)
                    Return "substr(" & String.Join(", ", aArgs) & ")"
            End Select
            Return Nothing
        End Function

#End Region

#Region "DDL"

        ' one column of Jet DDL as a SQLite column definition
        Function fn_coldef(ByVal lst As List(Of Node), ByRef bCounter As Boolean) As String
            Dim sb As New Text.StringBuilder(lst(0).T)
            Dim i As Integer = 1
            Dim sType As String = "", sSize As String = ""
            If i < lst.Count AndAlso lst(i).K = "i"c AndAlso Not aBoundary.Contains(lst(i).T) AndAlso Not lst(i).IsWord("default") AndAlso Not lst(i).IsWord("constraint") Then
                sType = lst(i).T
                i += 1
                If i < lst.Count AndAlso lst(i).K = "g"c Then
                    sSize = "(" & fn_text(lst(i).Kids).Replace(" ", "") & ")"
                    i += 1
                End If
            End If
            bCounter = sType.ToLowerInvariant = "counter" OrElse sType.ToLowerInvariant = "autoincrement" OrElse lst.Exists(Function(x) x.IsWord("identity"))
            If bCounter Then sType = "counter"
            If sType <> "" Then sb.Append(" " & fn_sqlite_type(sType, If(bCounter, "", sSize)))
            While i < lst.Count
                Dim nd As Node = lst(i)
                If nd.IsWord("with") Then
                    i += 1                                  ' WITH COMPRESSION: Unicode compression, nothing to do
                ElseIf nd.IsWord("identity") Then
                    If i + 1 < lst.Count AndAlso lst(i + 1).K = "g"c Then i += 1
                ElseIf nd.IsWord("default") AndAlso i + 1 < lst.Count Then
                    Dim nv As Node = lst(i + 1)
                    Dim sValue As String
                    If nv.IsWord("true") Then
                        sValue = "-1"
                    ElseIf nv.IsWord("false") Then
                        sValue = "0"
                    ElseIf nv.K = "o"c AndAlso nv.T = "-" AndAlso i + 2 < lst.Count Then
                        sValue = "-" & lst(i + 2).T
                        i += 1
                    Else
                        sValue = fn_text(New List(Of Node) From {nv})
                    End If
                    If Not bCounter Then sb.Append(" DEFAULT " & sValue)
                    i += 1
                ElseIf nd.IsWord("constraint") AndAlso i + 2 < lst.Count Then
                    If Not bCounter Then sb.Append(" CONSTRAINT " & lst(i + 1).T & " UNIQUE")
                    i += 2
                    If lst(i).IsWord("primary") Then i += 1
                ElseIf nd.IsWord("primary") Then
                    If Not bCounter Then sb.Append(" UNIQUE")
                    i += 1
                ElseIf nd.IsWord("unique") Then
                    If Not bCounter Then sb.Append(" UNIQUE")
                ElseIf nd.IsWord("not") Then
                    sb.Append(" NOT NULL")
                    i += 1
                End If
                i += 1
            End While
            Return sb.ToString
        End Function

        ' Jet's named constraints become unique indexes, named after their table since Jet names are per table
        Function fn_index_name(ByVal sTable As String, ByVal sConstraint As String) As String
            Return """" & fn_unbracket(sTable).ToLowerInvariant & "__" & fn_unbracket(sConstraint).ToLowerInvariant & """"
        End Function

        ' runs sSql when it is Jet DDL; returns False when it is not
        Function fn_ddl(ByVal cn As Mono.Data.Sqlite.SqliteConnection, ByVal sSql As String, Optional ByVal bServer As Boolean = False) As Boolean
            Dim lst As List(Of Node) = fn_parse(sSql)
            bTSql = bServer
            If lst.Count < 3 Then Return False
            Dim sTable As String
            If lst(0).IsWord("create") AndAlso lst(1).IsWord("table") AndAlso lst.Count >= 4 AndAlso lst(3).K = "g"c Then
                sTable = lst(2).T
                Dim lstDefs As New List(Of String), lstIndex As New List(Of String), sCounter As String = ""
                For Each itm As List(Of Node) In fn_split(lst(3).Kids)
                    If itm.Count = 0 Then Continue For
                    If itm(0).IsWord("constraint") OrElse itm(0).IsWord("primary") OrElse itm(0).IsWord("unique") Then
                        Dim sName As String = If(itm(0).IsWord("constraint"), itm(1).T, "PrimaryKey")
                        Dim sCols As String = fn_text(itm(itm.Count - 1).Kids)
                        If Not String.Equals(fn_unbracket(sCols), sCounter, StringComparison.OrdinalIgnoreCase) Then
                            lstIndex.Add("CREATE UNIQUE INDEX " & fn_index_name(sTable, sName) & " ON " & sTable & " (" & sCols & ")")
                        End If
                    Else
                        Dim bCounter As Boolean
                        lstDefs.Add(fn_coldef(itm, bCounter))
                        If bCounter Then sCounter = fn_unbracket(itm(0).T)
                    End If
                Next
                fn_exec(cn, "CREATE TABLE " & sTable & " (" & String.Join(", ", lstDefs) & ")")
                For Each s As String In lstIndex
                    fn_exec(cn, s)
                Next
                Return True
            End If
            If lst(0).IsWord("drop") AndAlso lst(1).IsWord("index") Then
                fn_exec(cn, "DROP INDEX " & lst(2).T)
                Return True
            End If
            If lst(0).IsWord("create") OrElse lst(0).IsWord("drop") Then
                fn_exec(cn, fn_text(lst))
                Return True
            End If
            If Not (lst(0).IsWord("alter") AndAlso lst(1).IsWord("table") AndAlso lst.Count >= 5) Then Return False
            sTable = lst(2).T
            Dim sVerb As String = lst(3).T.ToLowerInvariant
            Dim iCol As Integer = If(lst(4).IsWord("column"), 5, 4)
            If lst(4).IsWord("constraint") Then
                If sVerb = "drop" Then
                    fn_exec(cn, "DROP INDEX IF EXISTS " & fn_index_name(sTable, lst(5).T))
                Else
                    fn_exec(cn, "CREATE UNIQUE INDEX " & fn_index_name(sTable, lst(5).T) & " ON " & sTable & " (" & fn_text(lst(lst.Count - 1).Kids) & ")")
                End If
                Return True
            End If
            Dim lstDef As List(Of Node) = lst.GetRange(iCol, lst.Count - iCol)
            Select Case sVerb
                Case "add"
                    Dim bCounter As Boolean
                    Dim sDef As String = fn_coldef(lstDef, bCounter)
                    If bCounter Then
                        ' a counter added to a filled table numbers its rows: the table is built again around it
                        pr_rebuild(cn, sTable, "", sDef)
                    Else
                        fn_exec(cn, "ALTER TABLE " & sTable & " ADD COLUMN " & sDef)
                        ' Jet gives the rows already there Null, not the default
                        If sDef.Contains(" DEFAULT ") AndAlso Not sDef.Contains("NOT NULL") Then fn_exec(cn, "UPDATE " & sTable & " SET " & lstDef(0).T & " = NULL")
                    End If
                Case "alter"
                    Dim bCounter As Boolean
                    pr_rebuild(cn, sTable, fn_unbracket(lstDef(0).T), fn_coldef(lstDef, bCounter))
                Case "drop"
                    fn_exec(cn, "ALTER TABLE " & sTable & " DROP COLUMN " & lstDef(0).T)
                Case Else
                    Return False
            End Select
            Return True
        End Function

        Function fn_exec(ByVal cn As Mono.Data.Sqlite.SqliteConnection, ByVal sSql As String) As Integer
            Using cmd As New Mono.Data.Sqlite.SqliteCommand(sSql, cn)
                Return cmd.ExecuteNonQuery()
            End Using
        End Function

        ' splits a CREATE TABLE body at its top level commas
        Private Function fn_split_defs(ByVal s As String) As List(Of String)
            Dim lstOut As New List(Of String), iDepth As Integer = 0, bQuote As Boolean = False, iStart As Integer = 0
            For i As Integer = 0 To s.Length - 1
                Dim c As Char = s(i)
                If c = "'"c Then bQuote = Not bQuote
                If bQuote Then Continue For
                If c = "("c Then iDepth += 1
                If c = ")"c Then iDepth -= 1
                If c = ","c AndAlso iDepth = 0 Then
                    lstOut.Add(s.Substring(iStart, i - iStart).Trim)
                    iStart = i + 1
                End If
            Next
            lstOut.Add(s.Substring(iStart).Trim)
            Return lstOut
        End Function

        ' builds a table again with column sColumn defined as sDef (or sDef added when sColumn is ""), keeping rows and indexes
        Sub pr_rebuild(ByVal cn As Mono.Data.Sqlite.SqliteConnection, ByVal sTable As String, ByVal sColumn As String, ByVal sDef As String)
            Dim sCreate As String
            Dim lstIndex As New List(Of String)
            Using cmd As New Mono.Data.Sqlite.SqliteCommand("select sql from sqlite_master where type='table' and name=? collate nocase", cn)
                cmd.Parameters.Add(New Mono.Data.Sqlite.SqliteParameter With {.Value = fn_unbracket(sTable)})
                sCreate = CStr(cmd.ExecuteScalar)
                cmd.CommandText = "select sql from sqlite_master where type='index' and tbl_name=? collate nocase and sql is not null"
                Using rdr = cmd.ExecuteReader
                    While rdr.Read
                        lstIndex.Add(rdr.GetString(0))
                    End While
                End Using
            End Using
            If sCreate Is Nothing Then Throw New InvalidOperationException("The Microsoft Jet database engine cannot find the input table or query '" & sTable & "'.")
            Dim iOpen As Integer = sCreate.IndexOf("("c)
            Dim lstDefs As List(Of String) = fn_split_defs(sCreate.Substring(iOpen + 1, sCreate.LastIndexOf(")"c) - iOpen - 1))
            Dim lstCols As New List(Of String)
            Dim bFound As Boolean = False
            For i As Integer = 0 To lstDefs.Count - 1
                Dim sName As String = fn_unbracket(lstDefs(i).Split(" "c)(0))
                lstCols.Add(sName)
                If String.Equals(sName, sColumn, StringComparison.OrdinalIgnoreCase) Then
                    ' SQL Server keeps a column's default (a constraint of its own) through ALTER COLUMN
                    Dim mDefault As Text.RegularExpressions.Match = Text.RegularExpressions.Regex.Match(lstDefs(i), "\sDEFAULT\s+('(?:[^']|'')*'|\S+)", Text.RegularExpressions.RegexOptions.IgnoreCase)
                    If bTSql AndAlso mDefault.Success AndAlso sDef.IndexOf(" DEFAULT ", StringComparison.OrdinalIgnoreCase) < 0 Then sDef &= mDefault.Value
                    lstDefs(i) = sDef
                    bFound = True
                End If
            Next
            If sColumn = "" Then
                lstDefs.Add(sDef)
            ElseIf Not bFound Then
                Throw New InvalidOperationException("Field '" & sColumn & "' does not exist in table '" & sTable & "'.")
            End If
            Dim sCols As String = String.Join(", ", lstCols)
            fn_exec(cn, "CREATE TABLE jet_rebuild (" & String.Join(", ", lstDefs) & ")")
            fn_exec(cn, "INSERT INTO jet_rebuild (" & sCols & ") SELECT " & sCols & " FROM " & sTable)
            fn_exec(cn, "DROP TABLE " & sTable)
            fn_exec(cn, "ALTER TABLE jet_rebuild RENAME TO " & fn_unbracket(sTable))
            For Each s As String In lstIndex
                fn_exec(cn, s)
            Next
        End Sub

#End Region

    End Module

End Namespace
