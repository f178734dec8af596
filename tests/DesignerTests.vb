Imports Xunit
Imports SlideRuleDesigner

''' <summary>
''' Tests the linear slide rule designer by clicking its menu items, reading its private scaleTypes
''' field through reflection and measuring the picture boxes it fills, one box per part of the face.
''' Start resets the saved settings to a first install, optionally seeding the user lists. Restart
''' saves and reloads them before showing a new form, so a test can close one form and check what
''' the next start reads back. AssertDrawn and Rows turn a list such as "K,A&amp;B,CI,C&amp;D" into
''' expected row counts at 25 pixels a row. Drag feeds panel coordinates to a set of mouse handlers.
''' </summary>
Public Class DesignerTests

    ''' <summary>
    ''' Starts the designer as after a first install, or with the user lists given.
    ''' </summary>
    Friend Shared Function Start(Optional userMenuNames As String = "", Optional userScaleNames As String = "") As Form1
        ' Reset comes first so options left by an earlier test do not leak in; the user lists are
        ' then set on top of the defaults.
        SlideRuleDesigner.My.MySettings.Default.Reset()
        SlideRuleDesigner.My.MySettings.Default.UserMenuNames = userMenuNames
        SlideRuleDesigner.My.MySettings.Default.UserScaleNames = userScaleNames
        Return Restart()
    End Function

    ''' <summary>
    ''' Starts the designer again from what the last run saved.
    ''' </summary>
    Friend Shared Function Restart() As Form1
        ' Save before Reload keeps the values just set, or those left by a form that was closed;
        ' Reload alone would bring back the last saved values and lose them.
        SlideRuleDesigner.My.MySettings.Default.Save()
        SlideRuleDesigner.My.MySettings.Default.Reload()
        Dim f As New Form1
        f.Show()
        Return f
    End Function

    Friend Shared Function Rows(box As PictureBox) As Integer
        ' The picture must fill its box exactly, so its height counts the rows; each scale is one
        ' 25-pixel row, e.g. a 125-pixel image is 5 rows.
        Assert.Equal(box.Image.Size, box.Size)
        Return box.Image.Height \ 25
    End Function

    ''' <summary>
    ''' Checks that the face drawn on Panel1 is the list given, part by part.
    ''' </summary>
    Friend Shared Sub AssertDrawn(f As Form1, scales As String)
        Assert.Equal(scales, Field(f, "scaleTypes"))
        Dim parts As String() = scales.Split("&"c)
        Assert.True(f.Panel1.Visible)
        ' The upper stator, slide and lower stator are the three "&"-separated parts; for
        ' "K,A&B,CI,C&D" that is 1, 2 and 2 rows.
        Assert.Equal(parts(0).Split(","c).Length, Rows(f.PictureBox1))
        Assert.Equal(parts(1).Split(","c).Length, Rows(f.PictureBox2))
        Assert.Equal(parts(2).Split(","c).Length, Rows(f.PictureBox3))
        ' The three boxes must touch with no gap, each top equal to the bottom of the box above.
        Assert.Equal(f.PictureBox1.Bottom, f.PictureBox2.Top)
        Assert.Equal(f.PictureBox2.Bottom, f.PictureBox3.Top)
    End Sub

    Private Shared Function Faces(f As Form1) As ToolStripMenuItem()
        ' This order is the order of the expected lists in
        ' EveryPresetFaceDrawsItsListAndIsTheOnlyOneChecked; a new item needs its list at the same
        ' index.
        Return {f.MenuResearcher1, f.MenuResearcher2, f.MenuResearcher3, f.MenuResearcher4, f.MenuResearcher5, f.MenuResearcher6,
                f.MenuEngineer1, f.MenuEngineer2, f.MenuEngineer122_1, f.MenuEngineer122_2, f.MenuLearner1, f.MenuLearner2,
                f.MenuClassicBihin, f.MenuClassicEngland, f.MenuClassicManheim, f.MenuClassicRitu}
    End Function

    ''' <summary>
    ''' The left of a box on its panel, through the part that holds it.
    ''' </summary>
    Private Shared Function PanelX(box As Control) As Integer
        ' Climbs from the box through its parents, summing each Left, until a Panel is met: a box
        ' at Left 10 in a part at Left 30 gives 40. The box must sit under a Panel, or the climb
        ' reaches Nothing and throws.
        Dim x As Integer = 0
        While Not TypeOf box Is Panel
            x += box.Left
            box = box.Parent
        End While
        Return x
    End Function

    ''' <summary>
    ''' Presses on box at panel x from, moves to panel x to and releases, through the handlers
    ''' named handler_MouseDown, _MouseMove and _MouseUp; e.X is taken in the box as it moves.
    ''' </summary>
    Private Shared Sub Drag(f As Form1, handler As String, box As PictureBox, from As Integer, [to] As Integer)
        ' Each event converts the panel x into the box's own x afresh, since the box may move
        ' between press and release; y stays at 5, inside the first row.
        Invoke(f, handler & "_MouseDown", box, Mouse(from - PanelX(box), 5))
        Invoke(f, handler & "_MouseMove", box, Mouse([to] - PanelX(box), 5))
        Invoke(f, handler & "_MouseUp", box, Mouse([to] - PanelX(box), 5))
    End Sub

    <Fact>
    Sub FirstStartDrawsResearcherFaceOneWithPiCut()
        Using f = Start()
            Assert.True(f.MenuResearcher1.Checked)
            ' A first start shows Researcher face 1 with 5, 6 and 5 rows, matching the first list
            ' in the next test.
            Assert.Equal(5, Rows(f.PictureBox1))
            Assert.Equal(6, Rows(f.PictureBox2))
            Assert.Equal(5, Rows(f.PictureBox3))
            Assert.StartsWith("STup,", Field(f, "scaleTypes"))
            Assert.EndsWith(",Lndown,BLANK", Field(f, "scaleTypes"))
        End Using
    End Sub

    <Fact>
    Sub EveryPresetFaceDrawsItsListAndIsTheOnlyOneChecked()
        ' Lists that start with "Single:" are drawn on the other panel, so for them only the
        ' string is checked.
        Dim lists As String() = {
            "STup,Sup,T2up,T1down,DFpi&CFpi,CIFpi,BLANK,BLANK,CI,C&D,DI,Lup,Lndown,BLANK",
            "SH1up,SH2up,THup,K,A&B,BI,SIup,TI2up,TI1down,C&D,DI,Pdown,BLANK,BLANK",
            "BLANK,cbrt1up,cbrt2up,cbrt3down,W1up&W1down,BLANK,SH2up,SH1down,THup,W2up&W2down,D,DI,BLANK,BLANK",
            "BLANK,LL03up,LL02up,LL01up,LL00up&Lup,Lndown,BLANK,STup,CI,C&D,LL3down,LL2down,LL1down,LL0down",
            "BLANK,K4up,K3up,K2up,K1up&C4,C3,BLANK,BLANK,C2,C1&D1,D2,D3,D4,BLANK",
            "BLANK,L2up,L1up,A2up,A1up&CF4,CF3,BLANK,BLANK,CF2,CF1&DF1,DF2,DF3,DF4,BLANK",
            "LL01up,LL02up,LL03up,DFpi&CFpi,CIFpi,BLANK,BLANK,CI,C&D,LL3down,LL2down,LL1down",
            "BLANK,LL00up,K,A&B,BI,SIup,TI2up,TI1down,C&D,DI,Ldown,LL0down",
            "LL01up,LL02up,LL03up,DFpi&CFpi,CIFpi,CI,C&D,LL3down,LL2down,LL1down",
            "STup,Sup,K,A&B,BI,CI,C&D,DI,T1down,T2down",
            "K,A&B,CI,C&D",
            "Single:Sdown,Lup,STup,T1up",
            "K,DF10&CF10,C&D,Ldown",
            "A&B,A&D",
            "A&B,C&D",
            "K,A&B,C&D,Ldown"}
        Using f = Start()
            Dim items As ToolStripMenuItem() = Faces(f)
            For i As Integer = 0 To items.Length - 1
                items(i).PerformClick()
                If lists(i).StartsWith("Single:") Then
                    Assert.Equal(lists(i), Field(f, "scaleTypes"))
                Else
                    AssertDrawn(f, lists(i))
                End If
                ' Clicking a face must uncheck every other preset, leaving exactly one checked
                ' item.
                Assert.Equal({items(i)}, items.Where(Function(item) item.Checked))
            Next
        End Using
    End Sub

    <Fact>
    Sub OptionsRedrawTheFaceOfTheirGroupWhenItIsShown()
        Using f = Start()
            f.MenuResearcherRoot.PerformClick()
            ' After a first start the Researcher option is on the pi variants; clicking the root
            ' item switches face 1 to DF10, CF10 and CIF10.
            AssertDrawn(f, "STup,Sup,T2up,T1down,DF10&CF10,CIF10,BLANK,BLANK,CI,C&D,DI,Lup,Lndown,BLANK")
            f.MenuResearcher2.PerformClick()
            f.MenuResearcherST.PerformClick()
            ' On face 2 the ST option puts Sup, T2up and T1down where SIup, TI2up and TI1down
            ' stood; SPrimeTPrime then puts the primed scales there.
            AssertDrawn(f, "SH1up,SH2up,THup,K,A&B,BI,Sup,T2up,T1down,C&D,DI,Pdown,BLANK,BLANK")
            f.MenuResearcherSPrimeTPrime.PerformClick()
            AssertDrawn(f, "SH1up,SH2up,THup,K,A&B,BI,SPrimeup,T2Primeup,T1Primedown,C&D,DI,Pdown,BLANK,BLANK")
            f.MenuEngineer1.PerformClick()
            f.MenuEngineerRoot.PerformClick()
            AssertDrawn(f, "LL01up,LL02up,LL03up,DF10&CF10,CIF10,BLANK,BLANK,CI,C&D,LL3down,LL2down,LL1down")
            f.MenuEngineer2.PerformClick()
            f.MenuEngineerST.PerformClick()
            AssertDrawn(f, "BLANK,LL00up,K,A&B,BI,Sup,T2up,T1down,C&D,DI,Ldown,LL0down")
            f.MenuEngineer122_1.PerformClick()
            f.MenuEngineer122_Root.PerformClick()
            AssertDrawn(f, "LL01up,LL02up,LL03up,DF10&CF10,CIF10,CI,C&D,LL3down,LL2down,LL1down")
            f.MenuLearner2.PerformClick()
            f.MenuLearnerLL.PerformClick()
            ' Learner face 2 with the LL option becomes a single list of three scales, so
            ' PictureBox9 holds 3 rows.
            Assert.Equal("Single:LL3down,LL2down,LL1down", Field(f, "scaleTypes"))
            Assert.Equal(3, Rows(f.PictureBox9))
        End Using
    End Sub

    <Fact>
    Sub AnOptionOfAnotherGroupRedrawsNothingUntilItsFaceIsChosen()
        Using f = Start()
            f.MenuClassicRitu.PerformClick()
            Dim shown As Image = f.PictureBox1.Image
            f.MenuResearcherRoot.PerformClick()
            f.MenuEngineerRoot.PerformClick()
            f.MenuEngineer122_Root.PerformClick()
            f.MenuLearnerLL.PerformClick()
            ' Options of the Researcher, Engineer and Learner groups leave the Classic face's
            ' picture object untouched.
            Assert.Same(shown, f.PictureBox1.Image)
            AssertDrawn(f, "K,A&B,C&D,Ldown")
            f.MenuResearcher1.PerformClick()
            ' The Researcher option chosen earlier takes effect once face 1 is picked, giving the
            ' DF10 list.
            AssertDrawn(f, "STup,Sup,T2up,T1down,DF10&CF10,CIF10,BLANK,BLANK,CI,C&D,DI,Lup,Lndown,BLANK")
        End Using
    End Sub

    <Fact>
    Sub LearnerFaceTwoTakesPanelTwoUntilAnotherFaceIsChosen()
        Using f = Start()
            f.MenuLearner2.PerformClick()
            Assert.True(f.Panel2.Visible)
            Assert.False(f.Panel1.Visible)
            ' Learner face 2 uses Panel2, whose middle box holds the four scales after "Single:"
            ' and sits flush between PictureBox8 and PictureBox10.
            Assert.Equal(4, Rows(f.PictureBox9))
            Assert.Equal(f.PictureBox8.Bottom, f.PictureBox9.Top)
            Assert.Equal(f.PictureBox9.Bottom, f.PictureBox10.Top)
            f.MenuLearner1.PerformClick()
            Assert.False(f.Panel2.Visible)
            AssertDrawn(f, "K,A&B,CI,C&D")
        End Using
    End Sub

    <Fact>
    Sub DraggingTheSlideMovesItButNotTheCursor()
        Using f = Start()
            Dim cursorAt As Integer = PanelX(f.PictureBox4)
            Dim singleCursorAt As Integer = PanelX(f.PictureBox12)
            ' Dragging the slide 30 pixels moves it from 10, where the stator sits, to 40, and the
            ' slide on the second panel follows it.
            Drag(f, "PictureBox2", f.PictureBox2, 300, 330)
            Assert.Equal(40, f.PictureBox2.Left)
            Assert.Equal(40, f.PictureBox9.Left)
            Assert.Equal(10, f.PictureBox1.Left)
            ' Dragging the second panel's slide back 50 pixels moves both slides to -10.
            Drag(f, "PictureBox9", f.PictureBox9, 300, 250)
            Assert.Equal(-10, f.PictureBox2.Left)
            Assert.Equal(-10, f.PictureBox9.Left)
            For Each piece As PictureBox In {f.PictureBox4, f.PictureBox5, f.PictureBox6}
                Assert.Equal(cursorAt, PanelX(piece))
            Next
            ' PictureBox7 is compared by its own Left, one pixel right of the cursor's panel x.
            Assert.Equal(cursorAt + 1, f.PictureBox7.Left)
            Assert.Equal(singleCursorAt, PanelX(f.PictureBox12))
        End Using
    End Sub

    <Fact>
    Sub DraggingTheCursorMovesAllItsPiecesAndStopsAtTheEnds()
        Using f = Start()
            Drag(f, "PictureBox2", f.PictureBox2, 300, 330)
            ' A press on PictureBox7 goes through the PictureBox4 handlers; moving 50 pixels takes
            ' the cursor from 100 to 150, and its other pieces follow.
            Drag(f, "PictureBox4", f.PictureBox7, 115, 165)
            Assert.Equal(150, f.PictureBox4.Left)
            For Each piece As PictureBox In {f.PictureBox5, f.PictureBox6}
                Assert.Equal(PanelX(f.PictureBox4), PanelX(piece))
            Next
            Assert.Equal(PanelX(f.PictureBox4) + 1, f.PictureBox7.Left)
            Drag(f, "PictureBox4", f.PictureBox5, 200, 5000)
            ' A drag far past the right end stops the cursor at the stator's width less its own,
            ' minus one.
            Assert.Equal(f.PictureBox1.Width - f.PictureBox4.Width - 1, f.PictureBox4.Left)
            Drag(f, "PictureBox4", f.PictureBox6, 900, -5000)
            ' Far past the left end the cursor stops at -1.
            Assert.Equal(-1, f.PictureBox4.Left)
            Assert.Equal(PanelX(f.PictureBox4), PanelX(f.PictureBox5))
        End Using
    End Sub

    <Fact>
    Sub DetailShowsTheScalesOfTheFaceNowDrawn()
        Dim shown As String = Nothing
        Using f = Start()
            f.MenuLearner1.PerformClick()
            ' The answer is set before the click because the detail message box is modal. The
            ' timer fires inside the box's loop, gathers every private string field of the box and
            ' closes it.
            WhenShown("MessageBoxForm", Sub(box)
                                            shown = String.Join("|", box.GetType().GetFields(Reflection.BindingFlags.Instance Or Reflection.BindingFlags.NonPublic).Select(Function(fi) TryCast(fi.GetValue(box), String)))
                                            box.Close()
                                        End Sub)
            f.MenuOptionDetail.PerformClick()
        End Using
        ' Checked after the form is disposed, since the answer already ran inside the click.
        Assert.Contains("K,A&B,CI,C&D", shown)
    End Sub

    <Fact>
    Sub TheFaceAndOptionsChosenComeBackAtTheNextStart()
        Using f = Start()
            f.MenuEngineer2.PerformClick()
            f.MenuEngineerST.PerformClick()
            f.MenuResearcherRoot.PerformClick()
            f.MenuLearnerLL.PerformClick()
            ' Closing saves the face and options, which Restart then reads back.
            f.Close()
        End Using
        Using f = Restart()
            Assert.True(f.MenuEngineer2.Checked)
            AssertDrawn(f, "BLANK,LL00up,K,A&B,BI,Sup,T2up,T1down,C&D,DI,Ldown,LL0down")
            Assert.True(f.MenuResearcherRoot.Checked)
            Assert.True(f.MenuLearnerLL.Checked)
            ' With the not-save option, this close keeps nothing, so the next start is back to the
            ' first-install face and options.
            f.MenuOptionNotSave.PerformClick()
            f.Close()
        End Using
        Using f = Restart()
            Assert.True(f.MenuResearcher1.Checked)
            Assert.True(f.MenuResearcherSITI.Checked)
            Assert.True(f.MenuResearcherPi.Checked)
            AssertDrawn(f, "STup,Sup,T2up,T1down,DFpi&CFpi,CIFpi,BLANK,BLANK,CI,C&D,DI,Lup,Lndown,BLANK")
        End Using
    End Sub
End Class
