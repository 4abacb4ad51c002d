Public Class TemplateRulesTests
    <Fact>
    Public Sub CursorReturnsNestedCommandsAndCopiesTheTextBetween()
        Dim ct As New ClassChgText
        ct.TextSet("a[%x]b[%y[%z]w]c")
        Assert.Equal("%x", ct.Cmd())
        ct.Chg("X")
        Assert.Equal("%y[%z]w", ct.Cmd())
        ct.Chg("Y")
        Assert.Equal("", ct.Cmd())
        Assert.False(ct.対応する括弧が無い)
        Assert.Equal("aXbYc", ct.ToString())
    End Sub

    <Fact>
    Public Sub CursorFlagsAMissingBracketAndPassesPlainText()
        Dim ct As New ClassChgText
        ct.TextSet("a[%x[%y]")
        Assert.Equal("%x[%y]", ct.Cmd())
        Assert.True(ct.対応する括弧が無い)

        Dim plain As New ClassChgText
        plain.TextSet("no command")
        Assert.Equal("", plain.Cmd())
        Assert.Equal("no command", plain.ToString())
    End Sub

    <Theory>
    <InlineData("(2+3)*4", 20)>
    <InlineData("400/2", 200)>
    <InlineData("2+3*4", 14)>
    <InlineData("2-3-4", -5)>
    <InlineData("8/2/2", 2)>
    <InlineData("-2*-(1.5+1.5)", 6)>
    Public Sub CalcKeepsPrecedenceParenthesesAndSign(expression As String, expected As Double)
        Assert.Equal(expected, New mcCalc().evaluate(expression))
    End Sub
End Class
