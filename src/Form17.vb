''' <summary>分母が同じ減法: keep the denominator and subtract the numerators.</summary>
Public Class Form17
    Inherits LessonForm

    Public Sub New()
        MyBase.New("分母が同じ減法",
                   "分母が同じ分数のひき算は、分母はそのままにして分子どうしをひきます。" & vbCrLf &
                   "答えは約分します。",
                   Function() SameDenominators(True))
    End Sub

End Class
