''' <summary>
''' The lesson screen that every lesson inherits: the rule of its topic, and a worked example made
''' from random numbers; 次の例 shows another. The last line of an example is the problem worked
''' through to its answer. The examples that two lessons share stand here.
''' </summary>
Public Class LessonForm
    Inherits Form

    Private ReadOnly Example As Func(Of String)

    Public Sub New(title As String, rule As String, example As Func(Of String))
        InitializeComponent()
        Text = title
        Label1.Text = rule
        Me.Example = example
        Label2.Text = example()
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim shown = Label2.Text
        Do
            Label2.Text = Example()
        Loop While Label2.Text = shown
    End Sub

    ''' <summary>分母が同じ加法 and 減法: 2/9 + 4/9 = (2+4)/9 = 6/9 = 2/3.</summary>
    Protected Shared Function SameDenominators(minus As Boolean) As String
        Dim t = Terms("同じ", minus), op = If(minus, "-", "+"), n = If(minus, t(0) - t(2), t(0) + t(2))
        Return $"{t(0)}/{t(1)} {op} {t(2)}/{t(1)} = ({t(0)}{op}{t(2)})/{t(1)} = {n}/{t(1)} = {Fraction(n, t(1))}"
    End Function

    ''' <summary>分母が異なる加法 and 減法, through the least common multiple: 1/4 + 1/6 = 3/12 + 2/12 = 5/12.</summary>
    Protected Shared Function DifferentDenominators(minus As Boolean) As String
        Dim t = Terms("異なる", minus), op = If(minus, "-", "+"), d = Lcm(t(1), t(3))
        Dim a = t(0) * (d \ t(1)), b = t(2) * (d \ t(3)), n = If(minus, a - b, a + b)
        Return $"分母を {d} にそろえます（通分）。" & vbCrLf &
            $"{t(0)}/{t(1)} {op} {t(2)}/{t(3)} = {a}/{d} {op} {b}/{d} = {n}/{d} = {Fraction(n, d)}"
    End Function

    ''' <summary>2数の最大公約数 and 最小公倍数: divide both numbers by common primes while one goes.</summary>
    Protected Shared Function CommonDivisors(multiple As Boolean) As String
        Dim p = Pair(), a = p(0), b = p(1), q = 2, divisors As New List(Of Integer), steps = $"{a} と {b}"
        Do While q <= Math.Min(a, b)
            If a Mod q = 0 AndAlso b Mod q = 0 Then
                a \= q
                b \= q
                divisors.Add(q)
                steps &= vbCrLf & $"{q} → {a} と {b}"
            Else
                q += 1
            End If
        Loop
        Dim product = divisors.Aggregate(Function(x, y) x * y)
        If multiple Then Return steps & vbCrLf & $"{p(0)} と {p(1)} の最小公倍数 = {String.Join("×", divisors)}×{a}×{b} = {product * a * b}"
        Return steps & vbCrLf & $"{p(0)} と {p(1)} の最大公約数 = {String.Join("×", divisors)} = {product}"
    End Function

    Private Sub InitializeComponent()
        Label1 = New Label()
        Label2 = New Label()
        Button1 = New Button()
        SuspendLayout()
        Label1.AutoSize = True
        Label1.Location = New Point(20, 20)
        Label1.MaximumSize = New Size(640, 0)
        Label2.AutoSize = True
        Label2.Location = New Point(20, 150)
        Label2.MaximumSize = New Size(640, 0)
        Button1.Location = New Point(20, 300)
        Button1.Size = New Size(120, 36)
        Button1.Text = "次の例"
        ClientSize = New Size(680, 350)
        Font = New Font(Font.FontFamily, 13.0F)
        Controls.AddRange({Label1, Label2, Button1})
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents Button1 As Button

End Class
