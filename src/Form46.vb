''' <summary>分母同じ加減50問印刷問題: a worksheet of 50 problems.</summary>
Public Class Form46
    Inherits WorksheetForm

    Public Sub New()
        MyBase.New("分母同じ加減50問印刷問題", "分母同じ加減", 50)
    End Sub

End Class
