''' <summary>
''' 算術式の計算。+ - * / と括弧、符号、小数を扱う
''' </summary>
Public Class mcCalc
    Private 式 As String
    ''' <summary>
    ''' 0-based index into 式, shared by the three parsing functions. Each of them consumes
    ''' characters and leaves p just after what it read.
    ''' </summary>
    Private p As Integer

    ''' <summary>
    ''' "(2+3)*4" gives 20. Text that is not such an expression throws a FormatException.
    ''' </summary>
    Public Function evaluate(ByVal expression As String) As Double
        式 = expression.Replace(" ", "")
        p = 0
        Dim v As Double = 加減()
        ' Any character left over is an error. For example, "2)" stops at ")" and throws.
        If p < 式.Length Then Throw New FormatException("計算式エラー:" & expression)
        Return v
    End Function

    Private Function 加減() As Double
        Dim v As Double = 乗除()
        ' Looping here rather than recursing keeps subtraction left-associative, so "8-3-2" gives
        ' 3 rather than 7.
        While p < 式.Length AndAlso (式(p) = "+"c OrElse 式(p) = "-"c)
            p += 1
            If 式(p - 1) = "+"c Then v += 乗除() Else v -= 乗除()
        End While
        Return v
    End Function

    Private Function 乗除() As Double
        Dim v As Double = 因子()
        ' The same loop makes "8/4/2" give 1. A zero divisor gives an infinity or NaN, as Double
        ' division does, and no exception.
        While p < 式.Length AndAlso (式(p) = "*"c OrElse 式(p) = "/"c)
            p += 1
            If 式(p - 1) = "*"c Then v *= 因子() Else v /= 因子()
        End While
        Return v
    End Function

    Private Function 因子() As Double
        If p >= 式.Length Then Throw New FormatException("計算式エラー:" & 式)
        ' Signs are handled at the factor level, so "2*-3" gives -6 and "--2" gives 2.
        Select Case 式(p)
            Case "-"c
                p += 1
                Return -因子()
            Case "+"c
                p += 1
                Return 因子()
            Case "("c
                p += 1
                Dim v As Double = 加減()
                ' A missing ")" throws. For example, "(1+2" reaches the end of the string here.
                If p >= 式.Length OrElse 式(p) <> ")"c Then Throw New FormatException("計算式エラー:" & 式)
                p += 1
                Return v
        End Select
        Dim s As Integer = p
        ' Digits and dots are taken greedily. "1.2.3" is consumed whole, and Double.Parse then
        ' throws a FormatException.
        While p < 式.Length AndAlso (Char.IsDigit(式(p)) OrElse 式(p) = "."c)
            p += 1
        End While
        If p = s Then Throw New FormatException("計算式エラー:" & 式)
        ' The invariant culture makes "." the decimal point whatever the machine's locale.
        Return Double.Parse(式.Substring(s, p - s), Globalization.CultureInfo.InvariantCulture)
    End Function
End Class
