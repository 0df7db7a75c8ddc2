''' <summary>素因数分解: divide by the smallest prime that goes while one goes.</summary>
Public Class Form22
    Inherits LessonForm

    Public Sub New()
        MyBase.New("素因数分解",
                   "割り切れるいちばん小さい素数で、割れるだけ割っていきます。" & vbCrLf &
                   "割った素数をすべてかけた形が素因数分解です。",
                   AddressOf Example)
    End Sub

    ''' <summary>60 ÷ 2 = 30, 30 ÷ 2 = 15, 15 ÷ 3 = 5 → 60 = 2×2×3×5.</summary>
    Private Shared Function Example() As String
        ' n multiplies two to four primes from 2, 3, 5 and 7; m is what is still left to divide,
        ' and q is the trial divisor, starting at 2.
        Dim n = Primes().Aggregate(Function(x, y) x * y), m = n, q = 2, steps As New List(Of String), factors As New List(Of Integer)
        Do While m > 1
            If m Mod q = 0 Then
                steps.Add($"{m} ÷ {q} = {m \ q}")
                factors.Add(q)
                m \= q
            Else
                ' q grows only once it stops dividing m, so each prime repeats as often as it
                ' divides n.
                q += 1
            End If
        Loop
        Return String.Join(", ", steps) & " →" & vbCrLf & $"{n} = {String.Join("×", factors)}"
    End Function

End Class
