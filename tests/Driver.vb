''' <summary>
''' Drives a part's Form1 for its tests as a user would: shows it, clicks its buttons and reads
''' back from the screen what PictureBox1 shows.
''' </summary>
Public Module Driver
    Public Sub Open(f As Form)
        f.Show()
        Application.DoEvents()
    End Sub

    Public Sub Press(f As Form, name As String)
        CType(f.Controls(name), Button).PerformClick()
        Application.DoEvents()
    End Sub

    Public Function Shot(f As Form) As Bitmap
        Dim box = f.Controls("PictureBox1")
        Application.DoEvents()
        Dim picture As New Bitmap(box.ClientSize.Width, box.ClientSize.Height)
        Using g = Graphics.FromImage(picture)
            g.CopyFromScreen(box.PointToScreen(Point.Empty), Point.Empty, picture.Size)
        End Using
        Return picture
    End Function

    ''' <summary>The points of the area, or of the whole picture, whose colour passes the test.</summary>
    Public Function Points(picture As Bitmap, test As Func(Of Color, Boolean), Optional area As Rectangle = Nothing) As List(Of Point)
        If area.IsEmpty Then area = New Rectangle(Point.Empty, picture.Size)
        Dim found As New List(Of Point)
        For x = area.Left To area.Right - 1
            For y = area.Top To area.Bottom - 1
                If test(picture.GetPixel(x, y)) Then found.Add(New Point(x, y))
            Next
        Next
        Return found
    End Function

    Public Function IsDark(c As Color) As Boolean
        Return c.R < 100 AndAlso c.G < 100 AndAlso c.B < 100
    End Function

    Public Function IsRed(c As Color) As Boolean
        Return c.R > 200 AndAlso c.G < 100 AndAlso c.B < 100
    End Function

    Public Function IsWhite(c As Color) As Boolean
        Return c.R > 240 AndAlso c.G > 240 AndAlso c.B > 240
    End Function
End Module
