<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Scales
    Inherits System.Windows.Forms.Form

    'フォームがコンポーネントの一覧をクリーンアップするために dispose をオーバーライドします。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナーで必要です。
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Scales))
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.RadioButton5 = New System.Windows.Forms.RadioButton()
        Me.RadioButton6 = New System.Windows.Forms.RadioButton()
        Me.RadioButton7 = New System.Windows.Forms.RadioButton()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.RadioButton8 = New System.Windows.Forms.RadioButton()
        Me.RadioButton9 = New System.Windows.Forms.RadioButton()
        Me.RadioButton10 = New System.Windows.Forms.RadioButton()
        Me.RadioButton14 = New System.Windows.Forms.RadioButton()
        Me.RadioButton13 = New System.Windows.Forms.RadioButton()
        Me.RadioButton11 = New System.Windows.Forms.RadioButton()
        Me.RadioButton12 = New System.Windows.Forms.RadioButton()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.RadioButton15 = New System.Windows.Forms.RadioButton()
        Me.RadioButton16 = New System.Windows.Forms.RadioButton()
        Me.RadioButton17 = New System.Windows.Forms.RadioButton()
        Me.RadioButton18 = New System.Windows.Forms.RadioButton()
        Me.RadioButton19 = New System.Windows.Forms.RadioButton()
        Me.RadioButton20 = New System.Windows.Forms.RadioButton()
        Me.RadioButton21 = New System.Windows.Forms.RadioButton()
        Me.RadioButton22 = New System.Windows.Forms.RadioButton()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.RadioButton23 = New System.Windows.Forms.RadioButton()
        Me.RadioButton24 = New System.Windows.Forms.RadioButton()
        Me.RadioButton25 = New System.Windows.Forms.RadioButton()
        Me.RadioButton26 = New System.Windows.Forms.RadioButton()
        Me.RadioButton27 = New System.Windows.Forms.RadioButton()
        Me.RadioButton28 = New System.Windows.Forms.RadioButton()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.RadioButton29 = New System.Windows.Forms.RadioButton()
        Me.RadioButton30 = New System.Windows.Forms.RadioButton()
        Me.RadioButton31 = New System.Windows.Forms.RadioButton()
        Me.RadioButton32 = New System.Windows.Forms.RadioButton()
        Me.RadioButton33 = New System.Windows.Forms.RadioButton()
        Me.RadioButton34 = New System.Windows.Forms.RadioButton()
        Me.RadioButton35 = New System.Windows.Forms.RadioButton()
        Me.RadioButton36 = New System.Windows.Forms.RadioButton()
        Me.RadioButton37 = New System.Windows.Forms.RadioButton()
        Me.RadioButton38 = New System.Windows.Forms.RadioButton()
        Me.RadioButton39 = New System.Windows.Forms.RadioButton()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.RadioButton40 = New System.Windows.Forms.RadioButton()
        Me.RadioButton41 = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RadioButton42 = New System.Windows.Forms.RadioButton()
        Me.RadioButton43 = New System.Windows.Forms.RadioButton()
        Me.RadioButton44 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.RadioButton45 = New System.Windows.Forms.RadioButton()
        Me.RadioButton46 = New System.Windows.Forms.RadioButton()
        Me.RadioButton47 = New System.Windows.Forms.RadioButton()
        Me.RadioButton48 = New System.Windows.Forms.RadioButton()
        Me.RadioButton49 = New System.Windows.Forms.RadioButton()
        Me.RadioButton50 = New System.Windows.Forms.RadioButton()
        Me.RadioButton51 = New System.Windows.Forms.RadioButton()
        Me.RadioButton52 = New System.Windows.Forms.RadioButton()
        Me.RadioButton53 = New System.Windows.Forms.RadioButton()
        Me.RadioButton54 = New System.Windows.Forms.RadioButton()
        Me.RadioButton55 = New System.Windows.Forms.RadioButton()
        Me.RadioButton56 = New System.Windows.Forms.RadioButton()
        Me.RadioButton57 = New System.Windows.Forms.RadioButton()
        Me.RadioButton58 = New System.Windows.Forms.RadioButton()
        Me.RadioButton59 = New System.Windows.Forms.RadioButton()
        Me.RadioButton60 = New System.Windows.Forms.RadioButton()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.RadioButton61 = New System.Windows.Forms.RadioButton()
        Me.RadioButton62 = New System.Windows.Forms.RadioButton()
        Me.RadioButton63 = New System.Windows.Forms.RadioButton()
        Me.RadioButton64 = New System.Windows.Forms.RadioButton()
        Me.RadioButton65 = New System.Windows.Forms.RadioButton()
        Me.RadioButton66 = New System.Windows.Forms.RadioButton()
        Me.RadioButton67 = New System.Windows.Forms.RadioButton()
        Me.RadioButton68 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.RadioButton70 = New System.Windows.Forms.RadioButton()
        Me.RadioButton69 = New System.Windows.Forms.RadioButton()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.RadioButton71 = New System.Windows.Forms.RadioButton()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.RadioButton72 = New System.Windows.Forms.RadioButton()
        Me.RadioButton73 = New System.Windows.Forms.RadioButton()
        Me.RadioButton74 = New System.Windows.Forms.RadioButton()
        Me.RadioButton75 = New System.Windows.Forms.RadioButton()
        Me.RadioButton76 = New System.Windows.Forms.RadioButton()
        Me.RadioButton77 = New System.Windows.Forms.RadioButton()
        Me.RadioButton78 = New System.Windows.Forms.RadioButton()
        Me.RadioButton79 = New System.Windows.Forms.RadioButton()
        Me.GroupBox1.SuspendLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.SuspendLayout()
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(41, 33)
        Me.RadioButton1.Margin = New System.Windows.Forms.Padding(5)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(39, 23)
        Me.RadioButton1.TabIndex = 1
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "A"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(114, 33)
        Me.RadioButton2.Margin = New System.Windows.Forms.Padding(5)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(39, 23)
        Me.RadioButton2.TabIndex = 2
        Me.RadioButton2.Text = "B"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Location = New System.Drawing.Point(187, 33)
        Me.RadioButton3.Margin = New System.Windows.Forms.Padding(5)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(40, 23)
        Me.RadioButton3.TabIndex = 3
        Me.RadioButton3.Text = "C"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(260, 33)
        Me.RadioButton4.Margin = New System.Windows.Forms.Padding(5)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(39, 23)
        Me.RadioButton4.TabIndex = 4
        Me.RadioButton4.Text = "D"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(587, 521)
        Me.Button1.Margin = New System.Windows.Forms.Padding(5)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(92, 29)
        Me.Button1.TabIndex = 79
        Me.Button1.Text = "OK"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(14, 9)
        Me.Label1.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(66, 19)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "基本尺"
        '
        'RadioButton5
        '
        Me.RadioButton5.AutoSize = True
        Me.RadioButton5.Location = New System.Drawing.Point(41, 64)
        Me.RadioButton5.Name = "RadioButton5"
        Me.RadioButton5.Size = New System.Drawing.Size(44, 23)
        Me.RadioButton5.TabIndex = 5
        Me.RadioButton5.Text = "BI"
        Me.RadioButton5.UseVisualStyleBackColor = True
        '
        'RadioButton6
        '
        Me.RadioButton6.AutoSize = True
        Me.RadioButton6.Location = New System.Drawing.Point(114, 64)
        Me.RadioButton6.Name = "RadioButton6"
        Me.RadioButton6.Size = New System.Drawing.Size(45, 23)
        Me.RadioButton6.TabIndex = 6
        Me.RadioButton6.Text = "CI"
        Me.RadioButton6.UseVisualStyleBackColor = True
        '
        'RadioButton7
        '
        Me.RadioButton7.AutoSize = True
        Me.RadioButton7.Location = New System.Drawing.Point(187, 64)
        Me.RadioButton7.Name = "RadioButton7"
        Me.RadioButton7.Size = New System.Drawing.Size(44, 23)
        Me.RadioButton7.TabIndex = 7
        Me.RadioButton7.Text = "DI"
        Me.RadioButton7.UseVisualStyleBackColor = True
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(14, 90)
        Me.Label2.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(140, 19)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "ずらし尺(π切断)"
        '
        'RadioButton8
        '
        Me.RadioButton8.AutoSize = True
        Me.RadioButton8.Location = New System.Drawing.Point(41, 112)
        Me.RadioButton8.Name = "RadioButton8"
        Me.RadioButton8.Size = New System.Drawing.Size(63, 23)
        Me.RadioButton8.TabIndex = 10
        Me.RadioButton8.Text = "CFpi"
        Me.RadioButton8.UseVisualStyleBackColor = True
        '
        'RadioButton9
        '
        Me.RadioButton9.AutoSize = True
        Me.RadioButton9.Location = New System.Drawing.Point(114, 112)
        Me.RadioButton9.Name = "RadioButton9"
        Me.RadioButton9.Size = New System.Drawing.Size(62, 23)
        Me.RadioButton9.TabIndex = 11
        Me.RadioButton9.Text = "DFpi"
        Me.RadioButton9.UseVisualStyleBackColor = True
        '
        'RadioButton10
        '
        Me.RadioButton10.AutoSize = True
        Me.RadioButton10.Location = New System.Drawing.Point(187, 112)
        Me.RadioButton10.Name = "RadioButton10"
        Me.RadioButton10.Size = New System.Drawing.Size(68, 23)
        Me.RadioButton10.TabIndex = 12
        Me.RadioButton10.Text = "CIFpi"
        Me.RadioButton10.UseVisualStyleBackColor = True
        '
        'RadioButton14
        '
        Me.RadioButton14.AutoSize = True
        Me.RadioButton14.Location = New System.Drawing.Point(260, 64)
        Me.RadioButton14.Name = "RadioButton14"
        Me.RadioButton14.Size = New System.Drawing.Size(38, 23)
        Me.RadioButton14.TabIndex = 8
        Me.RadioButton14.Text = "K"
        Me.RadioButton14.UseVisualStyleBackColor = True
        '
        'RadioButton13
        '
        Me.RadioButton13.AutoSize = True
        Me.RadioButton13.Location = New System.Drawing.Point(187, 160)
        Me.RadioButton13.Name = "RadioButton13"
        Me.RadioButton13.Size = New System.Drawing.Size(75, 23)
        Me.RadioButton13.TabIndex = 16
        Me.RadioButton13.Text = "CIF10"
        Me.RadioButton13.UseVisualStyleBackColor = True
        '
        'RadioButton11
        '
        Me.RadioButton11.AutoSize = True
        Me.RadioButton11.Location = New System.Drawing.Point(41, 160)
        Me.RadioButton11.Name = "RadioButton11"
        Me.RadioButton11.Size = New System.Drawing.Size(70, 23)
        Me.RadioButton11.TabIndex = 14
        Me.RadioButton11.Text = "CF10"
        Me.RadioButton11.UseVisualStyleBackColor = True
        '
        'RadioButton12
        '
        Me.RadioButton12.AutoSize = True
        Me.RadioButton12.Location = New System.Drawing.Point(114, 160)
        Me.RadioButton12.Name = "RadioButton12"
        Me.RadioButton12.Size = New System.Drawing.Size(69, 23)
        Me.RadioButton12.TabIndex = 15
        Me.RadioButton12.Text = "DF10"
        Me.RadioButton12.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(14, 138)
        Me.Label3.Margin = New System.Windows.Forms.Padding(5, 0, 5, 0)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(160, 19)
        Me.Label3.TabIndex = 13
        Me.Label3.Text = "ずらし尺(√10切断)"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(14, 186)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(142, 19)
        Me.Label4.TabIndex = 17
        Me.Label4.Text = "対数尺(向き有り)"
        '
        'RadioButton15
        '
        Me.RadioButton15.AutoSize = True
        Me.RadioButton15.Location = New System.Drawing.Point(41, 208)
        Me.RadioButton15.Name = "RadioButton15"
        Me.RadioButton15.Size = New System.Drawing.Size(67, 23)
        Me.RadioButton15.TabIndex = 18
        Me.RadioButton15.Text = "LL00"
        Me.RadioButton15.UseVisualStyleBackColor = True
        '
        'RadioButton16
        '
        Me.RadioButton16.AutoSize = True
        Me.RadioButton16.Location = New System.Drawing.Point(114, 208)
        Me.RadioButton16.Name = "RadioButton16"
        Me.RadioButton16.Size = New System.Drawing.Size(67, 23)
        Me.RadioButton16.TabIndex = 19
        Me.RadioButton16.Text = "LL01"
        Me.RadioButton16.UseVisualStyleBackColor = True
        '
        'RadioButton17
        '
        Me.RadioButton17.AutoSize = True
        Me.RadioButton17.Location = New System.Drawing.Point(187, 208)
        Me.RadioButton17.Name = "RadioButton17"
        Me.RadioButton17.Size = New System.Drawing.Size(67, 23)
        Me.RadioButton17.TabIndex = 20
        Me.RadioButton17.Text = "LL02"
        Me.RadioButton17.UseVisualStyleBackColor = True
        '
        'RadioButton18
        '
        Me.RadioButton18.AutoSize = True
        Me.RadioButton18.Location = New System.Drawing.Point(260, 208)
        Me.RadioButton18.Name = "RadioButton18"
        Me.RadioButton18.Size = New System.Drawing.Size(67, 23)
        Me.RadioButton18.TabIndex = 21
        Me.RadioButton18.Text = "LL03"
        Me.RadioButton18.UseVisualStyleBackColor = True
        '
        'RadioButton19
        '
        Me.RadioButton19.AutoSize = True
        Me.RadioButton19.Location = New System.Drawing.Point(41, 237)
        Me.RadioButton19.Name = "RadioButton19"
        Me.RadioButton19.Size = New System.Drawing.Size(57, 23)
        Me.RadioButton19.TabIndex = 22
        Me.RadioButton19.Text = "LL0"
        Me.RadioButton19.UseVisualStyleBackColor = True
        '
        'RadioButton20
        '
        Me.RadioButton20.AutoSize = True
        Me.RadioButton20.Location = New System.Drawing.Point(114, 237)
        Me.RadioButton20.Name = "RadioButton20"
        Me.RadioButton20.Size = New System.Drawing.Size(57, 23)
        Me.RadioButton20.TabIndex = 23
        Me.RadioButton20.Text = "LL1"
        Me.RadioButton20.UseVisualStyleBackColor = True
        '
        'RadioButton21
        '
        Me.RadioButton21.AutoSize = True
        Me.RadioButton21.Location = New System.Drawing.Point(187, 237)
        Me.RadioButton21.Name = "RadioButton21"
        Me.RadioButton21.Size = New System.Drawing.Size(57, 23)
        Me.RadioButton21.TabIndex = 24
        Me.RadioButton21.Text = "LL2"
        Me.RadioButton21.UseVisualStyleBackColor = True
        '
        'RadioButton22
        '
        Me.RadioButton22.AutoSize = True
        Me.RadioButton22.Location = New System.Drawing.Point(260, 237)
        Me.RadioButton22.Name = "RadioButton22"
        Me.RadioButton22.Size = New System.Drawing.Size(57, 23)
        Me.RadioButton22.TabIndex = 25
        Me.RadioButton22.Text = "LL3"
        Me.RadioButton22.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(14, 446)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(134, 19)
        Me.Label5.TabIndex = 38
        Me.Label5.Text = "その他(向き有り)"
        '
        'RadioButton23
        '
        Me.RadioButton23.AutoSize = True
        Me.RadioButton23.Location = New System.Drawing.Point(41, 468)
        Me.RadioButton23.Name = "RadioButton23"
        Me.RadioButton23.Size = New System.Drawing.Size(37, 23)
        Me.RadioButton23.TabIndex = 39
        Me.RadioButton23.Text = "L"
        Me.RadioButton23.UseVisualStyleBackColor = True
        '
        'RadioButton24
        '
        Me.RadioButton24.AutoSize = True
        Me.RadioButton24.Location = New System.Drawing.Point(187, 468)
        Me.RadioButton24.Name = "RadioButton24"
        Me.RadioButton24.Size = New System.Drawing.Size(39, 23)
        Me.RadioButton24.TabIndex = 41
        Me.RadioButton24.Text = "P"
        Me.RadioButton24.UseVisualStyleBackColor = True
        '
        'RadioButton25
        '
        Me.RadioButton25.AutoSize = True
        Me.RadioButton25.Location = New System.Drawing.Point(41, 497)
        Me.RadioButton25.Name = "RadioButton25"
        Me.RadioButton25.Size = New System.Drawing.Size(60, 23)
        Me.RadioButton25.TabIndex = 42
        Me.RadioButton25.Text = "SH1"
        Me.RadioButton25.UseVisualStyleBackColor = True
        '
        'RadioButton26
        '
        Me.RadioButton26.AutoSize = True
        Me.RadioButton26.Location = New System.Drawing.Point(114, 497)
        Me.RadioButton26.Name = "RadioButton26"
        Me.RadioButton26.Size = New System.Drawing.Size(60, 23)
        Me.RadioButton26.TabIndex = 43
        Me.RadioButton26.Text = "SH2"
        Me.RadioButton26.UseVisualStyleBackColor = True
        '
        'RadioButton27
        '
        Me.RadioButton27.AutoSize = True
        Me.RadioButton27.Location = New System.Drawing.Point(187, 497)
        Me.RadioButton27.Name = "RadioButton27"
        Me.RadioButton27.Size = New System.Drawing.Size(50, 23)
        Me.RadioButton27.TabIndex = 44
        Me.RadioButton27.Text = "TH"
        Me.RadioButton27.UseVisualStyleBackColor = True
        '
        'RadioButton28
        '
        Me.RadioButton28.AutoSize = True
        Me.RadioButton28.Location = New System.Drawing.Point(114, 468)
        Me.RadioButton28.Name = "RadioButton28"
        Me.RadioButton28.Size = New System.Drawing.Size(47, 23)
        Me.RadioButton28.TabIndex = 40
        Me.RadioButton28.Text = "Ln"
        Me.RadioButton28.UseVisualStyleBackColor = True
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(14, 263)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(262, 19)
        Me.Label6.TabIndex = 26
        Me.Label6.Text = "三角関数尺 度分単位(向き有り)"
        '
        'RadioButton29
        '
        Me.RadioButton29.AutoSize = True
        Me.RadioButton29.Location = New System.Drawing.Point(41, 285)
        Me.RadioButton29.Name = "RadioButton29"
        Me.RadioButton29.Size = New System.Drawing.Size(38, 23)
        Me.RadioButton29.TabIndex = 27
        Me.RadioButton29.Text = "S"
        Me.RadioButton29.UseVisualStyleBackColor = True
        '
        'RadioButton30
        '
        Me.RadioButton30.AutoSize = True
        Me.RadioButton30.Location = New System.Drawing.Point(114, 285)
        Me.RadioButton30.Name = "RadioButton30"
        Me.RadioButton30.Size = New System.Drawing.Size(48, 23)
        Me.RadioButton30.TabIndex = 28
        Me.RadioButton30.Text = "T1"
        Me.RadioButton30.UseVisualStyleBackColor = True
        '
        'RadioButton31
        '
        Me.RadioButton31.AutoSize = True
        Me.RadioButton31.Location = New System.Drawing.Point(187, 285)
        Me.RadioButton31.Name = "RadioButton31"
        Me.RadioButton31.Size = New System.Drawing.Size(48, 23)
        Me.RadioButton31.TabIndex = 29
        Me.RadioButton31.Text = "T2"
        Me.RadioButton31.UseVisualStyleBackColor = True
        '
        'RadioButton32
        '
        Me.RadioButton32.AutoSize = True
        Me.RadioButton32.Location = New System.Drawing.Point(260, 285)
        Me.RadioButton32.Name = "RadioButton32"
        Me.RadioButton32.Size = New System.Drawing.Size(49, 23)
        Me.RadioButton32.TabIndex = 30
        Me.RadioButton32.Text = "ST"
        Me.RadioButton32.UseVisualStyleBackColor = True
        '
        'RadioButton33
        '
        Me.RadioButton33.AutoSize = True
        Me.RadioButton33.Location = New System.Drawing.Point(41, 314)
        Me.RadioButton33.Name = "RadioButton33"
        Me.RadioButton33.Size = New System.Drawing.Size(43, 23)
        Me.RadioButton33.TabIndex = 31
        Me.RadioButton33.Text = "SI"
        Me.RadioButton33.UseVisualStyleBackColor = True
        '
        'RadioButton34
        '
        Me.RadioButton34.AutoSize = True
        Me.RadioButton34.Location = New System.Drawing.Point(114, 314)
        Me.RadioButton34.Name = "RadioButton34"
        Me.RadioButton34.Size = New System.Drawing.Size(53, 23)
        Me.RadioButton34.TabIndex = 32
        Me.RadioButton34.Text = "TI1"
        Me.RadioButton34.UseVisualStyleBackColor = True
        '
        'RadioButton35
        '
        Me.RadioButton35.AutoSize = True
        Me.RadioButton35.Location = New System.Drawing.Point(187, 314)
        Me.RadioButton35.Name = "RadioButton35"
        Me.RadioButton35.Size = New System.Drawing.Size(53, 23)
        Me.RadioButton35.TabIndex = 33
        Me.RadioButton35.Text = "TI2"
        Me.RadioButton35.UseVisualStyleBackColor = True
        '
        'RadioButton36
        '
        Me.RadioButton36.AutoSize = True
        Me.RadioButton36.Location = New System.Drawing.Point(260, 314)
        Me.RadioButton36.Name = "RadioButton36"
        Me.RadioButton36.Size = New System.Drawing.Size(54, 23)
        Me.RadioButton36.TabIndex = 34
        Me.RadioButton36.Text = "STI"
        Me.RadioButton36.UseVisualStyleBackColor = True
        '
        'RadioButton37
        '
        Me.RadioButton37.AutoSize = True
        Me.RadioButton37.Location = New System.Drawing.Point(41, 343)
        Me.RadioButton37.Name = "RadioButton37"
        Me.RadioButton37.Size = New System.Drawing.Size(42, 23)
        Me.RadioButton37.TabIndex = 35
        Me.RadioButton37.Text = "S'"
        Me.RadioButton37.UseVisualStyleBackColor = True
        '
        'RadioButton38
        '
        Me.RadioButton38.AutoSize = True
        Me.RadioButton38.Location = New System.Drawing.Point(114, 343)
        Me.RadioButton38.Name = "RadioButton38"
        Me.RadioButton38.Size = New System.Drawing.Size(52, 23)
        Me.RadioButton38.TabIndex = 36
        Me.RadioButton38.Text = "T1'"
        Me.RadioButton38.UseVisualStyleBackColor = True
        '
        'RadioButton39
        '
        Me.RadioButton39.AutoSize = True
        Me.RadioButton39.Location = New System.Drawing.Point(187, 343)
        Me.RadioButton39.Name = "RadioButton39"
        Me.RadioButton39.Size = New System.Drawing.Size(52, 23)
        Me.RadioButton39.TabIndex = 37
        Me.RadioButton39.Text = "T2'"
        Me.RadioButton39.UseVisualStyleBackColor = True
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(372, 9)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(197, 19)
        Me.Label7.TabIndex = 45
        Me.Label7.Text = "2分の1単位尺(向き有り)"
        '
        'RadioButton40
        '
        Me.RadioButton40.AutoSize = True
        Me.RadioButton40.Location = New System.Drawing.Point(399, 31)
        Me.RadioButton40.Name = "RadioButton40"
        Me.RadioButton40.Size = New System.Drawing.Size(51, 23)
        Me.RadioButton40.TabIndex = 46
        Me.RadioButton40.Text = "W1"
        Me.RadioButton40.UseVisualStyleBackColor = True
        '
        'RadioButton41
        '
        Me.RadioButton41.AutoSize = True
        Me.RadioButton41.Location = New System.Drawing.Point(472, 31)
        Me.RadioButton41.Name = "RadioButton41"
        Me.RadioButton41.Size = New System.Drawing.Size(51, 23)
        Me.RadioButton41.TabIndex = 47
        Me.RadioButton41.Text = "W2"
        Me.RadioButton41.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(372, 57)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(197, 19)
        Me.Label8.TabIndex = 48
        Me.Label8.Text = "3分の1単位尺(向き有り)"
        '
        'RadioButton42
        '
        Me.RadioButton42.AutoSize = True
        Me.RadioButton42.Location = New System.Drawing.Point(399, 79)
        Me.RadioButton42.Name = "RadioButton42"
        Me.RadioButton42.Size = New System.Drawing.Size(70, 23)
        Me.RadioButton42.TabIndex = 49
        Me.RadioButton42.Text = "cbrt1"
        Me.RadioButton42.UseVisualStyleBackColor = True
        '
        'RadioButton43
        '
        Me.RadioButton43.AutoSize = True
        Me.RadioButton43.Location = New System.Drawing.Point(472, 79)
        Me.RadioButton43.Name = "RadioButton43"
        Me.RadioButton43.Size = New System.Drawing.Size(70, 23)
        Me.RadioButton43.TabIndex = 50
        Me.RadioButton43.Text = "cbrt2"
        Me.RadioButton43.UseVisualStyleBackColor = True
        '
        'RadioButton44
        '
        Me.RadioButton44.AutoSize = True
        Me.RadioButton44.Location = New System.Drawing.Point(545, 79)
        Me.RadioButton44.Name = "RadioButton44"
        Me.RadioButton44.Size = New System.Drawing.Size(70, 23)
        Me.RadioButton44.TabIndex = 51
        Me.RadioButton44.Text = "cbrt3"
        Me.RadioButton44.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(372, 104)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(66, 19)
        Me.Label9.TabIndex = 52
        Me.Label9.Text = "精密尺"
        '
        'RadioButton45
        '
        Me.RadioButton45.AutoSize = True
        Me.RadioButton45.Location = New System.Drawing.Point(399, 126)
        Me.RadioButton45.Name = "RadioButton45"
        Me.RadioButton45.Size = New System.Drawing.Size(50, 23)
        Me.RadioButton45.TabIndex = 53
        Me.RadioButton45.Text = "C1"
        Me.RadioButton45.UseVisualStyleBackColor = True
        '
        'RadioButton46
        '
        Me.RadioButton46.AutoSize = True
        Me.RadioButton46.Location = New System.Drawing.Point(472, 126)
        Me.RadioButton46.Name = "RadioButton46"
        Me.RadioButton46.Size = New System.Drawing.Size(50, 23)
        Me.RadioButton46.TabIndex = 54
        Me.RadioButton46.Text = "C2"
        Me.RadioButton46.UseVisualStyleBackColor = True
        '
        'RadioButton47
        '
        Me.RadioButton47.AutoSize = True
        Me.RadioButton47.Location = New System.Drawing.Point(545, 126)
        Me.RadioButton47.Name = "RadioButton47"
        Me.RadioButton47.Size = New System.Drawing.Size(50, 23)
        Me.RadioButton47.TabIndex = 55
        Me.RadioButton47.Text = "C3"
        Me.RadioButton47.UseVisualStyleBackColor = True
        '
        'RadioButton48
        '
        Me.RadioButton48.AutoSize = True
        Me.RadioButton48.Location = New System.Drawing.Point(618, 126)
        Me.RadioButton48.Name = "RadioButton48"
        Me.RadioButton48.Size = New System.Drawing.Size(50, 23)
        Me.RadioButton48.TabIndex = 56
        Me.RadioButton48.Text = "C4"
        Me.RadioButton48.UseVisualStyleBackColor = True
        '
        'RadioButton49
        '
        Me.RadioButton49.AutoSize = True
        Me.RadioButton49.Location = New System.Drawing.Point(618, 155)
        Me.RadioButton49.Name = "RadioButton49"
        Me.RadioButton49.Size = New System.Drawing.Size(49, 23)
        Me.RadioButton49.TabIndex = 60
        Me.RadioButton49.Text = "D4"
        Me.RadioButton49.UseVisualStyleBackColor = True
        '
        'RadioButton50
        '
        Me.RadioButton50.AutoSize = True
        Me.RadioButton50.Location = New System.Drawing.Point(545, 155)
        Me.RadioButton50.Name = "RadioButton50"
        Me.RadioButton50.Size = New System.Drawing.Size(49, 23)
        Me.RadioButton50.TabIndex = 59
        Me.RadioButton50.Text = "D3"
        Me.RadioButton50.UseVisualStyleBackColor = True
        '
        'RadioButton51
        '
        Me.RadioButton51.AutoSize = True
        Me.RadioButton51.Location = New System.Drawing.Point(472, 155)
        Me.RadioButton51.Name = "RadioButton51"
        Me.RadioButton51.Size = New System.Drawing.Size(49, 23)
        Me.RadioButton51.TabIndex = 58
        Me.RadioButton51.Text = "D2"
        Me.RadioButton51.UseVisualStyleBackColor = True
        '
        'RadioButton52
        '
        Me.RadioButton52.AutoSize = True
        Me.RadioButton52.Location = New System.Drawing.Point(399, 155)
        Me.RadioButton52.Name = "RadioButton52"
        Me.RadioButton52.Size = New System.Drawing.Size(49, 23)
        Me.RadioButton52.TabIndex = 57
        Me.RadioButton52.Text = "D1"
        Me.RadioButton52.UseVisualStyleBackColor = True
        '
        'RadioButton53
        '
        Me.RadioButton53.AutoSize = True
        Me.RadioButton53.Location = New System.Drawing.Point(618, 213)
        Me.RadioButton53.Name = "RadioButton53"
        Me.RadioButton53.Size = New System.Drawing.Size(59, 23)
        Me.RadioButton53.TabIndex = 68
        Me.RadioButton53.Text = "DF4"
        Me.RadioButton53.UseVisualStyleBackColor = True
        '
        'RadioButton54
        '
        Me.RadioButton54.AutoSize = True
        Me.RadioButton54.Location = New System.Drawing.Point(545, 213)
        Me.RadioButton54.Name = "RadioButton54"
        Me.RadioButton54.Size = New System.Drawing.Size(59, 23)
        Me.RadioButton54.TabIndex = 67
        Me.RadioButton54.Text = "DF3"
        Me.RadioButton54.UseVisualStyleBackColor = True
        '
        'RadioButton55
        '
        Me.RadioButton55.AutoSize = True
        Me.RadioButton55.Location = New System.Drawing.Point(472, 213)
        Me.RadioButton55.Name = "RadioButton55"
        Me.RadioButton55.Size = New System.Drawing.Size(59, 23)
        Me.RadioButton55.TabIndex = 66
        Me.RadioButton55.Text = "DF2"
        Me.RadioButton55.UseVisualStyleBackColor = True
        '
        'RadioButton56
        '
        Me.RadioButton56.AutoSize = True
        Me.RadioButton56.Location = New System.Drawing.Point(399, 213)
        Me.RadioButton56.Name = "RadioButton56"
        Me.RadioButton56.Size = New System.Drawing.Size(59, 23)
        Me.RadioButton56.TabIndex = 65
        Me.RadioButton56.Text = "DF1"
        Me.RadioButton56.UseVisualStyleBackColor = True
        '
        'RadioButton57
        '
        Me.RadioButton57.AutoSize = True
        Me.RadioButton57.Location = New System.Drawing.Point(618, 184)
        Me.RadioButton57.Name = "RadioButton57"
        Me.RadioButton57.Size = New System.Drawing.Size(60, 23)
        Me.RadioButton57.TabIndex = 64
        Me.RadioButton57.Text = "CF4"
        Me.RadioButton57.UseVisualStyleBackColor = True
        '
        'RadioButton58
        '
        Me.RadioButton58.AutoSize = True
        Me.RadioButton58.Location = New System.Drawing.Point(545, 184)
        Me.RadioButton58.Name = "RadioButton58"
        Me.RadioButton58.Size = New System.Drawing.Size(60, 23)
        Me.RadioButton58.TabIndex = 63
        Me.RadioButton58.Text = "CF3"
        Me.RadioButton58.UseVisualStyleBackColor = True
        '
        'RadioButton59
        '
        Me.RadioButton59.AutoSize = True
        Me.RadioButton59.Location = New System.Drawing.Point(472, 184)
        Me.RadioButton59.Name = "RadioButton59"
        Me.RadioButton59.Size = New System.Drawing.Size(60, 23)
        Me.RadioButton59.TabIndex = 62
        Me.RadioButton59.Text = "CF2"
        Me.RadioButton59.UseVisualStyleBackColor = True
        '
        'RadioButton60
        '
        Me.RadioButton60.AutoSize = True
        Me.RadioButton60.Location = New System.Drawing.Point(399, 184)
        Me.RadioButton60.Name = "RadioButton60"
        Me.RadioButton60.Size = New System.Drawing.Size(60, 23)
        Me.RadioButton60.TabIndex = 61
        Me.RadioButton60.Text = "CF1"
        Me.RadioButton60.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(372, 239)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(142, 19)
        Me.Label10.TabIndex = 69
        Me.Label10.Text = "精密尺(向き有り)"
        '
        'RadioButton61
        '
        Me.RadioButton61.AutoSize = True
        Me.RadioButton61.Location = New System.Drawing.Point(472, 261)
        Me.RadioButton61.Name = "RadioButton61"
        Me.RadioButton61.Size = New System.Drawing.Size(63, 23)
        Me.RadioButton61.TabIndex = 71
        Me.RadioButton61.Text = "A2,4"
        Me.RadioButton61.UseVisualStyleBackColor = True
        '
        'RadioButton62
        '
        Me.RadioButton62.AutoSize = True
        Me.RadioButton62.Location = New System.Drawing.Point(399, 261)
        Me.RadioButton62.Name = "RadioButton62"
        Me.RadioButton62.Size = New System.Drawing.Size(63, 23)
        Me.RadioButton62.TabIndex = 70
        Me.RadioButton62.Text = "A1,3"
        Me.RadioButton62.UseVisualStyleBackColor = True
        '
        'RadioButton63
        '
        Me.RadioButton63.AutoSize = True
        Me.RadioButton63.Location = New System.Drawing.Point(618, 290)
        Me.RadioButton63.Name = "RadioButton63"
        Me.RadioButton63.Size = New System.Drawing.Size(48, 23)
        Me.RadioButton63.TabIndex = 77
        Me.RadioButton63.Text = "K4"
        Me.RadioButton63.UseVisualStyleBackColor = True
        '
        'RadioButton64
        '
        Me.RadioButton64.AutoSize = True
        Me.RadioButton64.Location = New System.Drawing.Point(545, 290)
        Me.RadioButton64.Name = "RadioButton64"
        Me.RadioButton64.Size = New System.Drawing.Size(48, 23)
        Me.RadioButton64.TabIndex = 76
        Me.RadioButton64.Text = "K3"
        Me.RadioButton64.UseVisualStyleBackColor = True
        '
        'RadioButton65
        '
        Me.RadioButton65.AutoSize = True
        Me.RadioButton65.Location = New System.Drawing.Point(472, 290)
        Me.RadioButton65.Name = "RadioButton65"
        Me.RadioButton65.Size = New System.Drawing.Size(48, 23)
        Me.RadioButton65.TabIndex = 75
        Me.RadioButton65.Text = "K2"
        Me.RadioButton65.UseVisualStyleBackColor = True
        '
        'RadioButton66
        '
        Me.RadioButton66.AutoSize = True
        Me.RadioButton66.Location = New System.Drawing.Point(399, 290)
        Me.RadioButton66.Name = "RadioButton66"
        Me.RadioButton66.Size = New System.Drawing.Size(48, 23)
        Me.RadioButton66.TabIndex = 74
        Me.RadioButton66.Text = "K1"
        Me.RadioButton66.UseVisualStyleBackColor = True
        '
        'RadioButton67
        '
        Me.RadioButton67.AutoSize = True
        Me.RadioButton67.Location = New System.Drawing.Point(618, 261)
        Me.RadioButton67.Name = "RadioButton67"
        Me.RadioButton67.Size = New System.Drawing.Size(61, 23)
        Me.RadioButton67.TabIndex = 73
        Me.RadioButton67.Text = "L2,4"
        Me.RadioButton67.UseVisualStyleBackColor = True
        '
        'RadioButton68
        '
        Me.RadioButton68.AutoSize = True
        Me.RadioButton68.Location = New System.Drawing.Point(545, 261)
        Me.RadioButton68.Name = "RadioButton68"
        Me.RadioButton68.Size = New System.Drawing.Size(61, 23)
        Me.RadioButton68.TabIndex = 72
        Me.RadioButton68.Text = "L1,3"
        Me.RadioButton68.UseVisualStyleBackColor = True
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RadioButton70)
        Me.GroupBox1.Controls.Add(Me.RadioButton69)
        Me.GroupBox1.Location = New System.Drawing.Point(376, 367)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(303, 56)
        Me.GroupBox1.TabIndex = 78
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "向き"
        '
        'RadioButton70
        '
        Me.RadioButton70.AutoSize = True
        Me.RadioButton70.Location = New System.Drawing.Point(169, 25)
        Me.RadioButton70.Name = "RadioButton70"
        Me.RadioButton70.Size = New System.Drawing.Size(79, 23)
        Me.RadioButton70.TabIndex = 1
        Me.RadioButton70.Text = "下向き"
        Me.RadioButton70.UseVisualStyleBackColor = True
        '
        'RadioButton69
        '
        Me.RadioButton69.AutoSize = True
        Me.RadioButton69.Checked = True
        Me.RadioButton69.Location = New System.Drawing.Point(23, 25)
        Me.RadioButton69.Name = "RadioButton69"
        Me.RadioButton69.Size = New System.Drawing.Size(79, 23)
        Me.RadioButton69.TabIndex = 0
        Me.RadioButton69.TabStop = True
        Me.RadioButton69.Text = "上向き"
        Me.RadioButton69.UseVisualStyleBackColor = True
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(36, 25)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(250, 25)
        Me.PictureBox1.TabIndex = 81
        Me.PictureBox1.TabStop = False
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(85, 53)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(40, 19)
        Me.Label11.TabIndex = 82
        Me.Label11.Text = "A尺"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label12)
        Me.GroupBox2.Controls.Add(Me.Label11)
        Me.GroupBox2.Controls.Add(Me.PictureBox1)
        Me.GroupBox2.Location = New System.Drawing.Point(376, 429)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(303, 84)
        Me.GroupBox2.TabIndex = 83
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "プレビュー"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(32, 53)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(51, 19)
        Me.Label12.TabIndex = 83
        Me.Label12.Text = "尺名:"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(485, 521)
        Me.Button2.Margin = New System.Windows.Forms.Padding(5)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(92, 29)
        Me.Button2.TabIndex = 84
        Me.Button2.Text = "キャンセル"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(372, 316)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(58, 19)
        Me.Label13.TabIndex = 85
        Me.Label13.Text = "その他"
        '
        'RadioButton71
        '
        Me.RadioButton71.AutoSize = True
        Me.RadioButton71.Location = New System.Drawing.Point(399, 338)
        Me.RadioButton71.Name = "RadioButton71"
        Me.RadioButton71.Size = New System.Drawing.Size(84, 23)
        Me.RadioButton71.TabIndex = 86
        Me.RadioButton71.Text = "BLANK"
        Me.RadioButton71.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(14, 369)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(281, 19)
        Me.Label14.TabIndex = 87
        Me.Label14.Text = "三角関数尺 度小数単位(向き有り)"
        '
        'RadioButton72
        '
        Me.RadioButton72.AutoSize = True
        Me.RadioButton72.Location = New System.Drawing.Point(41, 391)
        Me.RadioButton72.Name = "RadioButton72"
        Me.RadioButton72.Size = New System.Drawing.Size(42, 23)
        Me.RadioButton72.TabIndex = 88
        Me.RadioButton72.Text = "S."
        Me.RadioButton72.UseVisualStyleBackColor = True
        '
        'RadioButton73
        '
        Me.RadioButton73.AutoSize = True
        Me.RadioButton73.Location = New System.Drawing.Point(114, 391)
        Me.RadioButton73.Name = "RadioButton73"
        Me.RadioButton73.Size = New System.Drawing.Size(52, 23)
        Me.RadioButton73.TabIndex = 89
        Me.RadioButton73.Text = "T1."
        Me.RadioButton73.UseVisualStyleBackColor = True
        '
        'RadioButton74
        '
        Me.RadioButton74.AutoSize = True
        Me.RadioButton74.Location = New System.Drawing.Point(187, 391)
        Me.RadioButton74.Name = "RadioButton74"
        Me.RadioButton74.Size = New System.Drawing.Size(52, 23)
        Me.RadioButton74.TabIndex = 90
        Me.RadioButton74.Text = "T2."
        Me.RadioButton74.UseVisualStyleBackColor = True
        '
        'RadioButton75
        '
        Me.RadioButton75.AutoSize = True
        Me.RadioButton75.Location = New System.Drawing.Point(260, 391)
        Me.RadioButton75.Name = "RadioButton75"
        Me.RadioButton75.Size = New System.Drawing.Size(53, 23)
        Me.RadioButton75.TabIndex = 91
        Me.RadioButton75.Text = "ST."
        Me.RadioButton75.UseVisualStyleBackColor = True
        '
        'RadioButton76
        '
        Me.RadioButton76.AutoSize = True
        Me.RadioButton76.Location = New System.Drawing.Point(41, 420)
        Me.RadioButton76.Name = "RadioButton76"
        Me.RadioButton76.Size = New System.Drawing.Size(47, 23)
        Me.RadioButton76.TabIndex = 92
        Me.RadioButton76.Text = "SI."
        Me.RadioButton76.UseVisualStyleBackColor = True
        '
        'RadioButton77
        '
        Me.RadioButton77.AutoSize = True
        Me.RadioButton77.Location = New System.Drawing.Point(114, 420)
        Me.RadioButton77.Name = "RadioButton77"
        Me.RadioButton77.Size = New System.Drawing.Size(57, 23)
        Me.RadioButton77.TabIndex = 93
        Me.RadioButton77.Text = "TI1."
        Me.RadioButton77.UseVisualStyleBackColor = True
        '
        'RadioButton78
        '
        Me.RadioButton78.AutoSize = True
        Me.RadioButton78.Location = New System.Drawing.Point(187, 420)
        Me.RadioButton78.Name = "RadioButton78"
        Me.RadioButton78.Size = New System.Drawing.Size(57, 23)
        Me.RadioButton78.TabIndex = 94
        Me.RadioButton78.Text = "TI2."
        Me.RadioButton78.UseVisualStyleBackColor = True
        '
        'RadioButton79
        '
        Me.RadioButton79.AutoSize = True
        Me.RadioButton79.Location = New System.Drawing.Point(260, 420)
        Me.RadioButton79.Name = "RadioButton79"
        Me.RadioButton79.Size = New System.Drawing.Size(58, 23)
        Me.RadioButton79.TabIndex = 95
        Me.RadioButton79.Text = "STI."
        Me.RadioButton79.UseVisualStyleBackColor = True
        '
        'Scales
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(10.0!, 19.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ClientSize = New System.Drawing.Size(710, 555)
        Me.Controls.Add(Me.RadioButton79)
        Me.Controls.Add(Me.RadioButton78)
        Me.Controls.Add(Me.RadioButton77)
        Me.Controls.Add(Me.RadioButton76)
        Me.Controls.Add(Me.RadioButton75)
        Me.Controls.Add(Me.RadioButton74)
        Me.Controls.Add(Me.RadioButton73)
        Me.Controls.Add(Me.RadioButton72)
        Me.Controls.Add(Me.Label14)
        Me.Controls.Add(Me.RadioButton71)
        Me.Controls.Add(Me.Label13)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.RadioButton67)
        Me.Controls.Add(Me.RadioButton68)
        Me.Controls.Add(Me.RadioButton63)
        Me.Controls.Add(Me.RadioButton64)
        Me.Controls.Add(Me.RadioButton65)
        Me.Controls.Add(Me.RadioButton66)
        Me.Controls.Add(Me.RadioButton61)
        Me.Controls.Add(Me.RadioButton62)
        Me.Controls.Add(Me.Label10)
        Me.Controls.Add(Me.RadioButton53)
        Me.Controls.Add(Me.RadioButton54)
        Me.Controls.Add(Me.RadioButton55)
        Me.Controls.Add(Me.RadioButton56)
        Me.Controls.Add(Me.RadioButton57)
        Me.Controls.Add(Me.RadioButton58)
        Me.Controls.Add(Me.RadioButton59)
        Me.Controls.Add(Me.RadioButton60)
        Me.Controls.Add(Me.RadioButton49)
        Me.Controls.Add(Me.RadioButton50)
        Me.Controls.Add(Me.RadioButton51)
        Me.Controls.Add(Me.RadioButton52)
        Me.Controls.Add(Me.RadioButton48)
        Me.Controls.Add(Me.RadioButton47)
        Me.Controls.Add(Me.RadioButton46)
        Me.Controls.Add(Me.RadioButton45)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.RadioButton44)
        Me.Controls.Add(Me.RadioButton43)
        Me.Controls.Add(Me.RadioButton42)
        Me.Controls.Add(Me.Label8)
        Me.Controls.Add(Me.RadioButton41)
        Me.Controls.Add(Me.RadioButton40)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.RadioButton39)
        Me.Controls.Add(Me.RadioButton38)
        Me.Controls.Add(Me.RadioButton37)
        Me.Controls.Add(Me.RadioButton36)
        Me.Controls.Add(Me.RadioButton35)
        Me.Controls.Add(Me.RadioButton34)
        Me.Controls.Add(Me.RadioButton33)
        Me.Controls.Add(Me.RadioButton32)
        Me.Controls.Add(Me.RadioButton31)
        Me.Controls.Add(Me.RadioButton30)
        Me.Controls.Add(Me.RadioButton29)
        Me.Controls.Add(Me.Label6)
        Me.Controls.Add(Me.RadioButton28)
        Me.Controls.Add(Me.RadioButton27)
        Me.Controls.Add(Me.RadioButton26)
        Me.Controls.Add(Me.RadioButton25)
        Me.Controls.Add(Me.RadioButton24)
        Me.Controls.Add(Me.RadioButton23)
        Me.Controls.Add(Me.Label5)
        Me.Controls.Add(Me.RadioButton19)
        Me.Controls.Add(Me.RadioButton20)
        Me.Controls.Add(Me.RadioButton21)
        Me.Controls.Add(Me.RadioButton22)
        Me.Controls.Add(Me.RadioButton18)
        Me.Controls.Add(Me.RadioButton17)
        Me.Controls.Add(Me.RadioButton16)
        Me.Controls.Add(Me.RadioButton15)
        Me.Controls.Add(Me.Label4)
        Me.Controls.Add(Me.RadioButton14)
        Me.Controls.Add(Me.RadioButton13)
        Me.Controls.Add(Me.RadioButton12)
        Me.Controls.Add(Me.RadioButton11)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.RadioButton10)
        Me.Controls.Add(Me.RadioButton9)
        Me.Controls.Add(Me.RadioButton8)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.RadioButton7)
        Me.Controls.Add(Me.RadioButton6)
        Me.Controls.Add(Me.RadioButton5)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.RadioButton4)
        Me.Controls.Add(Me.RadioButton3)
        Me.Controls.Add(Me.RadioButton2)
        Me.Controls.Add(Me.RadioButton1)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 14.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(5)
        Me.MaximizeBox = False
        Me.Name = "Scales"
        Me.Text = "尺の選択"
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents RadioButton5 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton6 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton7 As System.Windows.Forms.RadioButton
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents RadioButton8 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton9 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton10 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton14 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton13 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton11 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton12 As System.Windows.Forms.RadioButton
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents RadioButton15 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton16 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton17 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton18 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton19 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton20 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton21 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton22 As System.Windows.Forms.RadioButton
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents RadioButton23 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton24 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton25 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton26 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton27 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton28 As System.Windows.Forms.RadioButton
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents RadioButton29 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton30 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton31 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton32 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton33 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton34 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton35 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton36 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton37 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton38 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton39 As System.Windows.Forms.RadioButton
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents RadioButton40 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton41 As System.Windows.Forms.RadioButton
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents RadioButton42 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton43 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton44 As System.Windows.Forms.RadioButton
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents RadioButton45 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton46 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton47 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton48 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton49 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton50 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton51 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton52 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton53 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton54 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton55 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton56 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton57 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton58 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton59 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton60 As System.Windows.Forms.RadioButton
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents RadioButton61 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton62 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton63 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton64 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton65 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton66 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton67 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton68 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents RadioButton70 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton69 As System.Windows.Forms.RadioButton
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents RadioButton71 As System.Windows.Forms.RadioButton
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents RadioButton72 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton73 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton74 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton75 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton76 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton77 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton78 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton79 As System.Windows.Forms.RadioButton
End Class
