''' <summary>分母が異なる減法: bring both fractions to the least common multiple of the denominators, then subtract.</summary>
Public Class Form18
    Inherits LessonForm

    Public Sub New()
        MyBase.New("分母が異なる減法",
                   "分母が異なる分数のひき算は、分母を 2 つの分母の最小公倍数にそろえて（通分）から、" & vbCrLf &
                   "分子どうしをひきます。答えは約分します。",
                   Function() DifferentDenominators(True))
    End Sub

End Class
