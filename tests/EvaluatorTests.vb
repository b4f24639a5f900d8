Imports System.Globalization
Imports System.Threading

Public Class EvaluatorTests

    Private Shared Function Evaluate(ByVal expression As String) As Double
        ' Val reads the invariant text, so "Error" becomes 0.
        Return Val(New mcCalc().evaluate(expression))
    End Function

    ''' <summary>
    ''' Power groups to the right, so 2^3^2 = 2^9 = 512. It also binds tighter than a leading sign,
    ''' so -2^2 = -4.
    ''' </summary>
    <Theory>
    <InlineData("1+2*3", 7)>
    <InlineData("8-2-1", 5)>
    <InlineData("8/2/2", 2)>
    <InlineData("2*3^2", 18)>
    <InlineData("2^3^2", 512)>
    <InlineData("-2^2", -4)>
    <InlineData("1.55+1", 2.55)>
    Public Sub FollowsPrecedenceAndPower(ByVal expression As String, ByVal value As Double)
        ' The third argument compares to 12 decimal places, which absorbs binary rounding in cases
        ' like 1.55+1.
        Assert.Equal(value, Evaluate(expression), 12)
    End Sub

    ''' <summary>
    ''' An exponent may carry its own sign: 4^-(1/2) = 4^-0.5 = 0.5.
    ''' </summary>
    <Theory>
    <InlineData("(1+2)*3", 9)>
    <InlineData("-(2+3)", -5)>
    <InlineData("(+3)", 3)>
    <InlineData("-2*3", -6)>
    <InlineData("2*(-3)", -6)>
    <InlineData("4^-(1/2)", 0.5)>
    Public Sub ReadsBracketsAndSigns(ByVal expression As String, ByVal value As Double)
        Assert.Equal(value, Evaluate(expression), 12)
    End Sub

    ''' <summary>
    ''' Angles are in radians, so asin(1)*2, acos(0)*2 and atan(1)*4 each equal PI.
    ''' </summary>
    <Theory>
    <InlineData("log(1000)", 3)>
    <InlineData("sin(PI/2)", 1)>
    <InlineData("cos(PI)", -1)>
    <InlineData("tan(PI/4)", 1)>
    <InlineData("asin(1)*2-PI", 0)>
    <InlineData("acos(0)*2-PI", 0)>
    <InlineData("atan(1)*4-PI", 0)>
    <InlineData("sqrt(16)", 4)>
    Public Sub EvaluatesFunctionsInRadians(ByVal expression As String, ByVal value As Double)
        Assert.Equal(value, Evaluate(expression), 12)
    End Sub

    <Fact>
    Public Sub ReturnsAPointWhateverTheCulture()
        Dim culture As CultureInfo = Thread.CurrentThread.CurrentCulture
        Try
            ' German culture writes decimals with a comma, so getting 0.5 shows the culture is
            ' ignored; Finally restores it for later tests.
            Thread.CurrentThread.CurrentCulture = New CultureInfo("de-DE")
            Assert.Equal("0.5", New mcCalc().evaluate("1/2"))
        Finally
            Thread.CurrentThread.CurrentCulture = culture
        End Try
    End Sub

    <Theory>
    <InlineData("foo(2)")>
    <InlineData("2+")>
    <InlineData("(2+3")>
    <InlineData("2)")>
    <InlineData("sin 2")>
    <InlineData("1..2")>
    <InlineData("")>
    Public Sub GivesTextValReadsAsZeroForWhatItCannotRead(ByVal expression As String)
        Dim result As String = New mcCalc().evaluate(expression)
        ' Each case yields text that is no number and that Val reads as 0.
        Assert.False(Double.TryParse(result, NumberStyles.Float, CultureInfo.InvariantCulture, Nothing))
        Assert.Equal(0, Val(result))
    End Sub

End Class
