Imports System.Globalization

''' <summary>
''' Evaluates the expressions that frmCalc and Form1 build: numbers, + - * / and ^, brackets,
''' signs, PI, and log (base 10), sin, cos, tan, asin, acos, atan and sqrt in radians.
''' </summary>
Public Class mcCalc
    Private text As String
    Private pos As Integer

    ''' <summary>
    ''' Returns the value as invariant text for Val, or "Error" for text it cannot read.
    ''' </summary>
    Public Function evaluate(ByVal expression As String) As String
        text = expression.Replace(" ", "")
        pos = 0
        Try
            Dim value As Double = Sum()
            If pos < text.Length Then Return "Error"
            Return value.ToString("R", CultureInfo.InvariantCulture)
        Catch ex As FormatException
            Return "Error"
        End Try
    End Function

    ' Sum = Product {("+" | "-") Product}
    Private Function Sum() As Double
        Dim value As Double = Product()
        Do While Peek() = "+" OrElse Peek() = "-"
            pos += 1
            If text(pos - 1) = "+" Then value += Product() Else value -= Product()
        Loop
        Return value
    End Function

    ' Product = Signed {("*" | "/") Signed}
    Private Function Product() As Double
        Dim value As Double = Signed()
        Do While Peek() = "*" OrElse Peek() = "/"
            pos += 1
            If text(pos - 1) = "*" Then value *= Signed() Else value /= Signed()
        Loop
        Return value
    End Function

    ' Signed = ("+" | "-") Signed | Power
    Private Function Signed() As Double
        If Peek() = "+" OrElse Peek() = "-" Then
            pos += 1
            If text(pos - 1) = "-" Then Return -Signed() Else Return Signed()
        End If
        Return Power()
    End Function

    ' Power = Primary ["^" Signed], so 2^3^2 is 2^9 and -2^2 is -4.
    Private Function Power() As Double
        Dim value As Double = Primary()
        If Peek() = "^" Then
            pos += 1
            value = Math.Pow(value, Signed())
        End If
        Return value
    End Function

    ' Primary = number | "(" Sum ")" | "PI" | name "(" Sum ")"
    Private Function Primary() As Double
        Dim start As Integer = pos
        If Peek() = "(" Then
            Return Bracket()
        End If
        Do While Char.IsDigit(Peek()) OrElse Peek() = "."
            pos += 1
        Loop
        If pos > start Then
            Return Double.Parse(text.Substring(start, pos - start), CultureInfo.InvariantCulture)
        End If
        Do While Char.IsLetter(Peek())
            pos += 1
        Loop
        Select Case text.Substring(start, pos - start).ToLowerInvariant()
            Case "pi" : Return Math.PI
            Case "log" : Return Math.Log10(Bracket())
            Case "sin" : Return Math.Sin(Bracket())
            Case "cos" : Return Math.Cos(Bracket())
            Case "tan" : Return Math.Tan(Bracket())
            Case "asin" : Return Math.Asin(Bracket())
            Case "acos" : Return Math.Acos(Bracket())
            Case "atan" : Return Math.Atan(Bracket())
            Case "sqrt" : Return Math.Sqrt(Bracket())
        End Select
        Throw New FormatException("Unknown or missing operand at " & start)
    End Function

    Private Function Bracket() As Double
        If Peek() <> "(" Then Throw New FormatException("( expected at " & pos)
        pos += 1
        Dim value As Double = Sum()
        If Peek() <> ")" Then Throw New FormatException(") expected at " & pos)
        pos += 1
        Return value
    End Function

    Private Function Peek() As Char
        If pos < text.Length Then Return text(pos)
        Return ChrW(0)
    End Function
End Class
