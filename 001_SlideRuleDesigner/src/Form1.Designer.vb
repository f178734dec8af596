<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1
    Inherits System.Windows.Forms.Form

    'Form は閉じる処理のクリーンアップ コードを含むオーバーライドです
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows フォーム デザイナで必要です
    Private components As System.ComponentModel.IContainer

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        Me.ToolStripContainer1 = New System.Windows.Forms.ToolStripContainer
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.Panel2 = New System.Windows.Forms.Panel
        Me.PictureBox12 = New System.Windows.Forms.PictureBox
        Me.PictureBox10 = New System.Windows.Forms.PictureBox
        Me.PictureBox9 = New System.Windows.Forms.PictureBox
        Me.PictureBox8 = New System.Windows.Forms.PictureBox
        Me.PictureBox11 = New System.Windows.Forms.PictureBox
        Me.Panel1 = New System.Windows.Forms.Panel
        Me.PictureBox6 = New System.Windows.Forms.PictureBox
        Me.PictureBox1 = New System.Windows.Forms.PictureBox
        Me.PictureBox2 = New System.Windows.Forms.PictureBox
        Me.PictureBox5 = New System.Windows.Forms.PictureBox
        Me.PictureBox3 = New System.Windows.Forms.PictureBox
        Me.PictureBox4 = New System.Windows.Forms.PictureBox
        Me.PictureBox7 = New System.Windows.Forms.PictureBox
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip
        Me.MenuResearcher = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcher1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcher2 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcher3 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcher4 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcher5 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcher6 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator5 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuResearcherPi = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcherRoot = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuResearcherST = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcherSITI = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuResearcherSPrimeTPrime = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineer = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineer1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineer2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator1 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuEngineerPi = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineerRoot = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator2 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuEngineerST = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineerSITI = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineer122 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineer122_1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineer122_2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator4 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuEngineer122_Pi = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuEngineer122_Root = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuLearner = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuLearner1 = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuLearner2 = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripSeparator6 = New System.Windows.Forms.ToolStripSeparator
        Me.MenuLearnerSLT = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuLearnerLL = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuClassic = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuClassicEngland = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuClassicManheim = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuClassicRitu = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuClassicBihin = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuUser = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOption = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptionAdd = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptionDeleteAll = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptionNotSave = New System.Windows.Forms.ToolStripMenuItem
        Me.MenuOptionDetail = New System.Windows.Forms.ToolStripMenuItem
        Me.ToolStripContainer1.ContentPanel.SuspendLayout()
        Me.ToolStripContainer1.TopToolStripPanel.SuspendLayout()
        Me.ToolStripContainer1.SuspendLayout()
        Me.Panel2.SuspendLayout()
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel1.SuspendLayout()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ToolStripContainer1
        '
        '
        'ToolStripContainer1.BottomToolStripPanel
        '
        Me.ToolStripContainer1.BottomToolStripPanelVisible = False
        '
        'ToolStripContainer1.ContentPanel
        '
        Me.ToolStripContainer1.ContentPanel.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer))
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Label2)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Label1)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Panel2)
        Me.ToolStripContainer1.ContentPanel.Controls.Add(Me.Panel1)
        Me.ToolStripContainer1.ContentPanel.Size = New System.Drawing.Size(1024, 442)
        Me.ToolStripContainer1.Dock = System.Windows.Forms.DockStyle.Fill
        '
        'ToolStripContainer1.LeftToolStripPanel
        '
        Me.ToolStripContainer1.LeftToolStripPanelVisible = False
        Me.ToolStripContainer1.Location = New System.Drawing.Point(0, 0)
        Me.ToolStripContainer1.Name = "ToolStripContainer1"
        '
        'ToolStripContainer1.RightToolStripPanel
        '
        Me.ToolStripContainer1.RightToolStripPanelVisible = False
        Me.ToolStripContainer1.Size = New System.Drawing.Size(1024, 466)
        Me.ToolStripContainer1.TabIndex = 0
        Me.ToolStripContainer1.Text = "ToolStripContainer1"
        '
        'ToolStripContainer1.TopToolStripPanel
        '
        Me.ToolStripContainer1.TopToolStripPanel.Controls.Add(Me.MenuStrip1)
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("MS UI Gothic", 20.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label2.ForeColor = System.Drawing.Color.Blue
        Me.Label2.Location = New System.Drawing.Point(438, 379)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(98, 27)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "Ver. 4.1"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("MS UI Gothic", 40.0!, System.Drawing.FontStyle.Italic, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.Label1.ForeColor = System.Drawing.Color.Blue
        Me.Label1.Location = New System.Drawing.Point(44, 356)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(388, 54)
        Me.Label1.TabIndex = 1
        Me.Label1.Text = "Designer Edition"
        '
        'Panel2
        '
        Me.Panel2.Controls.Add(Me.PictureBox12)
        Me.Panel2.Controls.Add(Me.PictureBox10)
        Me.Panel2.Controls.Add(Me.PictureBox9)
        Me.Panel2.Controls.Add(Me.PictureBox8)
        Me.Panel2.Controls.Add(Me.PictureBox11)
        Me.Panel2.Location = New System.Drawing.Point(426, 3)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(568, 425)
        Me.Panel2.TabIndex = 8
        '
        'PictureBox12
        '
        Me.PictureBox12.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox12.Location = New System.Drawing.Point(224, 241)
        Me.PictureBox12.Name = "PictureBox12"
        Me.PictureBox12.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox12.TabIndex = 5
        Me.PictureBox12.TabStop = False
        '
        'PictureBox10
        '
        Me.PictureBox10.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox10.Location = New System.Drawing.Point(224, 129)
        Me.PictureBox10.Name = "PictureBox10"
        Me.PictureBox10.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox10.TabIndex = 3
        Me.PictureBox10.TabStop = False
        '
        'PictureBox9
        '
        Me.PictureBox9.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox9.Location = New System.Drawing.Point(224, 73)
        Me.PictureBox9.Name = "PictureBox9"
        Me.PictureBox9.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox9.TabIndex = 2
        Me.PictureBox9.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox8.Location = New System.Drawing.Point(224, 17)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox8.TabIndex = 1
        Me.PictureBox8.TabStop = False
        '
        'PictureBox11
        '
        Me.PictureBox11.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox11.Location = New System.Drawing.Point(224, 185)
        Me.PictureBox11.Name = "PictureBox11"
        Me.PictureBox11.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox11.TabIndex = 4
        Me.PictureBox11.TabStop = False
        '
        'Panel1
        '
        Me.Panel1.Controls.Add(Me.PictureBox6)
        Me.Panel1.Controls.Add(Me.PictureBox1)
        Me.Panel1.Controls.Add(Me.PictureBox2)
        Me.Panel1.Controls.Add(Me.PictureBox5)
        Me.Panel1.Controls.Add(Me.PictureBox3)
        Me.Panel1.Controls.Add(Me.PictureBox4)
        Me.Panel1.Controls.Add(Me.PictureBox7)
        Me.Panel1.Location = New System.Drawing.Point(0, 0)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(377, 428)
        Me.Panel1.TabIndex = 7
        '
        'PictureBox6
        '
        Me.PictureBox6.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox6.Location = New System.Drawing.Point(156, 300)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.Location = New System.Drawing.Point(156, 20)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox2.Location = New System.Drawing.Point(156, 76)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox5.Location = New System.Drawing.Point(156, 244)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox3.Location = New System.Drawing.Point(156, 132)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.BackColor = System.Drawing.Color.Transparent
        Me.PictureBox4.Location = New System.Drawing.Point(156, 188)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Location = New System.Drawing.Point(156, 356)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuResearcher, Me.MenuEngineer, Me.MenuEngineer122, Me.MenuLearner, Me.MenuClassic, Me.MenuUser, Me.MenuOption})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1024, 24)
        Me.MenuStrip1.TabIndex = 0
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'MenuResearcher
        '
        Me.MenuResearcher.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuResearcher1, Me.MenuResearcher2, Me.MenuResearcher3, Me.MenuResearcher4, Me.MenuResearcher5, Me.MenuResearcher6, Me.ToolStripSeparator5, Me.MenuResearcherPi, Me.MenuResearcherRoot, Me.ToolStripSeparator3, Me.MenuResearcherST, Me.MenuResearcherSITI, Me.MenuResearcherSPrimeTPrime})
        Me.MenuResearcher.Name = "MenuResearcher"
        Me.MenuResearcher.Size = New System.Drawing.Size(75, 20)
        Me.MenuResearcher.Text = "Researcher"
        '
        'MenuResearcher1
        '
        Me.MenuResearcher1.Checked = True
        Me.MenuResearcher1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuResearcher1.Name = "MenuResearcher1"
        Me.MenuResearcher1.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcher1.Text = "第1面"
        '
        'MenuResearcher2
        '
        Me.MenuResearcher2.Name = "MenuResearcher2"
        Me.MenuResearcher2.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcher2.Text = "第2面"
        '
        'MenuResearcher3
        '
        Me.MenuResearcher3.Name = "MenuResearcher3"
        Me.MenuResearcher3.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcher3.Text = "第3面"
        '
        'MenuResearcher4
        '
        Me.MenuResearcher4.Name = "MenuResearcher4"
        Me.MenuResearcher4.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcher4.Text = "第4面"
        '
        'MenuResearcher5
        '
        Me.MenuResearcher5.Name = "MenuResearcher5"
        Me.MenuResearcher5.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcher5.Text = "第5面"
        '
        'MenuResearcher6
        '
        Me.MenuResearcher6.Name = "MenuResearcher6"
        Me.MenuResearcher6.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcher6.Text = "第6面"
        '
        'ToolStripSeparator5
        '
        Me.ToolStripSeparator5.Name = "ToolStripSeparator5"
        Me.ToolStripSeparator5.Size = New System.Drawing.Size(157, 6)
        '
        'MenuResearcherPi
        '
        Me.MenuResearcherPi.Checked = True
        Me.MenuResearcherPi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuResearcherPi.Name = "MenuResearcherPi"
        Me.MenuResearcherPi.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcherPi.Text = "π切断 (第1面)"
        '
        'MenuResearcherRoot
        '
        Me.MenuResearcherRoot.Name = "MenuResearcherRoot"
        Me.MenuResearcherRoot.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcherRoot.Text = "√10切断 (第1面)"
        '
        'ToolStripSeparator3
        '
        Me.ToolStripSeparator3.Name = "ToolStripSeparator3"
        Me.ToolStripSeparator3.Size = New System.Drawing.Size(157, 6)
        '
        'MenuResearcherST
        '
        Me.MenuResearcherST.Name = "MenuResearcherST"
        Me.MenuResearcherST.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcherST.Text = "S, T (第2面)"
        '
        'MenuResearcherSITI
        '
        Me.MenuResearcherSITI.Checked = True
        Me.MenuResearcherSITI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuResearcherSITI.Name = "MenuResearcherSITI"
        Me.MenuResearcherSITI.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcherSITI.Text = "SI, TI (第2面)"
        '
        'MenuResearcherSPrimeTPrime
        '
        Me.MenuResearcherSPrimeTPrime.Name = "MenuResearcherSPrimeTPrime"
        Me.MenuResearcherSPrimeTPrime.Size = New System.Drawing.Size(160, 22)
        Me.MenuResearcherSPrimeTPrime.Text = "S', T' (第2面)"
        '
        'MenuEngineer
        '
        Me.MenuEngineer.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuEngineer1, Me.MenuEngineer2, Me.ToolStripSeparator1, Me.MenuEngineerPi, Me.MenuEngineerRoot, Me.ToolStripSeparator2, Me.MenuEngineerST, Me.MenuEngineerSITI})
        Me.MenuEngineer.Name = "MenuEngineer"
        Me.MenuEngineer.Size = New System.Drawing.Size(79, 20)
        Me.MenuEngineer.Text = "Engineer351"
        '
        'MenuEngineer1
        '
        Me.MenuEngineer1.Checked = True
        Me.MenuEngineer1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuEngineer1.Name = "MenuEngineer1"
        Me.MenuEngineer1.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineer1.Text = "第1面"
        '
        'MenuEngineer2
        '
        Me.MenuEngineer2.Name = "MenuEngineer2"
        Me.MenuEngineer2.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineer2.Text = "第2面"
        '
        'ToolStripSeparator1
        '
        Me.ToolStripSeparator1.Name = "ToolStripSeparator1"
        Me.ToolStripSeparator1.Size = New System.Drawing.Size(153, 6)
        '
        'MenuEngineerPi
        '
        Me.MenuEngineerPi.Checked = True
        Me.MenuEngineerPi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuEngineerPi.Name = "MenuEngineerPi"
        Me.MenuEngineerPi.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineerPi.Text = "π切断(第1面)"
        '
        'MenuEngineerRoot
        '
        Me.MenuEngineerRoot.Name = "MenuEngineerRoot"
        Me.MenuEngineerRoot.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineerRoot.Text = "√10切断(第1面)"
        '
        'ToolStripSeparator2
        '
        Me.ToolStripSeparator2.Name = "ToolStripSeparator2"
        Me.ToolStripSeparator2.Size = New System.Drawing.Size(153, 6)
        '
        'MenuEngineerST
        '
        Me.MenuEngineerST.Name = "MenuEngineerST"
        Me.MenuEngineerST.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineerST.Text = "S, T(第2面)"
        '
        'MenuEngineerSITI
        '
        Me.MenuEngineerSITI.Checked = True
        Me.MenuEngineerSITI.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuEngineerSITI.Name = "MenuEngineerSITI"
        Me.MenuEngineerSITI.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineerSITI.Text = "SI, TI(第2面)"
        '
        'MenuEngineer122
        '
        Me.MenuEngineer122.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuEngineer122_1, Me.MenuEngineer122_2, Me.ToolStripSeparator4, Me.MenuEngineer122_Pi, Me.MenuEngineer122_Root})
        Me.MenuEngineer122.Name = "MenuEngineer122"
        Me.MenuEngineer122.Size = New System.Drawing.Size(79, 20)
        Me.MenuEngineer122.Text = "Engineer122"
        '
        'MenuEngineer122_1
        '
        Me.MenuEngineer122_1.Checked = True
        Me.MenuEngineer122_1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuEngineer122_1.Name = "MenuEngineer122_1"
        Me.MenuEngineer122_1.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineer122_1.Text = "第1面"
        '
        'MenuEngineer122_2
        '
        Me.MenuEngineer122_2.Name = "MenuEngineer122_2"
        Me.MenuEngineer122_2.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineer122_2.Text = "第2面"
        '
        'ToolStripSeparator4
        '
        Me.ToolStripSeparator4.Name = "ToolStripSeparator4"
        Me.ToolStripSeparator4.Size = New System.Drawing.Size(153, 6)
        '
        'MenuEngineer122_Pi
        '
        Me.MenuEngineer122_Pi.Checked = True
        Me.MenuEngineer122_Pi.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuEngineer122_Pi.Name = "MenuEngineer122_Pi"
        Me.MenuEngineer122_Pi.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineer122_Pi.Text = "π切断(第1面)"
        '
        'MenuEngineer122_Root
        '
        Me.MenuEngineer122_Root.Name = "MenuEngineer122_Root"
        Me.MenuEngineer122_Root.Size = New System.Drawing.Size(156, 22)
        Me.MenuEngineer122_Root.Text = "√10切断(第1面)"
        '
        'MenuLearner
        '
        Me.MenuLearner.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuLearner1, Me.MenuLearner2, Me.ToolStripSeparator6, Me.MenuLearnerSLT, Me.MenuLearnerLL})
        Me.MenuLearner.Name = "MenuLearner"
        Me.MenuLearner.Size = New System.Drawing.Size(55, 20)
        Me.MenuLearner.Text = "Learner"
        '
        'MenuLearner1
        '
        Me.MenuLearner1.Checked = True
        Me.MenuLearner1.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuLearner1.Name = "MenuLearner1"
        Me.MenuLearner1.Size = New System.Drawing.Size(128, 22)
        Me.MenuLearner1.Text = "第1面"
        '
        'MenuLearner2
        '
        Me.MenuLearner2.Name = "MenuLearner2"
        Me.MenuLearner2.Size = New System.Drawing.Size(128, 22)
        Me.MenuLearner2.Text = "第2面"
        '
        'ToolStripSeparator6
        '
        Me.ToolStripSeparator6.Name = "ToolStripSeparator6"
        Me.ToolStripSeparator6.Size = New System.Drawing.Size(125, 6)
        '
        'MenuLearnerSLT
        '
        Me.MenuLearnerSLT.Checked = True
        Me.MenuLearnerSLT.CheckState = System.Windows.Forms.CheckState.Checked
        Me.MenuLearnerSLT.Name = "MenuLearnerSLT"
        Me.MenuLearnerSLT.Size = New System.Drawing.Size(128, 22)
        Me.MenuLearnerSLT.Text = "SLT(第2面)"
        '
        'MenuLearnerLL
        '
        Me.MenuLearnerLL.Name = "MenuLearnerLL"
        Me.MenuLearnerLL.Size = New System.Drawing.Size(128, 22)
        Me.MenuLearnerLL.Text = "LL(第2面)"
        '
        'MenuClassic
        '
        Me.MenuClassic.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuClassicEngland, Me.MenuClassicManheim, Me.MenuClassicRitu, Me.MenuClassicBihin})
        Me.MenuClassic.Name = "MenuClassic"
        Me.MenuClassic.Size = New System.Drawing.Size(41, 20)
        Me.MenuClassic.Text = "古典"
        '
        'MenuClassicEngland
        '
        Me.MenuClassicEngland.Name = "MenuClassicEngland"
        Me.MenuClassicEngland.Size = New System.Drawing.Size(117, 22)
        Me.MenuClassicEngland.Text = "イギリス"
        '
        'MenuClassicManheim
        '
        Me.MenuClassicManheim.Name = "MenuClassicManheim"
        Me.MenuClassicManheim.Size = New System.Drawing.Size(117, 22)
        Me.MenuClassicManheim.Text = "マンハイム"
        '
        'MenuClassicRitu
        '
        Me.MenuClassicRitu.Name = "MenuClassicRitu"
        Me.MenuClassicRitu.Size = New System.Drawing.Size(117, 22)
        Me.MenuClassicRitu.Text = "リーツ"
        '
        'MenuClassicBihin
        '
        Me.MenuClassicBihin.Name = "MenuClassicBihin"
        Me.MenuClassicBihin.Size = New System.Drawing.Size(117, 22)
        Me.MenuClassicBihin.Text = "ビーヒン"
        '
        'MenuUser
        '
        Me.MenuUser.Name = "MenuUser"
        Me.MenuUser.Size = New System.Drawing.Size(57, 20)
        Me.MenuUser.Text = "ユーザー"
        '
        'MenuOption
        '
        Me.MenuOption.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.MenuOptionAdd, Me.MenuOptionDeleteAll, Me.MenuOptionNotSave, Me.MenuOptionDetail})
        Me.MenuOption.Name = "MenuOption"
        Me.MenuOption.Size = New System.Drawing.Size(41, 20)
        Me.MenuOption.Text = "設定"
        '
        'MenuOptionAdd
        '
        Me.MenuOptionAdd.Name = "MenuOptionAdd"
        Me.MenuOptionAdd.Size = New System.Drawing.Size(201, 22)
        Me.MenuOptionAdd.Text = "追加"
        '
        'MenuOptionDeleteAll
        '
        Me.MenuOptionDeleteAll.Name = "MenuOptionDeleteAll"
        Me.MenuOptionDeleteAll.Size = New System.Drawing.Size(201, 22)
        Me.MenuOptionDeleteAll.Text = "ユーザーメニューの削除"
        '
        'MenuOptionNotSave
        '
        Me.MenuOptionNotSave.Name = "MenuOptionNotSave"
        Me.MenuOptionNotSave.Size = New System.Drawing.Size(201, 22)
        Me.MenuOptionNotSave.Text = "終了時に設定を保存しない"
        '
        'MenuOptionDetail
        '
        Me.MenuOptionDetail.Name = "MenuOptionDetail"
        Me.MenuOptionDetail.Size = New System.Drawing.Size(201, 22)
        Me.MenuOptionDetail.Text = "現在の尺の詳細"
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1024, 466)
        Me.Controls.Add(Me.ToolStripContainer1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.MaximizeBox = False
        Me.MaximumSize = New System.Drawing.Size(1032, 1000)
        Me.MinimumSize = New System.Drawing.Size(1022, 100)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "計算尺 Designer Edition"
        Me.ToolStripContainer1.ContentPanel.ResumeLayout(False)
        Me.ToolStripContainer1.ContentPanel.PerformLayout()
        Me.ToolStripContainer1.TopToolStripPanel.ResumeLayout(False)
        Me.ToolStripContainer1.TopToolStripPanel.PerformLayout()
        Me.ToolStripContainer1.ResumeLayout(False)
        Me.ToolStripContainer1.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        CType(Me.PictureBox12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox11, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel1.ResumeLayout(False)
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents ToolStripContainer1 As System.Windows.Forms.ToolStripContainer
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents MenuResearcher As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngineer As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngineer1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngineer2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents PictureBox7 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox6 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ToolStripSeparator1 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuEngineerPi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngineerRoot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator2 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuEngineerST As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngineerSITI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuUser As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcher1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcher2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcher3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcher4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcher5 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcher6 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator5 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuResearcherPi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcherRoot As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuResearcherST As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcherSITI As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuResearcherSPrimeTPrime As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOption As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptionAdd As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptionDeleteAll As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuOptionNotSave As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuClassic As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuClassicEngland As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuClassicManheim As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuClassicRitu As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuClassicBihin As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents MenuOptionDetail As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Panel1 As System.Windows.Forms.Panel
    Friend WithEvents Panel2 As System.Windows.Forms.Panel
    Friend WithEvents PictureBox12 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox11 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox10 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox9 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox8 As System.Windows.Forms.PictureBox
    Friend WithEvents MenuEngineer122 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngineer122_1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngineer122_2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator4 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuEngineer122_Pi As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuEngineer122_Root As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLearner As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLearner1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLearner2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator6 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents MenuLearnerSLT As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents MenuLearnerLL As System.Windows.Forms.ToolStripMenuItem
End Class
