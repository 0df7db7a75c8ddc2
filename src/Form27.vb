''' <summary>分数の減法問題1: a drill with no time limit.</summary>
Public Class Form27
    Inherits DrillForm

    Public Sub New()
        MyBase.New("分数の減法問題1", "減法1", 0)
    End Sub

End Class
