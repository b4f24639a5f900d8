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
        Press(calc, "1 . . 5")
        Assert.Equal("1.5", calc.lblResult.Text)
        PressKey(calc, Keys.Back)
        PressKey(calc, Keys.Back)
        PressKey(calc, Keys.Back)
        Assert.Equal("0", calc.lblResult.Text)
        Press(calc, "C 1 . 5 * 2 . 5 =")
        Assert.Equal("3.75", calc.lblResult.Text)
    End Sub

    <Fact>
    Public Sub SignNegatesTheLastResultAndBack()
        Press(calc, "1 + 2 = +/-")
        Assert.Equal("-3", calc.lblResult.Text)
        Assert.Equal("-(1+2)", calc.txtExpression.Text)
        Press(calc, "+/-")
        Assert.Equal("3", calc.lblResult.Text)
        Assert.Equal("1+2", calc.txtExpression.Text)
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
