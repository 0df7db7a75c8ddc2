''' <summary>約分75問印刷問題: a worksheet of 75 problems.</summary>
Public Class Form32
    Inherits WorksheetForm

    Public Sub New()
        MyBase.New("約分75問印刷問題", "約分", 75)
    End Sub

End Class
