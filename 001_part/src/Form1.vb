Public Class Form1
    Dim Graph1 As Drawing.Graphics
    Dim Pen1 As New Drawing.Pen(Color.Red, 3)
    Dim drawBrush As New SolidBrush(Color.Black)
    Dim drawFont As New Font("Arial", 10)
    Dim X, Y As Integer
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Graph1 = PictureBox1.CreateGraphics()
        Graph1.Clear(Color.White)
        Graph1.DrawLine(Pen1, 0, 0, 300, 0)
        Graph1.DrawLine(Pen1, 0, 0, 0, 200)

        'рисуем на оси x черточки как миллиметровой бумаге
        X = 0
        Do While X <= 300
            Graph1.DrawLine(Pen1, X, 0, X, 10)
            X = X + 50
        Loop

        'рисуем на оси y черточки как миллиметровой бумаге
        Y = 0
        Do While Y <= 200
            Graph1.DrawLine(Pen1, 0, Y, 10, Y)
            Y = Y + 50
        Loop

        'рисуем на оси x надписи
        X = 0
        Do While X <= 300
            Graph1.DrawString(X, drawFont, drawBrush, X, 10)
            X = X + 50
        Loop

        'рисуем на оси y надписи 
        Y = 0
        Do While Y <= 200
            Graph1.DrawString(Y, drawFont, drawBrush, 10, Y)
            Y = Y + 50
        Loop
        Graph1.Dispose()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click


        ' A fresh Graphics starts with no transform, so repeated clicks never apply the flip
        ' twice.
        Graph1 = PictureBox1.CreateGraphics()
        Graph1.Clear(Color.White)

        ' Labels are drawn before the flip so the text is not mirrored, and their positions are in
        ' screen pixels. X = -150 goes to pixel 0.
        X = -150
        Do While X <= 150 'рисуем надписи по оху на 1/3 ниже c шагом 50 от -150 по 150
            Graph1.DrawString(X, drawFont, drawBrush, X + 150, 80)
            X = X + 50
        Loop
        Y = 0
        ' Y = 0 puts the label -100 at pixel 200, the bottom.
        Do While Y <= 200 'рисуем надписи по оу на оси оу 150 шагом 50 от -100 по 100
            'снизу вверх
            Graph1.DrawString(Y - 100, drawFont, drawBrush, 150, 200 - Y)
            Y = Y + 50
        Loop


        Graph1.ScaleTransform(1, -1) ' перевернем ось оу

        ' Prepended after the scale, so the translation runs first: (x, y) becomes (x + 150, 100 -
        ' y). The origin lands at (150, 100), the centre of the 300x200 box, and (0, 100) maps to
        ' the top edge.
        Graph1.TranslateTransform(150, -100)

        Graph1.DrawLine(Pen1, -150, 0, 150, 0) ' нарисовали ось ох длиной от -150 до 150
        Graph1.DrawLine(Pen1, 0, -100, 0, 100)  ' ось оу

        'рисуем на оси x черточки как миллиметровой бумаге
        X = -150
        Do While X <= 150
            Graph1.DrawLine(Pen1, X, -5, X, 5)
            X = X + 50
        Loop

        'рисуем на оси у черточки как миллиметровой бумаге 
        Y = -100
        Do While Y <= 100
            Graph1.DrawLine(Pen1, -5, Y, 5, Y)
            Y = Y + 50
        Loop
        Graph1.Dispose()


    End Sub
End Class
