''' <summary>分数の減法問題2: a drill with no time limit.</summary>
Public Class Form28
    Inherits DrillForm

    Public Sub New()
        MyBase.New("分数の減法問題2", "減法2", 0)
    End Sub

End Class
