''' <summary>分数の確認事項: the parts of a fraction, and 約分.</summary>
Public Class Form11
    Inherits LessonForm

    Public Sub New()
        MyBase.New("分数の確認事項",
                   "分数は 分子/分母 と書きます。" & vbCrLf &
                   "分母は 1 をいくつに等しく分けたか、分子はそのいくつ分かを表します。" & vbCrLf &
                   "分母と分子を同じ数で割っても（約分）、分数の大きさは変わりません。",
                   AddressOf Example)
    End Sub

    ''' <summary>A fraction reduced by the number both parts were multiplied by: 12/18 = (12÷6)/(18÷6) = 2/3.</summary>
    Private Shared Function Example() As String
        Dim d = Generator.Next(2, 13), n = Numerator(d), k = Generator.Next(2, 10)
        Return $"分母と分子を {k} で割ります。" & vbCrLf & $"{n * k}/{d * k} = ({n * k}÷{k})/({d * k}÷{k}) = {n}/{d}"
    End Function

End Class
