''' <summary>
''' Every job as a pupil reaches it: the test opens the menu, clicks a button and works with the
''' screen that opens. The answers are worked out here from the questions alone.
''' </summary>
Public Class MenuTests
    Implements IDisposable

    ''' <summary>
    ''' The constructor shows a fresh menu, and Dispose closes every open form so that no screen
    ''' stays open after the test.
    ''' </summary>
    Private ReadOnly Menu As New Form1()

    Public Sub New()
        Menu.Show()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' The open forms are copied to a list first because closing a form takes it out of
        ' Application.OpenForms during the loop.
        For Each screen In Application.OpenForms.Cast(Of Form)().ToList()
            screen.Close()
        Next
    End Sub

    Private Function Buttons(fits As Func(Of String, Boolean)) As IEnumerable(Of Button)
        Return Menu.Controls.OfType(Of Button)().Where(Function(b) fits(b.Text)).ToList()
    End Function

    ''' <summary>Clicks a menu button and returns the screen that it opened.</summary>
    Private Function Open(button As Button) As Form
        button.PerformClick()
        Return Application.OpenForms.Cast(Of Form)().Last(Function(f) f IsNot Menu)
    End Function

    <Fact>
    Sub EachButtonOpensItsOwnScreenAfresh()
        Dim screens As New HashSet(Of Type)
        For Each b In Buttons(Function(t) True)
            ' A second click on the same button must dispose the first screen, so a button
            ' replaces its screen rather than stacking a copy.
            Dim first = Open(b), second = Open(b)
            Assert.True(first.IsDisposed, b.Text)
            Assert.Equal(b.Text, second.Text)
            Assert.True(screens.Add(second.GetType()), b.Text)
            second.Close()
        Next
        ' Each type is added only once, so 48 means the 48 buttons each open a class of their own.
        Assert.Equal(48, screens.Count)
    End Sub

    <Fact>
    Sub EachDrillChecksAnswersToQuestionsOfItsKind()
        For Each b In Buttons(Function(t) t.Contains("問題") AndAlso Not t.Contains("印刷"))
            Dim drill As DrillForm = Open(b)
            ' Untimed drills leave this label empty because the constructor calls ShowTime only
            ' when the limit is above 0.
            Assert.Equal(If(b.Text.StartsWith("時間制限"), "残り 180 秒", ""), drill.Label4.Text)
            For i = 1 To 10
                CheckRule(b.Text, drill.Label1.Text)
                ' The leading " +" and × typed as " * " test the clean-up in Button1_Click: " +2 *
                ' 3 * 5" comes back as 2×3×5, and " +-1/5" as -1/5.
                drill.TextBox1.Text = " +" & Solve(drill.Label1.Text).Replace("×", " * ")
                drill.Button1.PerformClick()
                Assert.Equal("正解", drill.Label2.Text)
            Next
            ' The right answer is read before the wrong one is sent, since every counted click
            ' moves on to a new question.
            Dim answer = Solve(drill.Label1.Text)
            drill.TextBox1.Text = "9999"
            drill.Button1.PerformClick()
            Assert.Equal("不正解　正しい答えは " & answer, drill.Label2.Text)
            Dim question = drill.Label1.Text
            ' A blank answer must not count, so the question stays and the tally stays at 11
            ' asked, 10 right.
            drill.TextBox1.Text = " "
            drill.Button1.PerformClick()
            Assert.Equal(question, drill.Label1.Text)
            Assert.Equal("11問中10問正解", drill.Label3.Text)
            drill.Close()
        Next
    End Sub

    <Fact>
    Sub TimedDrillStopsWhenTimeRunsOut()
        Dim drill As DrillForm = Open(Buttons(Function(t) t.StartsWith("時間制限")).First())
        Assert.Equal(1000, drill.Timer1.Interval)
        ' After the real one-second interval is checked, the ticks come every millisecond so that
        ' 180 seconds run out fast; DoEvents lets them fire, and the deadline ends the loop if
        ' they never do.
        drill.Timer1.Interval = 1
        Dim deadline = Now.AddSeconds(30)
        Do While drill.Button1.Enabled AndAlso Now < deadline
            Application.DoEvents()
        Loop
        Assert.False(drill.TextBox1.Enabled)
        Assert.False(drill.Button1.Enabled)
        Assert.Equal("時間切れ　0問中0問正解", drill.Label4.Text)
    End Sub

    <Fact>
    Sub EachWorksheetHoldsDistinctProblemsOfItsKind()
        For Each b In Buttons(Function(t) t.Contains("印刷"))
            Dim sheet As WorksheetForm = Open(b)
            Dim count = CInt(Text.RegularExpressions.Regex.Match(b.Text, "\d+").Value)
            Assert.Equal(count, sheet.Problems.Distinct().Count())
            Assert.Equal(count, sheet.Problems.Count)
            For Each problem In sheet.Problems
                CheckRule(b.Text, problem)
            Next
            sheet.Close()
        Next
    End Sub

    <Fact>
    Sub WorksheetPrintsOnePage()
        Dim sheet As WorksheetForm = Open(Buttons(Function(t) t.Contains("印刷")).Last())
        Dim pages = 0
        ' PrintDocument raises PrintPage once per page, and the form's handler never sets
        ' HasMorePages, so one call is expected.
        AddHandler sheet.PrintDocument1.PrintPage, Sub() pages += 1
        sheet.Button1.PerformClick()
        Assert.Equal(1, pages)
    End Sub

    ''' <summary>The last line of each example works its problem through to the right answer.</summary>
    <Fact>
    Sub EachLessonWorksItsExamplesThrough()
        For Each b In Buttons(Function(t) Not t.Contains("問題"))
            Dim lesson As LessonForm = Open(b)
            Dim first = lesson.Label2.Text
            ' The button redraws until the text changes, so two distinct examples are checked.
            lesson.Button1.PerformClick()
            Assert.NotEqual(first, lesson.Label2.Text)
            For Each example In {first, lesson.Label2.Text}
                ' Only the last line counts: the piece before the first = is the problem, and the
                ' piece after the last = is the answer, e.g. 1/4 + 1/6 = … = 5/12.
                Dim steps = example.Split(vbLf).Last().Split("="c)
                Assert.Equal(Solve(steps.First()), steps.Last().Trim())
            Next
            lesson.Close()
        Next
    End Sub

    Private Shared Function Gcd(a As Integer, b As Integer) As Integer
        Return If(b = 0, Math.Abs(a), Gcd(b, a Mod b))
    End Function

    ''' <summary>The answer as the screens write it: a number, a product of primes, or a fraction in lowest terms.</summary>
    Private Shared Function Solve(question As String) As String
        ' The words are the space-separated pieces with = removed, e.g. "(+1/4) - (-1/6)" gives
        ' (+1/4), - and (-1/6).
        Dim words = question.Replace("=", "").Trim().Split(" "c)
        If question.Contains("最大公約数") Then Return Gcd(words(0), words(2)).ToString()
        If question.Contains("最小公倍数") Then Return (words(0) * words(2) \ Gcd(words(0), words(2))).ToString()
        ' A lone number with no slash is a factorization question such as 60, split by trial
        ' division with the smallest prime first.
        If words.Length = 1 AndAlso Not question.Contains("/") Then
            Dim n = CInt(words(0)), p = 2, factors As New List(Of Integer)
            Do While n > 1
                If n Mod p = 0 Then factors.Add(p) : n \= p Else p += 1
            Loop
            Return String.Join("×", factors)
        End If
        ' The result builds up as num/den from 0/1 with a pending +: 1/4 + 1/6 gives 1/4, then
        ' (1×6 + 1×4)/(4×6) = 10/24, which reduces to 5/12.
        Dim num = 0, den = 1, op = "+"
        For Each word In words
            If {"+", "-", "×"}.Contains(word) Then
                op = word
                Continue For
            End If
            ' Trimming the parentheses lets (-1/6) parse as -1 over 6, and a whole number such as
            ' the 1 in n/d - 1 gets a denominator of 1.
            Dim f = word.Trim("("c, ")"c).Split("/"c), a = CInt(f(0)), b = If(f.Length > 1, CInt(f(1)), 1)
            If op = "×" Then num *= a Else num = num * b + If(op = "-", -a, a) * den
            den *= b
        Next
        Dim g = Gcd(num, den)
        Return If(den = g, (num \ g).ToString(), num \ g & "/" & den \ g)
    End Function

    ''' <summary>Checks that a question keeps the rules of the kind that its button names.</summary>
    Private Shared Sub CheckRule(name As String, question As String)
        Dim w = question.Split(" "c)
        If name.Contains("公約数") OrElse name.Contains("公倍数") Then
            Assert.True(CInt(w(0)) <= 100 AndAlso CInt(w(2)) <= 100 AndAlso Gcd(w(0), w(2)) > 1, question)
        ElseIf name.Contains("素因数分解") Then
            Dim factors = Solve(question).Split("×"c)
            Assert.InRange(factors.Length, 2, 4)
            Assert.Empty(factors.Except({"2", "3", "5", "7"}))
        ElseIf name.Contains("約分") Then
            Dim f = w(0).Split("/"c).Select(Function(x) CInt(x)).ToArray()
            Assert.True(f(0) < f(1) AndAlso Gcd(f(0), f(1)) > 1, question)
        Else
            Dim t = {w(0), w(2)}.Select(Function(x) x.Trim("("c, ")"c).Split("/"c).Select(Function(y) CInt(y)).ToArray()).ToArray()
            For Each term In t
                Assert.InRange(term(1), 2, 12)
                Assert.InRange(Math.Abs(term(0)), 1, term(1) - 1)
                Assert.Equal(1, Gcd(term(0), term(1)))
            Next
            ' divides holds when either denominator is a multiple of the other, which tells 倍数
            ' apart from 約数有り.
            Dim d1 = t(0)(1), d2 = t(1)(1), g = Gcd(d1, d2), divides = d1 Mod d2 = 0 OrElse d2 Mod d1 = 0
            If name.Contains("同じ") OrElse name.EndsWith("1") Then Assert.Equal(d1, d2)
            If name.EndsWith("2") Then Assert.NotEqual(d1, d2)
            If name.Contains("倍数") Then Assert.True(d1 <> d2 AndAlso divides, question)
            If name.Contains("約数無し") Then Assert.Equal(1, g)
            If name.Contains("約数有り") Then Assert.True(g > 1 AndAlso Not divides, question)
            Dim signed = name.Contains("分母")
            ' Names containing 分母 mark the signed kinds, and both of their terms must open with (+
            ' or (-.
            Assert.Equal(signed, {"(+", "(-"}.Contains(w(0).Substring(0, 2)) AndAlso {"(+", "(-"}.Contains(w(2).Substring(0, 2)))
            If name.Contains("同符号") Then Assert.Equal(Math.Sign(t(0)(0)), Math.Sign(t(1)(0)))
            If name.Contains("異符号") Then Assert.Equal(-Math.Sign(t(0)(0)), Math.Sign(t(1)(0)))
            If name.Contains("乗法") Then Assert.Equal("×", w(1))
            If name.Contains("加法") OrElse name.Contains("符号") Then Assert.Equal("+", w(1))
            If name.Contains("減法") Then Assert.Equal("-", w(1))
            ' An unsigned subtraction puts the larger fraction first, so its answer is never
            ' negative.
            If Not signed AndAlso w(1) = "-" Then Assert.False(Solve(question).StartsWith("-"), question)
        End If
    End Sub

End Class
