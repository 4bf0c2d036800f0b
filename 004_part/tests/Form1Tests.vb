''' <summary>
''' Tests the point-moving form by comparing the coordinates in Label1 and Label2 with the centre of
''' the dark pixels drawn in PictureBox1. Place steps the point to (60, 40) first, so the point is
''' inside the captured box before moves and redraws are checked.
''' </summary>
Public Class Form1Tests
    Private Shared Function Shown(f As Form) As Point
        Return New Point(CInt(f.Controls("Label1").Text), CInt(f.Controls("Label2").Text))
    End Function

    ''' <summary>Repaints the box blank, clicks the button and gives the centre of what it draws.</summary>
    Private Shared Function Drawn(f As Form, button As String) As Point
        ' Refresh repaints away anything drawn earlier, so the average below covers only the ink
        ' from this click.
        f.Controls("PictureBox1").Refresh()
        Press(f, button)
        Dim ink = Points(Shot(f), AddressOf IsDark)
        Return New Point(CInt(ink.Average(Function(p) p.X)), CInt(ink.Average(Function(p) p.Y)))
    End Function

    ''' <summary>Places the point and brings it to (60, 40), inside the visible box, with the arrows.</summary>
    Private Shared Sub Place(f As Form)
        Press(f, "Button1")
        Press(f, "Button5")
        ' Each arrow press moves the point by one pixel, so both loops end: Button4 lowers X,
        ' Button5 raises it, Button2 lowers Y and Button3 raises it.
        Do Until Shown(f).X = 60
            Press(f, If(Shown(f).X > 60, "Button4", "Button5"))
        Loop
        Do Until Shown(f).Y = 40
            Press(f, If(Shown(f).Y > 40, "Button2", "Button3"))
        Loop
    End Sub

    <Fact>
    Public Sub Button1_ClearsTheBoxAndDrawsTheTargetRing()
        Using f As New Управление_без_обратной_связи.Form1()
            Open(f)
            Using g = f.Controls("PictureBox1").CreateGraphics()
                ' With the box blackened first, nearly every pixel would stay dark if Button1 did
                ' not clear it, and the count limit below would fail.
                g.Clear(Color.Black)
            End Using
            Press(f, "Button1")
            Dim box = Shot(f)
            For Each p In {New Point(100, 90), New Point(110, 100), New Point(100, 110), New Point(90, 100)}
                Assert.NotEmpty(Points(box, AddressOf IsDark, New Rectangle(p.X - 1, p.Y - 1, 3, 3)))
            Next
            Assert.InRange(Points(box, AddressOf IsDark).Count, 1, 400)
        End Using
    End Sub

    <Fact>
    Public Sub Buttons2To5_MoveThePointOnePixelAndShowIt()
        Using f As New Управление_без_обратной_связи.Form1()
            Open(f)
            Press(f, "Button3")
            Assert.Equal(New Point(0, 1), Shown(f))
            Place(f)
            For Each move In {("Button2", 0, -1), ("Button3", 0, 1), ("Button4", -1, 0), ("Button5", 1, 0)}
                Dim before = Shown(f)
                Dim centre = Drawn(f, move.Item1)
                Assert.Equal(New Point(before.X + move.Item2, before.Y + move.Item3), Shown(f))
                ' The ink is centred one pixel right of and below the shown coordinates; for
                ' example, labels (60, 40) give ink centred at (61, 41).
                Assert.Equal(New Point(Shown(f).X + 1, Shown(f).Y + 1), centre)
            Next
        End Using
    End Sub

    <Fact>
    Public Sub Button6_DrawsThePointAgainWhereTheLabelsSay()
        Using f As New Управление_без_обратной_связи.Form1()
            Open(f)
            Press(f, "Button6")
            Place(f)
            Assert.Equal(New Point(Shown(f).X + 1, Shown(f).Y + 1), Drawn(f, "Button6"))
        End Using
    End Sub
End Class
