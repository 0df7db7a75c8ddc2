''' <summary>1を基準とした分数: a fraction as so many parts 1/d, compared with 1.</summary>
Public Class Form12
    Inherits LessonForm

    Public Sub New()
        MyBase.New("1を基準とした分数",
                   "1 を d 等分した 1 つ分が 1/d です。" & vbCrLf &
                   "n/d は 1/d の n 個分で、d/d は 1 です。",
                   AddressOf Example)
    End Sub

    ''' <summary>A fraction compared with 1: 5/4 は 1/4 の 5 個分で、1 より 1/4 大きい.</summary>
    Private Shared Function Example() As String
        Dim d = Generator.Next(2, 13), n = Generator.Next(1, 2 * d)
        Return $"{n}/{d} は 1/{d} の {n} 個分で、" & If(n = d, "1 と同じです。", $"1 より {Fraction(Math.Abs(n - d), d)} {If(n > d, "大きい", "小さい")}です。") &
            vbCrLf & $"{n}/{d} - 1 = {Fraction(n - d, d)}"
    End Function

End Class
