''' <summary>
''' The drill screen that every 問題 screen inherits: one question at a time, checked by 答え合わせ
''' or Enter, with a tally. With a time limit it counts down each second and stops at 0.
''' </summary>
Public Class DrillForm
    Inherits Form

    Private ReadOnly Kind As String
    ''' <summary>The answer the question on the screen expects.</summary>
    Private Answer As String
    Private Asked, Correct, Remaining As Integer

    ''' <param name="seconds">The time limit; 0 for none.</param>
    Public Sub New(title As String, kind As String, seconds As Integer)
        InitializeComponent()
        Text = title
        Me.Kind = kind
        Remaining = seconds
        If seconds > 0 Then
            ShowTime()
            Timer1.Start()
        End If
        NextQuestion()
    End Sub

    Private Sub NextQuestion()
        Dim problem = Make(Kind)
        Label1.Text = problem(0)
        Answer = problem(1)
        TextBox1.Clear()
        TextBox1.Focus()
    End Sub

    ''' <summary>
    ''' Checks the answer as typed, less its spaces and a leading +, with * read as ×; an empty one
    ''' is not counted.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Dim given = TextBox1.Text.Replace(" ", "").Replace("*", "×").TrimStart("+"c)
        If given = "" Then Return
        Asked += 1
        If given = Answer Then
            Correct += 1
            Label2.Text = "正解"
        Else
            Label2.Text = "不正解　正しい答えは " & Answer
        End If
        Label3.Text = $"{Asked}問中{Correct}問正解"
        NextQuestion()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Remaining -= 1
        ShowTime()
    End Sub

    ''' <summary>Shows the seconds left; at 0 stops the drill and shows the tally.</summary>
    Private Sub ShowTime()
        Label4.Text = $"残り {Remaining} 秒"
        If Remaining > 0 Then Return
        Timer1.Stop()
        TextBox1.Enabled = False
        Button1.Enabled = False
        Label4.Text = "時間切れ　" & Label3.Text
    End Sub

    Protected Overrides Sub Dispose(disposing As Boolean)
        If disposing Then components.Dispose()
        MyBase.Dispose(disposing)
    End Sub

    Private components As ComponentModel.IContainer

    Private Sub InitializeComponent()
        components = New ComponentModel.Container()
        Label1 = New Label()
        TextBox1 = New TextBox()
        Button1 = New Button()
        Label2 = New Label()
        Label3 = New Label()
        Label4 = New Label()
        Timer1 = New Timer(components)
        SuspendLayout()
        Label1.AutoSize = True
        Label1.Location = New Point(20, 20)
        TextBox1.Location = New Point(20, 70)
        TextBox1.Size = New Size(200, 30)
        Button1.Location = New Point(240, 66)
        Button1.Size = New Size(150, 36)
        Button1.Text = "答え合わせ"
        Label2.AutoSize = True
        Label2.Location = New Point(20, 120)
        Label3.AutoSize = True
        Label3.Location = New Point(20, 160)
        Label3.Text = "0問中0問正解"
        Label4.AutoSize = True
        Label4.Location = New Point(20, 200)
        Timer1.Interval = 1000
        AcceptButton = Button1
        ClientSize = New Size(480, 250)
        Font = New Font(Font.FontFamily, 14.0F)
        Controls.AddRange({Label1, TextBox1, Button1, Label2, Label3, Label4})
        ResumeLayout(False)
        PerformLayout()
    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents Label2 As Label
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Timer1 As Timer

End Class
