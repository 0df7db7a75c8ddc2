''' <summary>分母倍数異符号30問印刷問題: a worksheet of 30 problems.</summary>
Public Class Form53
    Inherits WorksheetForm

    Public Sub New()
        MyBase.New("分母倍数異符号30問印刷問題", "分母倍数異符号", 30)
    End Sub

End Class
