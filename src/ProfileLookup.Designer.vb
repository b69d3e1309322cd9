<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class 资料_直查
    Inherits System.Windows.Forms.UserControl

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。    
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Button1 = New System.Windows.Forms.Button
        Me.QQ录入 = New System.Windows.Forms.TextBox
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.Button12 = New System.Windows.Forms.Button
        Me.Button8 = New System.Windows.Forms.Button
        Me.Button9 = New System.Windows.Forms.Button
        Me.Button6 = New System.Windows.Forms.Button
        Me.Button7 = New System.Windows.Forms.Button
        Me.Button4 = New System.Windows.Forms.Button
        Me.Button3 = New System.Windows.Forms.Button
        Me.Button2 = New System.Windows.Forms.Button
        Me.Label1 = New System.Windows.Forms.Label
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.WebBrowser8 = New System.Windows.Forms.WebBrowser
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.ListView7 = New System.Windows.Forms.ListView
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.ListView6 = New System.Windows.Forms.ListView
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.TextBox13 = New System.Windows.Forms.TextBox
        Me.TextBox14 = New System.Windows.Forms.TextBox
        Me.Label16 = New System.Windows.Forms.Label
        Me.Label19 = New System.Windows.Forms.Label
        Me.TextBox16 = New System.Windows.Forms.TextBox
        Me.TextBox19 = New System.Windows.Forms.TextBox
        Me.Label15 = New System.Windows.Forms.Label
        Me.Label14 = New System.Windows.Forms.Label
        Me.TextBox15 = New System.Windows.Forms.TextBox
        Me.Label13 = New System.Windows.Forms.Label
        Me.Label17 = New System.Windows.Forms.Label
        Me.TextBox18 = New System.Windows.Forms.TextBox
        Me.TextBox17 = New System.Windows.Forms.TextBox
        Me.Label18 = New System.Windows.Forms.Label
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.ListView4 = New System.Windows.Forms.ListView
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.ListView3 = New System.Windows.Forms.ListView
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.ListView5 = New System.Windows.Forms.ListView
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.ListView2 = New System.Windows.Forms.ListView
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.Label53 = New System.Windows.Forms.Label
        Me.TextBox54 = New System.Windows.Forms.TextBox
        Me.Label12 = New System.Windows.Forms.Label
        Me.TextBox12 = New System.Windows.Forms.TextBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.TextBox11 = New System.Windows.Forms.TextBox
        Me.Label10 = New System.Windows.Forms.Label
        Me.TextBox10 = New System.Windows.Forms.TextBox
        Me.Label9 = New System.Windows.Forms.Label
        Me.TextBox9 = New System.Windows.Forms.TextBox
        Me.Label8 = New System.Windows.Forms.Label
        Me.TextBox8 = New System.Windows.Forms.TextBox
        Me.Label6 = New System.Windows.Forms.Label
        Me.TextBox6 = New System.Windows.Forms.TextBox
        Me.Label7 = New System.Windows.Forms.Label
        Me.TextBox7 = New System.Windows.Forms.TextBox
        Me.Label5 = New System.Windows.Forms.Label
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.Label3 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.Label2 = New System.Windows.Forms.Label
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TabPage4 = New System.Windows.Forms.TabPage
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.TextBox29 = New System.Windows.Forms.TextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.Label40 = New System.Windows.Forms.Label
        Me.TextBox40 = New System.Windows.Forms.TextBox
        Me.Label41 = New System.Windows.Forms.Label
        Me.TextBox41 = New System.Windows.Forms.TextBox
        Me.Label42 = New System.Windows.Forms.Label
        Me.TextBox42 = New System.Windows.Forms.TextBox
        Me.Label43 = New System.Windows.Forms.Label
        Me.TextBox43 = New System.Windows.Forms.TextBox
        Me.Label36 = New System.Windows.Forms.Label
        Me.TextBox36 = New System.Windows.Forms.TextBox
        Me.Label37 = New System.Windows.Forms.Label
        Me.TextBox37 = New System.Windows.Forms.TextBox
        Me.Label38 = New System.Windows.Forms.Label
        Me.TextBox38 = New System.Windows.Forms.TextBox
        Me.Label39 = New System.Windows.Forms.Label
        Me.TextBox39 = New System.Windows.Forms.TextBox
        Me.Label35 = New System.Windows.Forms.Label
        Me.TextBox35 = New System.Windows.Forms.TextBox
        Me.Label34 = New System.Windows.Forms.Label
        Me.TextBox34 = New System.Windows.Forms.TextBox
        Me.Label33 = New System.Windows.Forms.Label
        Me.TextBox33 = New System.Windows.Forms.TextBox
        Me.Label32 = New System.Windows.Forms.Label
        Me.TextBox32 = New System.Windows.Forms.TextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.WebBrowser6 = New System.Windows.Forms.WebBrowser
        Me.WebBrowser5 = New System.Windows.Forms.WebBrowser
        Me.Label51 = New System.Windows.Forms.Label
        Me.TextBox52 = New System.Windows.Forms.TextBox
        Me.Label30 = New System.Windows.Forms.Label
        Me.TextBox30 = New System.Windows.Forms.TextBox
        Me.Label28 = New System.Windows.Forms.Label
        Me.TextBox28 = New System.Windows.Forms.TextBox
        Me.Label27 = New System.Windows.Forms.Label
        Me.TextBox27 = New System.Windows.Forms.TextBox
        Me.Label26 = New System.Windows.Forms.Label
        Me.TextBox26 = New System.Windows.Forms.TextBox
        Me.Label25 = New System.Windows.Forms.Label
        Me.TextBox25 = New System.Windows.Forms.TextBox
        Me.Label24 = New System.Windows.Forms.Label
        Me.TextBox24 = New System.Windows.Forms.TextBox
        Me.Label23 = New System.Windows.Forms.Label
        Me.TextBox23 = New System.Windows.Forms.TextBox
        Me.Label21 = New System.Windows.Forms.Label
        Me.TextBox21 = New System.Windows.Forms.TextBox
        Me.Label22 = New System.Windows.Forms.Label
        Me.TextBox22 = New System.Windows.Forms.TextBox
        Me.Label20 = New System.Windows.Forms.Label
        Me.TextBox20 = New System.Windows.Forms.TextBox
        Me.TabPage5 = New System.Windows.Forms.TabPage
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.Label55 = New System.Windows.Forms.Label
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.Label56 = New System.Windows.Forms.Label
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.Label57 = New System.Windows.Forms.Label
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.Label54 = New System.Windows.Forms.Label
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.Label50 = New System.Windows.Forms.Label
        Me.TextBox51 = New System.Windows.Forms.TextBox
        Me.Label49 = New System.Windows.Forms.Label
        Me.TextBox50 = New System.Windows.Forms.TextBox
        Me.Label48 = New System.Windows.Forms.Label
        Me.TextBox49 = New System.Windows.Forms.TextBox
        Me.Label46 = New System.Windows.Forms.Label
        Me.TextBox47 = New System.Windows.Forms.TextBox
        Me.Label45 = New System.Windows.Forms.Label
        Me.TextBox46 = New System.Windows.Forms.TextBox
        Me.Label44 = New System.Windows.Forms.Label
        Me.TextBox45 = New System.Windows.Forms.TextBox
        Me.TextBox44 = New System.Windows.Forms.TextBox
        Me.Label31 = New System.Windows.Forms.Label
        Me.Label29 = New System.Windows.Forms.Label
        Me.TextBox31 = New System.Windows.Forms.TextBox
        Me.TabPage6 = New System.Windows.Forms.TabPage
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.Label103 = New System.Windows.Forms.Label
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.Label89 = New System.Windows.Forms.Label
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.Label104 = New System.Windows.Forms.Label
        Me.TabPage7 = New System.Windows.Forms.TabPage
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.Label102 = New System.Windows.Forms.Label
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.Label87 = New System.Windows.Forms.Label
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        Me.Label77 = New System.Windows.Forms.Label
        Me.TextBox76 = New System.Windows.Forms.TextBox
        Me.Label76 = New System.Windows.Forms.Label
        Me.Label74 = New System.Windows.Forms.Label
        Me.Label75 = New System.Windows.Forms.Label
        Me.TextBox75 = New System.Windows.Forms.TextBox
        Me.TextBox65 = New System.Windows.Forms.TextBox
        Me.TextBox74 = New System.Windows.Forms.TextBox
        Me.Label72 = New System.Windows.Forms.Label
        Me.TextBox73 = New System.Windows.Forms.TextBox
        Me.Label71 = New System.Windows.Forms.Label
        Me.TextBox72 = New System.Windows.Forms.TextBox
        Me.Label73 = New System.Windows.Forms.Label
        Me.TextBox71 = New System.Windows.Forms.TextBox
        Me.TextBox66 = New System.Windows.Forms.TextBox
        Me.TextBox70 = New System.Windows.Forms.TextBox
        Me.TextBox67 = New System.Windows.Forms.TextBox
        Me.TextBox69 = New System.Windows.Forms.TextBox
        Me.TextBox68 = New System.Windows.Forms.TextBox
        Me.TextBox91 = New System.Windows.Forms.TextBox
        Me.Label88 = New System.Windows.Forms.Label
        Me.TextBox92 = New System.Windows.Forms.TextBox
        Me.Label85 = New System.Windows.Forms.Label
        Me.TextBox89 = New System.Windows.Forms.TextBox
        Me.TextBox90 = New System.Windows.Forms.TextBox
        Me.Label86 = New System.Windows.Forms.Label
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel
        Me.Label78 = New System.Windows.Forms.Label
        Me.TextBox77 = New System.Windows.Forms.TextBox
        Me.Label79 = New System.Windows.Forms.Label
        Me.Label80 = New System.Windows.Forms.Label
        Me.Label81 = New System.Windows.Forms.Label
        Me.TextBox78 = New System.Windows.Forms.TextBox
        Me.TextBox79 = New System.Windows.Forms.TextBox
        Me.TextBox80 = New System.Windows.Forms.TextBox
        Me.Label82 = New System.Windows.Forms.Label
        Me.TextBox81 = New System.Windows.Forms.TextBox
        Me.Label83 = New System.Windows.Forms.Label
        Me.TextBox82 = New System.Windows.Forms.TextBox
        Me.Label84 = New System.Windows.Forms.Label
        Me.TextBox83 = New System.Windows.Forms.TextBox
        Me.TextBox84 = New System.Windows.Forms.TextBox
        Me.TextBox85 = New System.Windows.Forms.TextBox
        Me.TextBox86 = New System.Windows.Forms.TextBox
        Me.TextBox87 = New System.Windows.Forms.TextBox
        Me.TextBox88 = New System.Windows.Forms.TextBox
        Me.Label69 = New System.Windows.Forms.Label
        Me.TextBox60 = New System.Windows.Forms.TextBox
        Me.TextBox63 = New System.Windows.Forms.TextBox
        Me.Label66 = New System.Windows.Forms.Label
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.Label70 = New System.Windows.Forms.Label
        Me.Label65 = New System.Windows.Forms.Label
        Me.TextBox64 = New System.Windows.Forms.TextBox
        Me.TextBox59 = New System.Windows.Forms.TextBox
        Me.Label68 = New System.Windows.Forms.Label
        Me.TextBox62 = New System.Windows.Forms.TextBox
        Me.Label67 = New System.Windows.Forms.Label
        Me.TextBox61 = New System.Windows.Forms.TextBox
        Me.Label64 = New System.Windows.Forms.Label
        Me.TextBox58 = New System.Windows.Forms.TextBox
        Me.Label63 = New System.Windows.Forms.Label
        Me.TextBox57 = New System.Windows.Forms.TextBox
        Me.Label62 = New System.Windows.Forms.Label
        Me.TextBox56 = New System.Windows.Forms.TextBox
        Me.Label61 = New System.Windows.Forms.Label
        Me.TextBox55 = New System.Windows.Forms.TextBox
        Me.TabPage8 = New System.Windows.Forms.TabPage
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.Label93 = New System.Windows.Forms.Label
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.Label91 = New System.Windows.Forms.Label
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.Label109 = New System.Windows.Forms.Label
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.Label95 = New System.Windows.Forms.Label
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.Label94 = New System.Windows.Forms.Label
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.Label92 = New System.Windows.Forms.Label
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.Label108 = New System.Windows.Forms.Label
        Me.Label107 = New System.Windows.Forms.Label
        Me.Label106 = New System.Windows.Forms.Label
        Me.TextBox99 = New System.Windows.Forms.TextBox
        Me.Label105 = New System.Windows.Forms.Label
        Me.TextBox98 = New System.Windows.Forms.TextBox
        Me.TextBox97 = New System.Windows.Forms.TextBox
        Me.TextBox96 = New System.Windows.Forms.TextBox
        Me.Label90 = New System.Windows.Forms.Label
        Me.TextBox95 = New System.Windows.Forms.TextBox
        Me.Label60 = New System.Windows.Forms.Label
        Me.TextBox94 = New System.Windows.Forms.TextBox
        Me.Label59 = New System.Windows.Forms.Label
        Me.TextBox93 = New System.Windows.Forms.TextBox
        Me.Label58 = New System.Windows.Forms.Label
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage9 = New System.Windows.Forms.TabPage
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.Label52 = New System.Windows.Forms.Label
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.Label117 = New System.Windows.Forms.Label
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.Label116 = New System.Windows.Forms.Label
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.Label118 = New System.Windows.Forms.Label
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.Label115 = New System.Windows.Forms.Label
        Me.TextBox107 = New System.Windows.Forms.TextBox
        Me.WebBrowser7 = New System.Windows.Forms.WebBrowser
        Me.Label114 = New System.Windows.Forms.Label
        Me.TextBox106 = New System.Windows.Forms.TextBox
        Me.Label113 = New System.Windows.Forms.Label
        Me.TextBox105 = New System.Windows.Forms.TextBox
        Me.Label112 = New System.Windows.Forms.Label
        Me.TextBox104 = New System.Windows.Forms.TextBox
        Me.Label111 = New System.Windows.Forms.Label
        Me.TextBox103 = New System.Windows.Forms.TextBox
        Me.Label110 = New System.Windows.Forms.Label
        Me.TextBox102 = New System.Windows.Forms.TextBox
        Me.Label97 = New System.Windows.Forms.Label
        Me.TextBox101 = New System.Windows.Forms.TextBox
        Me.Label96 = New System.Windows.Forms.Label
        Me.TextBox100 = New System.Windows.Forms.TextBox
        Me.Label47 = New System.Windows.Forms.Label
        Me.TextBox48 = New System.Windows.Forms.TextBox
        Me.BackgroundWorker1 = New System.ComponentModel.BackgroundWorker
        Me.WebBrowserLS = New System.Windows.Forms.WebBrowser
        Me.Button5 = New System.Windows.Forms.Button
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.TabPage5.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.TabPage7.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.TabPage8.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.TabPage9.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.SuspendLayout()
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(149, 3)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(53, 23)
        Me.Button1.TabIndex = 32
        Me.Button1.Text = "查询"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'QQ录入
        '
        Me.QQ录入.Location = New System.Drawing.Point(3, 3)
        Me.QQ录入.Name = "QQ录入"
        Me.QQ录入.Size = New System.Drawing.Size(140, 21)
        Me.QQ录入.TabIndex = 33
        '
        'WebBrowser1
        '
        Me.WebBrowser1.IsWebBrowserContextMenuEnabled = False
        Me.WebBrowser1.Location = New System.Drawing.Point(6, 11)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(140, 226)
        Me.WebBrowser1.TabIndex = 34
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.WebBrowser1)
        Me.GroupBox1.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(151, 243)
        Me.GroupBox1.TabIndex = 35
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "QQ秀"
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button12)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.Button9)
        Me.GroupBox2.Controls.Add(Me.Button6)
        Me.GroupBox2.Controls.Add(Me.Button7)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Button3)
        Me.GroupBox2.Controls.Add(Me.Button2)
        Me.GroupBox2.Location = New System.Drawing.Point(160, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(103, 292)
        Me.GroupBox2.TabIndex = 36
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "网站"
        '
        'Button12
        '
        Me.Button12.Location = New System.Drawing.Point(7, 209)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(90, 23)
        Me.Button12.TabIndex = 46
        Me.Button12.Text = "QQVideo"
        Me.Button12.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Location = New System.Drawing.Point(6, 182)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(90, 23)
        Me.Button8.TabIndex = 43
        Me.Button8.Text = "拍拍"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button9
        '
        Me.Button9.Location = New System.Drawing.Point(6, 101)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(90, 23)
        Me.Button9.TabIndex = 42
        Me.Button9.Text = "滔滔"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Location = New System.Drawing.Point(6, 155)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(90, 23)
        Me.Button6.TabIndex = 41
        Me.Button6.Text = "书签"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(6, 74)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(90, 23)
        Me.Button7.TabIndex = 40
        Me.Button7.Text = "论坛"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(6, 128)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(90, 23)
        Me.Button4.TabIndex = 39
        Me.Button4.Text = "相册"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Location = New System.Drawing.Point(6, 47)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(90, 23)
        Me.Button3.TabIndex = 38
        Me.Button3.Text = "Q吧"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(6, 20)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(90, 23)
        Me.Button2.TabIndex = 37
        Me.Button2.Text = "空间"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(283, 8)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 37
        Me.Label1.Text = "Label1"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.WebBrowser2)
        Me.GroupBox3.Location = New System.Drawing.Point(17, 22)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(111, 117)
        Me.GroupBox3.TabIndex = 36
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "QQ空间头像"
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(6, 13)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(100, 100)
        Me.WebBrowser2.TabIndex = 34
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.TabPage5)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Controls.Add(Me.TabPage7)
        Me.TabControl1.Controls.Add(Me.TabPage8)
        Me.TabControl1.Controls.Add(Me.TabPage9)
        Me.TabControl1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TabControl1.Location = New System.Drawing.Point(0, 32)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(778, 503)
        Me.TabControl1.TabIndex = 38
        '
        'TabPage1
        '
        Me.TabPage1.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage1.Controls.Add(Me.GroupBox40)
        Me.TabPage1.Controls.Add(Me.GroupBox10)
        Me.TabPage1.Controls.Add(Me.GroupBox47)
        Me.TabPage1.Controls.Add(Me.GroupBox1)
        Me.TabPage1.Controls.Add(Me.GroupBox2)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(770, 478)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "基础"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.WebBrowser8)
        Me.GroupBox40.Location = New System.Drawing.Point(3, 298)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Size = New System.Drawing.Size(764, 174)
        Me.GroupBox40.TabIndex = 35
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "网络游戏"
        '
        'WebBrowser8
        '
        Me.WebBrowser8.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser8.Location = New System.Drawing.Point(3, 17)
        Me.WebBrowser8.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser8.Name = "WebBrowser8"
        Me.WebBrowser8.Size = New System.Drawing.Size(758, 154)
        Me.WebBrowser8.TabIndex = 35
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.WebBrowser3)
        Me.GroupBox10.Location = New System.Drawing.Point(266, 3)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(501, 292)
        Me.GroupBox10.TabIndex = 37
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "QQ宠物"
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser3.Location = New System.Drawing.Point(3, 17)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.Size = New System.Drawing.Size(495, 272)
        Me.WebBrowser3.TabIndex = 34
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.WebBrowser4)
        Me.GroupBox47.Location = New System.Drawing.Point(3, 252)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Size = New System.Drawing.Size(151, 43)
        Me.GroupBox47.TabIndex = 36
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "在线状态"
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Location = New System.Drawing.Point(40, 17)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.ScrollBarsEnabled = False
        Me.WebBrowser4.Size = New System.Drawing.Size(77, 20)
        Me.WebBrowser4.TabIndex = 34
        '
        'TabPage2
        '
        Me.TabPage2.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage2.Controls.Add(Me.GroupBox44)
        Me.TabPage2.Controls.Add(Me.GroupBox13)
        Me.TabPage2.Controls.Add(Me.GroupBox43)
        Me.TabPage2.Controls.Add(Me.GroupBox42)
        Me.TabPage2.Controls.Add(Me.GroupBox39)
        Me.TabPage2.Controls.Add(Me.GroupBox38)
        Me.TabPage2.Controls.Add(Me.GroupBox15)
        Me.TabPage2.Controls.Add(Me.GroupBox14)
        Me.TabPage2.Controls.Add(Me.GroupBox12)
        Me.TabPage2.Controls.Add(Me.GroupBox3)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(770, 478)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "空间"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.ListView7)
        Me.GroupBox44.Location = New System.Drawing.Point(3, 375)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Size = New System.Drawing.Size(460, 100)
        Me.GroupBox44.TabIndex = 0
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "留言板"
        '
        'ListView7
        '
        Me.ListView7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView7.Location = New System.Drawing.Point(3, 17)
        Me.ListView7.Name = "ListView7"
        Me.ListView7.Size = New System.Drawing.Size(454, 80)
        Me.ListView7.TabIndex = 3
        Me.ListView7.UseCompatibleStateImageBehavior = False
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.ListView1)
        Me.GroupBox13.Location = New System.Drawing.Point(467, 269)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Size = New System.Drawing.Size(300, 100)
        Me.GroupBox13.TabIndex = 0
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = "背景音乐"
        '
        'ListView1
        '
        Me.ListView1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView1.Location = New System.Drawing.Point(3, 17)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(294, 80)
        Me.ListView1.TabIndex = 0
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.ListView6)
        Me.GroupBox43.Location = New System.Drawing.Point(3, 269)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Size = New System.Drawing.Size(460, 100)
        Me.GroupBox43.TabIndex = 40
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "日志列表"
        '
        'ListView6
        '
        Me.ListView6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView6.Location = New System.Drawing.Point(3, 17)
        Me.ListView6.Name = "ListView6"
        Me.ListView6.Size = New System.Drawing.Size(454, 80)
        Me.ListView6.TabIndex = 3
        Me.ListView6.UseCompatibleStateImageBehavior = False
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.TextBox13)
        Me.GroupBox42.Controls.Add(Me.TextBox14)
        Me.GroupBox42.Controls.Add(Me.Label16)
        Me.GroupBox42.Controls.Add(Me.Label19)
        Me.GroupBox42.Controls.Add(Me.TextBox16)
        Me.GroupBox42.Controls.Add(Me.TextBox19)
        Me.GroupBox42.Controls.Add(Me.Label15)
        Me.GroupBox42.Controls.Add(Me.Label14)
        Me.GroupBox42.Controls.Add(Me.TextBox15)
        Me.GroupBox42.Controls.Add(Me.Label13)
        Me.GroupBox42.Controls.Add(Me.Label17)
        Me.GroupBox42.Controls.Add(Me.TextBox18)
        Me.GroupBox42.Controls.Add(Me.TextBox17)
        Me.GroupBox42.Controls.Add(Me.Label18)
        Me.GroupBox42.Location = New System.Drawing.Point(145, 108)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Size = New System.Drawing.Size(619, 49)
        Me.GroupBox42.TabIndex = 39
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "空间数据"
        '
        'TextBox13
        '
        Me.TextBox13.Location = New System.Drawing.Point(61, 19)
        Me.TextBox13.Name = "TextBox13"
        Me.TextBox13.Size = New System.Drawing.Size(64, 21)
        Me.TextBox13.TabIndex = 18
        '
        'TextBox14
        '
        Me.TextBox14.Location = New System.Drawing.Point(181, 19)
        Me.TextBox14.Name = "TextBox14"
        Me.TextBox14.Size = New System.Drawing.Size(32, 21)
        Me.TextBox14.TabIndex = 20
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Location = New System.Drawing.Point(333, 24)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(29, 12)
        Me.Label16.TabIndex = 27
        Me.Label16.Text = "雨露"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(225, 23)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(53, 12)
        Me.Label19.TabIndex = 31
        Me.Label19.Text = "花藤等级"
        '
        'TextBox16
        '
        Me.TextBox16.Location = New System.Drawing.Point(364, 19)
        Me.TextBox16.Name = "TextBox16"
        Me.TextBox16.Size = New System.Drawing.Size(32, 21)
        Me.TextBox16.TabIndex = 26
        '
        'TextBox19
        '
        Me.TextBox19.Location = New System.Drawing.Point(280, 19)
        Me.TextBox19.Name = "TextBox19"
        Me.TextBox19.Size = New System.Drawing.Size(32, 21)
        Me.TextBox19.TabIndex = 30
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Location = New System.Drawing.Point(537, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(29, 12)
        Me.Label15.TabIndex = 29
        Me.Label15.Text = "营养"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Location = New System.Drawing.Point(129, 24)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 12)
        Me.Label14.TabIndex = 21
        Me.Label14.Text = "今日访问"
        '
        'TextBox15
        '
        Me.TextBox15.Location = New System.Drawing.Point(567, 19)
        Me.TextBox15.Name = "TextBox15"
        Me.TextBox15.Size = New System.Drawing.Size(32, 21)
        Me.TextBox15.TabIndex = 28
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Location = New System.Drawing.Point(7, 23)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(53, 12)
        Me.Label13.TabIndex = 19
        Me.Label13.Text = "访问总数"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(469, 24)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(29, 12)
        Me.Label17.TabIndex = 25
        Me.Label17.Text = "爱心"
        '
        'TextBox18
        '
        Me.TextBox18.Location = New System.Drawing.Point(431, 19)
        Me.TextBox18.Name = "TextBox18"
        Me.TextBox18.Size = New System.Drawing.Size(32, 21)
        Me.TextBox18.TabIndex = 22
        '
        'TextBox17
        '
        Me.TextBox17.Location = New System.Drawing.Point(499, 19)
        Me.TextBox17.Name = "TextBox17"
        Me.TextBox17.Size = New System.Drawing.Size(32, 21)
        Me.TextBox17.TabIndex = 24
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(402, 24)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(29, 12)
        Me.Label18.TabIndex = 23
        Me.Label18.Text = "阳光"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.ListView4)
        Me.GroupBox39.Location = New System.Drawing.Point(209, 163)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox39.TabIndex = 0
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "最后的访客还到过"
        '
        'ListView4
        '
        Me.ListView4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView4.Location = New System.Drawing.Point(3, 17)
        Me.ListView4.Name = "ListView4"
        Me.ListView4.Size = New System.Drawing.Size(194, 80)
        Me.ListView4.TabIndex = 2
        Me.ListView4.UseCompatibleStateImageBehavior = False
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.ListView3)
        Me.GroupBox38.Location = New System.Drawing.Point(3, 163)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Size = New System.Drawing.Size(200, 100)
        Me.GroupBox38.TabIndex = 38
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "最近访客"
        '
        'ListView3
        '
        Me.ListView3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView3.Location = New System.Drawing.Point(3, 17)
        Me.ListView3.Name = "ListView3"
        Me.ListView3.Size = New System.Drawing.Size(194, 80)
        Me.ListView3.TabIndex = 1
        Me.ListView3.UseCompatibleStateImageBehavior = False
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.ListView5)
        Me.GroupBox15.Location = New System.Drawing.Point(415, 163)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Size = New System.Drawing.Size(350, 100)
        Me.GroupBox15.TabIndex = 0
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "礼物赠送记录"
        '
        'ListView5
        '
        Me.ListView5.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView5.Location = New System.Drawing.Point(3, 17)
        Me.ListView5.Name = "ListView5"
        Me.ListView5.Size = New System.Drawing.Size(344, 80)
        Me.ListView5.TabIndex = 2
        Me.ListView5.UseCompatibleStateImageBehavior = False
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.ListView2)
        Me.GroupBox14.Location = New System.Drawing.Point(467, 375)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Size = New System.Drawing.Size(300, 100)
        Me.GroupBox14.TabIndex = 0
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "音乐收藏"
        '
        'ListView2
        '
        Me.ListView2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListView2.Location = New System.Drawing.Point(3, 17)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(294, 80)
        Me.ListView2.TabIndex = 1
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.Label53)
        Me.GroupBox12.Controls.Add(Me.TextBox54)
        Me.GroupBox12.Controls.Add(Me.Label12)
        Me.GroupBox12.Controls.Add(Me.TextBox12)
        Me.GroupBox12.Controls.Add(Me.Label11)
        Me.GroupBox12.Controls.Add(Me.TextBox11)
        Me.GroupBox12.Controls.Add(Me.Label10)
        Me.GroupBox12.Controls.Add(Me.TextBox10)
        Me.GroupBox12.Controls.Add(Me.Label9)
        Me.GroupBox12.Controls.Add(Me.TextBox9)
        Me.GroupBox12.Controls.Add(Me.Label8)
        Me.GroupBox12.Controls.Add(Me.TextBox8)
        Me.GroupBox12.Controls.Add(Me.Label6)
        Me.GroupBox12.Controls.Add(Me.TextBox6)
        Me.GroupBox12.Controls.Add(Me.Label7)
        Me.GroupBox12.Controls.Add(Me.TextBox7)
        Me.GroupBox12.Controls.Add(Me.Label5)
        Me.GroupBox12.Controls.Add(Me.TextBox5)
        Me.GroupBox12.Controls.Add(Me.Label4)
        Me.GroupBox12.Controls.Add(Me.TextBox4)
        Me.GroupBox12.Controls.Add(Me.Label3)
        Me.GroupBox12.Controls.Add(Me.TextBox3)
        Me.GroupBox12.Controls.Add(Me.Label2)
        Me.GroupBox12.Controls.Add(Me.TextBox2)
        Me.GroupBox12.Location = New System.Drawing.Point(145, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(619, 96)
        Me.GroupBox12.TabIndex = 37
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "空间资料"
        '
        'Label53
        '
        Me.Label53.AutoSize = True
        Me.Label53.Location = New System.Drawing.Point(17, 15)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(53, 12)
        Me.Label53.TabIndex = 23
        Me.Label53.Text = "空间状态"
        '
        'TextBox54
        '
        Me.TextBox54.Location = New System.Drawing.Point(71, 11)
        Me.TextBox54.Name = "TextBox54"
        Me.TextBox54.Size = New System.Drawing.Size(100, 21)
        Me.TextBox54.TabIndex = 22
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Location = New System.Drawing.Point(510, 45)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(29, 12)
        Me.Label12.TabIndex = 21
        Me.Label12.Text = "血型"
        '
        'TextBox12
        '
        Me.TextBox12.Location = New System.Drawing.Point(541, 40)
        Me.TextBox12.Name = "TextBox12"
        Me.TextBox12.Size = New System.Drawing.Size(61, 21)
        Me.TextBox12.TabIndex = 20
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(510, 18)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(29, 12)
        Me.Label11.TabIndex = 19
        Me.Label11.Text = "星座"
        '
        'TextBox11
        '
        Me.TextBox11.Location = New System.Drawing.Point(541, 13)
        Me.TextBox11.Name = "TextBox11"
        Me.TextBox11.Size = New System.Drawing.Size(61, 21)
        Me.TextBox11.TabIndex = 18
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(387, 44)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(29, 12)
        Me.Label10.TabIndex = 17
        Me.Label10.Text = "结婚"
        '
        'TextBox10
        '
        Me.TextBox10.Location = New System.Drawing.Point(418, 39)
        Me.TextBox10.Name = "TextBox10"
        Me.TextBox10.Size = New System.Drawing.Size(73, 21)
        Me.TextBox10.TabIndex = 16
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(194, 69)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(29, 12)
        Me.Label9.TabIndex = 15
        Me.Label9.Text = "描述"
        '
        'TextBox9
        '
        Me.TextBox9.Location = New System.Drawing.Point(225, 66)
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.Size = New System.Drawing.Size(377, 21)
        Me.TextBox9.TabIndex = 14
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(17, 69)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 13
        Me.Label8.Text = "空间名称"
        '
        'TextBox8
        '
        Me.TextBox8.Location = New System.Drawing.Point(71, 65)
        Me.TextBox8.Name = "TextBox8"
        Me.TextBox8.Size = New System.Drawing.Size(100, 21)
        Me.TextBox8.TabIndex = 12
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(291, 44)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(29, 12)
        Me.Label6.TabIndex = 11
        Me.Label6.Text = "城市"
        '
        'TextBox6
        '
        Me.TextBox6.Location = New System.Drawing.Point(322, 39)
        Me.TextBox6.Name = "TextBox6"
        Me.TextBox6.Size = New System.Drawing.Size(35, 21)
        Me.TextBox6.TabIndex = 10
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(194, 43)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(29, 12)
        Me.Label7.TabIndex = 9
        Me.Label7.Text = "省份"
        '
        'TextBox7
        '
        Me.TextBox7.Location = New System.Drawing.Point(225, 38)
        Me.TextBox7.Name = "TextBox7"
        Me.TextBox7.Size = New System.Drawing.Size(38, 21)
        Me.TextBox7.TabIndex = 8
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(387, 16)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(29, 12)
        Me.Label5.TabIndex = 7
        Me.Label5.Text = "生日"
        '
        'TextBox5
        '
        Me.TextBox5.Location = New System.Drawing.Point(418, 11)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(73, 21)
        Me.TextBox5.TabIndex = 6
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(291, 16)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(29, 12)
        Me.Label4.TabIndex = 5
        Me.Label4.Text = "年龄"
        '
        'TextBox4
        '
        Me.TextBox4.Location = New System.Drawing.Point(322, 11)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(35, 21)
        Me.TextBox4.TabIndex = 4
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(194, 16)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(29, 12)
        Me.Label3.TabIndex = 3
        Me.Label3.Text = "性别"
        '
        'TextBox3
        '
        Me.TextBox3.Location = New System.Drawing.Point(225, 11)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(38, 21)
        Me.TextBox3.TabIndex = 2
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(17, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(53, 12)
        Me.Label2.TabIndex = 1
        Me.Label2.Text = "空间昵称"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(71, 38)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.Size = New System.Drawing.Size(100, 21)
        Me.TextBox2.TabIndex = 0
        '
        'TabPage4
        '
        Me.TabPage4.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage4.Controls.Add(Me.GroupBox8)
        Me.TabPage4.Controls.Add(Me.GroupBox6)
        Me.TabPage4.Controls.Add(Me.GroupBox5)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(770, 478)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "QQ论坛"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.TextBox29)
        Me.GroupBox8.Location = New System.Drawing.Point(12, 291)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Size = New System.Drawing.Size(740, 144)
        Me.GroupBox8.TabIndex = 0
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "论坛签名"
        '
        'TextBox29
        '
        Me.TextBox29.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox29.Location = New System.Drawing.Point(3, 17)
        Me.TextBox29.Multiline = True
        Me.TextBox29.Name = "TextBox29"
        Me.TextBox29.Size = New System.Drawing.Size(734, 124)
        Me.TextBox29.TabIndex = 30
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.Label40)
        Me.GroupBox6.Controls.Add(Me.TextBox40)
        Me.GroupBox6.Controls.Add(Me.Label41)
        Me.GroupBox6.Controls.Add(Me.TextBox41)
        Me.GroupBox6.Controls.Add(Me.Label42)
        Me.GroupBox6.Controls.Add(Me.TextBox42)
        Me.GroupBox6.Controls.Add(Me.Label43)
        Me.GroupBox6.Controls.Add(Me.TextBox43)
        Me.GroupBox6.Controls.Add(Me.Label36)
        Me.GroupBox6.Controls.Add(Me.TextBox36)
        Me.GroupBox6.Controls.Add(Me.Label37)
        Me.GroupBox6.Controls.Add(Me.TextBox37)
        Me.GroupBox6.Controls.Add(Me.Label38)
        Me.GroupBox6.Controls.Add(Me.TextBox38)
        Me.GroupBox6.Controls.Add(Me.Label39)
        Me.GroupBox6.Controls.Add(Me.TextBox39)
        Me.GroupBox6.Controls.Add(Me.Label35)
        Me.GroupBox6.Controls.Add(Me.TextBox35)
        Me.GroupBox6.Controls.Add(Me.Label34)
        Me.GroupBox6.Controls.Add(Me.TextBox34)
        Me.GroupBox6.Controls.Add(Me.Label33)
        Me.GroupBox6.Controls.Add(Me.TextBox33)
        Me.GroupBox6.Controls.Add(Me.Label32)
        Me.GroupBox6.Controls.Add(Me.TextBox32)
        Me.GroupBox6.Location = New System.Drawing.Point(12, 151)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(740, 134)
        Me.GroupBox6.TabIndex = 0
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "论坛信息"
        '
        'Label40
        '
        Me.Label40.AutoSize = True
        Me.Label40.Location = New System.Drawing.Point(518, 104)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(65, 12)
        Me.Label40.TabIndex = 49
        Me.Label40.Text = "被收藏数："
        '
        'TextBox40
        '
        Me.TextBox40.Location = New System.Drawing.Point(588, 101)
        Me.TextBox40.Name = "TextBox40"
        Me.TextBox40.Size = New System.Drawing.Size(91, 21)
        Me.TextBox40.TabIndex = 48
        '
        'Label41
        '
        Me.Label41.AutoSize = True
        Me.Label41.Location = New System.Drawing.Point(518, 77)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(65, 12)
        Me.Label41.TabIndex = 47
        Me.Label41.Text = "收 藏 数："
        '
        'TextBox41
        '
        Me.TextBox41.Location = New System.Drawing.Point(588, 74)
        Me.TextBox41.Name = "TextBox41"
        Me.TextBox41.Size = New System.Drawing.Size(91, 21)
        Me.TextBox41.TabIndex = 46
        '
        'Label42
        '
        Me.Label42.AutoSize = True
        Me.Label42.Location = New System.Drawing.Point(518, 50)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(65, 12)
        Me.Label42.TabIndex = 45
        Me.Label42.Text = "被回复数："
        '
        'TextBox42
        '
        Me.TextBox42.Location = New System.Drawing.Point(588, 47)
        Me.TextBox42.Name = "TextBox42"
        Me.TextBox42.Size = New System.Drawing.Size(91, 21)
        Me.TextBox42.TabIndex = 44
        '
        'Label43
        '
        Me.Label43.AutoSize = True
        Me.Label43.Location = New System.Drawing.Point(518, 23)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(65, 12)
        Me.Label43.TabIndex = 43
        Me.Label43.Text = "个人文集："
        '
        'TextBox43
        '
        Me.TextBox43.Location = New System.Drawing.Point(588, 20)
        Me.TextBox43.Name = "TextBox43"
        Me.TextBox43.Size = New System.Drawing.Size(91, 21)
        Me.TextBox43.TabIndex = 42
        '
        'Label36
        '
        Me.Label36.AutoSize = True
        Me.Label36.Location = New System.Drawing.Point(278, 104)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(65, 12)
        Me.Label36.TabIndex = 41
        Me.Label36.Text = "被删回帖："
        '
        'TextBox36
        '
        Me.TextBox36.Location = New System.Drawing.Point(349, 101)
        Me.TextBox36.Name = "TextBox36"
        Me.TextBox36.Size = New System.Drawing.Size(91, 21)
        Me.TextBox36.TabIndex = 40
        '
        'Label37
        '
        Me.Label37.AutoSize = True
        Me.Label37.Location = New System.Drawing.Point(278, 77)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(65, 12)
        Me.Label37.TabIndex = 39
        Me.Label37.Text = "发表回帖："
        '
        'TextBox37
        '
        Me.TextBox37.Location = New System.Drawing.Point(349, 74)
        Me.TextBox37.Name = "TextBox37"
        Me.TextBox37.Size = New System.Drawing.Size(91, 21)
        Me.TextBox37.TabIndex = 38
        '
        'Label38
        '
        Me.Label38.AutoSize = True
        Me.Label38.Location = New System.Drawing.Point(278, 50)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(65, 12)
        Me.Label38.TabIndex = 37
        Me.Label38.Text = "精 华 数："
        '
        'TextBox38
        '
        Me.TextBox38.Location = New System.Drawing.Point(349, 47)
        Me.TextBox38.Name = "TextBox38"
        Me.TextBox38.Size = New System.Drawing.Size(91, 21)
        Me.TextBox38.TabIndex = 36
        '
        'Label39
        '
        Me.Label39.AutoSize = True
        Me.Label39.Location = New System.Drawing.Point(278, 23)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(65, 12)
        Me.Label39.TabIndex = 35
        Me.Label39.Text = "资 历 值："
        '
        'TextBox39
        '
        Me.TextBox39.Location = New System.Drawing.Point(349, 20)
        Me.TextBox39.Name = "TextBox39"
        Me.TextBox39.Size = New System.Drawing.Size(91, 21)
        Me.TextBox39.TabIndex = 34
        '
        'Label35
        '
        Me.Label35.AutoSize = True
        Me.Label35.Location = New System.Drawing.Point(44, 104)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(65, 12)
        Me.Label35.TabIndex = 33
        Me.Label35.Text = "被删原帖："
        '
        'TextBox35
        '
        Me.TextBox35.Location = New System.Drawing.Point(115, 101)
        Me.TextBox35.Name = "TextBox35"
        Me.TextBox35.Size = New System.Drawing.Size(91, 21)
        Me.TextBox35.TabIndex = 32
        '
        'Label34
        '
        Me.Label34.AutoSize = True
        Me.Label34.Location = New System.Drawing.Point(44, 77)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(65, 12)
        Me.Label34.TabIndex = 31
        Me.Label34.Text = "发表原帖："
        '
        'TextBox34
        '
        Me.TextBox34.Location = New System.Drawing.Point(115, 74)
        Me.TextBox34.Name = "TextBox34"
        Me.TextBox34.Size = New System.Drawing.Size(91, 21)
        Me.TextBox34.TabIndex = 30
        '
        'Label33
        '
        Me.Label33.AutoSize = True
        Me.Label33.Location = New System.Drawing.Point(44, 50)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(65, 12)
        Me.Label33.TabIndex = 29
        Me.Label33.Text = "推 荐 数："
        '
        'TextBox33
        '
        Me.TextBox33.Location = New System.Drawing.Point(115, 47)
        Me.TextBox33.Name = "TextBox33"
        Me.TextBox33.Size = New System.Drawing.Size(91, 21)
        Me.TextBox33.TabIndex = 28
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.Location = New System.Drawing.Point(44, 23)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(65, 12)
        Me.Label32.TabIndex = 27
        Me.Label32.Text = "经 验 值："
        '
        'TextBox32
        '
        Me.TextBox32.Location = New System.Drawing.Point(115, 20)
        Me.TextBox32.Name = "TextBox32"
        Me.TextBox32.Size = New System.Drawing.Size(91, 21)
        Me.TextBox32.TabIndex = 26
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.WebBrowser6)
        Me.GroupBox5.Controls.Add(Me.WebBrowser5)
        Me.GroupBox5.Controls.Add(Me.Label51)
        Me.GroupBox5.Controls.Add(Me.TextBox52)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.TextBox30)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.TextBox28)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.TextBox27)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.TextBox26)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.TextBox25)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.TextBox24)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.TextBox23)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.TextBox21)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.TextBox22)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.TextBox20)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(746, 139)
        Me.GroupBox5.TabIndex = 0
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "个人信息"
        '
        'WebBrowser6
        '
        Me.WebBrowser6.Location = New System.Drawing.Point(136, 18)
        Me.WebBrowser6.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser6.Name = "WebBrowser6"
        Me.WebBrowser6.ScrollBarsEnabled = False
        Me.WebBrowser6.Size = New System.Drawing.Size(112, 40)
        Me.WebBrowser6.TabIndex = 51
        '
        'WebBrowser5
        '
        Me.WebBrowser5.Location = New System.Drawing.Point(13, 20)
        Me.WebBrowser5.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser5.Name = "WebBrowser5"
        Me.WebBrowser5.ScrollBarsEnabled = False
        Me.WebBrowser5.Size = New System.Drawing.Size(100, 100)
        Me.WebBrowser5.TabIndex = 50
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Location = New System.Drawing.Point(122, 77)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(29, 12)
        Me.Label51.TabIndex = 47
        Me.Label51.Text = "状态"
        '
        'TextBox52
        '
        Me.TextBox52.Location = New System.Drawing.Point(157, 72)
        Me.TextBox52.Name = "TextBox52"
        Me.TextBox52.Size = New System.Drawing.Size(91, 21)
        Me.TextBox52.TabIndex = 46
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.Location = New System.Drawing.Point(119, 102)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(53, 12)
        Me.Label30.TabIndex = 33
        Me.Label30.Text = "个人说明"
        '
        'TextBox30
        '
        Me.TextBox30.Location = New System.Drawing.Point(178, 99)
        Me.TextBox30.Name = "TextBox30"
        Me.TextBox30.Size = New System.Drawing.Size(545, 21)
        Me.TextBox30.TabIndex = 32
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Location = New System.Drawing.Point(573, 48)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(53, 12)
        Me.Label28.TabIndex = 31
        Me.Label28.Text = "上次登陆"
        '
        'TextBox28
        '
        Me.TextBox28.Location = New System.Drawing.Point(632, 45)
        Me.TextBox28.Name = "TextBox28"
        Me.TextBox28.Size = New System.Drawing.Size(91, 21)
        Me.TextBox28.TabIndex = 30
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.Location = New System.Drawing.Point(573, 21)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(53, 12)
        Me.Label27.TabIndex = 29
        Me.Label27.Text = "论坛生日"
        '
        'TextBox27
        '
        Me.TextBox27.Location = New System.Drawing.Point(632, 18)
        Me.TextBox27.Name = "TextBox27"
        Me.TextBox27.Size = New System.Drawing.Size(91, 21)
        Me.TextBox27.TabIndex = 28
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.Location = New System.Drawing.Point(269, 75)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(29, 12)
        Me.Label26.TabIndex = 27
        Me.Label26.Text = "职业"
        '
        'TextBox26
        '
        Me.TextBox26.Location = New System.Drawing.Point(304, 72)
        Me.TextBox26.Name = "TextBox26"
        Me.TextBox26.Size = New System.Drawing.Size(91, 21)
        Me.TextBox26.TabIndex = 26
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.Location = New System.Drawing.Point(573, 75)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(53, 12)
        Me.Label25.TabIndex = 25
        Me.Label25.Text = "感情现状"
        '
        'TextBox25
        '
        Me.TextBox25.Location = New System.Drawing.Point(632, 72)
        Me.TextBox25.Name = "TextBox25"
        Me.TextBox25.Size = New System.Drawing.Size(91, 21)
        Me.TextBox25.TabIndex = 24
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.Location = New System.Drawing.Point(431, 75)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(29, 12)
        Me.Label24.TabIndex = 23
        Me.Label24.Text = "城市"
        '
        'TextBox24
        '
        Me.TextBox24.Location = New System.Drawing.Point(466, 72)
        Me.TextBox24.Name = "TextBox24"
        Me.TextBox24.Size = New System.Drawing.Size(91, 21)
        Me.TextBox24.TabIndex = 22
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.Location = New System.Drawing.Point(269, 48)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(29, 12)
        Me.Label23.TabIndex = 21
        Me.Label23.Text = "星座"
        '
        'TextBox23
        '
        Me.TextBox23.Location = New System.Drawing.Point(304, 45)
        Me.TextBox23.Name = "TextBox23"
        Me.TextBox23.Size = New System.Drawing.Size(91, 21)
        Me.TextBox23.TabIndex = 20
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.Location = New System.Drawing.Point(431, 50)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(29, 12)
        Me.Label21.TabIndex = 9
        Me.Label21.Text = "年龄"
        '
        'TextBox21
        '
        Me.TextBox21.Location = New System.Drawing.Point(466, 18)
        Me.TextBox21.Name = "TextBox21"
        Me.TextBox21.Size = New System.Drawing.Size(91, 21)
        Me.TextBox21.TabIndex = 8
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.Location = New System.Drawing.Point(431, 23)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(29, 12)
        Me.Label22.TabIndex = 7
        Me.Label22.Text = "性别"
        '
        'TextBox22
        '
        Me.TextBox22.Location = New System.Drawing.Point(466, 45)
        Me.TextBox22.Name = "TextBox22"
        Me.TextBox22.Size = New System.Drawing.Size(91, 21)
        Me.TextBox22.TabIndex = 6
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(269, 23)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(29, 12)
        Me.Label20.TabIndex = 3
        Me.Label20.Text = "昵称"
        '
        'TextBox20
        '
        Me.TextBox20.Location = New System.Drawing.Point(304, 18)
        Me.TextBox20.Name = "TextBox20"
        Me.TextBox20.Size = New System.Drawing.Size(91, 21)
        Me.TextBox20.TabIndex = 2
        '
        'TabPage5
        '
        Me.TabPage5.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage5.Controls.Add(Me.GroupBox20)
        Me.TabPage5.Controls.Add(Me.GroupBox19)
        Me.TabPage5.Controls.Add(Me.GroupBox18)
        Me.TabPage5.Controls.Add(Me.GroupBox17)
        Me.TabPage5.Controls.Add(Me.GroupBox16)
        Me.TabPage5.Location = New System.Drawing.Point(4, 21)
        Me.TabPage5.Name = "TabPage5"
        Me.TabPage5.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage5.Size = New System.Drawing.Size(770, 478)
        Me.TabPage5.TabIndex = 4
        Me.TabPage5.Text = "Q吧"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.Label55)
        Me.GroupBox20.Location = New System.Drawing.Point(564, 84)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Size = New System.Drawing.Size(200, 188)
        Me.GroupBox20.TabIndex = 2
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "好友"
        '
        'Label55
        '
        Me.Label55.AutoSize = True
        Me.Label55.Location = New System.Drawing.Point(56, 74)
        Me.Label55.Name = "Label55"
        Me.Label55.Size = New System.Drawing.Size(89, 12)
        Me.Label55.TabIndex = 12
        Me.Label55.Text = "此功能暂时封闭"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Label56)
        Me.GroupBox19.Location = New System.Drawing.Point(564, 278)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Size = New System.Drawing.Size(200, 194)
        Me.GroupBox19.TabIndex = 1
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "加入的Q吧"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(56, 91)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(89, 12)
        Me.Label56.TabIndex = 12
        Me.Label56.Text = "此功能暂时封闭"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.Label57)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 278)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Size = New System.Drawing.Size(552, 194)
        Me.GroupBox18.TabIndex = 1
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "发表的帖子"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(232, 91)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(89, 12)
        Me.Label57.TabIndex = 12
        Me.Label57.Text = "此功能暂时封闭"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.Label54)
        Me.GroupBox17.Location = New System.Drawing.Point(6, 84)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Size = New System.Drawing.Size(552, 188)
        Me.GroupBox17.TabIndex = 1
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "最近动态"
        '
        'Label54
        '
        Me.Label54.AutoSize = True
        Me.Label54.Location = New System.Drawing.Point(232, 74)
        Me.Label54.Name = "Label54"
        Me.Label54.Size = New System.Drawing.Size(89, 12)
        Me.Label54.TabIndex = 12
        Me.Label54.Text = "此功能暂时封闭"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.Label50)
        Me.GroupBox16.Controls.Add(Me.TextBox51)
        Me.GroupBox16.Controls.Add(Me.Label49)
        Me.GroupBox16.Controls.Add(Me.TextBox50)
        Me.GroupBox16.Controls.Add(Me.Label48)
        Me.GroupBox16.Controls.Add(Me.TextBox49)
        Me.GroupBox16.Controls.Add(Me.Label46)
        Me.GroupBox16.Controls.Add(Me.TextBox47)
        Me.GroupBox16.Controls.Add(Me.Label45)
        Me.GroupBox16.Controls.Add(Me.TextBox46)
        Me.GroupBox16.Controls.Add(Me.Label44)
        Me.GroupBox16.Controls.Add(Me.TextBox45)
        Me.GroupBox16.Controls.Add(Me.TextBox44)
        Me.GroupBox16.Controls.Add(Me.Label31)
        Me.GroupBox16.Controls.Add(Me.Label29)
        Me.GroupBox16.Controls.Add(Me.TextBox31)
        Me.GroupBox16.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Size = New System.Drawing.Size(758, 72)
        Me.GroupBox16.TabIndex = 0
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "个人资料"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(590, 46)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(29, 12)
        Me.Label50.TabIndex = 43
        Me.Label50.Text = "等级"
        '
        'TextBox51
        '
        Me.TextBox51.Location = New System.Drawing.Point(625, 43)
        Me.TextBox51.Name = "TextBox51"
        Me.TextBox51.Size = New System.Drawing.Size(91, 21)
        Me.TextBox51.TabIndex = 42
        '
        'Label49
        '
        Me.Label49.AutoSize = True
        Me.Label49.Location = New System.Drawing.Point(391, 46)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(29, 12)
        Me.Label49.TabIndex = 41
        Me.Label49.Text = "活跃"
        '
        'TextBox50
        '
        Me.TextBox50.Location = New System.Drawing.Point(426, 43)
        Me.TextBox50.Name = "TextBox50"
        Me.TextBox50.Size = New System.Drawing.Size(91, 21)
        Me.TextBox50.TabIndex = 40
        '
        'Label48
        '
        Me.Label48.AutoSize = True
        Me.Label48.Location = New System.Drawing.Point(201, 46)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(29, 12)
        Me.Label48.TabIndex = 39
        Me.Label48.Text = "积分"
        '
        'TextBox49
        '
        Me.TextBox49.Location = New System.Drawing.Point(236, 43)
        Me.TextBox49.Name = "TextBox49"
        Me.TextBox49.Size = New System.Drawing.Size(91, 21)
        Me.TextBox49.TabIndex = 38
        '
        'Label46
        '
        Me.Label46.AutoSize = True
        Me.Label46.Location = New System.Drawing.Point(590, 19)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(29, 12)
        Me.Label46.TabIndex = 35
        Me.Label46.Text = "城市"
        '
        'TextBox47
        '
        Me.TextBox47.Location = New System.Drawing.Point(625, 16)
        Me.TextBox47.Name = "TextBox47"
        Me.TextBox47.Size = New System.Drawing.Size(91, 21)
        Me.TextBox47.TabIndex = 34
        '
        'Label45
        '
        Me.Label45.AutoSize = True
        Me.Label45.Location = New System.Drawing.Point(30, 46)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(29, 12)
        Me.Label45.TabIndex = 33
        Me.Label45.Text = "星座"
        '
        'TextBox46
        '
        Me.TextBox46.Location = New System.Drawing.Point(65, 43)
        Me.TextBox46.Name = "TextBox46"
        Me.TextBox46.Size = New System.Drawing.Size(91, 21)
        Me.TextBox46.TabIndex = 32
        '
        'Label44
        '
        Me.Label44.AutoSize = True
        Me.Label44.Location = New System.Drawing.Point(391, 19)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(29, 12)
        Me.Label44.TabIndex = 31
        Me.Label44.Text = "生日"
        '
        'TextBox45
        '
        Me.TextBox45.Location = New System.Drawing.Point(426, 16)
        Me.TextBox45.Name = "TextBox45"
        Me.TextBox45.Size = New System.Drawing.Size(91, 21)
        Me.TextBox45.TabIndex = 30
        '
        'TextBox44
        '
        Me.TextBox44.Location = New System.Drawing.Point(236, 16)
        Me.TextBox44.Name = "TextBox44"
        Me.TextBox44.Size = New System.Drawing.Size(91, 21)
        Me.TextBox44.TabIndex = 10
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.Location = New System.Drawing.Point(201, 21)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(29, 12)
        Me.Label31.TabIndex = 9
        Me.Label31.Text = "性别"
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.Location = New System.Drawing.Point(30, 21)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(29, 12)
        Me.Label29.TabIndex = 5
        Me.Label29.Text = "昵称"
        '
        'TextBox31
        '
        Me.TextBox31.Location = New System.Drawing.Point(65, 16)
        Me.TextBox31.Name = "TextBox31"
        Me.TextBox31.Size = New System.Drawing.Size(91, 21)
        Me.TextBox31.TabIndex = 4
        '
        'TabPage6
        '
        Me.TabPage6.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage6.Controls.Add(Me.GroupBox23)
        Me.TabPage6.Controls.Add(Me.GroupBox22)
        Me.TabPage6.Controls.Add(Me.GroupBox21)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage6.Size = New System.Drawing.Size(770, 478)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "QQ书签"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.Label103)
        Me.GroupBox23.Location = New System.Drawing.Point(6, 112)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Size = New System.Drawing.Size(192, 360)
        Me.GroupBox23.TabIndex = 1
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "分类"
        '
        'Label103
        '
        Me.Label103.AutoSize = True
        Me.Label103.Location = New System.Drawing.Point(52, 174)
        Me.Label103.Name = "Label103"
        Me.Label103.Size = New System.Drawing.Size(89, 12)
        Me.Label103.TabIndex = 11
        Me.Label103.Text = "此功能暂时封闭"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.Label89)
        Me.GroupBox22.Location = New System.Drawing.Point(206, 112)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Size = New System.Drawing.Size(558, 360)
        Me.GroupBox22.TabIndex = 0
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "收藏"
        '
        'Label89
        '
        Me.Label89.AutoSize = True
        Me.Label89.Location = New System.Drawing.Point(235, 174)
        Me.Label89.Name = "Label89"
        Me.Label89.Size = New System.Drawing.Size(89, 12)
        Me.Label89.TabIndex = 11
        Me.Label89.Text = "此功能暂时封闭"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.Label104)
        Me.GroupBox21.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Size = New System.Drawing.Size(758, 100)
        Me.GroupBox21.TabIndex = 0
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "资料"
        '
        'Label104
        '
        Me.Label104.AutoSize = True
        Me.Label104.Location = New System.Drawing.Point(335, 44)
        Me.Label104.Name = "Label104"
        Me.Label104.Size = New System.Drawing.Size(89, 12)
        Me.Label104.TabIndex = 11
        Me.Label104.Text = "此功能暂时封闭"
        '
        'TabPage7
        '
        Me.TabPage7.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage7.Controls.Add(Me.GroupBox26)
        Me.TabPage7.Controls.Add(Me.GroupBox25)
        Me.TabPage7.Controls.Add(Me.GroupBox24)
        Me.TabPage7.Location = New System.Drawing.Point(4, 21)
        Me.TabPage7.Name = "TabPage7"
        Me.TabPage7.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage7.Size = New System.Drawing.Size(770, 478)
        Me.TabPage7.TabIndex = 6
        Me.TabPage7.Text = "拍拍"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Label102)
        Me.GroupBox26.Location = New System.Drawing.Point(6, 290)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(758, 182)
        Me.GroupBox26.TabIndex = 2
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "店铺详情"
        '
        'Label102
        '
        Me.Label102.AutoSize = True
        Me.Label102.Location = New System.Drawing.Point(335, 85)
        Me.Label102.Name = "Label102"
        Me.Label102.Size = New System.Drawing.Size(89, 12)
        Me.Label102.TabIndex = 11
        Me.Label102.Text = "此功能暂时封闭"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.Label87)
        Me.GroupBox25.Controls.Add(Me.GroupBox9)
        Me.GroupBox25.Controls.Add(Me.TextBox91)
        Me.GroupBox25.Controls.Add(Me.Label88)
        Me.GroupBox25.Controls.Add(Me.TextBox92)
        Me.GroupBox25.Controls.Add(Me.Label85)
        Me.GroupBox25.Controls.Add(Me.TextBox89)
        Me.GroupBox25.Controls.Add(Me.TextBox90)
        Me.GroupBox25.Controls.Add(Me.Label86)
        Me.GroupBox25.Controls.Add(Me.GroupBox7)
        Me.GroupBox25.Controls.Add(Me.Label69)
        Me.GroupBox25.Controls.Add(Me.TextBox60)
        Me.GroupBox25.Controls.Add(Me.TextBox63)
        Me.GroupBox25.Controls.Add(Me.Label66)
        Me.GroupBox25.Location = New System.Drawing.Point(6, 93)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Size = New System.Drawing.Size(758, 191)
        Me.GroupBox25.TabIndex = 1
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "信用评价"
        '
        'Label87
        '
        Me.Label87.AutoSize = True
        Me.Label87.Location = New System.Drawing.Point(51, 17)
        Me.Label87.Name = "Label87"
        Me.Label87.Size = New System.Drawing.Size(65, 12)
        Me.Label87.TabIndex = 50
        Me.Label87.Text = "卖家信用："
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.TableLayoutPanel1)
        Me.GroupBox9.Location = New System.Drawing.Point(53, 68)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(297, 117)
        Me.GroupBox9.TabIndex = 41
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "买家信用"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel1.ColumnCount = 5
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel1.Controls.Add(Me.Label77, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox76, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label76, 3, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label74, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label75, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox75, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox65, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox74, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label72, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox73, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label71, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox72, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label73, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox71, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox66, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox70, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox67, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox69, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TextBox68, 4, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(291, 97)
        Me.TableLayoutPanel1.TabIndex = 41
        '
        'Label77
        '
        Me.Label77.AutoSize = True
        Me.Label77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label77.Location = New System.Drawing.Point(226, 1)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(61, 12)
        Me.Label77.TabIndex = 29
        Me.Label77.Text = "过去6个月"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox76
        '
        Me.TextBox76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox76.Location = New System.Drawing.Point(226, 73)
        Me.TextBox76.Name = "TextBox76"
        Me.TextBox76.Size = New System.Drawing.Size(61, 21)
        Me.TextBox76.TabIndex = 40
        '
        'Label76
        '
        Me.Label76.AutoSize = True
        Me.Label76.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label76.Location = New System.Drawing.Point(160, 1)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(59, 12)
        Me.Label76.TabIndex = 28
        Me.Label76.Text = "过去1个月"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label74
        '
        Me.Label74.AutoSize = True
        Me.Label74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label74.Location = New System.Drawing.Point(40, 1)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(53, 12)
        Me.Label74.TabIndex = 27
        Me.Label74.Text = "总计"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label75
        '
        Me.Label75.AutoSize = True
        Me.Label75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label75.Location = New System.Drawing.Point(100, 1)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(53, 12)
        Me.Label75.TabIndex = 27
        Me.Label75.Text = "过去1周"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox75
        '
        Me.TextBox75.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox75.Location = New System.Drawing.Point(160, 73)
        Me.TextBox75.Name = "TextBox75"
        Me.TextBox75.Size = New System.Drawing.Size(59, 21)
        Me.TextBox75.TabIndex = 39
        '
        'TextBox65
        '
        Me.TextBox65.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox65.Location = New System.Drawing.Point(40, 17)
        Me.TextBox65.Name = "TextBox65"
        Me.TextBox65.Size = New System.Drawing.Size(53, 21)
        Me.TextBox65.TabIndex = 28
        '
        'TextBox74
        '
        Me.TextBox74.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox74.Location = New System.Drawing.Point(100, 73)
        Me.TextBox74.Name = "TextBox74"
        Me.TextBox74.Size = New System.Drawing.Size(53, 21)
        Me.TextBox74.TabIndex = 38
        '
        'Label72
        '
        Me.Label72.AutoSize = True
        Me.Label72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label72.Location = New System.Drawing.Point(4, 42)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(29, 27)
        Me.Label72.TabIndex = 24
        Me.Label72.Text = "中评"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox73
        '
        Me.TextBox73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox73.Location = New System.Drawing.Point(40, 73)
        Me.TextBox73.Name = "TextBox73"
        Me.TextBox73.Size = New System.Drawing.Size(53, 21)
        Me.TextBox73.TabIndex = 37
        '
        'Label71
        '
        Me.Label71.AutoSize = True
        Me.Label71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label71.Location = New System.Drawing.Point(4, 14)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(29, 27)
        Me.Label71.TabIndex = 23
        Me.Label71.Text = "好评"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox72
        '
        Me.TextBox72.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox72.Location = New System.Drawing.Point(226, 45)
        Me.TextBox72.Name = "TextBox72"
        Me.TextBox72.Size = New System.Drawing.Size(61, 21)
        Me.TextBox72.TabIndex = 36
        '
        'Label73
        '
        Me.Label73.AutoSize = True
        Me.Label73.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label73.Location = New System.Drawing.Point(4, 70)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(29, 27)
        Me.Label73.TabIndex = 25
        Me.Label73.Text = "差评"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox71
        '
        Me.TextBox71.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox71.Location = New System.Drawing.Point(160, 45)
        Me.TextBox71.Name = "TextBox71"
        Me.TextBox71.Size = New System.Drawing.Size(59, 21)
        Me.TextBox71.TabIndex = 35
        '
        'TextBox66
        '
        Me.TextBox66.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox66.Location = New System.Drawing.Point(100, 17)
        Me.TextBox66.Name = "TextBox66"
        Me.TextBox66.Size = New System.Drawing.Size(53, 21)
        Me.TextBox66.TabIndex = 30
        '
        'TextBox70
        '
        Me.TextBox70.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox70.Location = New System.Drawing.Point(100, 45)
        Me.TextBox70.Name = "TextBox70"
        Me.TextBox70.Size = New System.Drawing.Size(53, 21)
        Me.TextBox70.TabIndex = 34
        '
        'TextBox67
        '
        Me.TextBox67.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox67.Location = New System.Drawing.Point(160, 17)
        Me.TextBox67.Name = "TextBox67"
        Me.TextBox67.Size = New System.Drawing.Size(59, 21)
        Me.TextBox67.TabIndex = 31
        '
        'TextBox69
        '
        Me.TextBox69.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox69.Location = New System.Drawing.Point(40, 45)
        Me.TextBox69.Name = "TextBox69"
        Me.TextBox69.Size = New System.Drawing.Size(53, 21)
        Me.TextBox69.TabIndex = 33
        '
        'TextBox68
        '
        Me.TextBox68.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox68.Location = New System.Drawing.Point(226, 17)
        Me.TextBox68.Name = "TextBox68"
        Me.TextBox68.Size = New System.Drawing.Size(61, 21)
        Me.TextBox68.TabIndex = 32
        '
        'TextBox91
        '
        Me.TextBox91.Location = New System.Drawing.Point(122, 41)
        Me.TextBox91.Name = "TextBox91"
        Me.TextBox91.Size = New System.Drawing.Size(91, 21)
        Me.TextBox91.TabIndex = 49
        '
        'Label88
        '
        Me.Label88.AutoSize = True
        Me.Label88.Location = New System.Drawing.Point(51, 44)
        Me.Label88.Name = "Label88"
        Me.Label88.Size = New System.Drawing.Size(65, 12)
        Me.Label88.TabIndex = 48
        Me.Label88.Text = "买家信用："
        '
        'TextBox92
        '
        Me.TextBox92.Location = New System.Drawing.Point(122, 14)
        Me.TextBox92.Name = "TextBox92"
        Me.TextBox92.Size = New System.Drawing.Size(91, 21)
        Me.TextBox92.TabIndex = 47
        '
        'Label85
        '
        Me.Label85.AutoSize = True
        Me.Label85.Location = New System.Drawing.Point(521, 44)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(77, 12)
        Me.Label85.TabIndex = 46
        Me.Label85.Text = "买家好评率："
        '
        'TextBox89
        '
        Me.TextBox89.Location = New System.Drawing.Point(366, 41)
        Me.TextBox89.Name = "TextBox89"
        Me.TextBox89.Size = New System.Drawing.Size(91, 21)
        Me.TextBox89.TabIndex = 43
        '
        'TextBox90
        '
        Me.TextBox90.Location = New System.Drawing.Point(604, 41)
        Me.TextBox90.Name = "TextBox90"
        Me.TextBox90.Size = New System.Drawing.Size(91, 21)
        Me.TextBox90.TabIndex = 45
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(271, 44)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(89, 12)
        Me.Label86.TabIndex = 44
        Me.Label86.Text = "买家信用等级："
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.TableLayoutPanel2)
        Me.GroupBox7.Location = New System.Drawing.Point(398, 68)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(297, 117)
        Me.GroupBox7.TabIndex = 42
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "卖家信用"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.[Single]
        Me.TableLayoutPanel2.ColumnCount = 5
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle)
        Me.TableLayoutPanel2.Controls.Add(Me.Label78, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox77, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label79, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label80, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label81, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox78, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox79, 1, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox80, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label82, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox81, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label83, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox82, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.Label84, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox83, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox84, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox85, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox86, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox87, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBox88, 4, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 17)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle)
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(291, 97)
        Me.TableLayoutPanel2.TabIndex = 41
        '
        'Label78
        '
        Me.Label78.AutoSize = True
        Me.Label78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label78.Location = New System.Drawing.Point(226, 1)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(61, 12)
        Me.Label78.TabIndex = 29
        Me.Label78.Text = "过去6个月"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox77
        '
        Me.TextBox77.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox77.Location = New System.Drawing.Point(226, 73)
        Me.TextBox77.Name = "TextBox77"
        Me.TextBox77.Size = New System.Drawing.Size(61, 21)
        Me.TextBox77.TabIndex = 40
        '
        'Label79
        '
        Me.Label79.AutoSize = True
        Me.Label79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label79.Location = New System.Drawing.Point(160, 1)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(59, 12)
        Me.Label79.TabIndex = 28
        Me.Label79.Text = "过去1个月"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label80.Location = New System.Drawing.Point(40, 1)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(53, 12)
        Me.Label80.TabIndex = 27
        Me.Label80.Text = "总计"
        Me.Label80.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label81.Location = New System.Drawing.Point(100, 1)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(53, 12)
        Me.Label81.TabIndex = 27
        Me.Label81.Text = "过去1周"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox78
        '
        Me.TextBox78.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox78.Location = New System.Drawing.Point(160, 73)
        Me.TextBox78.Name = "TextBox78"
        Me.TextBox78.Size = New System.Drawing.Size(59, 21)
        Me.TextBox78.TabIndex = 39
        '
        'TextBox79
        '
        Me.TextBox79.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox79.Location = New System.Drawing.Point(40, 17)
        Me.TextBox79.Name = "TextBox79"
        Me.TextBox79.Size = New System.Drawing.Size(53, 21)
        Me.TextBox79.TabIndex = 28
        '
        'TextBox80
        '
        Me.TextBox80.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox80.Location = New System.Drawing.Point(100, 73)
        Me.TextBox80.Name = "TextBox80"
        Me.TextBox80.Size = New System.Drawing.Size(53, 21)
        Me.TextBox80.TabIndex = 38
        '
        'Label82
        '
        Me.Label82.AutoSize = True
        Me.Label82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label82.Location = New System.Drawing.Point(4, 42)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(29, 27)
        Me.Label82.TabIndex = 24
        Me.Label82.Text = "中评"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox81
        '
        Me.TextBox81.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox81.Location = New System.Drawing.Point(40, 73)
        Me.TextBox81.Name = "TextBox81"
        Me.TextBox81.Size = New System.Drawing.Size(53, 21)
        Me.TextBox81.TabIndex = 37
        '
        'Label83
        '
        Me.Label83.AutoSize = True
        Me.Label83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label83.Location = New System.Drawing.Point(4, 14)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(29, 27)
        Me.Label83.TabIndex = 23
        Me.Label83.Text = "好评"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox82
        '
        Me.TextBox82.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox82.Location = New System.Drawing.Point(226, 45)
        Me.TextBox82.Name = "TextBox82"
        Me.TextBox82.Size = New System.Drawing.Size(61, 21)
        Me.TextBox82.TabIndex = 36
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label84.Location = New System.Drawing.Point(4, 70)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(29, 27)
        Me.Label84.TabIndex = 25
        Me.Label84.Text = "差评"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'TextBox83
        '
        Me.TextBox83.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox83.Location = New System.Drawing.Point(160, 45)
        Me.TextBox83.Name = "TextBox83"
        Me.TextBox83.Size = New System.Drawing.Size(59, 21)
        Me.TextBox83.TabIndex = 35
        '
        'TextBox84
        '
        Me.TextBox84.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox84.Location = New System.Drawing.Point(100, 17)
        Me.TextBox84.Name = "TextBox84"
        Me.TextBox84.Size = New System.Drawing.Size(53, 21)
        Me.TextBox84.TabIndex = 30
        '
        'TextBox85
        '
        Me.TextBox85.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox85.Location = New System.Drawing.Point(100, 45)
        Me.TextBox85.Name = "TextBox85"
        Me.TextBox85.Size = New System.Drawing.Size(53, 21)
        Me.TextBox85.TabIndex = 34
        '
        'TextBox86
        '
        Me.TextBox86.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox86.Location = New System.Drawing.Point(160, 17)
        Me.TextBox86.Name = "TextBox86"
        Me.TextBox86.Size = New System.Drawing.Size(59, 21)
        Me.TextBox86.TabIndex = 31
        '
        'TextBox87
        '
        Me.TextBox87.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox87.Location = New System.Drawing.Point(40, 45)
        Me.TextBox87.Name = "TextBox87"
        Me.TextBox87.Size = New System.Drawing.Size(53, 21)
        Me.TextBox87.TabIndex = 33
        '
        'TextBox88
        '
        Me.TextBox88.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox88.Location = New System.Drawing.Point(226, 17)
        Me.TextBox88.Name = "TextBox88"
        Me.TextBox88.Size = New System.Drawing.Size(61, 21)
        Me.TextBox88.TabIndex = 32
        '
        'Label69
        '
        Me.Label69.AutoSize = True
        Me.Label69.Location = New System.Drawing.Point(521, 17)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(77, 12)
        Me.Label69.TabIndex = 21
        Me.Label69.Text = "卖家好评率："
        '
        'TextBox60
        '
        Me.TextBox60.Location = New System.Drawing.Point(366, 14)
        Me.TextBox60.Name = "TextBox60"
        Me.TextBox60.Size = New System.Drawing.Size(91, 21)
        Me.TextBox60.TabIndex = 14
        '
        'TextBox63
        '
        Me.TextBox63.Location = New System.Drawing.Point(604, 14)
        Me.TextBox63.Name = "TextBox63"
        Me.TextBox63.Size = New System.Drawing.Size(91, 21)
        Me.TextBox63.TabIndex = 20
        '
        'Label66
        '
        Me.Label66.AutoSize = True
        Me.Label66.Location = New System.Drawing.Point(271, 17)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(89, 12)
        Me.Label66.TabIndex = 15
        Me.Label66.Text = "卖家信用等级："
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.Label70)
        Me.GroupBox24.Controls.Add(Me.Label65)
        Me.GroupBox24.Controls.Add(Me.TextBox64)
        Me.GroupBox24.Controls.Add(Me.TextBox59)
        Me.GroupBox24.Controls.Add(Me.Label68)
        Me.GroupBox24.Controls.Add(Me.TextBox62)
        Me.GroupBox24.Controls.Add(Me.Label67)
        Me.GroupBox24.Controls.Add(Me.TextBox61)
        Me.GroupBox24.Controls.Add(Me.Label64)
        Me.GroupBox24.Controls.Add(Me.TextBox58)
        Me.GroupBox24.Controls.Add(Me.Label63)
        Me.GroupBox24.Controls.Add(Me.TextBox57)
        Me.GroupBox24.Controls.Add(Me.Label62)
        Me.GroupBox24.Controls.Add(Me.TextBox56)
        Me.GroupBox24.Controls.Add(Me.Label61)
        Me.GroupBox24.Controls.Add(Me.TextBox55)
        Me.GroupBox24.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Size = New System.Drawing.Size(758, 81)
        Me.GroupBox24.TabIndex = 0
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "个人资料"
        '
        'Label70
        '
        Me.Label70.AutoSize = True
        Me.Label70.Location = New System.Drawing.Point(24, 25)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(53, 12)
        Me.Label70.TabIndex = 21
        Me.Label70.Text = "拍拍状态"
        '
        'Label65
        '
        Me.Label65.AutoSize = True
        Me.Label65.Location = New System.Drawing.Point(205, 52)
        Me.Label65.Name = "Label65"
        Me.Label65.Size = New System.Drawing.Size(53, 12)
        Me.Label65.TabIndex = 13
        Me.Label65.Text = "最近登录"
        '
        'TextBox64
        '
        Me.TextBox64.Location = New System.Drawing.Point(83, 22)
        Me.TextBox64.Name = "TextBox64"
        Me.TextBox64.Size = New System.Drawing.Size(91, 21)
        Me.TextBox64.TabIndex = 20
        '
        'TextBox59
        '
        Me.TextBox59.Location = New System.Drawing.Point(264, 49)
        Me.TextBox59.Name = "TextBox59"
        Me.TextBox59.Size = New System.Drawing.Size(91, 21)
        Me.TextBox59.TabIndex = 12
        '
        'Label68
        '
        Me.Label68.AutoSize = True
        Me.Label68.Location = New System.Drawing.Point(573, 52)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(53, 12)
        Me.Label68.TabIndex = 19
        Me.Label68.Text = "商品数量"
        '
        'TextBox62
        '
        Me.TextBox62.Location = New System.Drawing.Point(632, 49)
        Me.TextBox62.Name = "TextBox62"
        Me.TextBox62.Size = New System.Drawing.Size(91, 21)
        Me.TextBox62.TabIndex = 18
        '
        'Label67
        '
        Me.Label67.AutoSize = True
        Me.Label67.Location = New System.Drawing.Point(391, 52)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(53, 12)
        Me.Label67.TabIndex = 17
        Me.Label67.Text = "开店时间"
        '
        'TextBox61
        '
        Me.TextBox61.Location = New System.Drawing.Point(450, 49)
        Me.TextBox61.Name = "TextBox61"
        Me.TextBox61.Size = New System.Drawing.Size(91, 21)
        Me.TextBox61.TabIndex = 16
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(573, 25)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(53, 12)
        Me.Label64.TabIndex = 11
        Me.Label64.Text = "店铺名称"
        '
        'TextBox58
        '
        Me.TextBox58.Location = New System.Drawing.Point(632, 22)
        Me.TextBox58.Name = "TextBox58"
        Me.TextBox58.Size = New System.Drawing.Size(91, 21)
        Me.TextBox58.TabIndex = 10
        '
        'Label63
        '
        Me.Label63.AutoSize = True
        Me.Label63.Location = New System.Drawing.Point(391, 25)
        Me.Label63.Name = "Label63"
        Me.Label63.Size = New System.Drawing.Size(53, 12)
        Me.Label63.TabIndex = 9
        Me.Label63.Text = "认证方式"
        '
        'TextBox57
        '
        Me.TextBox57.Location = New System.Drawing.Point(450, 22)
        Me.TextBox57.Name = "TextBox57"
        Me.TextBox57.Size = New System.Drawing.Size(91, 21)
        Me.TextBox57.TabIndex = 8
        '
        'Label62
        '
        Me.Label62.AutoSize = True
        Me.Label62.Location = New System.Drawing.Point(24, 52)
        Me.Label62.Name = "Label62"
        Me.Label62.Size = New System.Drawing.Size(53, 12)
        Me.Label62.TabIndex = 7
        Me.Label62.Text = "所在城市"
        '
        'TextBox56
        '
        Me.TextBox56.Location = New System.Drawing.Point(83, 49)
        Me.TextBox56.Name = "TextBox56"
        Me.TextBox56.Size = New System.Drawing.Size(91, 21)
        Me.TextBox56.TabIndex = 6
        '
        'Label61
        '
        Me.Label61.AutoSize = True
        Me.Label61.Location = New System.Drawing.Point(205, 25)
        Me.Label61.Name = "Label61"
        Me.Label61.Size = New System.Drawing.Size(53, 12)
        Me.Label61.TabIndex = 5
        Me.Label61.Text = "拍拍昵称"
        '
        'TextBox55
        '
        Me.TextBox55.Location = New System.Drawing.Point(264, 22)
        Me.TextBox55.Name = "TextBox55"
        Me.TextBox55.Size = New System.Drawing.Size(91, 21)
        Me.TextBox55.TabIndex = 4
        '
        'TabPage8
        '
        Me.TabPage8.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage8.Controls.Add(Me.GroupBox33)
        Me.TabPage8.Controls.Add(Me.GroupBox32)
        Me.TabPage8.Controls.Add(Me.GroupBox31)
        Me.TabPage8.Controls.Add(Me.GroupBox30)
        Me.TabPage8.Controls.Add(Me.GroupBox29)
        Me.TabPage8.Controls.Add(Me.GroupBox28)
        Me.TabPage8.Controls.Add(Me.GroupBox27)
        Me.TabPage8.Location = New System.Drawing.Point(4, 21)
        Me.TabPage8.Name = "TabPage8"
        Me.TabPage8.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage8.Size = New System.Drawing.Size(770, 478)
        Me.TabPage8.TabIndex = 7
        Me.TabPage8.Text = "QQVideo"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.Label93)
        Me.GroupBox33.Location = New System.Drawing.Point(6, 362)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Size = New System.Drawing.Size(579, 110)
        Me.GroupBox33.TabIndex = 0
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "V友动态"
        '
        'Label93
        '
        Me.Label93.AutoSize = True
        Me.Label93.Location = New System.Drawing.Point(245, 44)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(89, 12)
        Me.Label93.TabIndex = 12
        Me.Label93.Text = "此功能暂时封闭"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.Label91)
        Me.GroupBox32.Location = New System.Drawing.Point(6, 246)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Size = New System.Drawing.Size(579, 110)
        Me.GroupBox32.TabIndex = 0
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "V友"
        '
        'Label91
        '
        Me.Label91.AutoSize = True
        Me.Label91.Location = New System.Drawing.Point(245, 44)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(89, 12)
        Me.Label91.TabIndex = 12
        Me.Label91.Text = "此功能暂时封闭"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.Label109)
        Me.GroupBox31.Location = New System.Drawing.Point(591, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Size = New System.Drawing.Size(173, 150)
        Me.GroupBox31.TabIndex = 0
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "最新访客"
        '
        'Label109
        '
        Me.Label109.AutoSize = True
        Me.Label109.Location = New System.Drawing.Point(42, 85)
        Me.Label109.Name = "Label109"
        Me.Label109.Size = New System.Drawing.Size(89, 12)
        Me.Label109.TabIndex = 12
        Me.Label109.Text = "此功能暂时封闭"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.Label95)
        Me.GroupBox30.Location = New System.Drawing.Point(591, 166)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Size = New System.Drawing.Size(173, 150)
        Me.GroupBox30.TabIndex = 0
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "最近谁关注"
        '
        'Label95
        '
        Me.Label95.AutoSize = True
        Me.Label95.Location = New System.Drawing.Point(42, 69)
        Me.Label95.Name = "Label95"
        Me.Label95.Size = New System.Drawing.Size(89, 12)
        Me.Label95.TabIndex = 12
        Me.Label95.Text = "此功能暂时封闭"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.Label94)
        Me.GroupBox29.Location = New System.Drawing.Point(6, 130)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Size = New System.Drawing.Size(579, 110)
        Me.GroupBox29.TabIndex = 0
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "视频"
        '
        'Label94
        '
        Me.Label94.AutoSize = True
        Me.Label94.Location = New System.Drawing.Point(245, 63)
        Me.Label94.Name = "Label94"
        Me.Label94.Size = New System.Drawing.Size(89, 12)
        Me.Label94.TabIndex = 12
        Me.Label94.Text = "此功能暂时封闭"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.Label92)
        Me.GroupBox28.Location = New System.Drawing.Point(591, 322)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Size = New System.Drawing.Size(173, 150)
        Me.GroupBox28.TabIndex = 0
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "唠叨"
        '
        'Label92
        '
        Me.Label92.AutoSize = True
        Me.Label92.Location = New System.Drawing.Point(42, 54)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(89, 12)
        Me.Label92.TabIndex = 12
        Me.Label92.Text = "此功能暂时封闭"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.Label108)
        Me.GroupBox27.Controls.Add(Me.Label107)
        Me.GroupBox27.Controls.Add(Me.Label106)
        Me.GroupBox27.Controls.Add(Me.TextBox99)
        Me.GroupBox27.Controls.Add(Me.Label105)
        Me.GroupBox27.Controls.Add(Me.TextBox98)
        Me.GroupBox27.Controls.Add(Me.TextBox97)
        Me.GroupBox27.Controls.Add(Me.TextBox96)
        Me.GroupBox27.Controls.Add(Me.Label90)
        Me.GroupBox27.Controls.Add(Me.TextBox95)
        Me.GroupBox27.Controls.Add(Me.Label60)
        Me.GroupBox27.Controls.Add(Me.TextBox94)
        Me.GroupBox27.Controls.Add(Me.Label59)
        Me.GroupBox27.Controls.Add(Me.TextBox93)
        Me.GroupBox27.Controls.Add(Me.Label58)
        Me.GroupBox27.Controls.Add(Me.TextBox1)
        Me.GroupBox27.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(579, 118)
        Me.GroupBox27.TabIndex = 0
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "个人信息"
        '
        'Label108
        '
        Me.Label108.AutoSize = True
        Me.Label108.Location = New System.Drawing.Point(410, 83)
        Me.Label108.Name = "Label108"
        Me.Label108.Size = New System.Drawing.Size(83, 12)
        Me.Label108.TabIndex = 63
        Me.Label108.Text = "上榜记录-铜："
        '
        'Label107
        '
        Me.Label107.AutoSize = True
        Me.Label107.Location = New System.Drawing.Point(410, 56)
        Me.Label107.Name = "Label107"
        Me.Label107.Size = New System.Drawing.Size(83, 12)
        Me.Label107.TabIndex = 62
        Me.Label107.Text = "上榜记录-银："
        '
        'Label106
        '
        Me.Label106.AutoSize = True
        Me.Label106.Location = New System.Drawing.Point(23, 56)
        Me.Label106.Name = "Label106"
        Me.Label106.Size = New System.Drawing.Size(41, 12)
        Me.Label106.TabIndex = 61
        Me.Label106.Text = "签名："
        '
        'TextBox99
        '
        Me.TextBox99.Location = New System.Drawing.Point(70, 53)
        Me.TextBox99.Name = "TextBox99"
        Me.TextBox99.Size = New System.Drawing.Size(334, 21)
        Me.TextBox99.TabIndex = 60
        '
        'Label105
        '
        Me.Label105.AutoSize = True
        Me.Label105.Location = New System.Drawing.Point(276, 29)
        Me.Label105.Name = "Label105"
        Me.Label105.Size = New System.Drawing.Size(41, 12)
        Me.Label105.TabIndex = 59
        Me.Label105.Text = "来自："
        '
        'TextBox98
        '
        Me.TextBox98.Location = New System.Drawing.Point(323, 26)
        Me.TextBox98.Name = "TextBox98"
        Me.TextBox98.Size = New System.Drawing.Size(81, 21)
        Me.TextBox98.TabIndex = 58
        '
        'TextBox97
        '
        Me.TextBox97.Location = New System.Drawing.Point(499, 80)
        Me.TextBox97.Name = "TextBox97"
        Me.TextBox97.Size = New System.Drawing.Size(56, 21)
        Me.TextBox97.TabIndex = 57
        '
        'TextBox96
        '
        Me.TextBox96.Location = New System.Drawing.Point(499, 53)
        Me.TextBox96.Name = "TextBox96"
        Me.TextBox96.Size = New System.Drawing.Size(56, 21)
        Me.TextBox96.TabIndex = 56
        '
        'Label90
        '
        Me.Label90.AutoSize = True
        Me.Label90.Location = New System.Drawing.Point(410, 29)
        Me.Label90.Name = "Label90"
        Me.Label90.Size = New System.Drawing.Size(83, 12)
        Me.Label90.TabIndex = 55
        Me.Label90.Text = "上榜记录-金："
        '
        'TextBox95
        '
        Me.TextBox95.Location = New System.Drawing.Point(499, 26)
        Me.TextBox95.Name = "TextBox95"
        Me.TextBox95.Size = New System.Drawing.Size(56, 21)
        Me.TextBox95.TabIndex = 54
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(167, 29)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(41, 12)
        Me.Label60.TabIndex = 53
        Me.Label60.Text = "积分："
        '
        'TextBox94
        '
        Me.TextBox94.Location = New System.Drawing.Point(214, 26)
        Me.TextBox94.Name = "TextBox94"
        Me.TextBox94.Size = New System.Drawing.Size(56, 21)
        Me.TextBox94.TabIndex = 52
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(23, 29)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(41, 12)
        Me.Label59.TabIndex = 51
        Me.Label59.Text = "播客："
        '
        'TextBox93
        '
        Me.TextBox93.Location = New System.Drawing.Point(70, 26)
        Me.TextBox93.Name = "TextBox93"
        Me.TextBox93.Size = New System.Drawing.Size(91, 21)
        Me.TextBox93.TabIndex = 50
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(23, 83)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(41, 12)
        Me.Label58.TabIndex = 39
        Me.Label58.Text = "主页："
        '
        'TextBox1
        '
        Me.TextBox1.Location = New System.Drawing.Point(70, 80)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(334, 21)
        Me.TextBox1.TabIndex = 38
        '
        'TabPage9
        '
        Me.TabPage9.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.TabPage9.Controls.Add(Me.GroupBox37)
        Me.TabPage9.Controls.Add(Me.GroupBox36)
        Me.TabPage9.Controls.Add(Me.GroupBox35)
        Me.TabPage9.Controls.Add(Me.GroupBox34)
        Me.TabPage9.Controls.Add(Me.GroupBox11)
        Me.TabPage9.Location = New System.Drawing.Point(4, 21)
        Me.TabPage9.Name = "TabPage9"
        Me.TabPage9.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage9.Size = New System.Drawing.Size(770, 478)
        Me.TabPage9.TabIndex = 8
        Me.TabPage9.Text = "滔滔"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.Label52)
        Me.GroupBox37.Location = New System.Drawing.Point(388, 308)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Size = New System.Drawing.Size(376, 165)
        Me.GroupBox37.TabIndex = 0
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "发表的假日 "
        '
        'Label52
        '
        Me.Label52.AutoSize = True
        Me.Label52.Location = New System.Drawing.Point(144, 76)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(89, 12)
        Me.Label52.TabIndex = 12
        Me.Label52.Text = "此功能暂时封闭"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.Label117)
        Me.GroupBox36.Location = New System.Drawing.Point(6, 137)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Size = New System.Drawing.Size(376, 165)
        Me.GroupBox36.TabIndex = 0
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "发表的回复"
        '
        'Label117
        '
        Me.Label117.AutoSize = True
        Me.Label117.Location = New System.Drawing.Point(144, 76)
        Me.Label117.Name = "Label117"
        Me.Label117.Size = New System.Drawing.Size(89, 12)
        Me.Label117.TabIndex = 12
        Me.Label117.Text = "此功能暂时封闭"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.Label116)
        Me.GroupBox35.Location = New System.Drawing.Point(388, 137)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Size = New System.Drawing.Size(376, 165)
        Me.GroupBox35.TabIndex = 40
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "最近活跃叨友"
        '
        'Label116
        '
        Me.Label116.AutoSize = True
        Me.Label116.Location = New System.Drawing.Point(144, 76)
        Me.Label116.Name = "Label116"
        Me.Label116.Size = New System.Drawing.Size(89, 12)
        Me.Label116.TabIndex = 12
        Me.Label116.Text = "此功能暂时封闭"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.Label118)
        Me.GroupBox34.Location = New System.Drawing.Point(6, 308)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Size = New System.Drawing.Size(376, 165)
        Me.GroupBox34.TabIndex = 39
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "发表的唠叨"
        '
        'Label118
        '
        Me.Label118.AutoSize = True
        Me.Label118.Location = New System.Drawing.Point(144, 76)
        Me.Label118.Name = "Label118"
        Me.Label118.Size = New System.Drawing.Size(89, 12)
        Me.Label118.TabIndex = 12
        Me.Label118.Text = "此功能暂时封闭"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label115)
        Me.GroupBox11.Controls.Add(Me.TextBox107)
        Me.GroupBox11.Controls.Add(Me.WebBrowser7)
        Me.GroupBox11.Controls.Add(Me.Label114)
        Me.GroupBox11.Controls.Add(Me.TextBox106)
        Me.GroupBox11.Controls.Add(Me.Label113)
        Me.GroupBox11.Controls.Add(Me.TextBox105)
        Me.GroupBox11.Controls.Add(Me.Label112)
        Me.GroupBox11.Controls.Add(Me.TextBox104)
        Me.GroupBox11.Controls.Add(Me.Label111)
        Me.GroupBox11.Controls.Add(Me.TextBox103)
        Me.GroupBox11.Controls.Add(Me.Label110)
        Me.GroupBox11.Controls.Add(Me.TextBox102)
        Me.GroupBox11.Controls.Add(Me.Label97)
        Me.GroupBox11.Controls.Add(Me.TextBox101)
        Me.GroupBox11.Controls.Add(Me.Label96)
        Me.GroupBox11.Controls.Add(Me.TextBox100)
        Me.GroupBox11.Controls.Add(Me.Label47)
        Me.GroupBox11.Controls.Add(Me.TextBox48)
        Me.GroupBox11.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(743, 125)
        Me.GroupBox11.TabIndex = 38
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "个人资料"
        '
        'Label115
        '
        Me.Label115.AutoSize = True
        Me.Label115.Location = New System.Drawing.Point(130, 22)
        Me.Label115.Name = "Label115"
        Me.Label115.Size = New System.Drawing.Size(41, 12)
        Me.Label115.TabIndex = 53
        Me.Label115.Text = "状态："
        '
        'TextBox107
        '
        Me.TextBox107.Location = New System.Drawing.Point(177, 17)
        Me.TextBox107.Name = "TextBox107"
        Me.TextBox107.Size = New System.Drawing.Size(91, 21)
        Me.TextBox107.TabIndex = 52
        '
        'WebBrowser7
        '
        Me.WebBrowser7.Location = New System.Drawing.Point(6, 17)
        Me.WebBrowser7.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser7.Name = "WebBrowser7"
        Me.WebBrowser7.ScrollBarsEnabled = False
        Me.WebBrowser7.Size = New System.Drawing.Size(96, 96)
        Me.WebBrowser7.TabIndex = 51
        '
        'Label114
        '
        Me.Label114.AutoSize = True
        Me.Label114.Location = New System.Drawing.Point(571, 60)
        Me.Label114.Name = "Label114"
        Me.Label114.Size = New System.Drawing.Size(41, 12)
        Me.Label114.TabIndex = 21
        Me.Label114.Text = "活跃："
        '
        'TextBox106
        '
        Me.TextBox106.Location = New System.Drawing.Point(616, 55)
        Me.TextBox106.Name = "TextBox106"
        Me.TextBox106.Size = New System.Drawing.Size(93, 21)
        Me.TextBox106.TabIndex = 20
        '
        'Label113
        '
        Me.Label113.AutoSize = True
        Me.Label113.Location = New System.Drawing.Point(130, 97)
        Me.Label113.Name = "Label113"
        Me.Label113.Size = New System.Drawing.Size(41, 12)
        Me.Label113.TabIndex = 19
        Me.Label113.Text = "自述："
        '
        'TextBox105
        '
        Me.TextBox105.Location = New System.Drawing.Point(177, 92)
        Me.TextBox105.Name = "TextBox105"
        Me.TextBox105.Size = New System.Drawing.Size(532, 21)
        Me.TextBox105.TabIndex = 18
        '
        'Label112
        '
        Me.Label112.AutoSize = True
        Me.Label112.Location = New System.Drawing.Point(418, 60)
        Me.Label112.Name = "Label112"
        Me.Label112.Size = New System.Drawing.Size(41, 12)
        Me.Label112.TabIndex = 17
        Me.Label112.Text = "来自："
        '
        'TextBox104
        '
        Me.TextBox104.Location = New System.Drawing.Point(465, 55)
        Me.TextBox104.Name = "TextBox104"
        Me.TextBox104.Size = New System.Drawing.Size(91, 21)
        Me.TextBox104.TabIndex = 16
        '
        'Label111
        '
        Me.Label111.AutoSize = True
        Me.Label111.Location = New System.Drawing.Point(274, 60)
        Me.Label111.Name = "Label111"
        Me.Label111.Size = New System.Drawing.Size(41, 12)
        Me.Label111.TabIndex = 15
        Me.Label111.Text = "生日："
        '
        'TextBox103
        '
        Me.TextBox103.Location = New System.Drawing.Point(321, 55)
        Me.TextBox103.Name = "TextBox103"
        Me.TextBox103.Size = New System.Drawing.Size(91, 21)
        Me.TextBox103.TabIndex = 14
        '
        'Label110
        '
        Me.Label110.AutoSize = True
        Me.Label110.Location = New System.Drawing.Point(130, 60)
        Me.Label110.Name = "Label110"
        Me.Label110.Size = New System.Drawing.Size(41, 12)
        Me.Label110.TabIndex = 13
        Me.Label110.Text = "性别："
        '
        'TextBox102
        '
        Me.TextBox102.Location = New System.Drawing.Point(177, 55)
        Me.TextBox102.Name = "TextBox102"
        Me.TextBox102.Size = New System.Drawing.Size(91, 21)
        Me.TextBox102.TabIndex = 12
        '
        'Label97
        '
        Me.Label97.AutoSize = True
        Me.Label97.Location = New System.Drawing.Point(569, 22)
        Me.Label97.Name = "Label97"
        Me.Label97.Size = New System.Drawing.Size(41, 12)
        Me.Label97.TabIndex = 11
        Me.Label97.Text = "封号："
        '
        'TextBox101
        '
        Me.TextBox101.Location = New System.Drawing.Point(616, 17)
        Me.TextBox101.Name = "TextBox101"
        Me.TextBox101.Size = New System.Drawing.Size(91, 21)
        Me.TextBox101.TabIndex = 10
        '
        'Label96
        '
        Me.Label96.AutoSize = True
        Me.Label96.Location = New System.Drawing.Point(418, 22)
        Me.Label96.Name = "Label96"
        Me.Label96.Size = New System.Drawing.Size(41, 12)
        Me.Label96.TabIndex = 9
        Me.Label96.Text = "身份："
        '
        'TextBox100
        '
        Me.TextBox100.Location = New System.Drawing.Point(465, 17)
        Me.TextBox100.Name = "TextBox100"
        Me.TextBox100.Size = New System.Drawing.Size(91, 21)
        Me.TextBox100.TabIndex = 8
        '
        'Label47
        '
        Me.Label47.AutoSize = True
        Me.Label47.Location = New System.Drawing.Point(274, 22)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(41, 12)
        Me.Label47.TabIndex = 7
        Me.Label47.Text = "昵称："
        '
        'TextBox48
        '
        Me.TextBox48.Location = New System.Drawing.Point(321, 17)
        Me.TextBox48.Name = "TextBox48"
        Me.TextBox48.Size = New System.Drawing.Size(91, 21)
        Me.TextBox48.TabIndex = 6
        '
        'WebBrowserLS
        '
        Me.WebBrowserLS.Location = New System.Drawing.Point(686, 8)
        Me.WebBrowserLS.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowserLS.Name = "WebBrowserLS"
        Me.WebBrowserLS.Size = New System.Drawing.Size(43, 20)
        Me.WebBrowserLS.TabIndex = 39
        Me.WebBrowserLS.Visible = False
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(208, 3)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(53, 23)
        Me.Button5.TabIndex = 40
        Me.Button5.Text = "清空"
        Me.Button5.UseVisualStyleBackColor = True
        '
        '资料_直查
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.FromArgb(CType(CType(225, Byte), Integer), CType(CType(245, Byte), Integer), CType(CType(252, Byte), Integer))
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.WebBrowserLS)
        Me.Controls.Add(Me.TabControl1)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.QQ录入)
        Me.Controls.Add(Me.Button1)
        Me.Name = "资料_直查"
        Me.Size = New System.Drawing.Size(778, 535)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.TabPage2.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox42.PerformLayout()
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.TabPage4.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox8.PerformLayout()
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.TabPage5.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox20.PerformLayout()
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox19.PerformLayout()
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox18.PerformLayout()
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox17.PerformLayout()
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox16.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox23.PerformLayout()
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox22.PerformLayout()
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox21.PerformLayout()
        Me.TabPage7.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox26.PerformLayout()
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox25.PerformLayout()
        Me.GroupBox9.ResumeLayout(False)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox24.PerformLayout()
        Me.TabPage8.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox33.PerformLayout()
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox32.PerformLayout()
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox31.PerformLayout()
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox30.PerformLayout()
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox29.PerformLayout()
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox28.PerformLayout()
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox27.PerformLayout()
        Me.TabPage9.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox37.PerformLayout()
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox36.PerformLayout()
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox35.PerformLayout()
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox34.PerformLayout()
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents QQ录入 As System.Windows.Forms.TextBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents GroupBox47 As System.Windows.Forms.GroupBox
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox44 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView7 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox43 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView6 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox42 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox13 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox14 As System.Windows.Forms.TextBox
    Friend WithEvents Label16 As System.Windows.Forms.Label
    Friend WithEvents Label19 As System.Windows.Forms.Label
    Friend WithEvents TextBox16 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox19 As System.Windows.Forms.TextBox
    Friend WithEvents Label15 As System.Windows.Forms.Label
    Friend WithEvents Label14 As System.Windows.Forms.Label
    Friend WithEvents TextBox15 As System.Windows.Forms.TextBox
    Friend WithEvents Label13 As System.Windows.Forms.Label
    Friend WithEvents Label17 As System.Windows.Forms.Label
    Friend WithEvents TextBox18 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox17 As System.Windows.Forms.TextBox
    Friend WithEvents Label18 As System.Windows.Forms.Label
    Friend WithEvents GroupBox39 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView4 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox38 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView3 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox15 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView5 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox14 As System.Windows.Forms.GroupBox
    Friend WithEvents ListView2 As System.Windows.Forms.ListView
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox54 As System.Windows.Forms.TextBox
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents TextBox12 As System.Windows.Forms.TextBox
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents TextBox11 As System.Windows.Forms.TextBox
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents TextBox10 As System.Windows.Forms.TextBox
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents TextBox9 As System.Windows.Forms.TextBox
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents TextBox8 As System.Windows.Forms.TextBox
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents TextBox6 As System.Windows.Forms.TextBox
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents TextBox7 As System.Windows.Forms.TextBox
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox8 As System.Windows.Forms.GroupBox
    Friend WithEvents TextBox29 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox6 As System.Windows.Forms.GroupBox
    Friend WithEvents Label40 As System.Windows.Forms.Label
    Friend WithEvents TextBox40 As System.Windows.Forms.TextBox
    Friend WithEvents Label41 As System.Windows.Forms.Label
    Friend WithEvents TextBox41 As System.Windows.Forms.TextBox
    Friend WithEvents Label42 As System.Windows.Forms.Label
    Friend WithEvents TextBox42 As System.Windows.Forms.TextBox
    Friend WithEvents Label43 As System.Windows.Forms.Label
    Friend WithEvents TextBox43 As System.Windows.Forms.TextBox
    Friend WithEvents Label36 As System.Windows.Forms.Label
    Friend WithEvents TextBox36 As System.Windows.Forms.TextBox
    Friend WithEvents Label37 As System.Windows.Forms.Label
    Friend WithEvents TextBox37 As System.Windows.Forms.TextBox
    Friend WithEvents Label38 As System.Windows.Forms.Label
    Friend WithEvents TextBox38 As System.Windows.Forms.TextBox
    Friend WithEvents Label39 As System.Windows.Forms.Label
    Friend WithEvents TextBox39 As System.Windows.Forms.TextBox
    Friend WithEvents Label35 As System.Windows.Forms.Label
    Friend WithEvents TextBox35 As System.Windows.Forms.TextBox
    Friend WithEvents Label34 As System.Windows.Forms.Label
    Friend WithEvents TextBox34 As System.Windows.Forms.TextBox
    Friend WithEvents Label33 As System.Windows.Forms.Label
    Friend WithEvents TextBox33 As System.Windows.Forms.TextBox
    Friend WithEvents Label32 As System.Windows.Forms.Label
    Friend WithEvents TextBox32 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents TextBox52 As System.Windows.Forms.TextBox
    Friend WithEvents Label30 As System.Windows.Forms.Label
    Friend WithEvents TextBox30 As System.Windows.Forms.TextBox
    Friend WithEvents Label28 As System.Windows.Forms.Label
    Friend WithEvents TextBox28 As System.Windows.Forms.TextBox
    Friend WithEvents Label27 As System.Windows.Forms.Label
    Friend WithEvents TextBox27 As System.Windows.Forms.TextBox
    Friend WithEvents Label26 As System.Windows.Forms.Label
    Friend WithEvents TextBox26 As System.Windows.Forms.TextBox
    Friend WithEvents Label25 As System.Windows.Forms.Label
    Friend WithEvents TextBox25 As System.Windows.Forms.TextBox
    Friend WithEvents Label24 As System.Windows.Forms.Label
    Friend WithEvents TextBox24 As System.Windows.Forms.TextBox
    Friend WithEvents Label23 As System.Windows.Forms.Label
    Friend WithEvents TextBox23 As System.Windows.Forms.TextBox
    Friend WithEvents Label21 As System.Windows.Forms.Label
    Friend WithEvents TextBox21 As System.Windows.Forms.TextBox
    Friend WithEvents Label22 As System.Windows.Forms.Label
    Friend WithEvents TextBox22 As System.Windows.Forms.TextBox
    Friend WithEvents Label20 As System.Windows.Forms.Label
    Friend WithEvents TextBox20 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage5 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox20 As System.Windows.Forms.GroupBox
    Friend WithEvents Label55 As System.Windows.Forms.Label
    Friend WithEvents GroupBox19 As System.Windows.Forms.GroupBox
    Friend WithEvents Label56 As System.Windows.Forms.Label
    Friend WithEvents GroupBox18 As System.Windows.Forms.GroupBox
    Friend WithEvents Label57 As System.Windows.Forms.Label
    Friend WithEvents GroupBox17 As System.Windows.Forms.GroupBox
    Friend WithEvents Label54 As System.Windows.Forms.Label
    Friend WithEvents GroupBox16 As System.Windows.Forms.GroupBox
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents TextBox51 As System.Windows.Forms.TextBox
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox50 As System.Windows.Forms.TextBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents TextBox49 As System.Windows.Forms.TextBox
    Friend WithEvents Label46 As System.Windows.Forms.Label
    Friend WithEvents TextBox47 As System.Windows.Forms.TextBox
    Friend WithEvents Label45 As System.Windows.Forms.Label
    Friend WithEvents TextBox46 As System.Windows.Forms.TextBox
    Friend WithEvents Label44 As System.Windows.Forms.Label
    Friend WithEvents TextBox45 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox44 As System.Windows.Forms.TextBox
    Friend WithEvents Label31 As System.Windows.Forms.Label
    Friend WithEvents Label29 As System.Windows.Forms.Label
    Friend WithEvents TextBox31 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage6 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox23 As System.Windows.Forms.GroupBox
    Friend WithEvents Label103 As System.Windows.Forms.Label
    Friend WithEvents GroupBox22 As System.Windows.Forms.GroupBox
    Friend WithEvents Label89 As System.Windows.Forms.Label
    Friend WithEvents GroupBox21 As System.Windows.Forms.GroupBox
    Friend WithEvents Label104 As System.Windows.Forms.Label
    Friend WithEvents TabPage7 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox26 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox25 As System.Windows.Forms.GroupBox
    Friend WithEvents Label87 As System.Windows.Forms.Label
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label77 As System.Windows.Forms.Label
    Friend WithEvents TextBox76 As System.Windows.Forms.TextBox
    Friend WithEvents Label76 As System.Windows.Forms.Label
    Friend WithEvents Label74 As System.Windows.Forms.Label
    Friend WithEvents Label75 As System.Windows.Forms.Label
    Friend WithEvents TextBox75 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox65 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox74 As System.Windows.Forms.TextBox
    Friend WithEvents Label72 As System.Windows.Forms.Label
    Friend WithEvents TextBox73 As System.Windows.Forms.TextBox
    Friend WithEvents Label71 As System.Windows.Forms.Label
    Friend WithEvents TextBox72 As System.Windows.Forms.TextBox
    Friend WithEvents Label73 As System.Windows.Forms.Label
    Friend WithEvents TextBox71 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox66 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox70 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox67 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox69 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox68 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox91 As System.Windows.Forms.TextBox
    Friend WithEvents Label88 As System.Windows.Forms.Label
    Friend WithEvents TextBox92 As System.Windows.Forms.TextBox
    Friend WithEvents Label85 As System.Windows.Forms.Label
    Friend WithEvents TextBox89 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox90 As System.Windows.Forms.TextBox
    Friend WithEvents Label86 As System.Windows.Forms.Label
    Friend WithEvents GroupBox7 As System.Windows.Forms.GroupBox
    Friend WithEvents TableLayoutPanel2 As System.Windows.Forms.TableLayoutPanel
    Friend WithEvents Label78 As System.Windows.Forms.Label
    Friend WithEvents TextBox77 As System.Windows.Forms.TextBox
    Friend WithEvents Label79 As System.Windows.Forms.Label
    Friend WithEvents Label80 As System.Windows.Forms.Label
    Friend WithEvents Label81 As System.Windows.Forms.Label
    Friend WithEvents TextBox78 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox79 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox80 As System.Windows.Forms.TextBox
    Friend WithEvents Label82 As System.Windows.Forms.Label
    Friend WithEvents TextBox81 As System.Windows.Forms.TextBox
    Friend WithEvents Label83 As System.Windows.Forms.Label
    Friend WithEvents TextBox82 As System.Windows.Forms.TextBox
    Friend WithEvents Label84 As System.Windows.Forms.Label
    Friend WithEvents TextBox83 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox84 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox85 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox86 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox87 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox88 As System.Windows.Forms.TextBox
    Friend WithEvents Label69 As System.Windows.Forms.Label
    Friend WithEvents TextBox60 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox63 As System.Windows.Forms.TextBox
    Friend WithEvents Label66 As System.Windows.Forms.Label
    Friend WithEvents GroupBox24 As System.Windows.Forms.GroupBox
    Friend WithEvents Label70 As System.Windows.Forms.Label
    Friend WithEvents Label65 As System.Windows.Forms.Label
    Friend WithEvents TextBox64 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox59 As System.Windows.Forms.TextBox
    Friend WithEvents Label68 As System.Windows.Forms.Label
    Friend WithEvents TextBox62 As System.Windows.Forms.TextBox
    Friend WithEvents Label67 As System.Windows.Forms.Label
    Friend WithEvents TextBox61 As System.Windows.Forms.TextBox
    Friend WithEvents Label64 As System.Windows.Forms.Label
    Friend WithEvents TextBox58 As System.Windows.Forms.TextBox
    Friend WithEvents Label63 As System.Windows.Forms.Label
    Friend WithEvents TextBox57 As System.Windows.Forms.TextBox
    Friend WithEvents Label62 As System.Windows.Forms.Label
    Friend WithEvents TextBox56 As System.Windows.Forms.TextBox
    Friend WithEvents Label61 As System.Windows.Forms.Label
    Friend WithEvents TextBox55 As System.Windows.Forms.TextBox
    Friend WithEvents TabPage8 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox33 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox32 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox31 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox30 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox29 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox28 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox27 As System.Windows.Forms.GroupBox
    Friend WithEvents TabPage9 As System.Windows.Forms.TabPage
    Friend WithEvents GroupBox37 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox36 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox35 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox34 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox11 As System.Windows.Forms.GroupBox
    Friend WithEvents BackgroundWorker1 As System.ComponentModel.BackgroundWorker
    Friend WithEvents WebBrowserLS As System.Windows.Forms.WebBrowser

End Class
