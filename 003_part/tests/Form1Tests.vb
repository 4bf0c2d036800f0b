Public Class Form1Tests
    <Fact>
    Public Sub Button1_DrawsAxesThroughTheCentreAndTheCurve()
        Using f As New Графическое_решение_уравнения.Form1()
            Open(f)
            Press(f, "Button1")
            Dim box = Shot(f)
            Assert.True(IsDark(box.GetPixel(150, 100)))  ' начало координат
            Assert.True(IsDark(box.GetPixel(20, 100)))   ' ось X
            Assert.True(IsDark(box.GetPixel(150, 20)))   ' ось Y
            ' x = -0.5: y = -0.125 + sin 0.5 ≈ 0.35, 100 pixels a unit, so about 35 above the axis.
            Assert.NotEmpty(Points(box, AddressOf IsDark, New Rectangle(98, 62, 5, 5)))
            Assert.Empty(Points(box, AddressOf IsDark, New Rectangle(98, 133, 5, 5)))
        End Using
    End Sub
End Class
