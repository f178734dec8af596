Imports Xunit
Imports SlideRuleDesigner
Imports SlideRuleTests.DesignerTests

''' <summary>
''' Tests user-defined faces by answering the Settings and Scales dialogs from inside their own
''' message loops through WhenShown. Each test then checks the User menu, the drawn face and the
''' saved UserMenuNames and UserScaleNames lists. AddFace registers its answer before the menu click
''' that opens the modal Settings dialog. Each Scales dialog reached from Settings is answered the
''' same way, one scale per press.
''' </summary>
Public Class UserFaceTests

    Private Shared Sub Pick(dialog As Form, label As String)
        ' Single fails the test if no radio button, or more than one, carries the label.
        dialog.Controls.OfType(Of RadioButton)().Single(Function(r) r.Text = label).PerformClick()
    End Sub

    ''' <summary>
    ''' Answers the Settings dialog: types the name and adds each part's scales through the Scales
    ''' dialog, then presses OK.
    ''' </summary>
    Private Shared Sub AddFace(f As Form1, name As String, ParamArray parts As String()())
        WhenShown("Settings", Sub(dialog As Settings)
                                  dialog.TextBox1.Text = name
                                  Dim buttons As Button() = {dialog.Button3, dialog.Button4, dialog.Button5}
                                  For i As Integer = 0 To 2
                                      For Each scale As String In parts(i)
                                          ' Each answer is registered just before its add button
                                          ' is pressed. That press returns only after the modal
                                          ' Scales dialog closes, so the scales are added in
                                          ' order.
                                          WhenShown("Scales", Sub(scales As Scales)
                                                                  Pick(scales, scale)
                                                                  scales.Button1.PerformClick()
                                                              End Sub)
                                          buttons(i).PerformClick()
                                      Next
                                  Next
                                  dialog.Button1.PerformClick()
                              End Sub)
        f.MenuOptionAdd.PerformClick()
    End Sub

    Private Shared Function UserItems(f As Form1) As ToolStripMenuItem()
        Return f.MenuUser.DropDownItems.Cast(Of ToolStripMenuItem)().ToArray()
    End Function

    <Fact>
    Sub AddingAFaceGivesItACheckedUserItemAndDrawsIt()
        Using f = Start()
            ' Settings joins scales with "," inside a part and the parts with "&", so these three
            ' arrays become "K,A&B,C&D".
            AddFace(f, "Mine", {"K", "A"}, {"B", "C"}, {"D"})
            Assert.Equal({"Mine"}, UserItems(f).Select(Function(item) item.Text))
            Assert.True(UserItems(f)(0).Checked)
            Assert.False(f.MenuResearcher1.Checked)
            AssertDrawn(f, "K,A&B,C&D")
            AddFace(f, "Two", {"A"}, {"B", "CI"}, {"D", "DI"})
            Assert.Equal({"Mine", "Two"}, UserItems(f).Select(Function(item) item.Text))
            Assert.Equal({False, True}, UserItems(f).Select(Function(item) item.Checked))
            AssertDrawn(f, "A&B,CI&D,DI")
            ' Each name is stored after a leading "#", so two faces give "#Mine#Two".
            Assert.Equal("#Mine#Two", SlideRuleDesigner.My.MySettings.Default.UserMenuNames)
        End Using
    End Sub

    <Fact>
    Sub ChoosingAUserItemDrawsItsOwnListAndUnchecksThePresets()
        ' The seeded lists hold names and scale strings in the same order, each after a "#".
        Using f = Start("#Mine#Two", "#K,A&B,C&D#A&B,CI&D,DI")
            UserItems(f)(1).PerformClick()
            AssertDrawn(f, "A&B,CI&D,DI")
            UserItems(f)(0).PerformClick()
            AssertDrawn(f, "K,A&B,C&D")
            Assert.Equal({True, False}, UserItems(f).Select(Function(item) item.Checked))
            Assert.False(f.MenuResearcher1.Checked)
        End Using
    End Sub

    <Fact>
    Sub TheScalesDialogNamesTheScaleWithItsDirection()
        Using dialog As New Scales
            dialog.Show()
            ' The direction chosen with RadioButton70 or RadioButton69 is appended to a scale that
            ' takes one, giving LL2down or LL2up.
            dialog.RadioButton70.PerformClick()
            Pick(dialog, "LL2")
            Assert.Equal("LL2down", dialog.ScaleName)
            dialog.RadioButton69.PerformClick()
            Assert.Equal("LL2up", dialog.ScaleName)
            Pick(dialog, "CI")
            Assert.Equal("CI", dialog.ScaleName)
            ' CI takes no direction: its name gets no suffix and the direction group is disabled.
            Assert.False(dialog.GroupBox1.Enabled)
            ' A label that cannot stand in a resource name is mapped to one that can.
            Pick(dialog, "T1'")
            Assert.Equal("T1Primeup", dialog.ScaleName)
        End Using
    End Sub

    <Fact>
    Sub OkWithoutANameKeepsTheDialogOpenAndAddsNothing()
        Dim stillOpen As Boolean
        Using f = Start()
            WhenShown("Settings", Sub(dialog As Settings)
                                      ' The warning box opens inside the Settings loop, so its
                                      ' answer is registered there, before OK is pressed.
                                      WhenShown("MessageBoxForm", Sub(box) box.Close())
                                      dialog.Button1.PerformClick()
                                      ' Read before Cancel: after OK without a name, the dialog
                                      ' must still be shown with no result.
                                      stillOpen = dialog.Visible AndAlso dialog.DialogResult = DialogResult.None
                                      dialog.Button2.PerformClick()
                                  End Sub)
            f.MenuOptionAdd.PerformClick()
            Assert.True(stillOpen)
            Assert.Empty(UserItems(f))
            ' Nothing is added or saved, and the preset face stays checked.
            Assert.Equal("", SlideRuleDesigner.My.MySettings.Default.UserMenuNames)
            Assert.True(f.MenuResearcher1.Checked)
        End Using
    End Sub

    <Fact>
    Sub DeletingTheUserMenuEmptiesItAndBothLists()
        Using f = Start("#Mine#Two", "#K,A&B,C&D#A&B,CI&D,DI")
            Assert.Equal(2, UserItems(f).Length)
            f.MenuOptionDeleteAll.PerformClick()
            Assert.Empty(UserItems(f))
            ' Both stored lists are emptied together, so names and scale strings stay paired.
            Assert.Equal("", SlideRuleDesigner.My.MySettings.Default.UserMenuNames)
            Assert.Equal("", SlideRuleDesigner.My.MySettings.Default.UserScaleNames)
        End Using
    End Sub

    <Fact>
    Sub AUserFaceShownAtClosingComesBackAtTheNextStart()
        Using f = Start("#Mine#Two", "#K,A&B,C&D#A&B,CI&D,DI")
            UserItems(f)(1).PerformClick()
            ' Closing saves which user item is shown, so the restart expects the second one
            ' checked and its list drawn.
            f.Close()
        End Using
        Using f = Restart()
            Assert.Equal({False, True}, UserItems(f).Select(Function(item) item.Checked))
            AssertDrawn(f, "A&B,CI&D,DI")
            ' Once its item is gone, the next start falls back to Researcher face 1.
            f.MenuOptionDeleteAll.PerformClick()
            f.Close()
        End Using
        Using f = Restart()
            Assert.True(f.MenuResearcher1.Checked)
            Assert.Equal(5, Rows(f.PictureBox1))
        End Using
    End Sub
End Class
