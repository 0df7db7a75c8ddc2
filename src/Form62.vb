''' <summary>時間制限分母約数有り同符号問題: a drill with 180 seconds.</summary>
Public Class Form62
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母約数有り同符号問題", "分母約数有り同符号", 180)
    End Sub

End Class
