''' <summary>分母倍数同符号30問印刷問題: a worksheet of 30 problems.</summary>
Public Class Form51
    Inherits WorksheetForm

    Public Sub New()
        MyBase.New("分母倍数同符号30問印刷問題", "分母倍数同符号", 30)
    End Sub

End Class
