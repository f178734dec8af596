' Runs a scale-picker dialog. Picking a scale turns the radio button's caption into a
' resource-safe name, adds an "up" or "down" suffix for directional scales, shows the name in
' Label11, and loads the matching embedded PNG into PictureBox1. myScaleName is the one piece of
' shared state; the direction handlers rewrite only its suffix. The chosen name is exposed through
' ScaleName, and the two buttons close the dialog with OK or Cancel.
Imports System.Reflection

Public Class Scales
    ''' <summary>
    ''' Starts as "A" in Scales_Load; changeScaleNameProperty and the two direction handlers
    ''' overwrite it.
    ''' </summary>
    Dim myScaleName As String

    ReadOnly Property ScaleName As String
        Get
            Return myScaleName
        End Get
    End Property

    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        ' Setting DialogResult closes the form when it is shown modally, and the caller can then
        ' read ScaleName.
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub
    Private Sub RadioButtonWithoutDirection_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles _
        RadioButton8.CheckedChanged, _
        RadioButton9.CheckedChanged, _
        RadioButton10.CheckedChanged, _
        RadioButton1.CheckedChanged, _
        RadioButton2.CheckedChanged, _
        RadioButton3.CheckedChanged, _
        RadioButton4.CheckedChanged, _
        RadioButton5.CheckedChanged, _
        RadioButton6.CheckedChanged, _
        RadioButton7.CheckedChanged, _
        RadioButton11.CheckedChanged, _
        RadioButton12.CheckedChanged, _
        RadioButton13.CheckedChanged, _
        RadioButton14.CheckedChanged, _
        RadioButton71.CheckedChanged, _
        RadioButton49.CheckedChanged, _
        RadioButton50.CheckedChanged, _
        RadioButton51.CheckedChanged, _
        RadioButton52.CheckedChanged, _
        RadioButton48.CheckedChanged, _
        RadioButton47.CheckedChanged, _
        RadioButton46.CheckedChanged, _
        RadioButton45.CheckedChanged, _
        RadioButton53.CheckedChanged, _
        RadioButton54.CheckedChanged, _
        RadioButton55.CheckedChanged, _
        RadioButton56.CheckedChanged, _
        RadioButton57.CheckedChanged, _
        RadioButton58.CheckedChanged, _
        RadioButton59.CheckedChanged, _
        RadioButton60.CheckedChanged
        ' CheckedChanged also fires for the button being unchecked, so this test keeps the
        ' deselected button from toggling GroupBox1. The name is still rebuilt from the sender in
        ' both cases.
        If sender.Checked = True Then
            Me.GroupBox1.Enabled = False
        End If
        ' False means no direction suffix is added, so these scales map to a name like "A" or
        ' "L1".
        changeScaleNameProperty(sender, False)
    End Sub
    Private Sub RadioButtonWithDirection_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles _
        RadioButton15.CheckedChanged, _
        RadioButton16.CheckedChanged, _
        RadioButton17.CheckedChanged, _
        RadioButton18.CheckedChanged, _
        RadioButton19.CheckedChanged, _
        RadioButton20.CheckedChanged, _
        RadioButton21.CheckedChanged, _
        RadioButton22.CheckedChanged, _
        RadioButton23.CheckedChanged, _
        RadioButton24.CheckedChanged, _
        RadioButton25.CheckedChanged, _
        RadioButton26.CheckedChanged, _
        RadioButton27.CheckedChanged, _
        RadioButton28.CheckedChanged, _
        RadioButton29.CheckedChanged, _
        RadioButton30.CheckedChanged, _
        RadioButton31.CheckedChanged, _
        RadioButton32.CheckedChanged, _
        RadioButton33.CheckedChanged, _
        RadioButton34.CheckedChanged, _
        RadioButton35.CheckedChanged, _
        RadioButton36.CheckedChanged, _
        RadioButton37.CheckedChanged, _
        RadioButton38.CheckedChanged, _
        RadioButton39.CheckedChanged, _
        RadioButton40.CheckedChanged, _
        RadioButton41.CheckedChanged, _
        RadioButton42.CheckedChanged, _
        RadioButton43.CheckedChanged, _
        RadioButton44.CheckedChanged, _
        RadioButton61.CheckedChanged, _
        RadioButton62.CheckedChanged, _
        RadioButton63.CheckedChanged, _
        RadioButton64.CheckedChanged, _
        RadioButton65.CheckedChanged, _
        RadioButton66.CheckedChanged, _
        RadioButton67.CheckedChanged, _
        RadioButton68.CheckedChanged, _
        RadioButton72.CheckedChanged, _
        RadioButton73.CheckedChanged, _
        RadioButton74.CheckedChanged, _
        RadioButton75.CheckedChanged, _
        RadioButton76.CheckedChanged, _
        RadioButton77.CheckedChanged, _
        RadioButton78.CheckedChanged, _
        RadioButton79.CheckedChanged
        ' GroupBox1 is enabled only when a directional scale becomes checked. The non-directional
        ' handler disables it again.
        If sender.Checked = True Then
            Me.GroupBox1.Enabled = True
        End If
        changeScaleNameProperty(sender, True)
    End Sub
    Private Sub changeScaleNameProperty(sender As System.Windows.Forms.RadioButton, isWithDirection As Boolean)
        ' Captions containing a prime, a comma or a dot are mapped to plain names. Other captions
        ' are used as they are, so the caption must match an embedded resource name.
        Dim scaleName As String = sender.Text
        Select Case scaleName
            Case "S'"
                scaleName = "SPrime"
            Case "T1'"
                scaleName = "T1Prime"
            Case "T2'"
                scaleName = "T2Prime"
            Case "A1,3"
                scaleName = "A1"
            Case "A2,4"
                scaleName = "A2"
            Case "L1,3"
                scaleName = "L1"
            Case "L2,4"
                scaleName = "L2"
            Case "S."
                scaleName = "Sdot"
            Case "T1."
                scaleName = "T1dot"
            Case "T2."
                scaleName = "T2dot"
            Case "ST."
                scaleName = "STdot"
            Case "SI."
                scaleName = "SIdot"
            Case "TI1."
                scaleName = "TI1dot"
            Case "TI2."
                scaleName = "TI2dot"
            Case "STI."
                scaleName = "STIdot"
        End Select
        ' For example, caption "T1'" with RadioButton69 checked gives "T1Primeup". Otherwise it
        ' gives "T1Primedown", and the image resource becomes "SlideRuleDesigner.T1Primedown.PNG".
        If isWithDirection = True Then
            If RadioButton69.Checked = True Then
                scaleName = scaleName + "up"
            Else
                scaleName = scaleName + "down"
            End If
        End If
        Me.myScaleName = scaleName
        Me.Label11.Text = Me.myScaleName + "尺"
        changeImage()
    End Sub

    Private Sub RadioButton69_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton69.CheckedChanged
        If RadioButton69.Checked Then
            ' Only a name that already ends in "down" is changed. Non-directional names such as
            ' "A" have no suffix and are left as they are.
            If myScaleName.EndsWith("up") = False Then
                If myScaleName.EndsWith("down") Then
                    ' "down" is four characters, so "Sdotdown" becomes "Sdot" + "up" = "Sdotup".
                    myScaleName = myScaleName.Substring(0, myScaleName.Length - 4) + "up"
                End If
            End If
        End If
        Me.Label11.Text = Me.myScaleName + "尺"
        changeImage()
    End Sub
    Private Sub RadioButton70_CheckedChanged(sender As System.Object, e As System.EventArgs) Handles RadioButton70.CheckedChanged
        If RadioButton70.Checked Then
            If myScaleName.EndsWith("up") Then
                ' "up" is two characters, so "Sdotup" becomes "Sdotdown".
                myScaleName = myScaleName.Substring(0, myScaleName.Length - 2) + "down"
            Else
                If myScaleName.EndsWith("down") Then
                End If
            End If
        End If
        ' The label and image are refreshed even when the name did not change, because both
        ' direction handlers run on every toggle.
        Me.Label11.Text = Me.myScaleName + "尺"
        changeImage()
    End Sub

    Private Sub changeImage()
        Dim myAssembly As Assembly = Assembly.GetExecutingAssembly
        Try
            ' The old image is kept until the new one is assigned, so it can be disposed without
            ' leaving PictureBox1 pointing at a released image.
            Dim oldImage As Image = PictureBox1.Image
            ' The resource name is the default namespace, the scale name and ".PNG". If the load
            ' throws, the catch block skips the rest and the previous image stays on screen.
            PictureBox1.Image = Image.FromStream(myAssembly.GetManifestResourceStream("SlideRuleDesigner." + myScaleName + ".PNG"))
            If (oldImage IsNot Nothing) Then oldImage.Dispose()
        Catch
            ' Do noting.
        End Try
    End Sub

    Private Sub Scales_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' This sets a starting name so that ScaleName and the image are valid before any radio
        ' button event fires.
        myScaleName = "A"
        changeImage()
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
