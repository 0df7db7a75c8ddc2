''' <summary>分数の加法問題2: a drill with no time limit.</summary>
Public Class Form29
    Inherits DrillForm

    Public Sub New()
        MyBase.New("分数の加法問題2", "加法2", 0)
    End Sub

End Class
