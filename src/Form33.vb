''' <summary>分数の加減問題: a drill with no time limit.</summary>
Public Class Form33
    Inherits DrillForm

    Public Sub New()
        MyBase.New("分数の加減問題", "加減", 0)
    End Sub

End Class
