''' <summary>最大公約数問題: a drill with no time limit.</summary>
Public Class Form24
    Inherits DrillForm

    Public Sub New()
        MyBase.New("最大公約数問題", "最大公約数", 0)
    End Sub

End Class
