' Stand-in for Telerik Reporting's expression engine (Telerik Reporting is served by no registry
' here). It reads the expressions as the reports write them: a value that does not start with "="
' is literal text; after "=": Fields.Name, '...' and "..." strings, numbers, + (joins text when
' either side is text, else adds), -, CInt(x), Sum(x) over the rows in scope, Now(), PageNumber,
' PageCount, x.ToString('format') and parentheses. Anything else is an error.
Namespace Telerik.Reporting.Processing

    ''' <summary>What an expression is evaluated against: the rows in scope, the first of them
    ''' giving the fields, and the page.</summary>
    Friend Class Scope
        Public Rows As IList(Of DataItem)
        Public PageNumber As Integer
        Public PageCount As Integer
        Public Culture As CultureInfo

        Public ReadOnly Property Row As DataItem
            Get
                Return If(Rows.Count > 0, Rows(0), Nothing)
            End Get
        End Property
    End Class

    Friend Class Expression
        Private ReadOnly text As String
        Private pos As Integer

        Private Sub New(ByVal text As String)
            Me.text = text
        End Sub

        Public Shared Function Compile(ByVal value As String) As Func(Of Scope, Object)
            If value Is Nothing OrElse Not value.StartsWith("=") Then Return Function(s) value
            Dim parser As New Expression(value)
            parser.pos = 1
            Dim result = parser.ParseSum()
            parser.SkipSpaces()
            If parser.pos < value.Length Then parser.Fail()
            Return result
        End Function

        Private Sub Fail()
            Throw New FormatException("Cannot read the expression """ & text & """ at position " & pos & ".")
        End Sub

        Private Sub SkipSpaces()
            While pos < text.Length AndAlso Char.IsWhiteSpace(text(pos))
                pos += 1
            End While
        End Sub

        Private Function Accept(ByVal symbol As String) As Boolean
            SkipSpaces()
            If String.CompareOrdinal(text, pos, symbol, 0, symbol.Length) <> 0 Then Return False
            pos += symbol.Length
            Return True
        End Function

        Private Sub Expect(ByVal symbol As String)
            If Not Accept(symbol) Then Fail()
        End Sub

        Private Function ParseSum() As Func(Of Scope, Object)
            Dim left = ParsePostfix()
            Do
                If Accept("+") Then
                    Dim l = left, r = ParsePostfix()
                    left = Function(s) Add(l(s), r(s))
                ElseIf Accept("-") Then
                    Dim l = left, r = ParsePostfix()
                    left = Function(s) CompilerServices.Operators.SubtractObject(l(s), r(s))
                Else
                    Return left
                End If
            Loop
        End Function

        Private Shared Function Add(ByVal left As Object, ByVal right As Object) As Object
            If TypeOf left Is String OrElse TypeOf right Is String Then Return CStr(left) & CStr(right)
            Return CompilerServices.Operators.AddObject(left, right)
        End Function

        Private Function ParsePostfix() As Func(Of Scope, Object)
            Dim target = ParsePrimary()
            While Accept(".ToString(")
                Dim value = target, format = ParseSum()
                Expect(")")
                target = Function(s)
                             Dim v = value(s)
                             If TypeOf v Is IFormattable Then Return DirectCast(v, IFormattable).ToString(CStr(format(s)), s.Culture)
                             Return CStr(v)
                         End Function
            End While
            Return target
        End Function

        Private Function ParsePrimary() As Func(Of Scope, Object)
            SkipSpaces()
            If pos >= text.Length Then Fail()
            Dim c = text(pos)
            If c = "'"c OrElse c = """"c Then Return ParseString(c)
            If Char.IsDigit(c) Then Return ParseNumber()
            If Accept("(") Then
                Dim inner = ParseSum()
                Expect(")")
                Return inner
            End If
            Dim name = ParseName()
            Select Case name.ToLowerInvariant()
                Case "fields"
                    Expect(".")
                    ' The name takes only letters, digits and underscores, so the bracketed form
                    ' Fields.[Some Name] fails here, although Telerik Reporting accepts it for
                    ' other names.
                    Dim field = ParseName()
                    Return Function(s) If(s.Row Is Nothing, Nothing, s.Row(field))
                ' Outside the page sections these read 0 here, whereas Telerik Reporting allows
                ' PageNumber and PageCount only in page sections.
                Case "pagenumber"
                    Return Function(s) s.PageNumber
                Case "pagecount"
                    Return Function(s) s.PageCount
                Case "now"
                    Expect("(")
                    Expect(")")
                    Return Function(s) DateTime.Now
                Case "cint"
                    Dim argument = ParseArgument()
                    Return Function(s) CInt(argument(s))
                Case "sum"
                    Dim argument = ParseArgument()
                    Return Function(s) Sum(argument, s)
            End Select
            ' Any other name fails here, including the IIf, Count or Format functions of Telerik
            ' Reporting's engine.
            pos -= name.Length
            Fail()
            Return Nothing
        End Function

        Private Function ParseArgument() As Func(Of Scope, Object)
            Expect("(")
            Dim argument = ParseSum()
            Expect(")")
            Return argument
        End Function

        Private Shared Function Sum(ByVal argument As Func(Of Scope, Object), ByVal scope As Scope) As Object
            Dim total As Decimal = 0
            For Each row In scope.Rows
                Dim value = argument(New Scope With {.Rows = {row}, .Culture = scope.Culture})
                If value IsNot Nothing Then total += CDec(value)
            Next
            Return total
        End Function

        Private Function ParseName() As String
            SkipSpaces()
            Dim start = pos
            While pos < text.Length AndAlso (Char.IsLetterOrDigit(text(pos)) OrElse text(pos) = "_"c)
                pos += 1
            End While
            If pos = start Then Fail()
            Return text.Substring(start, pos - start)
        End Function

        Private Function ParseString(ByVal quote As Char) As Func(Of Scope, Object)
            Dim value As New System.Text.StringBuilder
            pos += 1
            Do
                If pos >= text.Length Then Fail()
                If text(pos) = quote Then
                    If pos + 1 < text.Length AndAlso text(pos + 1) = quote Then
                        value.Append(quote)
                        pos += 2
                        Continue Do
                    End If
                    pos += 1
                    Exit Do
                End If
                value.Append(text(pos))
                pos += 1
            Loop
            Dim result = value.ToString()
            Return Function(s) result
        End Function

        Private Function ParseNumber() As Func(Of Scope, Object)
            Dim start = pos
            While pos < text.Length AndAlso (Char.IsDigit(text(pos)) OrElse text(pos) = "."c)
                pos += 1
            End While
            Dim digits = text.Substring(start, pos - start)
            Dim result As Object
            If digits.Contains(".") Then
                result = Decimal.Parse(digits, CultureInfo.InvariantCulture)
            Else
                result = Integer.Parse(digits, CultureInfo.InvariantCulture)
            End If
            Return Function(s) result
        End Function
    End Class

End Namespace
