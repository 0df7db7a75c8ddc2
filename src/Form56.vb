''' <summary>分母倍数加減30問印刷問題: a worksheet of 30 problems.</summary>
Public Class Form56
    Inherits WorksheetForm

    Public Sub New()
        MyBase.New("分母倍数加減30問印刷問題", "分母倍数加減", 30)
    End Sub

End Class
