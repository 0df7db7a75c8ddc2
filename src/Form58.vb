''' <summary>時間制限分母約数無し異符号問題: a drill with 180 seconds.</summary>
Public Class Form58
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母約数無し異符号問題", "分母約数無し異符号", 180)
    End Sub

End Class
