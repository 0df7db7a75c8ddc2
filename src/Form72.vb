''' <summary>分数の乗法30問印刷問題: a worksheet of 30 problems.</summary>
Public Class Form72
    Inherits WorksheetForm

    Public Sub New()
        MyBase.New("分数の乗法30問印刷問題", "乗法", 30)
    End Sub

End Class
