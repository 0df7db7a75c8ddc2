''' <summary>分母約数有り同符号30問印刷問題: a worksheet of 30 problems.</summary>
Public Class Form63
    Inherits WorksheetForm

    Public Sub New()
        MyBase.New("分母約数有り同符号30問印刷問題", "分母約数有り同符号", 30)
    End Sub

End Class
