''' <summary>時間制限分母約数無し同符号問題: a drill with 180 seconds.</summary>
Public Class Form54
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母約数無し同符号問題", "分母約数無し同符号", 180)
    End Sub

End Class
