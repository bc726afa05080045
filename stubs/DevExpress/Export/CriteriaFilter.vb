' Stands in for DevExpress criteria: turns a saved filter-editor criteria string into a DataView RowFilter.
' A small tokenizer and a recursive-descent translation; what it can't read throws FormatException.
Option Strict Off

Imports System.Collections.Generic
Imports System.Globalization
Imports System.Text

Namespace DevExpress.Export
    ''' <summary>
    ''' Turns a filter criteria string into DataView RowFilter text in two passes. Tokenize cuts the
    ''' text into typed tokens that keep their positions and closes the list with an end-of-text
    ''' token. Parser then walks the tokens by precedence, from Or down through And, Not,
    ''' comparisons, arithmetic and unary signs to single values, and rebuilds each piece in
    ''' RowFilter syntax with parentheses around every binary step. FieldRef, Quote, EscapeLike,
    ''' LikePattern and DateLiteral format names, texts, Like patterns and dates for that output.
    ''' ToRowFilter rejects any tokens left after the parse, and anything outside this subset throws
    ''' FormatException naming where reading stopped.
    ''' </summary>
    Friend Module CriteriaFilter

        Private Enum TokKind
            Field       ' [Name] or a bare name
            Str         ' 'text'
            Num
            DateLit     ' #2024-01-31#
            Word        ' And, Or, Not, Like, In, Between, Is, Null, True, False, function names
            Op          ' = <> > < >= <= + - * / %
            LParen
            RParen
            Comma
            EndOfText
        End Enum

        Private Class Tok
            Public Kind As TokKind
            Public Text As String
            Public Pos As Integer
        End Class

        Function ToRowFilter(criteria As String) As String
            If criteria Is Nothing OrElse criteria.Trim() = "" Then Return ""
            Dim p As New Parser(Tokenize(criteria))
            Dim result As String = p.ParseOr()
            If p.Current.Kind <> TokKind.EndOfText Then
                Throw New FormatException("Unexpected '" & p.Current.Text & "' at position " & p.Current.Pos & " in the criteria.")
            End If
            Return result
        End Function

        Private Function Tokenize(s As String) As List(Of Tok)
            Dim list As New List(Of Tok)
            Dim i As Integer = 0
            While i < s.Length
                Dim c As Char = s(i)
                If Char.IsWhiteSpace(c) Then
                    i += 1
                    Continue While
                End If
                Dim start As Integer = i
                If c = "["c Then
                    Dim e As Integer = s.IndexOf("]"c, i + 1)
                    If e < 0 Then Throw New FormatException("Field name opened at position " & i & " is not closed with ']'.")
                    list.Add(New Tok With {.Kind = TokKind.Field, .Text = s.Substring(i + 1, e - i - 1), .Pos = start})
                    i = e + 1
                ElseIf c = "'"c Then
                    Dim sb As New StringBuilder()
                    i += 1
                    Dim closed As Boolean = False
                    While i < s.Length
                        If s(i) = "'"c Then
                            If i + 1 < s.Length AndAlso s(i + 1) = "'"c Then
                                sb.Append("'"c)
                                i += 2
                            Else
                                i += 1
                                closed = True
                                Exit While
                            End If
                        Else
                            sb.Append(s(i))
                            i += 1
                        End If
                    End While
                    If Not closed Then Throw New FormatException("Text opened at position " & start & " is not closed with a quote.")
                    list.Add(New Tok With {.Kind = TokKind.Str, .Text = sb.ToString(), .Pos = start})
                ElseIf c = "#"c Then
                    Dim e As Integer = s.IndexOf("#"c, i + 1)
                    If e < 0 Then Throw New FormatException("Date opened at position " & i & " is not closed with '#'.")
                    list.Add(New Tok With {.Kind = TokKind.DateLit, .Text = s.Substring(i + 1, e - i - 1), .Pos = start})
                    i = e + 1
                ElseIf Char.IsDigit(c) OrElse (c = "."c AndAlso i + 1 < s.Length AndAlso Char.IsDigit(s(i + 1))) Then
                    While i < s.Length AndAlso (Char.IsDigit(s(i)) OrElse s(i) = "."c)
                        i += 1
                    End While
                    Dim num As String = s.Substring(start, i - start)
                    ' Typed constants such as 10L or 1.5m: the suffix only names the type.
                    If i < s.Length AndAlso "mMfFdDlL".IndexOf(s(i)) >= 0 AndAlso
                       (i + 1 >= s.Length OrElse Not Char.IsLetterOrDigit(s(i + 1))) Then
                        i += 1
                    End If
                    list.Add(New Tok With {.Kind = TokKind.Num, .Text = num, .Pos = start})
                ElseIf Char.IsLetter(c) OrElse c = "_"c Then
                    While i < s.Length AndAlso (Char.IsLetterOrDigit(s(i)) OrElse s(i) = "_"c OrElse s(i) = "."c)
                        i += 1
                    End While
                    list.Add(New Tok With {.Kind = TokKind.Word, .Text = s.Substring(start, i - start), .Pos = start})
                ElseIf c = "("c Then
                    list.Add(New Tok With {.Kind = TokKind.LParen, .Text = "(", .Pos = start})
                    i += 1
                ElseIf c = ")"c Then
                    list.Add(New Tok With {.Kind = TokKind.RParen, .Text = ")", .Pos = start})
                    i += 1
                ElseIf c = ","c Then
                    list.Add(New Tok With {.Kind = TokKind.Comma, .Text = ",", .Pos = start})
                    i += 1
                Else
                    Dim two As String = If(i + 1 < s.Length, s.Substring(i, 2), "")
                    Dim op As String = Nothing
                    Select Case two
                        Case "<>", ">=", "<=", "==", "!=", "&&", "||"
                            op = two
                    End Select
                    If op Is Nothing AndAlso "=<>+-*/%!".IndexOf(c) >= 0 Then op = c.ToString()
                    If op Is Nothing Then Throw New FormatException("Unexpected character '" & c & "' at position " & i & " in the criteria.")
                    i += op.Length
                    Select Case op
                        Case "&&" : list.Add(New Tok With {.Kind = TokKind.Word, .Text = "And", .Pos = start})
                        Case "||" : list.Add(New Tok With {.Kind = TokKind.Word, .Text = "Or", .Pos = start})
                        Case "!" : list.Add(New Tok With {.Kind = TokKind.Word, .Text = "Not", .Pos = start})
                        Case "==" : list.Add(New Tok With {.Kind = TokKind.Op, .Text = "=", .Pos = start})
                        Case "!=" : list.Add(New Tok With {.Kind = TokKind.Op, .Text = "<>", .Pos = start})
                        Case Else : list.Add(New Tok With {.Kind = TokKind.Op, .Text = op, .Pos = start})
                    End Select
                End If
            End While
            list.Add(New Tok With {.Kind = TokKind.EndOfText, .Text = "end of text", .Pos = s.Length})
            Return list
        End Function

        ' An operand: its RowFilter text, and the raw text when it is a string literal (for Like patterns).
        Private Class Operand
            Public Text As String
            Public Literal As String
            Public IsNullWord As Boolean
        End Class

        Private ReadOnly Comparisons As String() = {"=", "<>", ">", "<", ">=", "<="}

        Private Class Parser
            Private ReadOnly _toks As List(Of Tok)
            Private _i As Integer

            Public Sub New(toks As List(Of Tok))
                _toks = toks
            End Sub

            Public ReadOnly Property Current As Tok
                Get
                    Return _toks(_i)
                End Get
            End Property

            Private Function IsWord(w As String) As Boolean
                Return Current.Kind = TokKind.Word AndAlso String.Equals(Current.Text, w, StringComparison.OrdinalIgnoreCase)
            End Function

            Private Function Take() As Tok
                Dim t As Tok = _toks(_i)
                If t.Kind <> TokKind.EndOfText Then _i += 1
                Return t
            End Function

            Private Sub Expect(kind As TokKind, what As String)
                If Current.Kind <> kind Then
                    Throw New FormatException("Expected " & what & " at position " & Current.Pos & ", found '" & Current.Text & "'.")
                End If
                Take()
            End Sub

            Private Sub ExpectWord(w As String)
                If Not IsWord(w) Then
                    Throw New FormatException("Expected '" & w & "' at position " & Current.Pos & ", found '" & Current.Text & "'.")
                End If
                Take()
            End Sub

            Public Function ParseOr() As String
                Dim left As String = ParseAnd()
                While IsWord("Or")
                    Take()
                    left = "(" & left & " OR " & ParseAnd() & ")"
                End While
                Return left
            End Function

            Private Function ParseAnd() As String
                Dim left As String = ParseNot()
                While IsWord("And")
                    Take()
                    left = "(" & left & " AND " & ParseNot() & ")"
                End While
                Return left
            End Function

            Private Function ParseNot() As String
                If IsWord("Not") Then
                    Take()
                    Return "NOT (" & ParseNot() & ")"
                End If
                Return ParseComparison()
            End Function

            Private Function ParseComparison() As String
                Dim left As Operand = ParseAdditive()
                If Current.Kind = TokKind.Op AndAlso Array.IndexOf(Comparisons, Current.Text) >= 0 Then
                    Dim op As String = Take().Text
                    Dim right As Operand = ParseAdditive()
                    If right.IsNullWord OrElse left.IsNullWord Then
                        Dim other As String = If(right.IsNullWord, left.Text, right.Text)
                        If op = "=" Then Return other & " IS NULL"
                        If op = "<>" Then Return "NOT (" & other & " IS NULL)"
                        Throw New FormatException("Null can only be compared with = or <>.")
                    End If
                    Return left.Text & " " & op & " " & right.Text
                End If
                If IsWord("Like") Then
                    Take()
                    Dim pat As Operand = ParseAdditive()
                    If pat.Literal Is Nothing Then Throw New FormatException("Like needs a text pattern in quotes.")
                    Return left.Text & " LIKE " & LikePattern(pat.Literal)
                End If
                If IsWord("Is") Then
                    Take()
                    Dim negate As Boolean = False
                    If IsWord("Not") Then
                        Take()
                        negate = True
                    End If
                    ExpectWord("Null")
                    Return If(negate, "NOT (" & left.Text & " IS NULL)", left.Text & " IS NULL")
                End If
                If IsWord("In") Then
                    Take()
                    Expect(TokKind.LParen, "'(' after In")
                    Dim items As New List(Of String)
                    If Current.Kind <> TokKind.RParen Then
                        items.Add(ParseAdditive().Text)
                        While Current.Kind = TokKind.Comma
                            Take()
                            items.Add(ParseAdditive().Text)
                        End While
                    End If
                    Expect(TokKind.RParen, "')' closing the In list")
                    If items.Count = 0 Then Return "FALSE"
                    Return left.Text & " IN (" & String.Join(", ", items) & ")"
                End If
                If IsWord("Between") Then
                    Take()
                    Expect(TokKind.LParen, "'(' after Between")
                    Dim low As String = ParseAdditive().Text
                    Expect(TokKind.Comma, "',' in Between")
                    Dim high As String = ParseAdditive().Text
                    Expect(TokKind.RParen, "')' closing Between")
                    Return "(" & left.Text & " >= " & low & " AND " & left.Text & " <= " & high & ")"
                End If
                Return left.Text
            End Function

            Private Function ParseAdditive() As Operand
                Dim left As Operand = ParseMultiplicative()
                While Current.Kind = TokKind.Op AndAlso (Current.Text = "+" OrElse Current.Text = "-")
                    Dim op As String = Take().Text
                    left = New Operand With {.Text = "(" & left.Text & " " & op & " " & ParseMultiplicative().Text & ")"}
                End While
                Return left
            End Function

            Private Function ParseMultiplicative() As Operand
                Dim left As Operand = ParseUnary()
                While Current.Kind = TokKind.Op AndAlso (Current.Text = "*" OrElse Current.Text = "/" OrElse Current.Text = "%")
                    Dim op As String = Take().Text
                    left = New Operand With {.Text = "(" & left.Text & " " & op & " " & ParseUnary().Text & ")"}
                End While
                Return left
            End Function

            Private Function ParseUnary() As Operand
                If Current.Kind = TokKind.Op AndAlso (Current.Text = "-" OrElse Current.Text = "+") Then
                    Dim op As String = Take().Text
                    Return New Operand With {.Text = op & ParseUnary().Text}
                End If
                Return ParsePrimary()
            End Function

            Private Function ParsePrimary() As Operand
                Dim t As Tok = Current
                Select Case t.Kind
                    Case TokKind.Field
                        Take()
                        Return New Operand With {.Text = FieldRef(t.Text)}
                    Case TokKind.Str
                        Take()
                        Return New Operand With {.Text = Quote(t.Text), .Literal = t.Text}
                    Case TokKind.Num
                        Take()
                        Return New Operand With {.Text = t.Text}
                    Case TokKind.DateLit
                        Take()
                        Return New Operand With {.Text = DateLiteral(t.Text)}
                    Case TokKind.LParen
                        Take()
                        Dim inner As String = ParseOr()
                        Expect(TokKind.RParen, "')'")
                        Return New Operand With {.Text = "(" & inner & ")"}
                    Case TokKind.Word
                        Take()
                        Dim w As String = t.Text.ToLowerInvariant()
                        If w = "true" OrElse w = "false" Then Return New Operand With {.Text = If(w = "true", "TRUE", "FALSE")}
                        If w = "null" Then Return New Operand With {.Text = "NULL", .IsNullWord = True}
                        If Current.Kind = TokKind.LParen Then Return ParseFunction(t)
                        Select Case w
                            Case "and", "or", "not", "like", "in", "between", "is"
                                Throw New FormatException("Unexpected '" & t.Text & "' at position " & t.Pos & ".")
                        End Select
                        Return New Operand With {.Text = FieldRef(t.Text)}
                    Case TokKind.EndOfText
                        Throw New FormatException("The criteria ends where a value was expected.")
                    Case Else
                        Throw New FormatException("Unexpected '" & t.Text & "' at position " & t.Pos & ".")
                End Select
            End Function

            Private Function ParseFunction(name As Tok) As Operand
                Expect(TokKind.LParen, "'('")
                Dim args As New List(Of Operand)
                If Current.Kind <> TokKind.RParen Then
                    args.Add(ParseArgument())
                    While Current.Kind = TokKind.Comma
                        Take()
                        args.Add(ParseArgument())
                    End While
                End If
                Expect(TokKind.RParen, "')' closing " & name.Text)
                Dim fn As String = name.Text.ToLowerInvariant()
                ' Only these seven function names are translated. Any other name throws
                ' FormatException here, including criteria functions that DevExpress evaluates,
                ' such as Upper, Lower or Iif.
                Select Case fn
                    Case "contains", "startswith", "endswith"
                        CheckArgs(name, args, 2)
                        If args(1).Literal Is Nothing Then Throw New FormatException(name.Text & " needs a text in quotes as its second argument.")
                        Dim esc As String = EscapeLike(args(1).Literal)
                        Dim pattern As String = If(fn = "startswith", "", "%") & esc & If(fn = "endswith", "", "%")
                        Return New Operand With {.Text = "Convert(" & args(0).Text & ", 'System.String') LIKE " & Quote(pattern)}
                    Case "isnull"
                        If args.Count = 1 Then Return New Operand With {.Text = args(0).Text & " IS NULL"}
                        CheckArgs(name, args, 2)
                        Return New Operand With {.Text = "ISNULL(" & args(0).Text & ", " & args(1).Text & ")"}
                    Case "isnullorempty"
                        CheckArgs(name, args, 1)
                        Return New Operand With {.Text = "ISNULL(Convert(" & args(0).Text & ", 'System.String'), '') = ''"}
                    Case "len"
                        CheckArgs(name, args, 1)
                        Return New Operand With {.Text = "LEN(" & args(0).Text & ")"}
                    Case "trim"
                        CheckArgs(name, args, 1)
                        Return New Operand With {.Text = "TRIM(" & args(0).Text & ")"}
                    Case Else
                        Throw New FormatException("The function " & name.Text & " is not supported here.")
                End Select
            End Function

            ' A function argument: a value (conditions as arguments are not supported).
            Private Function ParseArgument() As Operand
                Return ParseAdditive()
            End Function

            Private Sub CheckArgs(name As Tok, args As List(Of Operand), n As Integer)
                If args.Count <> n Then
                    Throw New FormatException(name.Text & " needs " & n & " argument(s), found " & args.Count & ".")
                End If
            End Sub
        End Class

        Private Function FieldRef(name As String) As String
            Return "[" & name.Replace("\", "\\").Replace("]", "\]") & "]"
        End Function

        Private Function Quote(s As String) As String
            Return "'" & s.Replace("'", "''") & "'"
        End Function

        ' Characters that RowFilter's LIKE reads as wildcards or brackets become literal: [*] [%] [[] []].
        Private Function EscapeLike(s As String) As String
            Dim sb As New StringBuilder()
            For Each c As Char In s
                If c = "*"c OrElse c = "%"c OrElse c = "["c OrElse c = "]"c Then
                    sb.Append("["c).Append(c).Append("]"c)
                Else
                    sb.Append(c)
                End If
            Next
            Return sb.ToString()
        End Function

        ' A DevExpress Like pattern (% any text, _ one character) as a RowFilter LIKE text, which allows
        ' wildcards only at the start and the end.
        Private Function LikePattern(pat As String) As String
            Dim lead As Boolean = pat.StartsWith("%")
            Dim body As String = pat
            If lead Then body = body.Substring(1)
            Dim trail As Boolean = body.EndsWith("%")
            If trail Then body = body.Substring(0, body.Length - 1)
            ' DevExpress's Like accepts % and _ anywhere in the pattern. Here a % inside the text,
            ' or any _, throws FormatException, so only prefix, suffix and contains patterns
            ' translate.
            If body.Contains("%") Then Throw New FormatException("Like pattern '" & pat & "': a % wildcard inside the text is not supported, only at its start or end.")
            If body.Contains("_") Then Throw New FormatException("Like pattern '" & pat & "': the _ wildcard is not supported.")
            Return Quote(If(lead, "%", "") & EscapeLike(body) & If(trail, "%", ""))
        End Function

        Private ReadOnly DateFormats As String() = {
            "yyyy-MM-dd", "yyyy-MM-dd HH:mm", "yyyy-MM-dd HH:mm:ss", "yyyy-MM-dd HH:mm:ss.FFFFFFF",
            "yyyy-MM-ddTHH:mm", "yyyy-MM-ddTHH:mm:ss", "yyyy-MM-ddTHH:mm:ss.FFFFFFF"}

        Private Function DateLiteral(text As String) As String
            Dim d As DateTime
            If Not DateTime.TryParseExact(text.Trim(), DateFormats, CultureInfo.InvariantCulture, DateTimeStyles.None, d) Then
                Throw New FormatException("Date '#" & text & "#' is not in the form #yyyy-MM-dd# or #yyyy-MM-dd HH:mm:ss#.")
            End If
            If d.TimeOfDay = TimeSpan.Zero Then Return "#" & d.ToString("MM/dd/yyyy", CultureInfo.InvariantCulture) & "#"
            If d.Millisecond = 0 AndAlso d.Ticks Mod TimeSpan.TicksPerSecond = 0 Then
                Return "#" & d.ToString("MM/dd/yyyy HH:mm:ss", CultureInfo.InvariantCulture) & "#"
            End If
            Return "#" & d.ToString("MM/dd/yyyy HH:mm:ss.fffffff", CultureInfo.InvariantCulture) & "#"
        End Function

    End Module
End Namespace
