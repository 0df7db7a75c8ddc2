''' <summary>2数の最小公倍数: the divisors of both numbers times what is left of each.</summary>
Public Class Form20
    Inherits LessonForm

    Public Sub New()
        MyBase.New("2数の最小公倍数",
                   "2 つの数を、両方を割り切る素数で割れるだけ割ります。" & vbCrLf &
                   "割った数と、最後に残った 2 つの数をすべてかけると最小公倍数です。",
                   Function() CommonDivisors(True))
    End Sub

End Class
