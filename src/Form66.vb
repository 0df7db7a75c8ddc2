''' <summary>時間制限分母約数有り加減問題: a drill with 180 seconds.</summary>
Public Class Form66
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母約数有り加減問題", "分母約数有り加減", 180)
    End Sub

End Class
