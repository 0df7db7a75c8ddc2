''' <summary>分数の乗法: multiply the numerators and the denominators, then reduce.</summary>
Public Class Form70
    Inherits LessonForm

    Public Sub New()
        MyBase.New("分数の乗法",
                   "分数のかけ算は、分子どうし、分母どうしをかけます。" & vbCrLf &
                   "答えは約分します。",
                   AddressOf Example)
    End Sub

    ''' <summary>2/3 × 9/4 = (2×9)/(3×4) = 18/12 = 3/2.</summary>
    Private Shared Function Example() As String
        ' Terms("") allows any two denominators from 2 to 12; n/d is the plain product, shown
        ' before Fraction reduces it, e.g. 18/12 to 3/2.
        Dim t = Terms(""), n = t(0) * t(2), d = t(1) * t(3)
        Return $"{t(0)}/{t(1)} × {t(2)}/{t(3)} = ({t(0)}×{t(2)})/({t(1)}×{t(3)}) = {n}/{d} = {Fraction(n, d)}"
    End Function

End Class
