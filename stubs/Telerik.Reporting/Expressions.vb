' Stand-in for Telerik Reporting's expressions (not Telerik's engine). It evaluates only what the
' reports in src/ write: Fields.Name, 'text' and "text", +, =, IIf, Min, Max, PageNumber,
' PageCount and Now().

Namespace Processing

    ' The rows that an expression sees (those of the current section instance) and the page.
    Friend Class ExpressionScope
        Public ReadOnly Rows As List(Of DataRow)
        Public ReadOnly PageNumber As Integer
        Public ReadOnly PageCount As Integer

        Public Sub New(rows As List(Of DataRow), pageNumber As Integer, pageCount As Integer)
            Me.Rows = rows
            Me.PageNumber = pageNumber
            Me.PageCount = pageCount
        End Sub

        ' A string that starts with "=" is an expression; any other value is itself.
        Public Function Evaluate(value As Object) As Object
            Dim text = TryCast(value, String)
            If text Is Nothing OrElse Not text.StartsWith("=") Then Return value
            Return New ExpressionParser(text.Substring(1)).Parse()(Me)
        End Function

        ' A field is read from the first row; field names match whatever their case, and a null
        ' field counts as empty text.
        Public Function Field(name As String) As Object
            ' A report with no rows gives empty text here, and so does a null field, while in
            ' Telerik a null field gives null.
            If Rows.Count = 0 Then Return ""
            Dim value = Rows(0)(name)
            Return If(IsDBNull(value), "", value)
        End Function

        Public Function ForRow(row As DataRow) As ExpressionScope
            Return New ExpressionScope(New List(Of DataRow) From {row}, PageNumber, PageCount)
        End Function
    End Class

    Friend Class ExpressionParser
        ''' <summary>
        ''' Tokens here are only quoted text, names and the signs + = , ( ). A number literal or any
        ''' other operator raises FormatException in this stub, although Telerik's expressions
        ''' accept them.
        ''' </summary>
        Private Shared ReadOnly Token As New Regex("\G\s*('[^']*'|""[^""]*""|[A-Za-z_][\w.]*|[+=,()])")
        Private ReadOnly tokens As New List(Of String)
        Private position As Integer

        Public Sub New(text As String)
            Dim index = 0
            Do While text.Substring(index).Trim() <> ""
                Dim match = Token.Match(text, index)
                If Not match.Success Then Throw New FormatException("Cannot read expression: " & text)
                tokens.Add(match.Groups(1).Value)
                index += match.Length
            Loop
        End Sub

        Public Function Parse() As Func(Of ExpressionScope, Object)
            Dim result = ParseComparison()
            If position < tokens.Count Then Throw New FormatException("Unexpected " & tokens(position))
            Return result
        End Function

        Private Function Peek() As String
            Return If(position < tokens.Count, tokens(position), "")
        End Function

        Private Function Take(Optional expected As String = Nothing) As String
            Dim current = Peek()
            If current = "" OrElse (expected IsNot Nothing AndAlso current <> expected) Then
                Throw New FormatException("Expected " & If(expected, "a value") & " at " & If(current = "", "the end", current))
            End If
            position += 1
            Return current
        End Function

        Private Function ParseComparison() As Func(Of ExpressionScope, Object)
            Dim left = ParseSum()
            If Peek() <> "=" Then Return left
            Take()
            Dim right = ParseSum()
            Return Function(scope) Object.Equals(left(scope), right(scope))
        End Function

        ' + joins as text when either side is text, else it adds.
        Private Function ParseSum() As Func(Of ExpressionScope, Object)
            Dim result = ParsePrimary()
            Do While Peek() = "+"
                Take()
                Dim left = result, right = ParsePrimary()
                result = Function(scope)
                             Dim a = left(scope), b = right(scope)
                             If TypeOf a Is String OrElse TypeOf b Is String Then Return Convert.ToString(a) & Convert.ToString(b)
                             Return Convert.ToDecimal(a) + Convert.ToDecimal(b)
                         End Function
            Loop
            Return result
        End Function

        Private Function ParsePrimary() As Func(Of ExpressionScope, Object)
            Dim current = Take()
            If current.StartsWith("'") OrElse current.StartsWith("""") Then
                Dim text = current.Substring(1, current.Length - 2)
                Return Function(scope) text
            End If
            If current.StartsWith("Fields.") Then
                Dim name = current.Substring("Fields.".Length)
                Return Function(scope) scope.Field(name)
            End If
            Select Case current
                Case "PageNumber"
                    Return Function(scope) scope.PageNumber
                Case "PageCount"
                    Return Function(scope) scope.PageCount
                Case "Now"
                    Take("(")
                    Take(")")
                    Return Function(scope) Date.Now
                Case "IIf"
                    Take("(")
                    Dim condition = ParseComparison()
                    Take(",")
                    Dim whenTrue = ParseComparison()
                    Take(",")
                    Dim whenFalse = ParseComparison()
                    Take(")")
                    Return Function(scope) If(CBool(condition(scope)), whenTrue(scope), whenFalse(scope))
                Case "Min", "Max"
                    Take("(")
                    Dim argument = ParseComparison()
                    Take(")")
                    Return Function(scope) Aggregate(current, scope, argument)
            End Select
            Throw New FormatException("Unknown expression: " & current)
        End Function

        ' Min or Max of the argument over the rows of the current group; empty values are left out.
        Private Shared Function Aggregate(name As String, scope As ExpressionScope, argument As Func(Of ExpressionScope, Object)) As Object
            Dim values = scope.Rows.Select(Function(row) argument(scope.ForRow(row))).
                Where(Function(value) Not "".Equals(value)).ToList()
            If values.Count = 0 Then Return ""
            Return If(name = "Min", values.Min(), values.Max())
        End Function
    End Class

End Namespace
