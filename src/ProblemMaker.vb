''' <summary>
''' The one problem maker of the drills and worksheets, with the arithmetic the lessons share. A kind
''' is named as on the menu: 約分, 素因数分解, 最大公約数, 最小公倍数, 加法1, 加法2, 減法1, 減法2, 加減,
''' 乗法, or a signed kind such as 分母倍数異符号 (分母, then 同じ, 倍数, 約数無し or 約数有り, then
''' 同符号, 異符号 or 加減).
''' </summary>
Public Module ProblemMaker

    ''' <summary>One generator for every screen, so that screens opened in quick succession differ.</summary>
    Public ReadOnly Generator As New Random()

    Public Function Gcd(a As Integer, b As Integer) As Integer
        Return If(b = 0, Math.Abs(a), Gcd(b, a Mod b))
    End Function

    Public Function Lcm(a As Integer, b As Integer) As Integer
        Return a * b \ Gcd(a, b)
    End Function

    ''' <summary>n/d in lowest terms as the answers are written: 2/3, -1/5, or a whole number.</summary>
    Public Function Fraction(n As Integer, d As Integer) As String
        Dim g = Gcd(n, d)
        Return If(d = g, (n \ g).ToString(), n \ g & "/" & d \ g)
    End Function

    ''' <summary>The numerator of a random proper fraction in lowest terms over d.</summary>
    Public Function Numerator(d As Integer) As Integer
        Dim n As Integer
        Do
            n = Generator.Next(1, d)
        Loop Until Gcd(n, d) = 1
        Return n
    End Function

    ''' <summary>
    ''' Two proper fractions in lowest terms, {n1, d1, n2, d2}, with denominators 2–12 in the relation
    ''' (同じ, 異なる, 倍数, 約数無し or 約数有り; "" for any); for a subtraction the larger first.
    ''' </summary>
    Public Function Terms(relation As String, Optional minus As Boolean = False) As Integer()
        Dim a, b, g As Integer
        Do
            a = Generator.Next(2, 13)
            b = Generator.Next(2, 13)
            g = Gcd(a, b)
        Loop Until relation = "" OrElse (relation = "異なる" AndAlso a <> b) OrElse
            relation = If(a = b, "同じ", If(g = 1, "約数無し", If(g = a OrElse g = b, "倍数", "約数有り")))
        Dim t = {Numerator(a), a, Numerator(b), b}
        Return If(minus AndAlso t(0) * b < t(2) * a, {t(2), b, t(0), a}, t)
    End Function

    ''' <summary>Two numbers up to 100 with a common factor above 1.</summary>
    Public Function Pair() As Integer()
        Dim a, b As Integer
        Do
            a = Generator.Next(2, 101)
            b = Generator.Next(2, 101)
        Loop Until Gcd(a, b) > 1
        Return {a, b}
    End Function

    ''' <summary>Two to four primes from 2, 3, 5 and 7, smallest first.</summary>
    Public Function Primes() As Integer()
        Return Enumerable.Range(0, Generator.Next(2, 5)).Select(Function(i) {2, 3, 5, 7}(Generator.Next(4))).OrderBy(Function(p) p).ToArray()
    End Function

    ''' <summary>One problem of the kind: {question, answer}.</summary>
    Public Function Make(kind As String) As String()
        Select Case kind
            Case "約分"
                Dim d = Generator.Next(2, 13), n = Numerator(d), k = Generator.Next(2, 10)
                Return {n * k & "/" & d * k & " =", Fraction(n, d)}
            Case "素因数分解"
                Dim p = Primes()
                Return {p.Aggregate(Function(x, y) x * y) & " =", String.Join("×", p)}
            Case "最大公約数", "最小公倍数"
                Dim p = Pair()
                Return {$"{p(0)} と {p(1)} の{kind} =", If(kind = "最大公約数", Gcd(p(0), p(1)), Lcm(p(0), p(1))).ToString()}
            Case "乗法"
                Dim t = Terms("")
                Return {$"{t(0)}/{t(1)} × {t(2)}/{t(3)} =", Fraction(t(0) * t(2), t(1) * t(3))}
            Case "加法1", "加法2", "減法1", "減法2", "加減"
                Dim minus = kind.StartsWith("減") OrElse (kind = "加減" AndAlso Generator.Next(2) = 0)
                Return Sum(Terms(If(kind.EndsWith("1"), "同じ", If(kind.EndsWith("2"), "異なる", "")), minus), 1, 1, minus, False)
            Case Else
                Dim signs = If(kind.EndsWith("加減"), "加減", kind.Substring(kind.Length - 3))
                Dim s1 = Sign(), s2 = If(signs = "同符号", s1, If(signs = "異符号", -s1, Sign()))
                Return Sum(Terms(kind.Substring(2, kind.Length - 2 - signs.Length)), s1, s2, signs = "加減" AndAlso Sign() < 0, True)
        End Select
    End Function

    Private Function Sign() As Integer
        Return If(Generator.Next(2) = 0, 1, -1)
    End Function

    ''' <summary>s1·n1/d1 ± s2·n2/d2 as {question, answer}; a signed question puts each term in parentheses with its sign.</summary>
    Private Function Sum(t As Integer(), s1 As Integer, s2 As Integer, minus As Boolean, signed As Boolean) As String()
        Dim term = Function(s As Integer, n As Integer, d As Integer) If(signed, $"({If(s > 0, "+", "-")}{n}/{d})", $"{n}/{d}")
        Return {$"{term(s1, t(0), t(1))} {If(minus, "-", "+")} {term(s2, t(2), t(3))} =",
                Fraction(s1 * t(0) * t(3) + If(minus, -s2, s2) * t(2) * t(1), t(1) * t(3))}
    End Function

End Module
