''' <summary>分母が同じ加法公式: b/a + c/a = (b+c)/a.</summary>
Public Class Form14
    Inherits LessonForm

    Public Sub New()
        ' The example is the shared SameDenominators addition, the same generator that Form13
        ' uses.
        MyBase.New("分母が同じ加法公式",
                   "b/a + c/a = (b+c)/a" & vbCrLf &
                   "分母 a はそのままにして分子をたし、答えは約分します。",
                   Function() SameDenominators(False))
    End Sub

End Class
