Public Class Settings
    Dim myMenuName As String
    Dim myScaleNames As String

    ''' <summary>
    ''' Read after OK: the name of the ユーザー menu item.
    ''' </summary>
    ReadOnly Property MenuName As String
        Get
            Return myMenuName
        End Get
    End Property

    ''' <summary>
    ''' Read after OK: the upper stator, slide and lower stator joined by "&amp;", as changeScales
    ''' reads them, e.g. "K,A&amp;B,CI,C&amp;D,Ldown".
    ''' </summary>
    ReadOnly Property ScaleNames As String
        Get
            Return myScaleNames
        End Get
    End Property

    ''' <summary>
    ''' Each 追加 button opens the Scales dialog and appends the chosen scale to its own part.
    ''' </summary>
    Private Sub ButtonAdd_Click(sender As System.Object, e As System.EventArgs) Handles Button3.Click, Button4.Click, Button5.Click
        Dim part As TextBox = TextBox2
        If sender Is Button4 Then part = TextBox3
        If sender Is Button5 Then part = TextBox4
        Using frm As New Scales
            If frm.ShowDialog() = Windows.Forms.DialogResult.OK Then
                If part.Text <> "" Then part.Text &= ","
                part.Text &= frm.ScaleName
            End If
        End Using
    End Sub

    ''' <summary>
    ''' A menu name is needed; without one the dialog stays open.
    ''' </summary>
    Private Sub Button1_Click(sender As System.Object, e As System.EventArgs) Handles Button1.Click
        If TextBox1.Text = "" Then
            MessageBox.Show("メニュー名を入力してください。", "ユーザー定義", MessageBoxButtons.OK, MessageBoxIcon.Warning)
            Exit Sub
        End If
        myMenuName = TextBox1.Text
        myScaleNames = TextBox2.Text & "&" & TextBox3.Text & "&" & TextBox4.Text
        Me.DialogResult = Windows.Forms.DialogResult.OK
    End Sub

    Private Sub Button2_Click(sender As System.Object, e As System.EventArgs) Handles Button2.Click
        Me.DialogResult = Windows.Forms.DialogResult.Cancel
    End Sub
End Class
