''' <summary>
''' Drives a frmCalc through its buttons and keys and checks its three displays: lblResult holds the
''' operand being typed or the last value, txtExpression the expression built so far, and lblCalc
''' the pending operator. xUnit builds a new instance for each test, so every test gets a fresh
''' calculator, which the constructor shows and Dispose closes. Button presses go through Press and
''' keys through PressKey, both from TestForms.
''' </summary>
Public Class CalcTests
    Implements IDisposable

    Private ReadOnly calc As New frmCalc()

    Public Sub New()
        calc.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        calc.Close()
    End Sub

    <Fact>
    Public Sub StartsAtZeroAndKeepsTheExpressionOneOperandBehind()
        Assert.Equal("0", calc.lblResult.Text)
        Assert.True(calc.MainMenuStrip.Visible)
        ' An empty StatusStrip of height 0 leaves keypad buttons under GroupBox2 under Mono.
        Assert.NotEqual(0, calc.StatusStrip1.Height)
        ' After 1 + 2 the expression holds only 1, the + waits in lblCalc, and the 2 is still
        ' being typed.
        Press(calc, "1 + 2")
        Assert.Equal("2", calc.lblResult.Text)
        Assert.Equal("1", calc.txtExpression.Text)
        Assert.Equal("+", calc.lblCalc.Text)
    End Sub

    <Fact>
    Public Sub EqualsShowsTheValueOfTheExpression()
        Press(calc, "1 + 2 * 3 =")
        Assert.Equal("1+2*3", calc.txtExpression.Text)
        Assert.Equal("7", calc.lblResult.Text)
    End Sub

    <Fact>
    Public Sub TakesOnePointPerOperandAndBackspaceDropsTheLastCharacter()
        ' The second point is ignored, giving 1.5; three backspaces then remove the 5, the point
        ' and the 1, leaving 0.
        Press(calc, "1 . . 5")
        Assert.Equal("1.5", calc.lblResult.Text)
        PressKey(calc, Keys.Back)
        PressKey(calc, Keys.Back)
        PressKey(calc, Keys.Back)
        Assert.Equal("0", calc.lblResult.Text)
        Press(calc, "C 1 . 5 * 2 . 5 =")
        Assert.Equal("3.75", calc.lblResult.Text)
        ' A function or PI that resets the display frees the point for the next operand.
        Press(calc, "C 1 . 5 sin . 5")
        Assert.Equal("0.5", calc.lblResult.Text)
        Press(calc, "C 1 . PI . 5")
        Assert.Equal("0.5", calc.lblResult.Text)
    End Sub

    <Fact>
    Public Sub KeysPressTheirButtons()
        ' Oemplus, OemSemicolon and the bracket keys stand for +, * and the brackets here, and
        ' each key must report itself handled.
        For Each key As Keys In {Keys.D1, Keys.Oemplus, Keys.NumPad2, Keys.OemSemicolon, Keys.OemOpenBrackets, Keys.D3, Keys.Add, Keys.NumPad4, Keys.OemCloseBrackets, Keys.Enter}
            Assert.True(PressKey(calc, key))
        Next
        Assert.Equal("1+2*(3+4)", calc.txtExpression.Text)
        ' 1+2*(3+4) = 1+14 = 15.
        Assert.Equal("15", calc.lblResult.Text)
        PressKey(calc, Keys.D1)
        PressKey(calc, Keys.S Or Keys.Shift)
        Assert.Equal("asin(1)", calc.txtExpression.Text)
        PressKey(calc, Keys.Delete)
        Assert.Equal("", calc.txtExpression.Text)
        ' An unmapped key such as A reports False.
        Assert.False(PressKey(calc, Keys.A))
        ' The exponent box takes the digit typed into it.
        calc.ActiveControl = calc.TB1
        Assert.False(PressKey(calc, Keys.D2))
        Assert.Equal("0", calc.lblResult.Text)
    End Sub

    <Theory>
    <InlineData("4 √ =", "sqrt(4)", "2")>
    <InlineData("5 x² =", "5^2", "25")>
    <InlineData("2 x^y =", "2^3", "8")>
    <InlineData("PI sin =", "sin(PI)", "0")>
    <InlineData("8 y√x =", "8^(1/3)", "2")>
    <InlineData("2 + 1 0 0 log =", "2+log(100)", "4")>
    <InlineData("3 √ * cos 0 ) =", "sqrt(3)*cos(0)", "1.73205080756888")>
    <InlineData("2 * ( cos 0 ) ) =", "2*(cos(0))", "2")>
    Public Sub FunctionButtonsWriteTheOperandOnce(ByVal pressed As String, ByVal expression As String, ByVal value As String)
        ' A function button wraps the pending operand once, so 8 y√x writes 8^(1/3). A function
        ' pressed before its operand, such as cos, opens a bracket that a later ) closes.
        Press(calc, pressed)
        Assert.Equal(expression, calc.txtExpression.Text)
        Assert.Equal(value, calc.lblResult.Text)
    End Sub

    <Theory>
    <InlineData("( 1 + 2 ) * 3 =", "(1+2)*3", "9")>
    <InlineData("2 * ( 3 + 4 ) =", "2*(3+4)", "14")>
    <InlineData("1 + 2 = ( 3 + 4 ) =", "(3+4)", "7")>
    <InlineData("1 ) + 2 =", "1+2", "3")>
    Public Sub BracketsCloseAfterThePendingOperand(ByVal pressed As String, ByVal expression As String, ByVal value As String)
        ' After =, a ( starts a new expression instead of extending 1+2. A ) with no open bracket
        ' is dropped.
        Press(calc, pressed)
        Assert.Equal(expression, calc.txtExpression.Text)
        Assert.Equal(value, calc.lblResult.Text)
    End Sub

    <Fact>
    Public Sub SignNegatesTheLastResultAndBack()
        ' +/- after = wraps the expression in -( ) and negates the result; pressed again, it
        ' removes the wrapping.
        Press(calc, "1 + 2 = +/-")
        Assert.Equal("-3", calc.lblResult.Text)
        Assert.Equal("-(1+2)", calc.txtExpression.Text)
        Press(calc, "+/-")
        Assert.Equal("3", calc.lblResult.Text)
        Assert.Equal("1+2", calc.txtExpression.Text)
        ' After C, a new expression or an operator there is no wrapping left to remove.
        Press(calc, "+/- C +/-")
        Assert.Equal("-()", calc.txtExpression.Text)
        Press(calc, "C 1 + 2 = +/- 5 +/-")
        Assert.Equal("-()", calc.txtExpression.Text)
        ' 4*2 is 8, negated to -8; times 2 gives -16, negated again to 16. The second +/- wraps
        ' instead of unwrapping because a * came in between.
        Press(calc, "C 4 * 2 = +/- * 2 = +/-")
        Assert.Equal("-(-(4*2)*2)", calc.txtExpression.Text)
        Assert.Equal("16", calc.lblResult.Text)
    End Sub

    <Fact>
    Public Sub ClearEmptiesEverything()
        Press(calc, "1 + 2 C")
        Assert.Equal("0", calc.lblResult.Text)
        Assert.Equal("", calc.txtExpression.Text)
        Assert.Equal("", calc.lblCalc.Text)
        Press(calc, "5 =")
        Assert.Equal("5", calc.lblResult.Text)
    End Sub

End Class
