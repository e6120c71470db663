<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form1

    'Примечание: следующая процедура является обязательной для конструктора форм Windows Forms
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.TabPage5 = New System.Windows.Forms.TabPage()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn4 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Button48 = New System.Windows.Forms.Button()
        Me.Button49 = New System.Windows.Forms.Button()
        Me.Button50 = New System.Windows.Forms.Button()
        Me.Button51 = New System.Windows.Forms.Button()
        Me.Button52 = New System.Windows.Forms.Button()
        Me.Button53 = New System.Windows.Forms.Button()
        Me.Button54 = New System.Windows.Forms.Button()
        Me.Button61 = New System.Windows.Forms.Button()
        Me.Button60 = New System.Windows.Forms.Button()
        Me.Button59 = New System.Windows.Forms.Button()
        Me.Button58 = New System.Windows.Forms.Button()
        Me.Button57 = New System.Windows.Forms.Button()
        Me.Button56 = New System.Windows.Forms.Button()
        Me.Button55 = New System.Windows.Forms.Button()
        Me.Button68 = New System.Windows.Forms.Button()
        Me.Button67 = New System.Windows.Forms.Button()
        Me.Button66 = New System.Windows.Forms.Button()
        Me.Button65 = New System.Windows.Forms.Button()
        Me.Button64 = New System.Windows.Forms.Button()
        Me.Button63 = New System.Windows.Forms.Button()
        Me.Button62 = New System.Windows.Forms.Button()
        Me.Button69 = New System.Windows.Forms.Button()
        Me.Button121 = New System.Windows.Forms.Button()
        Me.Button122 = New System.Windows.Forms.Button()
        Me.Button123 = New System.Windows.Forms.Button()
        Me.Button128 = New System.Windows.Forms.Button()
        Me.Button127 = New System.Windows.Forms.Button()
        Me.Button126 = New System.Windows.Forms.Button()
        Me.Button125 = New System.Windows.Forms.Button()
        Me.Button124 = New System.Windows.Forms.Button()
        Me.Button33 = New System.Windows.Forms.Button()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.Button70 = New System.Windows.Forms.Button()
        Me.Label96 = New System.Windows.Forms.Label()
        Me.DataGridView2 = New System.Windows.Forms.DataGridView()
        Me.Column7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column8 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column9 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column10 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column23 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column24 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column25 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column26 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column27 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column28 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column29 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Column30 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Button93 = New System.Windows.Forms.Button()
        Me.Button92 = New System.Windows.Forms.Button()
        Me.Button91 = New System.Windows.Forms.Button()
        Me.Button90 = New System.Windows.Forms.Button()
        Me.Button89 = New System.Windows.Forms.Button()
        Me.Button88 = New System.Windows.Forms.Button()
        Me.Button87 = New System.Windows.Forms.Button()
        Me.Button86 = New System.Windows.Forms.Button()
        Me.Button85 = New System.Windows.Forms.Button()
        Me.Button84 = New System.Windows.Forms.Button()
        Me.Button83 = New System.Windows.Forms.Button()
        Me.Button82 = New System.Windows.Forms.Button()
        Me.Button81 = New System.Windows.Forms.Button()
        Me.Button80 = New System.Windows.Forms.Button()
        Me.Button79 = New System.Windows.Forms.Button()
        Me.Button78 = New System.Windows.Forms.Button()
        Me.Button77 = New System.Windows.Forms.Button()
        Me.Button76 = New System.Windows.Forms.Button()
        Me.Button75 = New System.Windows.Forms.Button()
        Me.Button74 = New System.Windows.Forms.Button()
        Me.Button73 = New System.Windows.Forms.Button()
        Me.Button72 = New System.Windows.Forms.Button()
        Me.Button94 = New System.Windows.Forms.Button()
        Me.Button95 = New System.Windows.Forms.Button()
        Me.Button96 = New System.Windows.Forms.Button()
        Me.Button97 = New System.Windows.Forms.Button()
        Me.Button98 = New System.Windows.Forms.Button()
        Me.Button99 = New System.Windows.Forms.Button()
        Me.Button100 = New System.Windows.Forms.Button()
        Me.Button101 = New System.Windows.Forms.Button()
        Me.Button129 = New System.Windows.Forms.Button()
        Me.Button47 = New System.Windows.Forms.Button()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button45 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button43 = New System.Windows.Forms.Button()
        Me.Button42 = New System.Windows.Forms.Button()
        Me.Button41 = New System.Windows.Forms.Button()
        Me.Button40 = New System.Windows.Forms.Button()
        Me.Button39 = New System.Windows.Forms.Button()
        Me.Button38 = New System.Windows.Forms.Button()
        Me.Button37 = New System.Windows.Forms.Button()
        Me.Button36 = New System.Windows.Forms.Button()
        Me.Button35 = New System.Windows.Forms.Button()
        Me.Button34 = New System.Windows.Forms.Button()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.Button102 = New System.Windows.Forms.Button()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.Button103 = New System.Windows.Forms.Button()
        Me.TextBox5 = New System.Windows.Forms.TextBox()
        Me.Button104 = New System.Windows.Forms.Button()
        Me.TextBox6 = New System.Windows.Forms.TextBox()
        Me.Button105 = New System.Windows.Forms.Button()
        Me.TextBox7 = New System.Windows.Forms.TextBox()
        Me.Button106 = New System.Windows.Forms.Button()
        Me.TextBox10 = New System.Windows.Forms.TextBox()
        Me.Button107 = New System.Windows.Forms.Button()
        Me.TextBox11 = New System.Windows.Forms.TextBox()
        Me.Button108 = New System.Windows.Forms.Button()
        Me.TextBox12 = New System.Windows.Forms.TextBox()
        Me.Button71 = New System.Windows.Forms.Button()
        Me.Label97 = New System.Windows.Forms.Label()
        Me.ToolStrip1 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton1 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton2 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton3 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton7 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton8 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton9 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton10 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton11 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton12 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton13 = New System.Windows.Forms.ToolStripButton()
        Me.TextBox13 = New System.Windows.Forms.TextBox()
        Me.Button109 = New System.Windows.Forms.Button()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.Label33 = New System.Windows.Forms.Label()
        Me.Label34 = New System.Windows.Forms.Label()
        Me.Label35 = New System.Windows.Forms.Label()
        Me.Label36 = New System.Windows.Forms.Label()
        Me.Label93 = New System.Windows.Forms.Label()
        Me.DataGridView3 = New System.Windows.Forms.DataGridView()
        Me.TextBox20 = New System.Windows.Forms.TextBox()
        Me.Button118 = New System.Windows.Forms.Button()
        Me.TextBox19 = New System.Windows.Forms.TextBox()
        Me.Button117 = New System.Windows.Forms.Button()
        Me.TextBox18 = New System.Windows.Forms.TextBox()
        Me.Button116 = New System.Windows.Forms.Button()
        Me.TextBox17 = New System.Windows.Forms.TextBox()
        Me.Button115 = New System.Windows.Forms.Button()
        Me.TextBox16 = New System.Windows.Forms.TextBox()
        Me.Button114 = New System.Windows.Forms.Button()
        Me.TextBox15 = New System.Windows.Forms.TextBox()
        Me.Button113 = New System.Windows.Forms.Button()
        Me.TextBox14 = New System.Windows.Forms.TextBox()
        Me.Button112 = New System.Windows.Forms.Button()
        Me.ToolStrip2 = New System.Windows.Forms.ToolStrip()
        Me.ToolStripButton4 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton5 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton6 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton14 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton15 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton16 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton17 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton18 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton19 = New System.Windows.Forms.ToolStripButton()
        Me.ToolStripButton20 = New System.Windows.Forms.ToolStripButton()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button110 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.Button30 = New System.Windows.Forms.Button()
        Me.Label37 = New System.Windows.Forms.Label()
        Me.Button31 = New System.Windows.Forms.Button()
        Me.Label38 = New System.Windows.Forms.Label()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Label39 = New System.Windows.Forms.Label()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Label40 = New System.Windows.Forms.Label()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.Label41 = New System.Windows.Forms.Label()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.Label42 = New System.Windows.Forms.Label()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Label43 = New System.Windows.Forms.Label()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.Label44 = New System.Windows.Forms.Label()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.Label45 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.Label46 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.Label47 = New System.Windows.Forms.Label()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Label48 = New System.Windows.Forms.Label()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.Label49 = New System.Windows.Forms.Label()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Label50 = New System.Windows.Forms.Label()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.ToolStrip1.SuspendLayout()
        Me.ToolStrip2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Location = New System.Drawing.Point(3, 3)
        Me.TabControl1.Size = New System.Drawing.Size(994, 650)
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        '
        'TabPage1
        '
        Me.TabPage1.Text = "Теория"
        Me.TabPage1.Controls.Add(Me.PictureBox1)
        '
        'TabPage2
        '
        Me.TabPage2.Text = "Две переменные"
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Controls.Add(Me.Label10)
        Me.TabPage2.Controls.Add(Me.Button48)
        Me.TabPage2.Controls.Add(Me.Button49)
        Me.TabPage2.Controls.Add(Me.Button50)
        Me.TabPage2.Controls.Add(Me.Button51)
        Me.TabPage2.Controls.Add(Me.Button52)
        Me.TabPage2.Controls.Add(Me.Button53)
        Me.TabPage2.Controls.Add(Me.Button54)
        Me.TabPage2.Controls.Add(Me.Button61)
        Me.TabPage2.Controls.Add(Me.Button60)
        Me.TabPage2.Controls.Add(Me.Button59)
        Me.TabPage2.Controls.Add(Me.Button58)
        Me.TabPage2.Controls.Add(Me.Button57)
        Me.TabPage2.Controls.Add(Me.Button56)
        Me.TabPage2.Controls.Add(Me.Button55)
        Me.TabPage2.Controls.Add(Me.Button68)
        Me.TabPage2.Controls.Add(Me.Button67)
        Me.TabPage2.Controls.Add(Me.Button66)
        Me.TabPage2.Controls.Add(Me.Button65)
        Me.TabPage2.Controls.Add(Me.Button64)
        Me.TabPage2.Controls.Add(Me.Button63)
        Me.TabPage2.Controls.Add(Me.Button62)
        Me.TabPage2.Controls.Add(Me.Button69)
        Me.TabPage2.Controls.Add(Me.Button121)
        Me.TabPage2.Controls.Add(Me.Button122)
        Me.TabPage2.Controls.Add(Me.Button123)
        Me.TabPage2.Controls.Add(Me.Button128)
        Me.TabPage2.Controls.Add(Me.Button127)
        Me.TabPage2.Controls.Add(Me.Button126)
        Me.TabPage2.Controls.Add(Me.Button125)
        Me.TabPage2.Controls.Add(Me.Button124)
        Me.TabPage2.Controls.Add(Me.Button33)
        Me.TabPage2.Controls.Add(Me.Button17)
        Me.TabPage2.Controls.Add(Me.Button16)
        Me.TabPage2.Controls.Add(Me.Button15)
        Me.TabPage2.Controls.Add(Me.Button14)
        Me.TabPage2.Controls.Add(Me.Button70)
        Me.TabPage2.Controls.Add(Me.Label96)
        '
        'TabPage3
        '
        Me.TabPage3.Text = "Три переменные"
        Me.TabPage3.Controls.Add(Me.DataGridView2)
        Me.TabPage3.Controls.Add(Me.Label13)
        Me.TabPage3.Controls.Add(Me.Button93)
        Me.TabPage3.Controls.Add(Me.Button92)
        Me.TabPage3.Controls.Add(Me.Button91)
        Me.TabPage3.Controls.Add(Me.Button90)
        Me.TabPage3.Controls.Add(Me.Button89)
        Me.TabPage3.Controls.Add(Me.Button88)
        Me.TabPage3.Controls.Add(Me.Button87)
        Me.TabPage3.Controls.Add(Me.Button86)
        Me.TabPage3.Controls.Add(Me.Button85)
        Me.TabPage3.Controls.Add(Me.Button84)
        Me.TabPage3.Controls.Add(Me.Button83)
        Me.TabPage3.Controls.Add(Me.Button82)
        Me.TabPage3.Controls.Add(Me.Button81)
        Me.TabPage3.Controls.Add(Me.Button80)
        Me.TabPage3.Controls.Add(Me.Button79)
        Me.TabPage3.Controls.Add(Me.Button78)
        Me.TabPage3.Controls.Add(Me.Button77)
        Me.TabPage3.Controls.Add(Me.Button76)
        Me.TabPage3.Controls.Add(Me.Button75)
        Me.TabPage3.Controls.Add(Me.Button74)
        Me.TabPage3.Controls.Add(Me.Button73)
        Me.TabPage3.Controls.Add(Me.Button72)
        Me.TabPage3.Controls.Add(Me.Button94)
        Me.TabPage3.Controls.Add(Me.Button95)
        Me.TabPage3.Controls.Add(Me.Button96)
        Me.TabPage3.Controls.Add(Me.Button97)
        Me.TabPage3.Controls.Add(Me.Button98)
        Me.TabPage3.Controls.Add(Me.Button99)
        Me.TabPage3.Controls.Add(Me.Button100)
        Me.TabPage3.Controls.Add(Me.Button101)
        Me.TabPage3.Controls.Add(Me.Button129)
        Me.TabPage3.Controls.Add(Me.Button47)
        Me.TabPage3.Controls.Add(Me.Button46)
        Me.TabPage3.Controls.Add(Me.Button45)
        Me.TabPage3.Controls.Add(Me.Button44)
        Me.TabPage3.Controls.Add(Me.Button43)
        Me.TabPage3.Controls.Add(Me.Button42)
        Me.TabPage3.Controls.Add(Me.Button41)
        Me.TabPage3.Controls.Add(Me.Button40)
        Me.TabPage3.Controls.Add(Me.Button39)
        Me.TabPage3.Controls.Add(Me.Button38)
        Me.TabPage3.Controls.Add(Me.Button37)
        Me.TabPage3.Controls.Add(Me.Button36)
        Me.TabPage3.Controls.Add(Me.Button35)
        Me.TabPage3.Controls.Add(Me.Button34)
        Me.TabPage3.Controls.Add(Me.TextBox1)
        Me.TabPage3.Controls.Add(Me.Button102)
        Me.TabPage3.Controls.Add(Me.TextBox4)
        Me.TabPage3.Controls.Add(Me.Button103)
        Me.TabPage3.Controls.Add(Me.TextBox5)
        Me.TabPage3.Controls.Add(Me.Button104)
        Me.TabPage3.Controls.Add(Me.TextBox6)
        Me.TabPage3.Controls.Add(Me.Button105)
        Me.TabPage3.Controls.Add(Me.TextBox7)
        Me.TabPage3.Controls.Add(Me.Button106)
        Me.TabPage3.Controls.Add(Me.TextBox10)
        Me.TabPage3.Controls.Add(Me.Button107)
        Me.TabPage3.Controls.Add(Me.TextBox11)
        Me.TabPage3.Controls.Add(Me.Button108)
        Me.TabPage3.Controls.Add(Me.TextBox12)
        Me.TabPage3.Controls.Add(Me.Button71)
        Me.TabPage3.Controls.Add(Me.Label97)
        '
        'TabPage4
        '
        Me.TabPage4.Text = "Построение таблиц"
        Me.TabPage4.Controls.Add(Me.ToolStrip1)
        Me.TabPage4.Controls.Add(Me.TextBox13)
        Me.TabPage4.Controls.Add(Me.Button109)
        Me.TabPage4.Controls.Add(Me.Label31)
        Me.TabPage4.Controls.Add(Me.Label32)
        Me.TabPage4.Controls.Add(Me.Label33)
        Me.TabPage4.Controls.Add(Me.Label34)
        Me.TabPage4.Controls.Add(Me.Label35)
        Me.TabPage4.Controls.Add(Me.Label36)
        Me.TabPage4.Controls.Add(Me.Label93)
        Me.TabPage4.Controls.Add(Me.DataGridView3)
        Me.TabPage4.Controls.Add(Me.TextBox20)
        Me.TabPage4.Controls.Add(Me.Button118)
        Me.TabPage4.Controls.Add(Me.TextBox19)
        Me.TabPage4.Controls.Add(Me.Button117)
        Me.TabPage4.Controls.Add(Me.TextBox18)
        Me.TabPage4.Controls.Add(Me.Button116)
        Me.TabPage4.Controls.Add(Me.TextBox17)
        Me.TabPage4.Controls.Add(Me.Button115)
        Me.TabPage4.Controls.Add(Me.TextBox16)
        Me.TabPage4.Controls.Add(Me.Button114)
        Me.TabPage4.Controls.Add(Me.TextBox15)
        Me.TabPage4.Controls.Add(Me.Button113)
        Me.TabPage4.Controls.Add(Me.TextBox14)
        Me.TabPage4.Controls.Add(Me.Button112)
        '
        'TabPage5
        '
        Me.TabPage5.Text = "Упрощение"
        Me.TabPage5.Controls.Add(Me.ToolStrip2)
        Me.TabPage5.Controls.Add(Me.Button8)
        Me.TabPage5.Controls.Add(Me.TextBox2)
        Me.TabPage5.Controls.Add(Me.Button9)
        Me.TabPage5.Controls.Add(Me.Button110)
        Me.TabPage5.Controls.Add(Me.TextBox3)
        Me.TabPage5.Controls.Add(Me.Button1)
        Me.TabPage5.Controls.Add(Me.Button2)
        Me.TabPage5.Controls.Add(Me.Button3)
        Me.TabPage5.Controls.Add(Me.Button4)
        Me.TabPage5.Controls.Add(Me.Button5)
        Me.TabPage5.Controls.Add(Me.Button6)
        Me.TabPage5.Controls.Add(Me.Button7)
        Me.TabPage5.Controls.Add(Me.Button10)
        Me.TabPage5.Controls.Add(Me.Button11)
        Me.TabPage5.Controls.Add(Me.Button12)
        Me.TabPage5.Controls.Add(Me.Button30)
        Me.TabPage5.Controls.Add(Me.Label37)
        Me.TabPage5.Controls.Add(Me.Button31)
        Me.TabPage5.Controls.Add(Me.Label38)
        Me.TabPage5.Controls.Add(Me.Button32)
        Me.TabPage5.Controls.Add(Me.Label39)
        Me.TabPage5.Controls.Add(Me.Button28)
        Me.TabPage5.Controls.Add(Me.Label40)
        Me.TabPage5.Controls.Add(Me.Button29)
        Me.TabPage5.Controls.Add(Me.Label41)
        Me.TabPage5.Controls.Add(Me.Button27)
        Me.TabPage5.Controls.Add(Me.Label42)
        Me.TabPage5.Controls.Add(Me.Button26)
        Me.TabPage5.Controls.Add(Me.Label43)
        Me.TabPage5.Controls.Add(Me.Button25)
        Me.TabPage5.Controls.Add(Me.Label44)
        Me.TabPage5.Controls.Add(Me.Button24)
        Me.TabPage5.Controls.Add(Me.Label45)
        Me.TabPage5.Controls.Add(Me.Button23)
        Me.TabPage5.Controls.Add(Me.Label46)
        Me.TabPage5.Controls.Add(Me.Button22)
        Me.TabPage5.Controls.Add(Me.Label47)
        Me.TabPage5.Controls.Add(Me.Button21)
        Me.TabPage5.Controls.Add(Me.Label48)
        Me.TabPage5.Controls.Add(Me.Button20)
        Me.TabPage5.Controls.Add(Me.Label49)
        Me.TabPage5.Controls.Add(Me.Button19)
        Me.TabPage5.Controls.Add(Me.Label50)
        Me.TabPage5.Controls.Add(Me.Button18)
        Me.TabPage5.Controls.Add(Me.Label51)
        '
        'PictureBox1
        '
        Me.PictureBox1.Location = New System.Drawing.Point(6, 6)
        Me.PictureBox1.Size = New System.Drawing.Size(970, 610)
        Me.PictureBox1.Image = Global.основные_законы_алгебры.My.Resources.Resources.основные_законы_алгебры
        '
        'DataGridView1
        '
        Me.DataGridView1.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView1.Size = New System.Drawing.Size(660, 140)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn3, Me.DataGridViewTextBoxColumn4, Me.DataGridViewTextBoxColumn5, Me.DataGridViewTextBoxColumn6})
        '
        'Label10
        '
        Me.Label10.Location = New System.Drawing.Point(6, 155)
        Me.Label10.AutoSize = True
        '
        'Button48
        '
        Me.Button48.Location = New System.Drawing.Point(6, 180)
        Me.Button48.Size = New System.Drawing.Size(42, 28)
        Me.Button48.Text = "1"
        '
        'Button49
        '
        Me.Button49.Location = New System.Drawing.Point(52, 180)
        Me.Button49.Size = New System.Drawing.Size(42, 28)
        Me.Button49.Text = "2"
        '
        'Button50
        '
        Me.Button50.Location = New System.Drawing.Point(98, 180)
        Me.Button50.Size = New System.Drawing.Size(42, 28)
        Me.Button50.Text = "3"
        '
        'Button51
        '
        Me.Button51.Location = New System.Drawing.Point(144, 180)
        Me.Button51.Size = New System.Drawing.Size(42, 28)
        Me.Button51.Text = "4"
        '
        'Button52
        '
        Me.Button52.Location = New System.Drawing.Point(190, 180)
        Me.Button52.Size = New System.Drawing.Size(42, 28)
        Me.Button52.Text = "5"
        '
        'Button53
        '
        Me.Button53.Location = New System.Drawing.Point(236, 180)
        Me.Button53.Size = New System.Drawing.Size(42, 28)
        Me.Button53.Text = "6"
        '
        'Button54
        '
        Me.Button54.Location = New System.Drawing.Point(282, 180)
        Me.Button54.Size = New System.Drawing.Size(42, 28)
        Me.Button54.Text = "7"
        '
        'Button61
        '
        Me.Button61.Location = New System.Drawing.Point(328, 180)
        Me.Button61.Size = New System.Drawing.Size(42, 28)
        Me.Button61.Text = "8"
        '
        'Button60
        '
        Me.Button60.Location = New System.Drawing.Point(374, 180)
        Me.Button60.Size = New System.Drawing.Size(42, 28)
        Me.Button60.Text = "9"
        '
        'Button59
        '
        Me.Button59.Location = New System.Drawing.Point(420, 180)
        Me.Button59.Size = New System.Drawing.Size(42, 28)
        Me.Button59.Text = "10"
        '
        'Button58
        '
        Me.Button58.Location = New System.Drawing.Point(466, 180)
        Me.Button58.Size = New System.Drawing.Size(42, 28)
        Me.Button58.Text = "11"
        '
        'Button57
        '
        Me.Button57.Location = New System.Drawing.Point(512, 180)
        Me.Button57.Size = New System.Drawing.Size(42, 28)
        Me.Button57.Text = "12"
        '
        'Button56
        '
        Me.Button56.Location = New System.Drawing.Point(6, 212)
        Me.Button56.Size = New System.Drawing.Size(42, 28)
        Me.Button56.Text = "13"
        '
        'Button55
        '
        Me.Button55.Location = New System.Drawing.Point(52, 212)
        Me.Button55.Size = New System.Drawing.Size(42, 28)
        Me.Button55.Text = "14"
        '
        'Button68
        '
        Me.Button68.Location = New System.Drawing.Point(98, 212)
        Me.Button68.Size = New System.Drawing.Size(42, 28)
        Me.Button68.Text = "15"
        '
        'Button67
        '
        Me.Button67.Location = New System.Drawing.Point(144, 212)
        Me.Button67.Size = New System.Drawing.Size(42, 28)
        Me.Button67.Text = "16"
        '
        'Button66
        '
        Me.Button66.Location = New System.Drawing.Point(190, 212)
        Me.Button66.Size = New System.Drawing.Size(42, 28)
        Me.Button66.Text = "17"
        '
        'Button65
        '
        Me.Button65.Location = New System.Drawing.Point(236, 212)
        Me.Button65.Size = New System.Drawing.Size(42, 28)
        Me.Button65.Text = "18"
        '
        'Button64
        '
        Me.Button64.Location = New System.Drawing.Point(282, 212)
        Me.Button64.Size = New System.Drawing.Size(42, 28)
        Me.Button64.Text = "19"
        '
        'Button63
        '
        Me.Button63.Location = New System.Drawing.Point(328, 212)
        Me.Button63.Size = New System.Drawing.Size(42, 28)
        Me.Button63.Text = "20"
        '
        'Button62
        '
        Me.Button62.Location = New System.Drawing.Point(374, 212)
        Me.Button62.Size = New System.Drawing.Size(42, 28)
        Me.Button62.Text = "21"
        '
        'Button69
        '
        Me.Button69.Location = New System.Drawing.Point(420, 212)
        Me.Button69.Size = New System.Drawing.Size(42, 28)
        Me.Button69.Text = "22"
        '
        'Button121
        '
        Me.Button121.Location = New System.Drawing.Point(466, 212)
        Me.Button121.Size = New System.Drawing.Size(42, 28)
        Me.Button121.Text = "23"
        '
        'Button122
        '
        Me.Button122.Location = New System.Drawing.Point(512, 212)
        Me.Button122.Size = New System.Drawing.Size(42, 28)
        Me.Button122.Text = "24"
        '
        'Button123
        '
        Me.Button123.Location = New System.Drawing.Point(6, 244)
        Me.Button123.Size = New System.Drawing.Size(42, 28)
        Me.Button123.Text = "25"
        '
        'Button128
        '
        Me.Button128.Location = New System.Drawing.Point(52, 244)
        Me.Button128.Size = New System.Drawing.Size(42, 28)
        Me.Button128.Text = "26"
        '
        'Button127
        '
        Me.Button127.Location = New System.Drawing.Point(98, 244)
        Me.Button127.Size = New System.Drawing.Size(42, 28)
        Me.Button127.Text = "27"
        '
        'Button126
        '
        Me.Button126.Location = New System.Drawing.Point(144, 244)
        Me.Button126.Size = New System.Drawing.Size(42, 28)
        Me.Button126.Text = "28"
        '
        'Button125
        '
        Me.Button125.Location = New System.Drawing.Point(190, 244)
        Me.Button125.Size = New System.Drawing.Size(42, 28)
        Me.Button125.Text = "29"
        '
        'Button124
        '
        Me.Button124.Location = New System.Drawing.Point(236, 244)
        Me.Button124.Size = New System.Drawing.Size(42, 28)
        Me.Button124.Text = "30"
        '
        'Button33
        '
        Me.Button33.Location = New System.Drawing.Point(282, 244)
        Me.Button33.Size = New System.Drawing.Size(42, 28)
        Me.Button33.Text = "31"
        '
        'Button17
        '
        Me.Button17.Location = New System.Drawing.Point(328, 244)
        Me.Button17.Size = New System.Drawing.Size(42, 28)
        Me.Button17.Text = "32"
        '
        'Button16
        '
        Me.Button16.Location = New System.Drawing.Point(374, 244)
        Me.Button16.Size = New System.Drawing.Size(42, 28)
        Me.Button16.Text = "33"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(420, 244)
        Me.Button15.Size = New System.Drawing.Size(42, 28)
        Me.Button15.Text = "34"
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(466, 244)
        Me.Button14.Size = New System.Drawing.Size(42, 28)
        Me.Button14.Text = "35"
        '
        'Button70
        '
        Me.Button70.Location = New System.Drawing.Point(680, 6)
        Me.Button70.Size = New System.Drawing.Size(100, 28)
        Me.Button70.Text = "Проверить"
        '
        'Label96
        '
        Me.Label96.Location = New System.Drawing.Point(6, 290)
        Me.Label96.AutoSize = True
        Me.Label96.Text = "⊕ — сложение по модулю 2, | — штрих Шеффера, ↓ — стрелка Пирса"
        '
        'DataGridView2
        '
        Me.DataGridView2.Location = New System.Drawing.Point(6, 6)
        Me.DataGridView2.Size = New System.Drawing.Size(970, 230)
        Me.DataGridView2.AllowUserToAddRows = False
        Me.DataGridView2.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column7, Me.Column8, Me.Column9, Me.Column10, Me.Column23, Me.Column24, Me.Column25, Me.Column26, Me.Column27, Me.Column28, Me.Column29, Me.Column30})
        '
        'Label13
        '
        Me.Label13.Location = New System.Drawing.Point(6, 245)
        Me.Label13.AutoSize = True
        '
        'Button93
        '
        Me.Button93.Location = New System.Drawing.Point(6, 270)
        Me.Button93.Size = New System.Drawing.Size(42, 28)
        Me.Button93.Text = "1"
        '
        'Button92
        '
        Me.Button92.Location = New System.Drawing.Point(52, 270)
        Me.Button92.Size = New System.Drawing.Size(42, 28)
        Me.Button92.Text = "2"
        '
        'Button91
        '
        Me.Button91.Location = New System.Drawing.Point(98, 270)
        Me.Button91.Size = New System.Drawing.Size(42, 28)
        Me.Button91.Text = "3"
        '
        'Button90
        '
        Me.Button90.Location = New System.Drawing.Point(144, 270)
        Me.Button90.Size = New System.Drawing.Size(42, 28)
        Me.Button90.Text = "4"
        '
        'Button89
        '
        Me.Button89.Location = New System.Drawing.Point(190, 270)
        Me.Button89.Size = New System.Drawing.Size(42, 28)
        Me.Button89.Text = "5"
        '
        'Button88
        '
        Me.Button88.Location = New System.Drawing.Point(236, 270)
        Me.Button88.Size = New System.Drawing.Size(42, 28)
        Me.Button88.Text = "6"
        '
        'Button87
        '
        Me.Button87.Location = New System.Drawing.Point(282, 270)
        Me.Button87.Size = New System.Drawing.Size(42, 28)
        Me.Button87.Text = "7"
        '
        'Button86
        '
        Me.Button86.Location = New System.Drawing.Point(328, 270)
        Me.Button86.Size = New System.Drawing.Size(42, 28)
        Me.Button86.Text = "8"
        '
        'Button85
        '
        Me.Button85.Location = New System.Drawing.Point(374, 270)
        Me.Button85.Size = New System.Drawing.Size(42, 28)
        Me.Button85.Text = "9"
        '
        'Button84
        '
        Me.Button84.Location = New System.Drawing.Point(420, 270)
        Me.Button84.Size = New System.Drawing.Size(42, 28)
        Me.Button84.Text = "10"
        '
        'Button83
        '
        Me.Button83.Location = New System.Drawing.Point(466, 270)
        Me.Button83.Size = New System.Drawing.Size(42, 28)
        Me.Button83.Text = "11"
        '
        'Button82
        '
        Me.Button82.Location = New System.Drawing.Point(512, 270)
        Me.Button82.Size = New System.Drawing.Size(42, 28)
        Me.Button82.Text = "12"
        '
        'Button81
        '
        Me.Button81.Location = New System.Drawing.Point(558, 270)
        Me.Button81.Size = New System.Drawing.Size(42, 28)
        Me.Button81.Text = "13"
        '
        'Button80
        '
        Me.Button80.Location = New System.Drawing.Point(604, 270)
        Me.Button80.Size = New System.Drawing.Size(42, 28)
        Me.Button80.Text = "14"
        '
        'Button79
        '
        Me.Button79.Location = New System.Drawing.Point(650, 270)
        Me.Button79.Size = New System.Drawing.Size(42, 28)
        Me.Button79.Text = "15"
        '
        'Button78
        '
        Me.Button78.Location = New System.Drawing.Point(6, 302)
        Me.Button78.Size = New System.Drawing.Size(42, 28)
        Me.Button78.Text = "16"
        '
        'Button77
        '
        Me.Button77.Location = New System.Drawing.Point(52, 302)
        Me.Button77.Size = New System.Drawing.Size(42, 28)
        Me.Button77.Text = "17"
        '
        'Button76
        '
        Me.Button76.Location = New System.Drawing.Point(98, 302)
        Me.Button76.Size = New System.Drawing.Size(42, 28)
        Me.Button76.Text = "18"
        '
        'Button75
        '
        Me.Button75.Location = New System.Drawing.Point(144, 302)
        Me.Button75.Size = New System.Drawing.Size(42, 28)
        Me.Button75.Text = "19"
        '
        'Button74
        '
        Me.Button74.Location = New System.Drawing.Point(190, 302)
        Me.Button74.Size = New System.Drawing.Size(42, 28)
        Me.Button74.Text = "20"
        '
        'Button73
        '
        Me.Button73.Location = New System.Drawing.Point(236, 302)
        Me.Button73.Size = New System.Drawing.Size(42, 28)
        Me.Button73.Text = "21"
        '
        'Button72
        '
        Me.Button72.Location = New System.Drawing.Point(282, 302)
        Me.Button72.Size = New System.Drawing.Size(42, 28)
        Me.Button72.Text = "22"
        '
        'Button94
        '
        Me.Button94.Location = New System.Drawing.Point(328, 302)
        Me.Button94.Size = New System.Drawing.Size(42, 28)
        Me.Button94.Text = "23"
        '
        'Button95
        '
        Me.Button95.Location = New System.Drawing.Point(374, 302)
        Me.Button95.Size = New System.Drawing.Size(42, 28)
        Me.Button95.Text = "24"
        '
        'Button96
        '
        Me.Button96.Location = New System.Drawing.Point(420, 302)
        Me.Button96.Size = New System.Drawing.Size(42, 28)
        Me.Button96.Text = "25"
        '
        'Button97
        '
        Me.Button97.Location = New System.Drawing.Point(466, 302)
        Me.Button97.Size = New System.Drawing.Size(42, 28)
        Me.Button97.Text = "26"
        '
        'Button98
        '
        Me.Button98.Location = New System.Drawing.Point(512, 302)
        Me.Button98.Size = New System.Drawing.Size(42, 28)
        Me.Button98.Text = "27"
        '
        'Button99
        '
        Me.Button99.Location = New System.Drawing.Point(558, 302)
        Me.Button99.Size = New System.Drawing.Size(42, 28)
        Me.Button99.Text = "28"
        '
        'Button100
        '
        Me.Button100.Location = New System.Drawing.Point(604, 302)
        Me.Button100.Size = New System.Drawing.Size(42, 28)
        Me.Button100.Text = "29"
        '
        'Button101
        '
        Me.Button101.Location = New System.Drawing.Point(650, 302)
        Me.Button101.Size = New System.Drawing.Size(42, 28)
        Me.Button101.Text = "30"
        '
        'Button129
        '
        Me.Button129.Location = New System.Drawing.Point(6, 334)
        Me.Button129.Size = New System.Drawing.Size(42, 28)
        Me.Button129.Text = "31"
        '
        'Button47
        '
        Me.Button47.Location = New System.Drawing.Point(52, 334)
        Me.Button47.Size = New System.Drawing.Size(42, 28)
        Me.Button47.Text = "32"
        '
        'Button46
        '
        Me.Button46.Location = New System.Drawing.Point(98, 334)
        Me.Button46.Size = New System.Drawing.Size(42, 28)
        Me.Button46.Text = "33"
        '
        'Button45
        '
        Me.Button45.Location = New System.Drawing.Point(144, 334)
        Me.Button45.Size = New System.Drawing.Size(42, 28)
        Me.Button45.Text = "34"
        '
        'Button44
        '
        Me.Button44.Location = New System.Drawing.Point(190, 334)
        Me.Button44.Size = New System.Drawing.Size(42, 28)
        Me.Button44.Text = "35"
        '
        'Button43
        '
        Me.Button43.Location = New System.Drawing.Point(236, 334)
        Me.Button43.Size = New System.Drawing.Size(42, 28)
        Me.Button43.Text = "36"
        '
        'Button42
        '
        Me.Button42.Location = New System.Drawing.Point(282, 334)
        Me.Button42.Size = New System.Drawing.Size(42, 28)
        Me.Button42.Text = "37"
        '
        'Button41
        '
        Me.Button41.Location = New System.Drawing.Point(328, 334)
        Me.Button41.Size = New System.Drawing.Size(42, 28)
        Me.Button41.Text = "38"
        '
        'Button40
        '
        Me.Button40.Location = New System.Drawing.Point(374, 334)
        Me.Button40.Size = New System.Drawing.Size(42, 28)
        Me.Button40.Text = "39"
        '
        'Button39
        '
        Me.Button39.Location = New System.Drawing.Point(420, 334)
        Me.Button39.Size = New System.Drawing.Size(42, 28)
        Me.Button39.Text = "40"
        '
        'Button38
        '
        Me.Button38.Location = New System.Drawing.Point(466, 334)
        Me.Button38.Size = New System.Drawing.Size(42, 28)
        Me.Button38.Text = "41"
        '
        'Button37
        '
        Me.Button37.Location = New System.Drawing.Point(512, 334)
        Me.Button37.Size = New System.Drawing.Size(42, 28)
        Me.Button37.Text = "42"
        '
        'Button36
        '
        Me.Button36.Location = New System.Drawing.Point(558, 334)
        Me.Button36.Size = New System.Drawing.Size(42, 28)
        Me.Button36.Text = "43"
        '
        'Button35
        '
        Me.Button35.Location = New System.Drawing.Point(604, 334)
        Me.Button35.Size = New System.Drawing.Size(42, 28)
        Me.Button35.Text = "44"
        '
        'Button34
        '
        Me.Button34.Location = New System.Drawing.Point(650, 334)
        Me.Button34.Size = New System.Drawing.Size(42, 28)
        Me.Button34.Text = "45"
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(6, 380)
        Me.TextBox1.Size = New System.Drawing.Size(120, 20)
        '
        'Button102
        '
        Me.Button102.Location = New System.Drawing.Point(132, 378)
        Me.Button102.Size = New System.Drawing.Size(100, 24)
        Me.Button102.Text = "Столбец 4"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(246, 380)
        Me.TextBox4.Size = New System.Drawing.Size(120, 20)
        '
        'Button103
        '
        Me.Button103.Location = New System.Drawing.Point(372, 378)
        Me.Button103.Size = New System.Drawing.Size(100, 24)
        Me.Button103.Text = "Столбец 5"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(486, 380)
        Me.TextBox5.Size = New System.Drawing.Size(120, 20)
        '
        'Button104
        '
        Me.Button104.Location = New System.Drawing.Point(612, 378)
        Me.Button104.Size = New System.Drawing.Size(100, 24)
        Me.Button104.Text = "Столбец 6"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(726, 380)
        Me.TextBox6.Size = New System.Drawing.Size(120, 20)
        '
        'Button105
        '
        Me.Button105.Location = New System.Drawing.Point(852, 378)
        Me.Button105.Size = New System.Drawing.Size(100, 24)
        Me.Button105.Text = "Столбец 7"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(6, 410)
        Me.TextBox7.Size = New System.Drawing.Size(120, 20)
        '
        'Button106
        '
        Me.Button106.Location = New System.Drawing.Point(132, 408)
        Me.Button106.Size = New System.Drawing.Size(100, 24)
        Me.Button106.Text = "Столбец 8"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(246, 410)
        Me.TextBox10.Size = New System.Drawing.Size(120, 20)
        '
        'Button107
        '
        Me.Button107.Location = New System.Drawing.Point(372, 408)
        Me.Button107.Size = New System.Drawing.Size(100, 24)
        Me.Button107.Text = "Столбец 9"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(486, 410)
        Me.TextBox11.Size = New System.Drawing.Size(120, 20)
        '
        'Button108
        '
        Me.Button108.Location = New System.Drawing.Point(612, 408)
        Me.Button108.Size = New System.Drawing.Size(100, 24)
        Me.Button108.Text = "Столбец 10"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(6, 450)
        Me.TextBox12.Size = New System.Drawing.Size(60, 20)
        '
        'Button71
        '
        Me.Button71.Location = New System.Drawing.Point(72, 448)
        Me.Button71.Size = New System.Drawing.Size(100, 24)
        Me.Button71.Text = "Проверить"
        '
        'Label97
        '
        Me.Label97.Location = New System.Drawing.Point(6, 485)
        Me.Label97.AutoSize = True
        Me.Label97.Text = "⊕ — сложение по модулю 2, | — штрих Шеффера, ↓ — стрелка Пирса"
        '
        'ToolStrip1
        '
        Me.ToolStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton1, Me.ToolStripButton2, Me.ToolStripButton3, Me.ToolStripButton7, Me.ToolStripButton8, Me.ToolStripButton9, Me.ToolStripButton10, Me.ToolStripButton11, Me.ToolStripButton12, Me.ToolStripButton13})
        '
        'ToolStripButton1
        '
        Me.ToolStripButton1.Text = "A"
        '
        'ToolStripButton2
        '
        Me.ToolStripButton2.Text = "B"
        '
        'ToolStripButton3
        '
        Me.ToolStripButton3.Text = "C"
        '
        'ToolStripButton7
        '
        Me.ToolStripButton7.Text = "("
        '
        'ToolStripButton8
        '
        Me.ToolStripButton8.Text = ")"
        '
        'ToolStripButton9
        '
        Me.ToolStripButton9.Text = "-"
        '
        'ToolStripButton10
        '
        Me.ToolStripButton10.Text = "^"
        '
        'ToolStripButton11
        '
        Me.ToolStripButton11.Text = "v"
        '
        'ToolStripButton12
        '
        Me.ToolStripButton12.Text = ">"
        '
        'ToolStripButton13
        '
        Me.ToolStripButton13.Text = "="
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(6, 32)
        Me.TextBox13.Size = New System.Drawing.Size(400, 20)
        '
        'Button109
        '
        Me.Button109.Location = New System.Drawing.Point(412, 30)
        Me.Button109.Size = New System.Drawing.Size(100, 24)
        Me.Button109.Text = "Построить"
        '
        'Label31
        '
        Me.Label31.Location = New System.Drawing.Point(6, 62)
        Me.Label31.AutoSize = True
        '
        'Label32
        '
        Me.Label32.Location = New System.Drawing.Point(6, 82)
        Me.Label32.AutoSize = True
        '
        'Label33
        '
        Me.Label33.Location = New System.Drawing.Point(6, 102)
        Me.Label33.AutoSize = True
        '
        'Label34
        '
        Me.Label34.Location = New System.Drawing.Point(6, 122)
        Me.Label34.AutoSize = True
        '
        'Label35
        '
        Me.Label35.Location = New System.Drawing.Point(326, 62)
        Me.Label35.AutoSize = True
        '
        'Label36
        '
        Me.Label36.Location = New System.Drawing.Point(326, 82)
        Me.Label36.AutoSize = True
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(326, 102)
        Me.Label93.AutoSize = True
        '
        'DataGridView3
        '
        Me.DataGridView3.Location = New System.Drawing.Point(6, 150)
        Me.DataGridView3.Size = New System.Drawing.Size(970, 280)
        Me.DataGridView3.AllowUserToAddRows = False
        Me.DataGridView3.ColumnCount = 21
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(6, 440)
        Me.TextBox20.Size = New System.Drawing.Size(120, 20)
        '
        'Button118
        '
        Me.Button118.Location = New System.Drawing.Point(132, 438)
        Me.Button118.Size = New System.Drawing.Size(110, 24)
        Me.Button118.Text = "Переименовать"
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(246, 440)
        Me.TextBox19.Size = New System.Drawing.Size(120, 20)
        '
        'Button117
        '
        Me.Button117.Location = New System.Drawing.Point(372, 438)
        Me.Button117.Size = New System.Drawing.Size(110, 24)
        Me.Button117.Text = "Переименовать"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(486, 440)
        Me.TextBox18.Size = New System.Drawing.Size(120, 20)
        '
        'Button116
        '
        Me.Button116.Location = New System.Drawing.Point(612, 438)
        Me.Button116.Size = New System.Drawing.Size(110, 24)
        Me.Button116.Text = "Переименовать"
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(726, 440)
        Me.TextBox17.Size = New System.Drawing.Size(120, 20)
        '
        'Button115
        '
        Me.Button115.Location = New System.Drawing.Point(852, 438)
        Me.Button115.Size = New System.Drawing.Size(110, 24)
        Me.Button115.Text = "Переименовать"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(6, 470)
        Me.TextBox16.Size = New System.Drawing.Size(120, 20)
        '
        'Button114
        '
        Me.Button114.Location = New System.Drawing.Point(132, 468)
        Me.Button114.Size = New System.Drawing.Size(110, 24)
        Me.Button114.Text = "Переименовать"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(246, 470)
        Me.TextBox15.Size = New System.Drawing.Size(120, 20)
        '
        'Button113
        '
        Me.Button113.Location = New System.Drawing.Point(372, 468)
        Me.Button113.Size = New System.Drawing.Size(110, 24)
        Me.Button113.Text = "Переименовать"
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(486, 470)
        Me.TextBox14.Size = New System.Drawing.Size(120, 20)
        '
        'Button112
        '
        Me.Button112.Location = New System.Drawing.Point(612, 468)
        Me.Button112.Size = New System.Drawing.Size(110, 24)
        Me.Button112.Text = "Переименовать"
        '
        'ToolStrip2
        '
        Me.ToolStrip2.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripButton4, Me.ToolStripButton5, Me.ToolStripButton6, Me.ToolStripButton14, Me.ToolStripButton15, Me.ToolStripButton16, Me.ToolStripButton17, Me.ToolStripButton18, Me.ToolStripButton19, Me.ToolStripButton20})
        '
        'ToolStripButton4
        '
        Me.ToolStripButton4.Text = "A"
        '
        'ToolStripButton5
        '
        Me.ToolStripButton5.Text = "B"
        '
        'ToolStripButton6
        '
        Me.ToolStripButton6.Text = "C"
        '
        'ToolStripButton14
        '
        Me.ToolStripButton14.Text = "("
        '
        'ToolStripButton15
        '
        Me.ToolStripButton15.Text = ")"
        '
        'ToolStripButton16
        '
        Me.ToolStripButton16.Text = "-"
        '
        'ToolStripButton17
        '
        Me.ToolStripButton17.Text = "^"
        '
        'ToolStripButton18
        '
        Me.ToolStripButton18.Text = "v"
        '
        'ToolStripButton19
        '
        Me.ToolStripButton19.Text = "0"
        '
        'ToolStripButton20
        '
        Me.ToolStripButton20.Text = "1"
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(6, 32)
        Me.Button8.Size = New System.Drawing.Size(400, 28)
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(6, 68)
        Me.TextBox2.Size = New System.Drawing.Size(400, 20)
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(412, 66)
        Me.Button9.Size = New System.Drawing.Size(80, 24)
        Me.Button9.Text = "Ввод"
        '
        'Button110
        '
        Me.Button110.Location = New System.Drawing.Point(498, 66)
        Me.Button110.Size = New System.Drawing.Size(100, 24)
        Me.Button110.Text = "Проверить"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(6, 98)
        Me.TextBox3.Size = New System.Drawing.Size(200, 20)
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(6, 128)
        Me.Button1.Size = New System.Drawing.Size(42, 28)
        Me.Button1.Text = "1"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(52, 128)
        Me.Button2.Size = New System.Drawing.Size(42, 28)
        Me.Button2.Text = "2"
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(98, 128)
        Me.Button3.Size = New System.Drawing.Size(42, 28)
        Me.Button3.Text = "3"
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(144, 128)
        Me.Button4.Size = New System.Drawing.Size(42, 28)
        Me.Button4.Text = "4"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(190, 128)
        Me.Button5.Size = New System.Drawing.Size(42, 28)
        Me.Button5.Text = "5"
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(236, 128)
        Me.Button6.Size = New System.Drawing.Size(42, 28)
        Me.Button6.Text = "6"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(282, 128)
        Me.Button7.Size = New System.Drawing.Size(42, 28)
        Me.Button7.Text = "7"
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(328, 128)
        Me.Button10.Size = New System.Drawing.Size(42, 28)
        Me.Button10.Text = "8"
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(374, 128)
        Me.Button11.Size = New System.Drawing.Size(42, 28)
        Me.Button11.Text = "9"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(420, 128)
        Me.Button12.Size = New System.Drawing.Size(42, 28)
        Me.Button12.Text = "10"
        '
        'Button30
        '
        Me.Button30.Location = New System.Drawing.Point(6, 166)
        Me.Button30.Size = New System.Drawing.Size(42, 26)
        Me.Button30.Text = "1"
        '
        'Label37
        '
        Me.Label37.Location = New System.Drawing.Point(54, 172)
        Me.Label37.AutoSize = True
        Me.Label37.Text = "Av(A^B)"
        '
        'Button31
        '
        Me.Button31.Location = New System.Drawing.Point(6, 194)
        Me.Button31.Size = New System.Drawing.Size(42, 26)
        Me.Button31.Text = "2"
        '
        'Label38
        '
        Me.Label38.Location = New System.Drawing.Point(54, 200)
        Me.Label38.AutoSize = True
        Me.Label38.Text = "A^-A^B"
        '
        'Button32
        '
        Me.Button32.Location = New System.Drawing.Point(6, 222)
        Me.Button32.Size = New System.Drawing.Size(42, 26)
        Me.Button32.Text = "3"
        '
        'Label39
        '
        Me.Label39.Location = New System.Drawing.Point(54, 228)
        Me.Label39.AutoSize = True
        Me.Label39.Text = "Av(-A^B)"
        '
        'Button28
        '
        Me.Button28.Location = New System.Drawing.Point(6, 250)
        Me.Button28.Size = New System.Drawing.Size(42, 26)
        Me.Button28.Text = "4"
        '
        'Label40
        '
        Me.Label40.Location = New System.Drawing.Point(54, 256)
        Me.Label40.AutoSize = True
        Me.Label40.Text = "-(-A^-B)"
        '
        'Button29
        '
        Me.Button29.Location = New System.Drawing.Point(6, 278)
        Me.Button29.Size = New System.Drawing.Size(42, 26)
        Me.Button29.Text = "5"
        '
        'Label41
        '
        Me.Label41.Location = New System.Drawing.Point(54, 284)
        Me.Label41.AutoSize = True
        Me.Label41.Text = "A^(AvB)"
        '
        'Button27
        '
        Me.Button27.Location = New System.Drawing.Point(6, 306)
        Me.Button27.Size = New System.Drawing.Size(42, 26)
        Me.Button27.Text = "6"
        '
        'Label42
        '
        Me.Label42.Location = New System.Drawing.Point(54, 312)
        Me.Label42.AutoSize = True
        Me.Label42.Text = "B->A"
        '
        'Button26
        '
        Me.Button26.Location = New System.Drawing.Point(6, 334)
        Me.Button26.Size = New System.Drawing.Size(42, 26)
        Me.Button26.Text = "7"
        '
        'Label43
        '
        Me.Label43.Location = New System.Drawing.Point(54, 340)
        Me.Label43.AutoSize = True
        Me.Label43.Text = "(A^B)v(A^-B)"
        '
        'Button25
        '
        Me.Button25.Location = New System.Drawing.Point(6, 362)
        Me.Button25.Size = New System.Drawing.Size(42, 26)
        Me.Button25.Text = "8"
        '
        'Label44
        '
        Me.Label44.Location = New System.Drawing.Point(54, 368)
        Me.Label44.AutoSize = True
        Me.Label44.Text = "Bv-BvA"
        '
        'Button24
        '
        Me.Button24.Location = New System.Drawing.Point(6, 390)
        Me.Button24.Size = New System.Drawing.Size(42, 26)
        Me.Button24.Text = "9"
        '
        'Label45
        '
        Me.Label45.Location = New System.Drawing.Point(54, 396)
        Me.Label45.AutoSize = True
        Me.Label45.Text = "-A->B"
        '
        'Button23
        '
        Me.Button23.Location = New System.Drawing.Point(6, 418)
        Me.Button23.Size = New System.Drawing.Size(42, 26)
        Me.Button23.Text = "10"
        '
        'Label46
        '
        Me.Label46.Location = New System.Drawing.Point(54, 424)
        Me.Label46.AutoSize = True
        Me.Label46.Text = "A->(B->A)"
        '
        'Button22
        '
        Me.Button22.Location = New System.Drawing.Point(6, 446)
        Me.Button22.Size = New System.Drawing.Size(42, 26)
        Me.Button22.Text = "11"
        '
        'Label47
        '
        Me.Label47.Location = New System.Drawing.Point(54, 452)
        Me.Label47.AutoSize = True
        Me.Label47.Text = "(A^-B)vB"
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(6, 474)
        Me.Button21.Size = New System.Drawing.Size(42, 26)
        Me.Button21.Text = "12"
        '
        'Label48
        '
        Me.Label48.Location = New System.Drawing.Point(54, 480)
        Me.Label48.AutoSize = True
        Me.Label48.Text = "-(-A^B)"
        '
        'Button20
        '
        Me.Button20.Location = New System.Drawing.Point(6, 502)
        Me.Button20.Size = New System.Drawing.Size(42, 26)
        Me.Button20.Text = "13"
        '
        'Label49
        '
        Me.Label49.Location = New System.Drawing.Point(54, 508)
        Me.Label49.AutoSize = True
        Me.Label49.Text = "A->B"
        '
        'Button19
        '
        Me.Button19.Location = New System.Drawing.Point(6, 530)
        Me.Button19.Size = New System.Drawing.Size(42, 26)
        Me.Button19.Text = "14"
        '
        'Label50
        '
        Me.Label50.Location = New System.Drawing.Point(54, 536)
        Me.Label50.AutoSize = True
        Me.Label50.Text = "(AvB)^(-AvB)"
        '
        'Button18
        '
        Me.Button18.Location = New System.Drawing.Point(6, 558)
        Me.Button18.Size = New System.Drawing.Size(42, 26)
        Me.Button18.Text = "15"
        '
        'Label51
        '
        Me.Label51.Location = New System.Drawing.Point(54, 564)
        Me.Label51.AutoSize = True
        Me.Label51.Text = "(A^B)->A"
        '
        'Label2
        '
        Me.Label2.Location = New System.Drawing.Point(10, 660)
        Me.Label2.AutoSize = True
        Me.Label2.Text = "Основные законы алгебры логики"
        '
        'Form1
        '
        Me.ClientSize = New System.Drawing.Size(1000, 700)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label2)
        Me.Text = "Основные законы алгебры логики"
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DataGridView3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ToolStrip1.ResumeLayout(False)
        Me.ToolStrip1.PerformLayout()
        Me.ToolStrip2.ResumeLayout(False)
        Me.ToolStrip2.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage4.PerformLayout()
        Me.TabPage5.PerformLayout()
        Me.TabPage2.PerformLayout()
        Me.TabPage3.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents Button121 As System.Windows.Forms.Button
    Friend WithEvents Button122 As System.Windows.Forms.Button
    Friend WithEvents Button123 As System.Windows.Forms.Button
    Friend WithEvents Button128 As System.Windows.Forms.Button
    Friend WithEvents Button127 As System.Windows.Forms.Button
    Friend WithEvents Button126 As System.Windows.Forms.Button
    Friend WithEvents Button125 As System.Windows.Forms.Button
    Friend WithEvents Button124 As System.Windows.Forms.Button
    Friend WithEvents Button70 As System.Windows.Forms.Button
    Friend WithEvents Button102 As System.Windows.Forms.Button
    Friend WithEvents Button103 As System.Windows.Forms.Button
    Friend WithEvents Button104 As System.Windows.Forms.Button
    Friend WithEvents Button105 As System.Windows.Forms.Button
    Friend WithEvents Button106 As System.Windows.Forms.Button
    Friend WithEvents Button107 As System.Windows.Forms.Button
    Friend WithEvents Button108 As System.Windows.Forms.Button
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Button71 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip1 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton1 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton2 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton3 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton7 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton8 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton9 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton10 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton11 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton12 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton13 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button109 As System.Windows.Forms.Button
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents Button118 As System.Windows.Forms.Button
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Button117 As System.Windows.Forms.Button
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents Button116 As System.Windows.Forms.Button
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Button115 As System.Windows.Forms.Button
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents Button114 As System.Windows.Forms.Button
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Button113 As System.Windows.Forms.Button
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Button112 As System.Windows.Forms.Button
    Friend WithEvents ToolStrip2 As System.Windows.Forms.ToolStrip
    Friend WithEvents ToolStripButton4 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton5 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton6 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton14 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton15 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton16 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton17 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton18 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton19 As System.Windows.Forms.ToolStripButton
    Friend WithEvents ToolStripButton20 As System.Windows.Forms.ToolStripButton
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button110 As System.Windows.Forms.Button
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button12 As System.Windows.Forms.Button
    Friend WithEvents Button30 As System.Windows.Forms.Button
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents Button31 As System.Windows.Forms.Button
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents Button32 As System.Windows.Forms.Button
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents Button28 As System.Windows.Forms.Button
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents Button29 As System.Windows.Forms.Button
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents Button27 As System.Windows.Forms.Button
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents Button26 As System.Windows.Forms.Button
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents Button25 As System.Windows.Forms.Button
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents Button24 As System.Windows.Forms.Button
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents Button23 As System.Windows.Forms.Button
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents Button22 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button21 As System.Windows.Forms.Button
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button20 As System.Windows.Forms.Button
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents Button19 As System.Windows.Forms.Button
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Button18 As System.Windows.Forms.Button
    Friend WithEvents Label51 As System.Windows.Forms.Label
End Class
