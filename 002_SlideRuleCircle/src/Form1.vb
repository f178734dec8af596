''' <summary>
''' Shows a circular slide rule in PictureBox1 whose scale and cursor the user turns by dragging.
''' Three embedded images are layered on a 700x700 canvas centred on (350,350): a fixed base, the
''' scale rotated by slideTheta and the cursor rotated by cursorTheta. MouseDown decides what was
''' grabbed and records the starting angle. MouseMove adds the angle swept since the press to the
''' angle saved at the end of the previous drag, then redraws. MouseUp stores the result as the base
''' for the next drag, and all angles come from getTheta in degrees clockwise from straight up.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Set only between MouseDown and MouseUp, so MouseMove ignores pointer movement outside a
    ''' drag.
    ''' </summary>
    Private isDrag As Boolean = False

    Private startX As Integer
    Private startY As Integer
    ''' <summary>
    ''' Subtracted in MouseMove so that only the angle swept since the press is applied.
    ''' </summary>
    Private startTheta As Double
    ''' <summary>
    ''' Rotation of the scale when the last drag ended. MouseMove builds on this rather than on
    ''' slideTheta, so repeated move events do not compound.
    ''' </summary>
    Private oldSlideTheta As Double
    Private oldCursorTheta As Double

    ''' <summary>
    ''' Degrees clockwise. The value can be negative because Mod keeps the sign of its dividend, and
    ''' it is NaN while the pointer sits exactly on the centre.
    ''' </summary>
    Private slideTheta As Double = 0
    Private cursorTheta As Double = 0

    ''' <summary>
    ''' Chosen once per press and kept for the whole drag.
    ''' </summary>
    Private mouseDragPlace As DragPlace = DragPlace.Other

    Enum DragPlace
        Cursor
        ScaleC
        Other
    End Enum

    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The first drawing is unrotated, in the order base, scale, cursor, so the cursor lies on
        ' top.
        Dim tmpImg As New Bitmap(700, 700)
        Dim g As Graphics = Graphics.FromImage(tmpImg)

        Dim imgScale As Image = Image.FromStream(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("SlideRuleCircle.c.png"))
        Dim imgBase As Image = Image.FromStream(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("SlideRuleCircle.d.gif"))
        Dim imgCursor As Image = Image.FromStream(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("SlideRuleCircle.cursor.gif"))

        g.DrawImage(imgBase, 0, 0)
        g.DrawImage(imgScale, 0, 0)
        g.DrawImage(imgCursor, 0, 0)
        ' The sources can be disposed because their pixels are already in tmpImg.
        g.Dispose()
        imgBase.Dispose()
        imgScale.Dispose()
        imgCursor.Dispose()

        PictureBox1.Image = tmpImg
    End Sub

    'MouseDown
    Private Sub PictureBox1_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseDown
        isDrag = True                    'ドラッグフラグセット

        startX = e.X                     '開始点保存
        startY = e.Y
        startTheta = getTheta(e.X, e.Y)  '開始角保存

        'マウスカーソルの中心角
        Dim tmpCursorTheta As Double = (-1 * (cursorTheta / 180) * Math.PI)
        Dim tmpX As Double = ((e.X - 350) * Math.Cos(tmpCursorTheta)) - ((e.Y - 350) * Math.Sin(tmpCursorTheta)) + 350
        Dim tmpY As Double = ((e.X - 350) * Math.Sin(tmpCursorTheta)) + ((e.Y - 350) * Math.Cos(tmpCursorTheta)) + 350

        ' The cursor is tested first, so it wins where it overlaps the scale. Its strip is x
        ' 330–370 from the top edge to the centre. Presses outside radius 300 are Other and do
        ' nothing, and the rest of the disc is the scale. For example, with cursorTheta 90 a press
        ' at (600,350) gives tmpX 350 and tmpY 100, which is inside the strip, so it is Cursor.
        If ((330 <= tmpX) And (tmpX <= 370) And (0 <= tmpY) And (tmpY <= 350)) Then
            'ドラッグ位置
            mouseDragPlace = DragPlace.Cursor

        ElseIf ((((e.X - 350) ^ 2) + ((e.Y - 350) ^ 2)) > (300 ^ 2)) Then
            'ドラッグ位置
            mouseDragPlace = DragPlace.Other

        Else
            'ドラッグ位置
            mouseDragPlace = DragPlace.ScaleC

        End If

    End Sub

    'MouseMove
    Private Sub PictureBox1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseMove
        If (isDrag = True) Then

            If (mouseDragPlace <> DragPlace.Other) Then
                ' Each move builds a new 700x700 bitmap, so the previous one is released first.
                Dim oldImage As Image = PictureBox1.Image
                PictureBox1.Image = Nothing
                If (oldImage IsNot Nothing) Then oldImage.Dispose()
            End If

            If (mouseDragPlace = DragPlace.ScaleC) Then
                ' Crossing the top works through signed Mod. With old 0, start 350 and the pointer
                ' at 10, the result is -340, the same position as 20 degrees clockwise.
                slideTheta = (oldSlideTheta + getTheta(e.X, e.Y) - startTheta) Mod 360
            ElseIf (mouseDragPlace = DragPlace.Cursor) Then
                cursorTheta = (oldCursorTheta + getTheta(e.X, e.Y) - startTheta) Mod 360
            End If

            ' A NaN angle means the pointer is at the centre, and no rotated image is drawn for
            ' it.
            If (mouseDragPlace <> DragPlace.Other AndAlso (Not (Double.IsNaN(slideTheta) = True) And Not (Double.IsNaN(cursorTheta) = True))) Then
                Dim scaleCorners(2) As Point
                ' These are the upper-left, upper-right and lower-left points for the three-point
                ' DrawImage overload. They are the canvas corners (-350,-350), (350,-350) and
                ' (-350,350), taken relative to the centre and rotated by slideTheta. At 0 they
                ' give (0,0), (700,0), (0,700). At 90 they give (700,0), (700,700), (0,0), a
                ' quarter turn clockwise.
                scaleCorners(0) = New Point((-350 * Math.Cos((slideTheta / 360) * Math.PI * 2)) + (350 * Math.Sin((slideTheta / 360) * Math.PI * 2)) + 350, (-350 * Math.Sin((slideTheta / 360) * Math.PI * 2)) - (350 * Math.Cos((slideTheta / 360) * Math.PI * 2)) + 350)
                scaleCorners(1) = New Point((350 * Math.Cos((slideTheta / 360) * Math.PI * 2)) + (350 * Math.Sin((slideTheta / 360) * Math.PI * 2)) + 350, (350 * Math.Sin((slideTheta / 360) * Math.PI * 2)) - (350 * Math.Cos((slideTheta / 360) * Math.PI * 2)) + 350)
                scaleCorners(2) = New Point((-350 * Math.Cos((slideTheta / 360) * Math.PI * 2)) - (350 * Math.Sin((slideTheta / 360) * Math.PI * 2)) + 350, (-350 * Math.Sin((slideTheta / 360) * Math.PI * 2)) + (350 * Math.Cos((slideTheta / 360) * Math.PI * 2)) + 350)

                Dim cursorCorners(2) As Point
                ' The same corner rotation is applied for the cursor, using cursorTheta.
                cursorCorners(0) = New Point((-350 * Math.Cos((cursorTheta / 360) * Math.PI * 2)) + (350 * Math.Sin((cursorTheta / 360) * Math.PI * 2)) + 350, (-350 * Math.Sin((cursorTheta / 360) * Math.PI * 2)) - (350 * Math.Cos((cursorTheta / 360) * Math.PI * 2)) + 350)
                cursorCorners(1) = New Point((350 * Math.Cos((cursorTheta / 360) * Math.PI * 2)) + (350 * Math.Sin((cursorTheta / 360) * Math.PI * 2)) + 350, (350 * Math.Sin((cursorTheta / 360) * Math.PI * 2)) - (350 * Math.Cos((cursorTheta / 360) * Math.PI * 2)) + 350)
                cursorCorners(2) = New Point((-350 * Math.Cos((cursorTheta / 360) * Math.PI * 2)) - (350 * Math.Sin((cursorTheta / 360) * Math.PI * 2)) + 350, (-350 * Math.Sin((cursorTheta / 360) * Math.PI * 2)) + (350 * Math.Cos((cursorTheta / 360) * Math.PI * 2)) + 350)

                ' The source images are reloaded from the resources on every move and disposed
                ' after drawing.
                Dim imgScale As Image = New Bitmap(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("SlideRuleCircle.c.png"))
                Dim imgBase As Image = Image.FromStream(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("SlideRuleCircle.d.gif"))
                Dim imgCursor As Image = Image.FromStream(Reflection.Assembly.GetExecutingAssembly.GetManifestResourceStream("SlideRuleCircle.cursor.gif"))
                Dim bmpNew As New Bitmap(700, 700)
                Dim gNew As Graphics = Graphics.FromImage(bmpNew)

                gNew.DrawImage(imgBase, 0, 0)
                gNew.DrawImage(imgScale, scaleCorners)
                gNew.DrawImage(imgCursor, cursorCorners)
                gNew.Dispose()
                imgScale.Dispose()
                imgBase.Dispose()
                imgCursor.Dispose()

                PictureBox1.Image = bmpNew

                ' Forces an immediate repaint so the image follows the pointer during the drag.
                Me.Refresh()
            End If

        End If
    End Sub

    'MouseUp
    Private Sub PictureBox1_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox1.MouseUp
        isDrag = False

        ' The final angle becomes the base for the next drag; a release at the exact centre has no
        ' angle, so the base stays as it was.
        If (mouseDragPlace = DragPlace.ScaleC) Then
            If (Double.IsNaN(slideTheta)) Then slideTheta = oldSlideTheta
            oldSlideTheta = slideTheta
        ElseIf (mouseDragPlace = DragPlace.Cursor) Then
            If (Double.IsNaN(cursorTheta)) Then cursorTheta = oldCursorTheta
            oldCursorTheta = cursorTheta
        End If

    End Sub

    ''' <summary>
    ''' Returns the angle of a point around (350,350) in degrees clockwise from straight up, from 0
    ''' up to 360. It returns NaN at the centre, where there is no direction.
    ''' </summary>
    Private Function getTheta(ByVal nowX As Integer, ByVal nowY As Integer) As Double
        Dim centerX As Integer = 350
        Dim centerY As Integer = 350

        If ((centerX = nowX) And (centerY = nowY)) Then
            Return Double.NaN
        ElseIf (centerY = nowY) Then
            ' On the centre row the formula would divide by zero, so the result is fixed: 90 for
            ' the right side and 270 for the left.
            If (centerX < nowX) Then
                Return 90
            Else
                Return 270
            End If
        Else
            If (centerX <= nowX) Then
                If (centerY > nowY) Then
                    ' Upper-right quadrant: (450,250) gives Atan(100/100), which is 45.
                    Return (Math.Atan((nowX - centerX) / (centerY - nowY))) * 180 / Math.PI
                Else
                    ' Below the centre the divisor is negative. The +180 maps (450,450) to -45+180
                    ' = 135, and straight down gives 180.
                    Return ((Math.Atan((nowX - centerX) / (centerY - nowY))) * 180 / Math.PI) + 180
                End If
            Else
                If (centerY > nowY) Then
                    ' Upper-left quadrant: (250,250) gives Atan(-1), which is -45, plus 360 = 315.
                    Return ((Math.Atan((nowX - centerX) / (centerY - nowY))) * 180 / Math.PI) + 360
                Else
                    Return ((Math.Atan((nowX - centerX) / (centerY - nowY))) * 180 / Math.PI) + 180
                End If
            End If
        End If
    End Function

End Class
