''' <summary>時間制限分母倍数加減問題: a drill with 180 seconds.</summary>
Public Class Form57
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母倍数加減問題", "分母倍数加減", 180)
    End Sub

End Class
