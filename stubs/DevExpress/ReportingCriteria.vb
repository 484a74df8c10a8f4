' Stand-in for the reporting suite's criteria language, as the report filters and expressions use it.
Imports System.Globalization

Namespace DevExpress.XtraReports.UI

    ''' <summary>What an expression reads: fields of the current row, parameters, and aggregates over rows.</summary>
    Friend Interface ICriteriaContext
        Function Field(name As String) As Object
        Function Parameter(name As String) As Object
        Function Aggregate(func As String, arg As CriteriaNode) As Object
    End Interface

    ''' <summary>
    ''' A parsed expression: [Field], [Table.Field], ?Param, 'text', numbers, = &lt;&gt; &lt; &lt;= &gt; &gt;=,
    ''' + - *, And, Or (And binds tighter), Not, parentheses, InDateRange(x, from, to) (whole days, to
    ''' inclusive), Contains(x, s) and the summaries sumSum, sumCount, sumRecordNumber. Text compares
    ''' case-sensitively; a comparison with an empty value holds only for two empty values.
    ''' </summary>
    Friend Class CriteriaNode
        Public Kind As String
        Public Value As Object
        Public Args As New List(Of CriteriaNode)

        Private Shared ReadOnly Cache As New Dictionary(Of String, CriteriaNode)

        Public Shared Function Parse(text As String) As CriteriaNode
            If String.IsNullOrWhiteSpace(text) Then Return Nothing
            SyncLock Cache
                Dim n As CriteriaNode = Nothing
                If Not Cache.TryGetValue(text, n) Then
                    Dim p As New Parser(text)
                    n = p.ParseOr()
                    If p.Peek() IsNot Nothing Then Throw New FormatException("Criterio no válido: " & text)
                    Cache(text) = n
                End If
                Return n
            End SyncLock
        End Function


        Public Function Evaluate(ctx As ICriteriaContext) As Object
            Select Case Kind
                Case "const" : Return Value
                Case "field" : Return Norm(ctx.Field(CStr(Value)))
                Case "param" : Return Norm(ctx.Parameter(CStr(Value)))
                Case "and"
                    Return IsTrue(Args(0).Evaluate(ctx)) AndAlso IsTrue(Args(1).Evaluate(ctx))
                Case "or"
                    Return IsTrue(Args(0).Evaluate(ctx)) OrElse IsTrue(Args(1).Evaluate(ctx))
                Case "not" : Return Not IsTrue(Args(0).Evaluate(ctx))
                Case "=", "<>", "<", "<=", ">", ">="
                    Return CompareOp(Kind, Args(0).Evaluate(ctx), Args(1).Evaluate(ctx))
                Case "+", "-", "*"
                    Return Arith(Kind, Args(0).Evaluate(ctx), Args(1).Evaluate(ctx))
                Case "call" : Return CallFunc(CStr(Value), ctx)
            End Select
            Return Nothing
        End Function

        Private Function CallFunc(name As String, ctx As ICriteriaContext) As Object
            If name.StartsWith("sum") Then Return ctx.Aggregate(name, Args.FirstOrDefault())
            Dim a = Args.Select(Function(x) x.Evaluate(ctx)).ToList()
            Select Case name
                Case "indaterange"
                    If a(0) Is Nothing OrElse a(1) Is Nothing OrElse a(2) Is Nothing Then Return False
                    Dim d = CDate(a(0))
                    Return d >= CDate(a(1)).Date AndAlso d < CDate(a(2)).Date.AddDays(1)
                Case "contains"
                    Return a(0) IsNot Nothing AndAlso a(1) IsNot Nothing AndAlso CStr(a(0)).Contains(CStr(a(1)))
            End Select
            ' A function name other than the sum ones, InDateRange and Contains parses without
            ' error and throws only here, when evaluated; the suite's criteria language knows many
            ' more functions, such as Iif and IsNullOrEmpty.
            Throw New FormatException("Función desconocida: " & name)
        End Function

        Friend Shared Function Norm(v As Object) As Object
            Return If(v Is Nothing OrElse TypeOf v Is DBNull, Nothing, v)
        End Function

        Friend Shared Function IsTrue(v As Object) As Boolean
            Return v IsNot Nothing AndAlso CBool(v)
        End Function

        Private Shared Function IsNumber(v As Object) As Boolean
            Return TypeOf v Is Byte OrElse TypeOf v Is Short OrElse TypeOf v Is Integer OrElse TypeOf v Is Long OrElse
                   TypeOf v Is Single OrElse TypeOf v Is Double OrElse TypeOf v Is Decimal
        End Function

        ''' <summary>Orders two values: dates as dates, numbers as numbers, else as text (ordinal).</summary>
        Friend Shared Function Compare(a As Object, b As Object) As Integer
            If TypeOf a Is Date OrElse TypeOf b Is Date Then Return Date.Compare(CDate(a), CDate(b))
            Dim d As Double
            If IsNumber(a) AndAlso (IsNumber(b) OrElse Double.TryParse(CStr(b), NumberStyles.Float, CultureInfo.InvariantCulture, d)) OrElse
               IsNumber(b) AndAlso Double.TryParse(CStr(a), NumberStyles.Float, CultureInfo.InvariantCulture, d) Then
                Return CDbl(a).CompareTo(CDbl(b))
            End If
            If TypeOf a Is Boolean AndAlso TypeOf b Is Boolean Then Return CBool(a).CompareTo(CBool(b))
            Return String.CompareOrdinal(Convert.ToString(a, CultureInfo.InvariantCulture), Convert.ToString(b, CultureInfo.InvariantCulture))
        End Function

        Private Shared Function CompareOp(op As String, a As Object, b As Object) As Boolean
            If a Is Nothing OrElse b Is Nothing Then
                Return If(op = "=", a Is b, op = "<>" AndAlso Not (a Is b))
            End If
            Dim c = Compare(a, b)
            Select Case op
                Case "=" : Return c = 0
                Case "<>" : Return c <> 0
                Case "<" : Return c < 0
                Case "<=" : Return c <= 0
                Case ">" : Return c > 0
                Case Else : Return c >= 0
            End Select
        End Function

        Private Shared Function Arith(op As String, a As Object, b As Object) As Object
            If a Is Nothing OrElse b Is Nothing Then Return Nothing
            If op = "+" AndAlso (TypeOf a Is String OrElse TypeOf b Is String) Then Return CStr(a) & CStr(b)
            ' Every arithmetic result is a Double, so Decimal amounts come back as Double; the
            ' suite's evaluator keeps the operands' numeric type.
            Return If(op = "+", CDbl(a) + CDbl(b), If(op = "*", CDbl(a) * CDbl(b), CDbl(a) - CDbl(b)))
        End Function

        Private Shared Function Node(kind As String, value As Object, ParamArray args As CriteriaNode()) As CriteriaNode
            Dim n As New CriteriaNode With {.Kind = kind, .Value = value}
            n.Args.AddRange(args)
            Return n
        End Function

        Private Class Parser
            Private ReadOnly Tokens As New List(Of String)
            Private Pos As Integer

            Public Sub New(s As String)
                Dim i = 0
                While i < s.Length
                    Dim c = s(i)
                    If Char.IsWhiteSpace(c) Then
                        i += 1
                    ElseIf c = "["c Then
                        Dim j = s.IndexOf("]"c, i)
                        Dim name = s.Substring(i + 1, j - i - 1)
                        i = j + 1
                        While i + 1 < s.Length AndAlso s(i) = "."c AndAlso s(i + 1) = "["c
                            j = s.IndexOf("]"c, i)
                            name &= "." & s.Substring(i + 2, j - i - 2)
                            i = j + 1
                        End While
                        Tokens.Add("[" & name)
                    ElseIf c = "'"c Then
                        Dim sb As New System.Text.StringBuilder()
                        i += 1
                        While i < s.Length AndAlso Not (s(i) = "'"c AndAlso Not (i + 1 < s.Length AndAlso s(i + 1) = "'"c))
                            If s(i) = "'"c Then i += 1
                            sb.Append(s(i)) : i += 1
                        End While
                        Tokens.Add("'" & sb.ToString()) : i += 1
                    ElseIf Char.IsDigit(c) OrElse c = "."c Then
                        Dim j = i
                        While j < s.Length AndAlso (Char.IsDigit(s(j)) OrElse s(j) = "."c) : j += 1 : End While
                        Tokens.Add("0" & s.Substring(i, j - i)) : i = j
                    ElseIf Char.IsLetter(c) OrElse c = "_"c OrElse c = "?"c Then
                        Dim j = i + 1
                        While j < s.Length AndAlso (Char.IsLetterOrDigit(s(j)) OrElse s(j) = "_"c) : j += 1 : End While
                        Tokens.Add(s.Substring(i, j - i)) : i = j
                    Else
                        Dim two = If(i + 1 < s.Length, s.Substring(i, 2), "")
                        If {"<>", "<=", ">="}.Contains(two) Then
                            Tokens.Add(two) : i += 2
                        Else
                            ' Any other character, such as / or the # of a date literal, becomes a
                            ' one-character token that no rule accepts, so Parse throws a
                            ' FormatException; the suite's criteria language accepts division and
                            ' #date# literals.
                            Tokens.Add(c.ToString()) : i += 1
                        End If
                    End If
                End While
            End Sub

            Public Function Peek() As String
                Return If(Pos < Tokens.Count, Tokens(Pos), Nothing)
            End Function

            Private Function Accept(ParamArray words As String()) As String
                Dim t = Peek()
                If t IsNot Nothing AndAlso words.Any(Function(w) String.Equals(w, t, StringComparison.OrdinalIgnoreCase)) Then Pos += 1 : Return t
                Return Nothing
            End Function

            Private Sub Expect(t As String)
                If Accept(t) Is Nothing Then Throw New FormatException("Se esperaba " & t)
            End Sub

            Public Function ParseOr() As CriteriaNode
                Dim n = ParseAnd()
                While Accept("Or") IsNot Nothing
                    n = Node("or", Nothing, n, ParseAnd())
                End While
                Return n
            End Function

            Private Function ParseAnd() As CriteriaNode
                Dim n = ParseNot()
                While Accept("And") IsNot Nothing
                    n = Node("and", Nothing, n, ParseNot())
                End While
                Return n
            End Function

            Private Function ParseNot() As CriteriaNode
                If Accept("Not") IsNot Nothing Then Return Node("not", Nothing, ParseNot())
                Dim n = ParseSum()
                Dim op = Accept("=", "<>", "<", "<=", ">", ">=")
                Return If(op Is Nothing, n, Node(op, Nothing, n, ParseSum()))
            End Function

            Private Function ParseSum() As CriteriaNode
                Dim n = ParseProduct()
                Dim op = Accept("+", "-")
                While op IsNot Nothing
                    n = Node(op, Nothing, n, ParseProduct())
                    op = Accept("+", "-")
                End While
                Return n
            End Function

            Private Function ParseProduct() As CriteriaNode
                Dim n = ParseTerm()
                Return If(Accept("*") Is Nothing, n, Node("*", Nothing, n, ParseProduct()))
            End Function

            Private Function ParseTerm() As CriteriaNode
                Dim t = Peek()
                If t Is Nothing Then Throw New FormatException("Expresión incompleta")
                Pos += 1
                If t = "(" Then
                    Dim n = ParseOr()
                    Expect(")")
                    Return n
                End If
                Select Case t(0)
                    Case "["c : Return Node("field", t.Substring(1))
                    Case "'"c : Return Node("const", t.Substring(1))
                    Case "?"c : Return Node("param", t.Substring(1))
                    Case "0"c To "9"c
                        Dim num = t.Substring(1)
                        Return Node("const", If(num.Contains("."), CObj(Double.Parse(num, CultureInfo.InvariantCulture)), CObj(Integer.Parse(num))))
                End Select
                ' Any other word, including True and False, is read as a function name and must be
                ' followed by a parenthesis, so those literals throw here, and "[X] Is Null" fails
                ' as a leftover token, though the suite accepts all of them.
                Dim f = Node("call", t.ToLowerInvariant())
                Expect("(")
                If Accept(")") Is Nothing Then
                    Do
                        f.Args.Add(ParseOr())
                    Loop While Accept(",") IsNot Nothing
                    Expect(")")
                End If
                Return f
            End Function
        End Class
    End Class
End Namespace
