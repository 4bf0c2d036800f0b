''' <summary>
''' Draws a dot at a random spot on PictureBox1 next to a fixed circle, and lets buttons step the
''' dot one pixel in any of four directions, with its coordinates shown in two labels. All handlers
''' draw through the shared Graph1, and Button1 clears the picture box and places a new dot.
''' </summary>
Public Class Form1
    ''' <summary>
    ''' Set when the form loads and anew in Button1_Click; every handler draws through it.
    ''' </summary>
    Dim Graph1 As Graphics
    Dim Pen1 As New Pen(Color.Black, 3)
    Dim Brush1 As New SolidBrush(Color.Black)
    Dim X, Y As Integer

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Graph1 = PictureBox1.CreateGraphics
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' The old Graphics is disposed before a new one replaces it, so only one is held at a
        ' time.
        Graph1.Dispose()
        Graph1 = PictureBox1.CreateGraphics
        Graph1.Clear(Color.White)

        Randomize()
        ' Int(Rnd() * 200) gives 0 to 199, so a Rnd of 0.4567 gives 91.
        X = Int(Rnd() * 200)
        Y = Int(Rnd() * 200)
        Graph1.DrawEllipse(Pen1, X, Y, 2, 2)
        Graph1.FillEllipse(Brush1, X, Y, 2, 2)
        ' This circle spans 90 to 110, centred on 100,100.
        Graph1.DrawEllipse(Pen1, 90, 90, 20, 20)
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        ' Y grows downward, so this moves the dot up; old dots are not erased, which leaves a
        ' trail.
        Y -= 1
        Graph1.DrawEllipse(Pen1, X, Y, 2, 2)
        Graph1.FillEllipse(Brush1, X, Y, 2, 2)
        Label1.Text = X
        Label2.Text = Y

    End Sub
  
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Y += 1
        Graph1.DrawEllipse(Pen1, X, Y, 2, 2)
        Graph1.FillEllipse(Brush1, X, Y, 2, 2)
        Label1.Text = X
        Label2.Text = Y
    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        X += 1
        Graph1.DrawEllipse(Pen1, X, Y, 2, 2)
        Graph1.FillEllipse(Brush1, X, Y, 2, 2)
        Label1.Text = X
        Label2.Text = Y
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        X -= 1
        Graph1.DrawEllipse(Pen1, X, Y, 2, 2)
        Graph1.FillEllipse(Brush1, X, Y, 2, 2)
        Label1.Text = X
        Label2.Text = Y

    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click
        ' Redraws the dot at the current X and Y without moving it.
        Graph1.DrawEllipse(Pen1, X, Y, 2, 2)
        Graph1.FillEllipse(Brush1, X, Y, 2, 2)
    End Sub
End Class
