''' <summary>分母同じ異符号50問印刷問題: a worksheet of 50 problems.</summary>
Public Class Form44
    Inherits WorksheetForm

    Public Sub New()
        MyBase.New("分母同じ異符号50問印刷問題", "分母同じ異符号", 50)
    End Sub

End Class
