''' <summary>素因数分解問題: a drill with no time limit.</summary>
Public Class Form23
    Inherits DrillForm

    Public Sub New()
        MyBase.New("素因数分解問題", "素因数分解", 0)
    End Sub

End Class
