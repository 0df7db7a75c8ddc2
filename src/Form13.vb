''' <summary>分母が同じ加法: keep the denominator and add the numerators.</summary>
Public Class Form13
    Inherits LessonForm

    Public Sub New()
        MyBase.New("分母が同じ加法",
                   "分母が同じ分数のたし算は、分母はそのままにして分子どうしをたします。" & vbCrLf &
                   "答えは約分します。",
                   Function() SameDenominators(False))
    End Sub

End Class
