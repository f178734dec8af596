Imports Xunit
Imports SlideRuleCircle

''' <summary>
''' Drives the circular slide rule form by calling its private mouse handlers through reflection
''' with left-button events, then reads its private angle fields slideTheta and cursorTheta and its
''' picture. Start shows a fresh form that each test disposes. Drag sends press, move and release in
''' that order, releasing where it moved, so one call is one whole drag. The 700 by 700 picture puts
''' the centre at (350, 350), which is where each expected angle is measured from.
''' </summary>
Public Class CircleTests

    Private Shared Function Start() As Form1
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    Private Shared Sub Drag(f As Form1, x0 As Integer, y0 As Integer, x1 As Integer, y1 As Integer)
        Invoke(f, "PictureBox1_MouseDown", f.PictureBox1, Mouse(x0, y0))
        Invoke(f, "PictureBox1_MouseMove", f.PictureBox1, Mouse(x1, y1))
        Invoke(f, "PictureBox1_MouseUp", f.PictureBox1, Mouse(x1, y1))
    End Sub

    <Fact>
    Sub StartDrawsTheDialsFromTheirResources()
        Using f = Start()
            Dim img As Bitmap = f.PictureBox1.Image
            Assert.Equal(New Size(700, 700), img.Size)
            ' The white D dial shows through the transparent C dial and cursor.
            Assert.Equal(Color.White.ToArgb(), img.GetPixel(350, 350).ToArgb())
        End Using
    End Sub

    <Fact>
    Sub DraggingTheDialTurnsItFromWhereTheLastDragLeftIt()
        Using f = Start()
            Dim shown As Image = f.PictureBox1.Image
            ' From the right of the centre to straight below it is a quarter turn clockwise in
            ' screen coordinates, so 90 degrees.
            Drag(f, 450, 350, 350, 450)
            Assert.Equal(90.0, Field(f, "slideTheta"), 6)
            ' The picture the drag replaced is released at once.
            Assert.Throws(Of ArgumentException)(Function() shown.Width)
            ' Below to left of the centre is another quarter turn, and the expected 180 is the sum
            ' of both drags, not this drag alone.
            Drag(f, 350, 450, 250, 350)
            Assert.Equal(180.0, Field(f, "slideTheta"), 6)
            Assert.Equal(0.0, Field(f, "cursorTheta"))
            Assert.Equal(New Size(700, 700), f.PictureBox1.Image.Size)
        End Using
    End Sub

    <Fact>
    Sub DraggingTheCursorStripTurnsOnlyTheCursor()
        Using f = Start()
            ' The press at (350, 100) lies straight above the centre, where the unturned cursor
            ' strip is expected to be grabbed.
            Drag(f, 350, 100, 600, 350)
            Assert.Equal(90.0, Field(f, "cursorTheta"), 6)
            Assert.Equal(0.0, Field(f, "slideTheta"))
        End Using
    End Sub

    <Fact>
    Sub TheCursorStripIsFoundWhereTheCursorWasTurned()
        Using f = Start()
            Drag(f, 350, 100, 600, 350)
            ' Turned a quarter clockwise, the strip now lies to the right of the centre.
            Drag(f, 600, 350, 350, 600)
            Assert.Equal(180.0, Field(f, "cursorTheta"), 6)
            ' Where the strip was, the dial is grabbed instead.
            Drag(f, 350, 100, 600, 350)
            Assert.Equal(90.0, Field(f, "slideTheta"), 6)
            Assert.Equal(180.0, Field(f, "cursorTheta"), 6)
        End Using
    End Sub

    <Fact>
    Sub APressOutsideTheDialTurnsNothing()
        Using f = Start()
            Dim before As Image = f.PictureBox1.Image
            ' (690, 690) is about 481 pixels from the centre, beyond the picture's 350 half-width;
            ' Assert.Same then checks that no new picture was made.
            Drag(f, 690, 690, 10, 690)
            Assert.Equal(0.0, Field(f, "slideTheta"))
            Assert.Equal(0.0, Field(f, "cursorTheta"))
            Assert.Same(before, f.PictureBox1.Image)
        End Using
    End Sub
End Class
