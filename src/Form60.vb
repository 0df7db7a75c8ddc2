''' <summary>時間制限分母約数無し加減問題: a drill with 180 seconds.</summary>
Public Class Form60
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母約数無し加減問題", "分母約数無し加減", 180)
    End Sub

End Class
