''' <summary>分母が異なる加法公式: b/a + d/c = (b×c + d×a)/(a×c).</summary>
Public Class Form16
    Inherits LessonForm

    Public Sub New()
        MyBase.New("分母が異なる加法公式",
                   "b/a + d/c = (b×c + d×a)/(a×c)" & vbCrLf &
                   "分母どうしをかけて通分し、答えは約分します。",
                   AddressOf Example)
    End Sub

    ''' <summary>The formula worked through: 1/4 + 1/6 = (1×6 + 1×4)/(4×6) = 10/24 = 5/12.</summary>
    Private Shared Function Example() As String
        ' In the formula's letters t is {b, a, d, c}, and Terms("異なる") keeps the denominators a
        ' and c unequal.
        Dim t = Terms("異なる"), n = t(0) * t(3) + t(2) * t(1), d = t(1) * t(3)
        ' The cross products stay unreduced in n/d until Fraction runs, e.g. 10/24 and then 5/12.
        Return $"{t(0)}/{t(1)} + {t(2)}/{t(3)} = ({t(0)}×{t(3)} + {t(2)}×{t(1)})/({t(1)}×{t(3)}) = {n}/{d} = {Fraction(n, d)}"
    End Function

End Class
