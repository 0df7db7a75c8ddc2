''' <summary>時間制限分母同じ加減問題: a drill with 180 seconds.</summary>
Public Class Form45
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母同じ加減問題", "分母同じ加減", 180)
    End Sub

End Class
