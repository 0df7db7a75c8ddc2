''' <summary>時間制限分母倍数同符号問題: a drill with 180 seconds.</summary>
Public Class Form50
    Inherits DrillForm

    Public Sub New()
        MyBase.New("時間制限分母倍数同符号問題", "分母倍数同符号", 180)
    End Sub

End Class
