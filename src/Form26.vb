''' <summary>分数の加法問題1: a drill with no time limit.</summary>
Public Class Form26
    Inherits DrillForm

    Public Sub New()
        MyBase.New("分数の加法問題1", "加法1", 0)
    End Sub

End Class
