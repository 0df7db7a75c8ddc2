''' <summary>
''' The worksheet screen that every 印刷問題 screen inherits: its problems, none twice, numbered in
''' three columns on one page. One routine draws the sheet on the screen and on the printed page.
''' </summary>
Public Class WorksheetForm
    Inherits Form

    Friend ReadOnly Problems As New List(Of String)

    Public Sub New(title As String, kind As String, count As Integer)
        InitializeComponent()
        Text = title
        Do While Problems.Count < count
            Dim question = Make(kind)(0)
            If Not Problems.Contains(question) Then Problems.Add(question)
        Loop
    End Sub

    ''' <summary>The title, then the problems numbered (1)…(N) down each column in turn.</summary>
    Private Sub DrawSheet(g As Graphics, area As Rectangle)
        g.DrawString(Text, Font, Brushes.Black, area.Location)
        Dim rows = (Problems.Count + 2) \ 3
        For i = 0 To Problems.Count - 1
            g.DrawString($"({i + 1}) {Problems(i)}", Font, Brushes.Black,
                         area.X + (i \ rows) * (area.Width \ 3), area.Y + 50 + (i Mod rows) * ((area.Height - 50) \ rows))
        Next
    End Sub

    Private Sub PictureBox1_Paint(sender As Object, e As PaintEventArgs) Handles PictureBox1.Paint
        DrawSheet(e.Graphics, PictureBox1.ClientRectangle)
    End Sub

    ''' <summary>Draws the sheet within the margins, in points: Mono's printer honours no scale.</summary>
    Private Sub PrintDocument1_PrintPage(sender As Object, e As Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        Dim m = e.MarginBounds
        e.Graphics.PageUnit = GraphicsUnit.Point
        DrawSheet(e.Graphics, New Rectangle(m.X * 72 \ 100, m.Y * 72 \ 100, m.Width * 72 \ 100, m.Height * 72 \ 100))
    End Sub

    ''' <summary>Prints the sheet on the default printer.</summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        PrintDocument1.Print()
    End Sub

    Private Sub InitializeComponent()
        Button1 = New Button()
        PictureBox1 = New PictureBox()
        PrintDocument1 = New Printing.PrintDocument()
        SuspendLayout()
        Button1.Location = New Point(20, 10)
        Button1.Size = New Size(100, 32)
        Button1.Text = "印刷"
        PictureBox1.BackColor = Color.White
        PictureBox1.Location = New Point(20, 50)
        PictureBox1.Size = New Size(650, 900)
        AutoScroll = True
        ClientSize = New Size(700, 700)
        Font = New Font(Font.FontFamily, 12.0F)
        Controls.AddRange({Button1, PictureBox1})
        ResumeLayout(False)
    End Sub

    Friend WithEvents Button1 As Button
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PrintDocument1 As Printing.PrintDocument

End Class
