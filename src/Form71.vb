''' <summary>時間制限分数の乗法問題: a drill with 180 seconds.</summary>
Public Class Form71
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分数の乗法問題", "乗法", 180)
    End Sub

End Class
