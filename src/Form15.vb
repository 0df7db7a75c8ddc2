''' <summary>分母が異なる加法: bring both fractions to the least common multiple of the denominators, then add.</summary>
Public Class Form15
    Inherits LessonForm

    Public Sub New()
        MyBase.New("分母が異なる加法",
                   "分母が異なる分数のたし算は、分母を 2 つの分母の最小公倍数にそろえて（通分）から、" & vbCrLf &
                   "分子どうしをたします。答えは約分します。",
                   Function() DifferentDenominators(False))
    End Sub

End Class
