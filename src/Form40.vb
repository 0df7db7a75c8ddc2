''' <summary>時間制限分母同じ同符号問題: a drill with 180 seconds.</summary>
Public Class Form40
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母同じ同符号問題", "分母同じ同符号", 180)
    End Sub

End Class
