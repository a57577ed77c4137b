Public Class Form1
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        ' PictureBox1 was added first, so it sits in front and covers Button1.
        PictureBox1.Show()
        ' Timer1 has no Interval set in the designer, so it keeps the default of 100 ms, about ten
        ' jumps per second. Only this click starts it.
        Timer1.Start()
    End Sub

    Private Sub Form1_Load(sender As Object, e As EventArgs) Handles Me.Load
        PictureBox1.Hide()
    End Sub

    Private Sub Timer1_Tick(sender As Object, e As EventArgs) Handles Timer1.Tick
        Dim r As New Random
        ' Each loop runs once, giving thirteen moves per tick.
        For i As Integer = 0 To 0
            ' Next's upper bound is exclusive: on a 1920-wide primary screen X falls in 0..1919,
            ' so the form can land mostly off-screen.
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
        For i As Integer = 0 To 0
            Me.Location = New Point(r.Next(0, My.Computer.Screen.Bounds.Width), r.Next(0, My.Computer.Screen.Bounds.Height))
        Next
    End Sub

    ''' <summary>
    ''' Every close request is cancelled, so the form never closes itself; the process has to be
    ''' ended from outside.
    ''' </summary>
    Private Sub Form1_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        e.Cancel = True
    End Sub
End Class
