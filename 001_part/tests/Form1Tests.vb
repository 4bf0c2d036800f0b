Public Class Form1Tests
    <Fact>
    Public Sub Button1_ClearsAndDrawsAxesAlongTheEdgesWithTicksAndLabels()
        Using f As New Системы_координат.Form1()
            Open(f)
            Press(f, "Button2")
            Press(f, "Button1")
            Dim box = Shot(f)
            Assert.True(IsRed(box.GetPixel(100, 1)))   ' ось x по верхнему краю
            Assert.True(IsRed(box.GetPixel(1, 75)))    ' ось y по левому краю
            Assert.True(IsRed(box.GetPixel(50, 8)))    ' черточка x = 50
            Assert.True(IsRed(box.GetPixel(8, 50)))    ' черточка y = 50
            Assert.NotEmpty(Points(box, AddressOf IsDark, New Rectangle(50, 10, 20, 16)))  ' надпись 50
            Assert.True(IsWhite(box.GetPixel(150, 100)))  ' the centre axes of Button2 are cleared
        End Using
    End Sub

    <Fact>
    Public Sub Button2_DrawsAxesThroughTheCentreTheSameOnEveryClick()
        Using f As New Системы_координат.Form1()
            Open(f)
            Press(f, "Button2")
            Dim first = Shot(f)
            Press(f, "Button2")
            Dim box = Shot(f)
            Assert.True(IsRed(box.GetPixel(150, 100)))  ' начало координат
            Assert.True(IsRed(box.GetPixel(20, 100)))   ' ось x
            Assert.True(IsRed(box.GetPixel(150, 20)))   ' ось y
            Assert.True(IsRed(box.GetPixel(100, 96)))   ' черточка x = -50
            Assert.True(IsRed(box.GetPixel(146, 50)))   ' черточка y = 50
            Assert.True(IsWhite(box.GetPixel(60, 40)))
            Assert.Equal(Points(first, AddressOf IsRed), Points(box, AddressOf IsRed))
        End Using
    End Sub
End Class
