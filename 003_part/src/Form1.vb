Option Explicit On

Public Class Form1
    Dim Graph1 As Graphics
    Dim Pen1 As New Pen(Color.Black, 2)
    Dim drawBrush As New SolidBrush(Color.Black)
    Dim drawFont As New Font("Arial", 10)


    Dim X, Y As Single
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Drawings on this surface are not kept; a repaint erases them.
        Graph1 = PictureBox1.CreateGraphics
        Graph1.Clear(Color.White)

        ' Пишем числа вдоль оси X
        For X = -150 To 150 Step 50
            Graph1.DrawString(CStr(X / 100), drawFont, drawBrush, X + 150, 180 - 100)
            ' ((180-100) - подгоняет ноль вдоль оси X)
        Next
        ' Пишем числа вдоль оси Y
        For Y = 0 To 200 Step 50
            Graph1.DrawString(CStr((Y - 100) / 100), drawFont, drawBrush, 150, 180 - Y)
            ' ((150) - подгоняет ноль вдоль оси Y)
        Next


        ' Labels were drawn before this, so their text is not mirrored. The origin ends at pixel
        ' (150, 100).
        Graph1.ScaleTransform(1, -1)    ' Переворачиваем систему координат.

        ' Сдвигаем начало координат на 150 вправо и на 100 вверх
        Graph1.TranslateTransform(150, -100)

        ' Ось X
        Graph1.DrawLine(Pen1, -150, 0, 300, 0)
        ' Ось Y
        Graph1.DrawLine(Pen1, 0, -100, 0, 100)
        ' Ставим деления на горизонтальной оси X
        For X = -150 To 150 Step 50
            Graph1.DrawLine(Pen1, X, -5, X, 5)
        Next

        ' Ставим деления на вертикальной оси Y
        For Y = -100 To 100 Step 50
            Graph1.DrawLine(Pen1, -5, Y, 5, Y)
        Next

        ' Строим график y=x^3-sin(x)
        For X = -1.5 To 1.5 Step 0.01
            Y = X ^ 3 - Math.Sin(X)
            ' One unit is 100 pixels. At x = 1.5, y ≈ 2.38, so 238 pixels, past the 100-pixel half
            ' height; the curve ends are clipped.
            Graph1.DrawEllipse(Pen1, X * 100, Y * 100, 1, 1)
        Next
        Graph1.Dispose()

    End Sub

End Class
