''' <summary>
''' Draws a slide-rule face from embedded scale images and lets the user drag its slide and cursor
''' with the mouse. makeScaleName builds a face string from the checked face item and its option
''' items. changeScales splits that string into stators and a slide, or into a single slide strip,
''' and drawPart gives each part a bitmap from MakeBitmap. The drag handlers share MouseX, MyX,
''' IsDrag and the A, B, C scratch fields: they record the start on MouseDown and apply the offset
''' on each MouseMove and MouseUp. Form1_Load restores the checked items, option codes and user menu
''' lists from My.Settings, and Form1_FormClosing writes them back, so the codes used by these two
''' handlers must match.
''' </summary>
Public Class Form1

    ''' <summary>
    ''' Mouse X at MouseDown in the dragged control's parent coordinates; MouseMove subtracts it
    ''' from the current position to get the distance dragged.
    ''' </summary>
    Dim MouseX As Integer
    ''' <summary>
    ''' Left of the dragged slide when the drag began, or for a cursor drag PictureBox4's Left plus
    ''' PictureBox1's Left.
    ''' </summary>
    Dim MyX As Integer
    ''' <summary>
    ''' Set by MouseDown and cleared by MouseUp; the MouseMove handlers move nothing while it is
    ''' False, so hovering without a pressed button has no effect.
    ''' </summary>
    Dim IsDrag As Boolean = False
    ''' <summary>
    ''' Left of PictureBox5 inside the slide when a slide drag began; the piece is shifted back by
    ''' the slide's travel so the cursor stays still on screen.
    ''' </summary>
    Dim MyCX As Integer
    ''' <summary>
    ''' Same as MyCX, for PictureBox12 inside PictureBox9.
    ''' </summary>
    Dim MyBX As Integer
    Dim MySX As Integer
    ''' <summary>
    ''' Scratch values for the drag handlers: A is the new Left being applied, and B and C are the
    ''' Lefts of PictureBox2 and PictureBox1 during a cursor drag.
    ''' </summary>
    Dim A As Integer
    Dim B As Integer
    Dim C As Integer
    Dim myMode As Integer = 1 'not used
    ''' <summary>
    ''' Holds the last face string given to changeScales, shown by MenuOptionDetail_Click.
    ''' </summary>
    Dim scaleTypes As String = "" 'V4 Add for detail

    ''' <summary>
    ''' On closing, either resets the saved state or records the checked face and the option items
    ''' as codes that Form1_Load decodes.
    ''' </summary>
    Private Sub Form1_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles MyBase.FormClosing
        Dim menuCode As Integer 'Add v4

        ' With the option checked, the user lists are emptied and Researcher and Engineer become
        ' 0, which Load reads through its Case Else branches as SITI with Pi; Engineer122 and
        ' Learner are not written.
        If MenuOptionNotSave.Checked Then
            My.Settings.UserMenuNames = "" 'v4.0.1
            My.Settings.UserScaleNames = "" 'v4.0.1
            My.Settings.Researcher = 0
            My.Settings.Engineer = 0
            ' "R1" makes the next Load check MenuResearcher1 and draw its face.
            My.Settings.SelectedScale = "R1"

        Else
            'ユーザーメニュー
            Dim nowScaleName As String = ""
            ' Each fixed face item maps to a short code that Form1_Load's Select Case turns back
            ' into the checked item, so both lists must stay in step.
            If MenuResearcher1.Checked Then
                nowScaleName = "R1"
            ElseIf MenuResearcher2.Checked Then
                nowScaleName = "R2"
            ElseIf MenuResearcher3.Checked Then
                nowScaleName = "R3"
            ElseIf MenuResearcher4.Checked Then
                nowScaleName = "R4"
            ElseIf MenuResearcher5.Checked Then
                nowScaleName = "R5"
            ElseIf MenuResearcher6.Checked Then
                nowScaleName = "R6"
            ElseIf MenuEngineer1.Checked Then
                nowScaleName = "E1"
            ElseIf MenuEngineer2.Checked Then
                nowScaleName = "E2"
            ElseIf MenuEngineer122_1.Checked Then
                nowScaleName = "E3"
            ElseIf MenuEngineer122_2.Checked Then
                nowScaleName = "E4"
            ElseIf MenuLearner1.Checked Then
                nowScaleName = "L1"
            ElseIf MenuLearner2.Checked Then
                nowScaleName = "L2"
            ElseIf MenuClassicBihin.Checked Then
                nowScaleName = "CB"
            ElseIf MenuClassicEngland.Checked Then
                nowScaleName = "CE"
            ElseIf MenuClassicManheim.Checked Then
                nowScaleName = "CM"
            ElseIf MenuClassicRitu.Checked Then
                nowScaleName = "CR"
            Else

                ' With no fixed face checked, the text of a checked user item is saved instead;
                ' Load matches it against the saved user menu names.
                For Each selectionItem As ToolStripMenuItem In MenuUser.DropDownItems
                    If selectionItem.Checked Then
                        nowScaleName = selectionItem.Text
                    End If
                Next selectionItem
            End If


            ' Researcher code: the ones digit is 1 for ST, 2 for SITI and 3 otherwise
            ' (SPrimeTPrime); the tens digit is 1 for Pi and 2 otherwise. For example, SITI with
            ' Root gives 2 + 20 = 22.
            If MenuResearcherST.Checked Then
                menuCode = 1
            ElseIf MenuResearcherSITI.Checked Then
                menuCode = 2
            Else
                menuCode = 3
            End If

            If MenuResearcherPi.Checked Then
                menuCode = menuCode + 10
            Else
                menuCode = menuCode + 20
            End If
            My.Settings.Researcher = menuCode

            ' The Engineer code uses the same layout, with a ones digit of 1 for ST and 2
            ' otherwise; ST with Pi gives 11.
            If MenuEngineerST.Checked Then
                menuCode = 1
            Else
                menuCode = 2
            End If
            If MenuEngineerPi.Checked Then
                menuCode = menuCode + 10
            Else
                menuCode = menuCode + 20
            End If
            My.Settings.Engineer = menuCode

            ' Engineer122 and Learner are single-digit codes: 1 for the Pi or SLT item and 2
            ' otherwise.
            If MenuEngineer122_Pi.Checked Then
                menuCode = 1
            Else
                menuCode = 2
            End If
            My.Settings.Engineer122 = menuCode

            If MenuLearnerSLT.Checked Then
                menuCode = 1
            Else
                menuCode = 2
            End If
            My.Settings.Learner = menuCode

            My.Settings.SelectedScale = nowScaleName
        End If

    End Sub

    ''' <summary>
    ''' Restores the option checks and the selected face from the codes written by
    ''' Form1_FormClosing, rebuilds the user menu, then draws the face.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Both panels fill the form; changeScales shows one of them and hides the other.
        Panel1.Dock = DockStyle.Fill
        Panel2.Dock = DockStyle.Fill

        Dim re As Integer = My.Settings.Researcher
        ' The ones digit picks the function option, and any other digit, such as 0 after a reset,
        ' falls to SITI. For 22, 22 Mod 10 = 2 checks SITI.
        re = re Mod 10
        MenuResearcherST.Checked = False
        MenuResearcherSITI.Checked = False
        MenuResearcherSPrimeTPrime.Checked = False
        MenuResearcherPi.Checked = False
        MenuResearcherRoot.Checked = False

        Select Case re
            Case 1
                MenuResearcherST.Checked = True
            Case 2
                MenuResearcherSITI.Checked = True
            Case 3
                MenuResearcherSPrimeTPrime.Checked = True
            Case Else
                MenuResearcherSITI.Checked = True
        End Select

        re = My.Settings.Researcher
        ' Int of the division yields the tens digit: 22 / 10 = 2.2, Int gives 2, and Root is
        ' checked; 0 or a tens digit above 2 checks Pi.
        re = Int(re / 10)
        Select Case re
            Case 1
                MenuResearcherPi.Checked = True
            Case 2
                MenuResearcherRoot.Checked = True
            Case Else
                MenuResearcherPi.Checked = True
        End Select


        re = My.Settings.Engineer
        ' Engineer is decoded the same way: a ones digit of 1 checks ST and any other checks SITI;
        ' a tens digit of 2 checks Root and any other checks Pi.
        re = re Mod 10
        MenuEngineerST.Checked = False
        MenuEngineerSITI.Checked = False
        MenuEngineerPi.Checked = False
        MenuEngineerRoot.Checked = False

        Select Case re
            Case 1
                MenuEngineerST.Checked = True
            Case 2
                MenuEngineerSITI.Checked = True
            Case Else
                MenuEngineerSITI.Checked = True
        End Select

        re = My.Settings.Engineer
        re = Int(re / 10)
        Select Case re
            Case 1
                MenuEngineerPi.Checked = True
            Case 2
                MenuEngineerRoot.Checked = True
            Case Else
                MenuEngineerPi.Checked = True
        End Select
        re = My.Settings.Engineer122
        MenuEngineer122_Pi.Checked = False
        MenuEngineer122_Root.Checked = False
        ' Only 1 checks Pi; any other value checks Root.
        Select Case re
            Case 1
                MenuEngineer122_Pi.Checked = True
            Case Else
                MenuEngineer122_Root.Checked = True
        End Select
        re = My.Settings.Learner
        MenuLearnerLL.Checked = False
        MenuLearnerSLT.Checked = False
        ' Only 1 checks SLT; any other value checks LL.
        Select Case re
            Case 1
                MenuLearnerSLT.Checked = True
            Case Else
                MenuLearnerLL.Checked = True
        End Select


        Dim s As String = My.Settings.SelectedScale
        Dim userindex As Integer = -1
        Dim i As Integer
        Dim userMenuNames As String()

        ' Every face item is unchecked first, so that only the one restored below ends up checked.
        clearMenu()

        Select Case s 'これがもう少し簡素化できれば・・・
            Case "R1"
                MenuResearcher1.Checked = True
            Case "R2"
                MenuResearcher2.Checked = True
            Case "R3"
                MenuResearcher3.Checked = True
            Case "R4"
                MenuResearcher4.Checked = True
            Case "R5"
                MenuResearcher5.Checked = True
            Case "R6"
                MenuResearcher6.Checked = True
            Case "E1"
                MenuEngineer1.Checked = True
            Case "E2"
                MenuEngineer2.Checked = True
            Case "E3"
                MenuEngineer122_1.Checked = True
            Case "E4"
                MenuEngineer122_2.Checked = True
            Case "L1"
                MenuLearner1.Checked = True
            Case "L2"
                MenuLearner2.Checked = True
            Case "CB"
                MenuClassicBihin.Checked = True
            Case "CE"
                MenuClassicEngland.Checked = True
            Case "CM"
                MenuClassicManheim.Checked = True
            Case "CR"
                MenuClassicRitu.Checked = True
            Case Else 'Ad for User Menu v4 2012/10/15
                ' For a user face, this finds the index of its name in the '#'-separated list; the
                ' last match wins, and userindex stays -1 when the name is absent, so makeUserMenu
                ' then checks no item.
                userMenuNames = My.Settings.UserMenuNames.Split("#"c)
                For i = 0 To userMenuNames.Length - 1

                    If userMenuNames(i) = s Then userindex = i
                Next i

        End Select
        ' The user items are rebuilt before drawing because the Case Else branch below searches
        ' them by text.
        makeUserMenu(userindex)

        'repositionPictureBox to left side for V3.02 
        PictureBox1.Left = 10
        ' The parts start at Left 10 and their cursor pieces at 100 inside them, so the face
        ' begins unshifted; for a three-part face changeScales then puts the grip PictureBox7 at
        ' 10 + 100 + 1 = 111, in line with PictureBox4.
        PictureBox2.Left = 10
        PictureBox3.Left = 10
        PictureBox4.Left = 100
        PictureBox5.Left = 100
        PictureBox6.Left = 100
        PictureBox7.Left = 100
        PictureBox8.Left = 10
        PictureBox9.Left = 10
        PictureBox10.Left = 10
        PictureBox11.Left = 100
        PictureBox12.Left = 50
        ' Fixed faces are drawn from their checked items; for a user face the matching item is
        ' clicked, so MenuUser_Click draws it.
        Select Case s
            Case "R1", "R2", "R3", "R4", "R5", "R6",
                 "E1", "E2", "E3", "E4", "L1", "L2",
                 "CB", "CE", "CM", "CR"
                changeScales(makeScaleName())
            Case Else

                For Each selectionItem As ToolStripMenuItem In MenuUser.DropDownItems
                    If selectionItem.Text = s Then
                        selectionItem.PerformClick()
                        Exit Sub
                    End If
                Next selectionItem
                ' No user item carries the saved name, so the first researcher face is selected
                ' and drawn instead.
                MenuResearcher1.PerformClick()
        End Select

    End Sub

    ''' <summary>
    ''' Starts a slide drag on Panel1: e.X is measured within PictureBox2, so adding its Left puts
    ''' the mouse in the parent's coordinates; the starting Lefts of the cursor pieces are kept too.
    ''' </summary>
    Private Sub PictureBox2_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseDown
        MouseX = e.X + PictureBox2.Left
        MyX = PictureBox2.Left
        IsDrag = True
        MyCX = PictureBox5.Left
        MyBX = PictureBox12.Left
    End Sub

    Private Sub PictureBox2_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseMove
        If IsDrag = True Then
            ' e.X + PictureBox2.Left is the current mouse X in parent coordinates, so A is the
            ' start Left plus the mouse travel. Example: start Left 10 and a grab at e.X 40 give
            ' MouseX 50; with the box still at 10 and e.X at 70, A = 10 + (70 - 50 + 10) = 40, a
            ' move of 30.
            A = MyX + (e.X - MouseX + PictureBox2.Left)
            ' PictureBox5 sits inside PictureBox2, so it moves back by the same travel to keep the
            ' cursor line fixed on screen while the slide moves.
            PictureBox5.Left = MyCX - (A - MyX)
            PictureBox2.Left = A
            ' The grip sits on the panel, so its Left is the slide's Left plus the piece's Left
            ' inside it, plus 1, matching the A + C + 1 used by the cursor drag.
            PictureBox7.Left = PictureBox2.Left + PictureBox5.Left + 1 'V4 '1 line added
            ' PictureBox12 and then PictureBox9 are kept in step, so a switch to a single-strip
            ' face shows the slide and cursor where they were left.
            PictureBox12.Left = MyBX - (A - MyX)
            'v4.1
            PictureBox9.Left = PictureBox2.Left
            'v4.1 end
            PictureBox5.Refresh()
            ' Repaints at once, so the face follows the mouse during the drag.
            Me.Refresh()
        End If
    End Sub

    Private Sub PictureBox2_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox2.MouseUp
        ' On release, the slide, piece, grip and PictureBox9 get their final places from the same
        ' formulas, and the drag ends.
        PictureBox2.Left = MyX + (e.X - MouseX + PictureBox2.Left)
        PictureBox5.Left = MyCX - (PictureBox2.Left - MyX)
        PictureBox7.Left = PictureBox2.Left + PictureBox5.Left + 1 'V4
        PictureBox12.Left = MyBX - (PictureBox2.Left - MyX)
        'v4.1
        PictureBox9.Left = PictureBox2.Left
        'v4.1 end
        IsDrag = False
    End Sub
    'Picture Box4 를 사용하는 코드는 PictureBox6과 5, 7에서도 사용할 수 있도록
    Private Sub PictureBox4_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseDown, PictureBox6.MouseDown, PictureBox5.MouseDown, PictureBox4.MouseDown
        ' Any of the four cursor controls starts this drag, but the positions are always taken
        ' from PictureBox4; only changes in e.X matter, and every piece moves with the cursor, so
        ' the pressed one can be any of them.
        MouseX = e.X + PictureBox1.Left + PictureBox4.Left
        MyX = PictureBox1.Left + PictureBox4.Left
        IsDrag = True

    End Sub

    Private Sub PictureBox4_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseMove, PictureBox6.MouseMove, PictureBox5.MouseMove, PictureBox4.MouseMove
        If IsDrag = True Then
            ' The PictureBox1 terms cancel, leaving A = current PictureBox4.Left + (e.X - e.X at
            ' MouseDown), which is the new Left inside PictureBox1.
            A = MyX + (e.X - MouseX + PictureBox4.Left)
            B = PictureBox2.Left
            C = PictureBox1.Left

            ' Already at the left stop and pushed further left, so nothing moves or repaints.
            If PictureBox4.Left = -1 And A <= -1 Then
                Exit Sub
            End If

            ' A is held to a Left of at least -1.
            If A < -1 Then
                A = -1
            End If

            ' The right stop is the part's width less the piece's width less 1; a 1000-pixel
            ' PictureBox1 and a 20-pixel piece give 979. Already there and moving right, so
            ' nothing changes.
            If PictureBox4.Left = PictureBox1.Width - PictureBox4.Width - 1 And A >= PictureBox4.Left Then
                Exit Sub
            End If

            If A >= PictureBox1.Width - PictureBox4.Width - 1 Then
                A = (PictureBox1.Width - PictureBox4.Width - 1)
            End If

            PictureBox4.Left = A
            PictureBox4.Refresh()
            PictureBox1.Refresh()

            ' PictureBox5 sits inside the slide, so the cursor's screen X (C + A) is converted to
            ' the slide's coordinates: a stator at 10, a slide at 40 and A = 100 give 100 - 40 +
            ' 10 = 70.
            PictureBox5.Left = A - B + C
            PictureBox5.Refresh()
            PictureBox2.Refresh()

            ' The grip sits on the panel, so it takes the cursor's screen X plus 1.
            PictureBox7.Left = A + C + 1
            PictureBox7.Refresh()

            ' PictureBox6 takes A unchanged, which keeps it aligned while PictureBox3 keeps the
            ' Left that Load gives PictureBox1.
            PictureBox6.Left = A
            PictureBox6.Refresh()
            PictureBox3.Refresh()

            Me.Refresh()

        End If
    End Sub

    Private Sub PictureBox4_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox7.MouseUp, PictureBox6.MouseUp, PictureBox5.MouseUp, PictureBox4.MouseUp
        ' Ends the cursor drag; the last MouseMove has already placed every piece.
        IsDrag = False
    End Sub

    ''' <summary>
    ''' Builds one 1000-pixel-wide bitmap with a 25-pixel row for each comma-separated name, each
    ''' row drawn from the embedded PNG of that name; "D,DI,Ldown" gives 1000 × 75 with rows at y 0,
    ''' 25 and 50.
    ''' </summary>
    Private Function MakeBitmap(ByVal value As String) As Bitmap
        Dim array As String() = value.Split(","c)
        ' The height is fixed from the name count before any image loads, so an image taller than
        ' 25 pixels is partly covered by the next row.
        Dim bit As New Bitmap(1000, array.Length * 25)
        Dim gra As Graphics = Graphics.FromImage(bit)
        Dim i As Integer = 0
        Dim asm As System.Reflection.Assembly = System.Reflection.Assembly.GetExecutingAssembly()
        ' Any failure while loading or drawing a row ends the whole loop, leaving that row and all
        ' later ones blank; the bitmap is still returned at full height.
        Try
            For Each s As String In array

                ' The manifest resource name is "SlideRuleDesigner." plus the scale name plus
                ' ".PNG", and the lookup is case-sensitive.
                Using stream As System.IO.Stream = asm.GetManifestResourceStream("SlideRuleDesigner." & s & ".PNG"), img As System.Drawing.Image = System.Drawing.Image.FromStream(stream)
                    gra.DrawImage(img, 0, i)
                End Using
                i = i + 25
            Next
        Catch
        End Try
        ' The Graphics is released after the loop, whether or not a row failed.
        gra.Dispose()

        Return bit
    End Function

    ''' <summary>
    ''' This draws a face and keeps it in scaleTypes. A list that begins with "Single:" is shown on
    ''' Panel2 as the slide PictureBox9 between two blank stators; any other is split at its two
    ''' "&amp;" into PictureBox1, PictureBox2 and PictureBox3 on Panel1, stacked in that order.
    ''' </summary>
    Private Sub changeScales(ByVal value As String)
        Dim isSingle As Boolean = value.StartsWith("Single:")
        ' The two arrays are parallel: the loop below moves the piece at each index into the part
        ' at the same index.
        Dim parts As PictureBox() = {PictureBox1, PictureBox2, PictureBox3, PictureBox9}
        Dim pieces As PictureBox() = {PictureBox4, PictureBox5, PictureBox6, PictureBox12}
        Dim i As Integer
        scaleTypes = value
        Panel2.Visible = isSingle
        Panel1.Visible = Not isSingle
        If isSingle Then
            drawPart(PictureBox8, "BLANK", 0)
            ' For example, "Single:LL3down,LL2down,LL1down" gives a 75-pixel slide under the
            ' 25-pixel blank stator, with the lower blank stator beneath it.
            drawPart(PictureBox9, value.Substring("Single:".Length), PictureBox8.Bottom)
            drawPart(PictureBox10, "BLANK", PictureBox9.Bottom)
        Else
            ' The string needs at least two '&', or names(2) throws; "K,A&B,C&D,Ldown" splits into
            ' "K,A", "B,C" and "D,Ldown", three 50-pixel parts, and any text after a third '&' is
            ' not drawn.
            Dim names As String() = value.Split("&"c)
            drawPart(PictureBox1, names(0), 0)
            drawPart(PictureBox2, names(1), PictureBox1.Bottom)
            drawPart(PictureBox3, names(2), PictureBox2.Bottom)
            ' The grip lies below the rule, at the Left the cursor handlers give it.
            PictureBox7.Top = PictureBox3.Bottom
            PictureBox7.Left = PictureBox1.Left + PictureBox4.Left + 1
        End If
        ' Each cursor piece lies inside its part, as tall as it, so the drag handlers set its Left
        ' in the part's coordinates; the pieces keep their Left when the face changes.
        For i = 0 To parts.Length - 1
            parts(i).Controls.Add(pieces(i))
            pieces(i).Top = 0
            ' The part's height follows its row count, so the piece's height is set again after
            ' every redraw.
            pieces(i).Height = parts(i).Height
        Next i
    End Sub

    ''' <summary>
    ''' This gives one part its bitmap, sized to it, at the given Top.
    ''' </summary>
    Private Sub drawPart(ByVal part As PictureBox, ByVal value As String, ByVal top As Integer)
        ' The old image is disposed only after the new one is assigned, so the box never holds a
        ' disposed image.
        Dim oldImage As Image = part.Image
        part.Image = MakeBitmap(value)
        If (oldImage IsNot Nothing) Then oldImage.Dispose()
        ' Sizing the box to its bitmap makes Bottom usable as the Top of the next part.
        part.Size = part.Image.Size
        part.Top = top
    End Sub

    ''' <summary>
    ''' Unchecks every face item, fixed and user, so the caller can check exactly one; option items
    ''' such as Pi and Root are left as they are.
    ''' </summary>
    Private Sub clearMenu()
        MenuEngineer1.Checked = False
        MenuEngineer2.Checked = False
        MenuEngineer122_1.Checked = False 'v4
        MenuEngineer122_2.Checked = False 'v4
        MenuLearner1.Checked = False 'v4
        MenuLearner2.Checked = False 'v4
        MenuResearcher1.Checked = False
        MenuResearcher2.Checked = False
        MenuResearcher3.Checked = False
        MenuResearcher4.Checked = False
        MenuResearcher5.Checked = False 'V4
        MenuResearcher6.Checked = False 'V4
        MenuClassicBihin.Checked = False
        MenuClassicManheim.Checked = False
        MenuClassicEngland.Checked = False
        MenuClassicRitu.Checked = False
        For Each selectionItem As ToolStripMenuItem In MenuUser.DropDownItems
            selectionItem.Checked = False
        Next selectionItem
    End Sub
    ''' <summary>
    ''' Returns the face string for the checked face item and its options, tested in order; commas
    ''' separate 25-pixel rows, and '&amp;' separates upper stator, slide and lower stator. When no
    ''' earlier item is checked, as for MenuClassicRitu or a user item, the final Else gives its
    ''' face.
    ''' </summary>
    Private Function makeScaleName() As String
        'Add v4
        If MenuEngineer1.Checked Then
            If MenuEngineerPi.Checked Then
                Return "LL01up,LL02up,LL03up,DFpi&CFpi,CIFpi,BLANK,BLANK,CI,C&D,LL3down,LL2down,LL1down"
            Else
                Return "LL01up,LL02up,LL03up,DF10&CF10,CIF10,BLANK,BLANK,CI,C&D,LL3down,LL2down,LL1down"
            End If
        ElseIf MenuEngineer2.Checked Then
            ' Engineer2 reads only the SITI item; when it is unchecked the plain S and T rows are
            ' used.
            If MenuEngineerSITI.Checked Then
                Return "BLANK,LL00up,K,A&B,BI,SIup,TI2up,TI1down,C&D,DI,Ldown,LL0down"
            Else
                Return "BLANK,LL00up,K,A&B,BI,Sup,T2up,T1down,C&D,DI,Ldown,LL0down"
            End If

        ElseIf MenuEngineer122_1.Checked Then
            If MenuEngineer122_Pi.Checked Then
                Return "LL01up,LL02up,LL03up,DFpi&CFpi,CIFpi,CI,C&D,LL3down,LL2down,LL1down"
            Else
                Return "LL01up,LL02up,LL03up,DF10&CF10,CIF10,CI,C&D,LL3down,LL2down,LL1down"
            End If
            'Add v4
        ElseIf MenuEngineer122_2.Checked Then
            ' This face ignores the option items, as do Researcher3 to Researcher6.
            Return "STup,Sup,K,A&B,BI,CI,C&D,DI,T1down,T2down"

            'added v4
        ElseIf MenuLearner1.Checked Then
            Return "K,A&B,CI,C&D"
        ElseIf MenuLearner2.Checked Then
            If MenuLearnerLL.Checked Then
                ' "Single:" faces have no '&'; changeScales shows them as one slide strip on
                ' Panel2.
                Return "Single:LL3down,LL2down,LL1down"
            Else
                Return "Single:Sdown,Lup,STup,T1up"
            End If
            'v4
        ElseIf MenuResearcher1.Checked Then

            If MenuResearcherPi.Checked Then
                Return "STup,Sup,T2up,T1down,DFpi&CFpi,CIFpi,BLANK,BLANK,CI,C&D,DI,Lup,Lndown,BLANK"
            Else

                Return "STup,Sup,T2up,T1down,DF10&CF10,CIF10,BLANK,BLANK,CI,C&D,DI,Lup,Lndown,BLANK"
            End If

        ElseIf MenuResearcher2.Checked Then
            ' The ST rows are used first, then SITI, and the prime rows when neither is checked.
            If MenuResearcherST.Checked Then
                Return "SH1up,SH2up,THup,K,A&B,BI,Sup,T2up,T1down,C&D,DI,Pdown,BLANK,BLANK"
            ElseIf MenuResearcherSITI.Checked Then
                Return "SH1up,SH2up,THup,K,A&B,BI,SIup,TI2up,TI1down,C&D,DI,Pdown,BLANK,BLANK"
            Else
                Return "SH1up,SH2up,THup,K,A&B,BI,SPrimeup,T2Primeup,T1Primedown,C&D,DI,Pdown,BLANK,BLANK"
            End If

        ElseIf MenuResearcher3.Checked Then
            Return "BLANK,cbrt1up,cbrt2up,cbrt3down,W1up&W1down,BLANK,SH2up,SH1down,THup,W2up&W2down,D,DI,BLANK,BLANK"
        ElseIf MenuResearcher4.Checked Then
            Return "BLANK,LL03up,LL02up,LL01up,LL00up&Lup,Lndown,BLANK,STup,CI,C&D,LL3down,LL2down,LL1down,LL0down"
        ElseIf MenuResearcher5.Checked Then
            Return "BLANK,K4up,K3up,K2up,K1up&C4,C3,BLANK,BLANK,C2,C1&D1,D2,D3,D4,BLANK"
        ElseIf MenuResearcher6.Checked Then
            Return "BLANK,L2up,L1up,A2up,A1up&CF4,CF3,BLANK,BLANK,CF2,CF1&DF1,DF2,DF3,DF4,BLANK"

        ElseIf MenuClassicBihin.Checked Then
            Return "K,DF10&CF10,C&D,Ldown"
        ElseIf MenuClassicEngland.Checked Then
            Return "A&B,A&D"
        ElseIf MenuClassicManheim.Checked Then
            Return "A&B,C&D"
        Else
            Return "K,A&B,C&D,Ldown"
        End If
    End Function

    'Add v4
    Private Sub MenuEngineerPi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineerPi.Click

        ' Pi and Root work as a pair; the face is redrawn only while a face that reads them is
        ' checked, and otherwise the choice applies the next time such a face is chosen.
        MenuEngineerPi.Checked = True
        MenuEngineerRoot.Checked = False
        If MenuEngineer1.Checked Or MenuEngineer2.Checked Then changeScales(makeScaleName())

    End Sub

    Private Sub MenuEngineerRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineerRoot.Click

        MenuEngineerPi.Checked = False
        MenuEngineerRoot.Checked = True
        If MenuEngineer1.Checked Or MenuEngineer2.Checked Then changeScales(makeScaleName())

    End Sub

    Private Sub MenuEngineerST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineerST.Click

        ' ST and SITI form a pair for the engineer faces, but only Engineer2 reads SITI, so for
        ' Engineer1 this redraw gives the same face.
        MenuEngineerST.Checked = True
        MenuEngineerSITI.Checked = False
        If MenuEngineer1.Checked Or MenuEngineer2.Checked Then changeScales(makeScaleName())

    End Sub

    Private Sub MenuEngineerSITI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineerSITI.Click

        MenuEngineerST.Checked = False
        MenuEngineerSITI.Checked = True
        If MenuEngineer1.Checked Or MenuEngineer2.Checked Then changeScales(makeScaleName())
    End Sub

    ''' <summary>
    ''' Every face item click follows the same steps: uncheck all faces, check this one, then build
    ''' and draw its string.
    ''' </summary>
    Private Sub MenuEngineer2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineer2.Click
        clearMenu()
        MenuEngineer2.Checked = True
        changeScales(makeScaleName())
    End Sub
    Private Sub MenuEngineer1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineer1.Click
        clearMenu()
        MenuEngineer1.Checked = True
        changeScales(makeScaleName())
    End Sub
    Private Sub MenuResearcher1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuResearcher1.Click
        clearMenu()
        MenuResearcher1.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuResearcher2_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuResearcher2.Click
        clearMenu()
        MenuResearcher2.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuResearcher3_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles MenuResearcher3.Click
        clearMenu()
        MenuResearcher3.Checked = True
        changeScales(makeScaleName())
    End Sub
    Private Sub MenuResearcher4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuResearcher4.Click
        clearMenu()
        MenuResearcher4.Checked = True
        changeScales(makeScaleName())
    End Sub
    Private Sub MenuResearcher5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuResearcher5.Click
        clearMenu()
        MenuResearcher5.Checked = True
        changeScales(makeScaleName())
    End Sub
    Private Sub MenuResearcher6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuResearcher6.Click
        clearMenu()
        MenuResearcher6.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuResearcherPi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuResearcherPi.Click

        ' Only Researcher1's face reads this pair; Researcher2 ignores it and redraws with the
        ' same string.
        MenuResearcherPi.Checked = True
        MenuResearcherRoot.Checked = False
        If MenuResearcher1.Checked Or MenuResearcher2.Checked Then changeScales(makeScaleName())

    End Sub

    Private Sub MenuResearcherRoot_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuResearcherRoot.Click

        MenuResearcherPi.Checked = False
        MenuResearcherRoot.Checked = True
        If MenuResearcher1.Checked Or MenuResearcher2.Checked Then changeScales(makeScaleName())

    End Sub

    Private Sub MenuResearcherST_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuResearcherST.Click

        ' Exactly one of the three function items stays checked, and only Researcher2's face reads
        ' them.
        MenuResearcherST.Checked = True
        MenuResearcherSITI.Checked = False
        MenuResearcherSPrimeTPrime.Checked = False

        If MenuResearcher1.Checked Or MenuResearcher2.Checked Then changeScales(makeScaleName())
    End Sub

    Private Sub MenuResearcherSITI_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuResearcherSITI.Click
        MenuResearcherST.Checked = False
        MenuResearcherSITI.Checked = True
        MenuResearcherSPrimeTPrime.Checked = False
        If MenuResearcher1.Checked Or MenuResearcher2.Checked Then changeScales(makeScaleName())
    End Sub

    Private Sub MenuResearcherSPrimeTPrime_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuResearcherSPrimeTPrime.Click
        MenuResearcherST.Checked = False
        MenuResearcherSITI.Checked = False
        MenuResearcherSPrimeTPrime.Checked = True
        If MenuResearcher1.Checked Or MenuResearcher2.Checked Then changeScales(makeScaleName())
    End Sub
    'User Menu Click Event
    'Add v4 2012/10/15
    Private Sub MenuUser_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Attached by makeUserMenu to each user item: the clicked item's text is looked up in the
        ' saved name list, and the scale string at the same index is drawn.
        Dim us As String
        Dim mu As String
        Dim usa As String()
        Dim mua As String()
        Dim selectedScale As ToolStripMenuItem
        Dim scaleNumber As Integer

        us = My.Settings.UserScaleNames
        usa = us.Split("#"c)

        mu = My.Settings.UserMenuNames
        mua = mu.Split("#"c)

        selectedScale = sender
        clearMenu()
        selectedScale.Checked = True

        ' The two lists line up by index because MenuOptionAdd appends to both at once; the first
        ' matching name wins, and with no match the item stays checked while the face is left
        ' unchanged.
        For scaleNumber = 0 To mua.Length - 1
            If mua(scaleNumber) = selectedScale.Text Then
                changeScales(usa(scaleNumber))
                Exit For
            End If

        Next

    End Sub

    'Make UserMenu Procedure
    Private Sub makeUserMenu(ByVal checkedValue As Integer)
        ' Rebuilds the User submenu from the saved name list; checkedValue is the index to check,
        ' -1 for none, or -2 to check and click the last item.
        Dim mu As String
        Dim mua As String()
        Dim U As Integer
        Dim UP As ToolStripMenuItem
        mu = My.Settings.UserMenuNames
        mua = mu.Split("#"c)

        MenuUser.DropDownItems.Clear()
        ' Starting at 1 skips entry 0, the text before the first '#'; each add prepends a '#', so
        ' two adds give three entries and two items.
        For U = 1 To mua.Length - 1
            UP = New ToolStripMenuItem(mua(U))
            'Add User Menu
            If checkedValue = U Then UP.Checked = True
            ' The items are made at run time, so the click handler is attached with AddHandler
            ' instead of Handles.
            AddHandler UP.Click, AddressOf MenuUser_Click
            MenuUser.DropDownItems.AddRange(New ToolStripItem() {UP})
            'Checked added new user scale
            If checkedValue = -2 And U = mua.Length - 1 Then
                UP.Checked = True
                UP.PerformClick()
            End If
        Next

    End Sub

    'Add User Menu&Scale
    Private Sub MenuOptionAdd_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptionAdd.Click
        ' The dialog supplies a menu name and a scale string, and only an OK result adds them.
        Dim frm As New Settings
        '・・追加ボタンはユーザー定義ダイアログボックスを表示し必要な設定を行わせる
        frm.ShowDialog()
        If frm.DialogResult = DialogResult.OK Then
            ' Each setting gets one '#'-prefixed entry, keeping the two aligned by index; the
            ' scale string must follow the format changeScales splits.
            My.Settings.UserMenuNames &= "#" & frm.MenuName
            My.Settings.UserScaleNames &= "#" & frm.ScaleNames

            makeUserMenu(-2)

        End If


    End Sub

    ''' <summary>
    ''' Empties both lists and rebuilds the submenu with nothing checked; the face already drawn
    ''' stays on screen.
    ''' </summary>
    Private Sub MenuOptionDeleteAll_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptionDeleteAll.Click
        My.Settings.UserMenuNames = ""
        My.Settings.UserScaleNames = ""
        makeUserMenu(-1) 'added v4.2 2012/12/06
    End Sub

    ''' <summary>
    ''' Only flips the check; Form1_FormClosing reads it to decide between resetting and saving.
    ''' </summary>
    Private Sub MenuOptionNotSave_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptionNotSave.Click
        MenuOptionNotSave.Checked = Not MenuOptionNotSave.Checked
    End Sub

    Private Sub MenuClassicEngland_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClassicEngland.Click
        clearMenu()
        MenuClassicEngland.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuClassicManheim_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClassicManheim.Click
        clearMenu()
        MenuClassicManheim.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuClassicBihin_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClassicBihin.Click
        clearMenu()
        MenuClassicBihin.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuClassicRitu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuClassicRitu.Click
        clearMenu()
        MenuClassicRitu.Checked = True
        changeScales(makeScaleName())
    End Sub

    ''' <summary>
    ''' Shows scaleTypes, so user faces appear in the same notation as the built-in ones.
    ''' </summary>
    Private Sub MenuOptionDetail_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuOptionDetail.Click

        MessageBox.Show("現在の尺は次の通りです。" & vbCrLf & scaleTypes, "尺の詳細", MessageBoxButtons.OK, MessageBoxIcon.Information)
    End Sub

    ''' <summary>
    ''' Mirrors the PictureBox2 slide drag for the single-strip face on Panel2, with PictureBox9 as
    ''' the slide.
    ''' </summary>
    Private Sub PictureBox9_MouseDown(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseDown
        MouseX = e.X + PictureBox9.Left
        MyX = PictureBox9.Left
        IsDrag = True
        MyCX = PictureBox5.Left
        MyBX = PictureBox12.Left
    End Sub

    Private Sub PictureBox9_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseMove
        If IsDrag = True Then
            ' Same formula as the PictureBox2 drag: the start Left plus the mouse travel in Panel2
            ' coordinates.
            A = MyX + (e.X - MouseX + PictureBox9.Left)
            ' Both cursor pieces are shifted back by the travel, and PictureBox2 then follows
            ' PictureBox9, so the two panels keep the same slide and cursor positions.
            PictureBox5.Left = MyCX - (A - MyX)
            PictureBox9.Left = A
            PictureBox7.Left = PictureBox9.Left + PictureBox5.Left + 1 'V4 '1 line added
            PictureBox12.Left = MyBX - (A - MyX)
            'v4.1
            PictureBox2.Left = PictureBox9.Left
            'v4.1 end
            Me.Refresh()
        End If
    End Sub

    ''' <summary>
    ''' Final placement on release, by the same formulas as PictureBox2_MouseUp.
    ''' </summary>
    Private Sub PictureBox9_MouseUp(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles PictureBox9.MouseUp
        PictureBox9.Left = MyX + (e.X - MouseX + PictureBox9.Left)
        PictureBox5.Left = MyCX - (PictureBox9.Left - MyX)
        PictureBox7.Left = PictureBox9.Left + PictureBox5.Left + 1 'V4
        PictureBox12.Left = MyBX - (PictureBox9.Left - MyX)
        'v4.1
        PictureBox2.Left = PictureBox9.Left
        'v4.1 end
        IsDrag = False
    End Sub

    Private Sub MenuEngineer122_1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineer122_1.Click
        clearMenu()
        MenuEngineer122_1.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuEngineer122_2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineer122_2.Click
        'Add v4.45
        clearMenu()
        MenuEngineer122_2.Checked = True
        changeScales(makeScaleName())
    End Sub
    'v4.45
    Private Sub MenuLearner1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLearner1.Click
        clearMenu()
        MenuLearner1.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuLearner2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLearner2.Click
        clearMenu()
        MenuLearner2.Checked = True
        changeScales(makeScaleName())
    End Sub

    Private Sub MenuEngineer122_Pi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineer122_Pi.Click
        ' Engineer122_2 ignores this pair, so for it the redraw gives the same face.
        MenuEngineer122_Pi.Checked = True
        MenuEngineer122_Root.Checked = False
        If MenuEngineer122_1.Checked Or MenuEngineer122_2.Checked Then changeScales(makeScaleName())
    End Sub

    Private Sub MenuEngineer122_Root_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuEngineer122_Root.Click
        MenuEngineer122_Pi.Checked = False
        MenuEngineer122_Root.Checked = True
        If MenuEngineer122_1.Checked Or MenuEngineer122_2.Checked Then changeScales(makeScaleName())
    End Sub

    Private Sub MenuLearnerLL_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLearnerLL.Click
        ' Learner1's face ignores LL and SLT; only Learner2 switches between its two single-strip
        ' faces.
        MenuLearnerLL.Checked = True
        MenuLearnerSLT.Checked = False
        If MenuLearner1.Checked Or MenuLearner2.Checked Then changeScales(makeScaleName())
    End Sub

    Private Sub MenuLearnerSLT_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MenuLearnerSLT.Click
        MenuLearnerLL.Checked = False
        MenuLearnerSLT.Checked = True
        If MenuLearner1.Checked Or MenuLearner2.Checked Then changeScales(makeScaleName())
    End Sub
End Class
