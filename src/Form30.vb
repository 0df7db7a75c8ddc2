''' <summary>時間制限約分問題: a drill with 180 seconds.</summary>
Public Class Form30
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限約分問題", "約分", 180)
    End Sub

End Class
