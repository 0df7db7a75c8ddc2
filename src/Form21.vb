''' <summary>2数の最大公約数: the product of the divisors of both numbers.</summary>
Public Class Form21
    Inherits LessonForm

    Public Sub New()
        MyBase.New("2数の最大公約数",
                   "2 つの数を、両方を割り切る素数で割れるだけ割ります。" & vbCrLf &
                   "割った数をすべてかけると最大公約数です。",
                   Function() CommonDivisors(False))
    End Sub

End Class
