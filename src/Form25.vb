''' <summary>最小公倍数問題: a drill with no time limit.</summary>
Public Class Form25
    Inherits DrillForm

    Public Sub New()
        MyBase.New("最小公倍数問題", "最小公倍数", 0)
    End Sub

End Class
