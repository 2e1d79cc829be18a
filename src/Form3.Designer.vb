<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Form3
    Inherits System.Windows.Forms.Form

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    'NOTE: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form3))
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox3 = New System.Windows.Forms.PictureBox()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.PictureBox6 = New System.Windows.Forms.PictureBox()
        Me.PictureBox7 = New System.Windows.Forms.PictureBox()
        Me.PictureBox8 = New System.Windows.Forms.PictureBox()
        Me.Panel6 = New System.Windows.Forms.Panel()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Panel1 = New System.Windows.Forms.Panel()
        Me.ProgressBar1 = New System.Windows.Forms.ProgressBar()
        Me.pause = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.ends = New System.Windows.Forms.Button()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.start = New System.Windows.Forms.Button()
        Me.GroupBox7 = New System.Windows.Forms.GroupBox()
        Me.mpage = New System.Windows.Forms.NumericUpDown()
        Me.Label32 = New System.Windows.Forms.Label()
        Me.yc = New System.Windows.Forms.NumericUpDown()
        Me.Label31 = New System.Windows.Forms.Label()
        Me.Label30 = New System.Windows.Forms.Label()
        Me.CheckBox3 = New System.Windows.Forms.CheckBox()
        Me.Button14 = New System.Windows.Forms.Button()
        Me.keyw = New System.Windows.Forms.TextBox()
        Me.Label29 = New System.Windows.Forms.Label()
        Me.filepath = New System.Windows.Forms.TextBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.CheckBox1 = New System.Windows.Forms.CheckBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.zqxc = New System.Windows.Forms.NumericUpDown()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.foot = New System.Windows.Forms.TextBox()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.GroupBox9 = New System.Windows.Forms.GroupBox()
        Me.CheckBox4 = New System.Windows.Forms.CheckBox()
        Me.Button46 = New System.Windows.Forms.Button()
        Me.Button44 = New System.Windows.Forms.Button()
        Me.Button32 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.ListView1 = New System.Windows.Forms.ListView()
        Me.Button18 = New System.Windows.Forms.Button()
        Me.Button19 = New System.Windows.Forms.Button()
        Me.Button28 = New System.Windows.Forms.Button()
        Me.Button29 = New System.Windows.Forms.Button()
        Me.IPfile = New System.Windows.Forms.TextBox()
        Me.Label26 = New System.Windows.Forms.Label()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel2 = New System.Windows.Forms.Panel()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.shuchu = New System.Windows.Forms.TextBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.CheckBox2 = New System.Windows.Forms.CheckBox()
        Me.CheckBox38 = New System.Windows.Forms.CheckBox()
        Me.Button25 = New System.Windows.Forms.Button()
        Me.upld = New System.Windows.Forms.TextBox()
        Me.Label24 = New System.Windows.Forms.Label()
        Me.CheckBox34 = New System.Windows.Forms.CheckBox()
        Me.CheckBox35 = New System.Windows.Forms.CheckBox()
        Me.CheckBox36 = New System.Windows.Forms.CheckBox()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.pingbi = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.numlmit = New System.Windows.Forms.NumericUpDown()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.CheckBox37 = New System.Windows.Forms.CheckBox()
        Me.xcnum = New System.Windows.Forms.NumericUpDown()
        Me.chaoshi = New System.Windows.Forms.NumericUpDown()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.url = New System.Windows.Forms.TextBox()
        Me.startdata = New System.Windows.Forms.TextBox()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel3 = New System.Windows.Forms.Panel()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.ListView2 = New System.Windows.Forms.ListView()
        Me.GroupBox6 = New System.Windows.Forms.GroupBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Button27 = New System.Windows.Forms.Button()
        Me.APIkey = New System.Windows.Forms.TextBox()
        Me.Label23 = New System.Windows.Forms.Label()
        Me.Button15 = New System.Windows.Forms.Button()
        Me.Button12 = New System.Windows.Forms.Button()
        Me.iplist = New System.Windows.Forms.TextBox()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button13 = New System.Windows.Forms.Button()
        Me.Button16 = New System.Windows.Forms.Button()
        Me.sm = New System.Windows.Forms.TextBox()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Timer4 = New System.Windows.Forms.Timer(Me.components)
        Me.Panel4 = New System.Windows.Forms.Panel()
        Me.Button26 = New System.Windows.Forms.Button()
        Me.Button24 = New System.Windows.Forms.Button()
        Me.GroupBox11 = New System.Windows.Forms.GroupBox()
        Me.Label21 = New System.Windows.Forms.Label()
        Me.timeout = New System.Windows.Forms.NumericUpDown()
        Me.Label22 = New System.Windows.Forms.Label()
        Me.xiancheng = New System.Windows.Forms.NumericUpDown()
        Me.Label25 = New System.Windows.Forms.Label()
        Me.Button23 = New System.Windows.Forms.Button()
        Me.domain = New System.Windows.Forms.CheckBox()
        Me.shibie = New System.Windows.Forms.TextBox()
        Me.Label27 = New System.Windows.Forms.Label()
        Me.Button22 = New System.Windows.Forms.Button()
        Me.yuanm = New System.Windows.Forms.TextBox()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.GroupBox12 = New System.Windows.Forms.GroupBox()
        Me.TextBox9 = New System.Windows.Forms.TextBox()
        Me.Button21 = New System.Windows.Forms.Button()
        Me.Button20 = New System.Windows.Forms.Button()
        Me.GroupBox10 = New System.Windows.Forms.GroupBox()
        Me.xcshu = New System.Windows.Forms.NumericUpDown()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.buchong = New System.Windows.Forms.TextBox()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.zhuyu = New System.Windows.Forms.CheckBox()
        Me.jied = New System.Windows.Forms.CheckBox()
        Me.Button17 = New System.Windows.Forms.Button()
        Me.guolv = New System.Windows.Forms.TextBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.Button11 = New System.Windows.Forms.Button()
        Me.yuan = New System.Windows.Forms.TextBox()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.Timer5 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer6 = New System.Windows.Forms.Timer(Me.components)
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel6.SuspendLayout()
        Me.Panel1.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        CType(Me.mpage, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.yc, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.zqxc, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox9.SuspendLayout()
        Me.Panel2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.numlmit, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xcnum, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.chaoshi, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.Panel3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.Panel4.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        CType(Me.timeout, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.xiancheng, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        CType(Me.xcshu, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PictureBox1
        '
        Me.PictureBox1.Image = My.Resources.Resources.logo
        Me.PictureBox1.Location = New System.Drawing.Point(0, 0)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(190, 85)
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox1.TabIndex = 0
        Me.PictureBox1.TabStop = False
        '
        'PictureBox2
        '
        Me.PictureBox2.Image = My.Resources.Resources.bar
        Me.PictureBox2.Location = New System.Drawing.Point(190, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(834, 85)
        Me.PictureBox2.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox2.TabIndex = 1
        Me.PictureBox2.TabStop = False
        '
        'PictureBox3
        '
        Me.PictureBox3.Image = My.Resources.Resources.zuixiao
        Me.PictureBox3.Location = New System.Drawing.Point(978, 0)
        Me.PictureBox3.Name = "PictureBox3"
        Me.PictureBox3.Size = New System.Drawing.Size(20, 23)
        Me.PictureBox3.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox3.TabIndex = 2
        Me.PictureBox3.TabStop = False
        '
        'PictureBox4
        '
        Me.PictureBox4.Image = My.Resources.Resources.guanbi
        Me.PictureBox4.Location = New System.Drawing.Point(999, 0)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(25, 23)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox4.TabIndex = 3
        Me.PictureBox4.TabStop = False
        '
        'PictureBox5
        '
        Me.PictureBox5.Image = My.Resources.Resources._01
        Me.PictureBox5.Location = New System.Drawing.Point(191, 50)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(170, 35)
        Me.PictureBox5.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox5.TabIndex = 4
        Me.PictureBox5.TabStop = False
        '
        'PictureBox6
        '
        Me.PictureBox6.Image = My.Resources.Resources._02_2
        Me.PictureBox6.Location = New System.Drawing.Point(363, 50)
        Me.PictureBox6.Name = "PictureBox6"
        Me.PictureBox6.Size = New System.Drawing.Size(150, 35)
        Me.PictureBox6.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox6.TabIndex = 5
        Me.PictureBox6.TabStop = False
        '
        'PictureBox7
        '
        Me.PictureBox7.Image = My.Resources.Resources._03_2
        Me.PictureBox7.Location = New System.Drawing.Point(515, 50)
        Me.PictureBox7.Name = "PictureBox7"
        Me.PictureBox7.Size = New System.Drawing.Size(150, 35)
        Me.PictureBox7.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox7.TabIndex = 6
        Me.PictureBox7.TabStop = False
        '
        'PictureBox8
        '
        Me.PictureBox8.Image = My.Resources.Resources._04_2
        Me.PictureBox8.Location = New System.Drawing.Point(667, 50)
        Me.PictureBox8.Name = "PictureBox8"
        Me.PictureBox8.Size = New System.Drawing.Size(150, 35)
        Me.PictureBox8.SizeMode = System.Windows.Forms.PictureBoxSizeMode.AutoSize
        Me.PictureBox8.TabIndex = 7
        Me.PictureBox8.TabStop = False
        '
        'Panel6
        '
        Me.Panel6.BackColor = System.Drawing.Color.White
        Me.Panel6.Controls.Add(Me.Label11)
        Me.Panel6.Controls.Add(Me.Label14)
        Me.Panel6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel6.Location = New System.Drawing.Point(0, 637)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(1024, 30)
        Me.Panel6.TabIndex = 21
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.BackColor = System.Drawing.Color.Transparent
        Me.Label11.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.ForeColor = System.Drawing.Color.DimGray
        Me.Label11.Location = New System.Drawing.Point(794, 6)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(220, 17)
        Me.Label11.TabIndex = 4
        Me.Label11.Text = "一米软件旗下产品 - www.miroza.com"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.ForeColor = System.Drawing.Color.Gray
        Me.Label14.Location = New System.Drawing.Point(7, 6)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(53, 17)
        Me.Label14.TabIndex = 0
        Me.Label14.Text = "Label14"
        '
        'Panel1
        '
        Me.Panel1.BackgroundImage = My.Resources.Resources.mainbg
        Me.Panel1.Controls.Add(Me.ProgressBar1)
        Me.Panel1.Controls.Add(Me.pause)
        Me.Panel1.Controls.Add(Me.Button3)
        Me.Panel1.Controls.Add(Me.ends)
        Me.Panel1.Controls.Add(Me.GroupBox1)
        Me.Panel1.Controls.Add(Me.start)
        Me.Panel1.Controls.Add(Me.GroupBox7)
        Me.Panel1.Controls.Add(Me.GroupBox9)
        Me.Panel1.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel1.Location = New System.Drawing.Point(0, 86)
        Me.Panel1.Name = "Panel1"
        Me.Panel1.Size = New System.Drawing.Size(1024, 550)
        Me.Panel1.TabIndex = 22
        '
        'ProgressBar1
        '
        Me.ProgressBar1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.ProgressBar1.Location = New System.Drawing.Point(10, 361)
        Me.ProgressBar1.Name = "ProgressBar1"
        Me.ProgressBar1.Size = New System.Drawing.Size(1004, 23)
        Me.ProgressBar1.Step = 1
        Me.ProgressBar1.Style = System.Windows.Forms.ProgressBarStyle.Continuous
        Me.ProgressBar1.TabIndex = 24
        '
        'pause
        '
        Me.pause.BackColor = System.Drawing.Color.White
        Me.pause.Enabled = False
        Me.pause.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.pause.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.pause.ForeColor = System.Drawing.Color.DarkOrange
        Me.pause.Location = New System.Drawing.Point(849, 432)
        Me.pause.Name = "pause"
        Me.pause.Size = New System.Drawing.Size(165, 32)
        Me.pause.TabIndex = 23
        Me.pause.Text = "继续提取"
        Me.pause.UseVisualStyleBackColor = False
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.Color.White
        Me.Button3.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button3.Location = New System.Drawing.Point(849, 510)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(165, 32)
        Me.Button3.TabIndex = 22
        Me.Button3.Text = "手工提取"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'ends
        '
        Me.ends.BackColor = System.Drawing.Color.White
        Me.ends.Enabled = False
        Me.ends.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.ends.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.ends.ForeColor = System.Drawing.Color.Red
        Me.ends.Location = New System.Drawing.Point(849, 471)
        Me.ends.Name = "ends"
        Me.ends.Size = New System.Drawing.Size(165, 32)
        Me.ends.TabIndex = 16
        Me.ends.Text = "停止提取"
        Me.ends.UseVisualStyleBackColor = False
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.ForeColor = System.Drawing.Color.Green
        Me.GroupBox1.Location = New System.Drawing.Point(11, 386)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(832, 157)
        Me.GroupBox1.TabIndex = 21
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "运行状态输出"
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.Color.White
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.TextBox2.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox2.Location = New System.Drawing.Point(2, 17)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(825, 138)
        Me.TextBox2.TabIndex = 0
        '
        'start
        '
        Me.start.BackColor = System.Drawing.Color.White
        Me.start.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.start.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.start.ForeColor = System.Drawing.Color.Green
        Me.start.Location = New System.Drawing.Point(849, 393)
        Me.start.Name = "start"
        Me.start.Size = New System.Drawing.Size(165, 32)
        Me.start.TabIndex = 15
        Me.start.Text = "开始提取"
        Me.start.UseVisualStyleBackColor = False
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.mpage)
        Me.GroupBox7.Controls.Add(Me.Label32)
        Me.GroupBox7.Controls.Add(Me.yc)
        Me.GroupBox7.Controls.Add(Me.Label31)
        Me.GroupBox7.Controls.Add(Me.Label30)
        Me.GroupBox7.Controls.Add(Me.CheckBox3)
        Me.GroupBox7.Controls.Add(Me.Button14)
        Me.GroupBox7.Controls.Add(Me.keyw)
        Me.GroupBox7.Controls.Add(Me.Label29)
        Me.GroupBox7.Controls.Add(Me.filepath)
        Me.GroupBox7.Controls.Add(Me.Label2)
        Me.GroupBox7.Controls.Add(Me.CheckBox1)
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Controls.Add(Me.Label1)
        Me.GroupBox7.Controls.Add(Me.Button1)
        Me.GroupBox7.Controls.Add(Me.zqxc)
        Me.GroupBox7.Controls.Add(Me.Label17)
        Me.GroupBox7.Controls.Add(Me.foot)
        Me.GroupBox7.Controls.Add(Me.Label15)
        Me.GroupBox7.ForeColor = System.Drawing.Color.Green
        Me.GroupBox7.Location = New System.Drawing.Point(11, 265)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Size = New System.Drawing.Size(1003, 90)
        Me.GroupBox7.TabIndex = 20
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "抓取设置"
        '
        'mpage
        '
        Me.mpage.Location = New System.Drawing.Point(564, 57)
        Me.mpage.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.mpage.Name = "mpage"
        Me.mpage.Size = New System.Drawing.Size(50, 23)
        Me.mpage.TabIndex = 30
        Me.mpage.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label32
        '
        Me.Label32.AutoSize = True
        Me.Label32.ForeColor = System.Drawing.Color.Black
        Me.Label32.Location = New System.Drawing.Point(392, 60)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(176, 17)
        Me.Label32.TabIndex = 29
        Me.Label32.Text = "单个关键词脚本最大提取页数："
        '
        'yc
        '
        Me.yc.Location = New System.Drawing.Point(306, 57)
        Me.yc.Maximum = New Decimal(New Integer() {1000, 0, 0, 0})
        Me.yc.Minimum = New Decimal(New Integer() {100, 0, 0, 0})
        Me.yc.Name = "yc"
        Me.yc.Size = New System.Drawing.Size(44, 23)
        Me.yc.TabIndex = 28
        Me.yc.Value = New Decimal(New Integer() {100, 0, 0, 0})
        '
        'Label31
        '
        Me.Label31.AutoSize = True
        Me.Label31.ForeColor = System.Drawing.Color.Black
        Me.Label31.Location = New System.Drawing.Point(352, 60)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(32, 17)
        Me.Label31.TabIndex = 27
        Me.Label31.Text = "毫秒"
        '
        'Label30
        '
        Me.Label30.AutoSize = True
        Me.Label30.ForeColor = System.Drawing.Color.Black
        Me.Label30.Location = New System.Drawing.Point(244, 60)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(68, 17)
        Me.Label30.TabIndex = 26
        Me.Label30.Text = "操作延迟："
        '
        'CheckBox3
        '
        Me.CheckBox3.AutoSize = True
        Me.CheckBox3.Location = New System.Drawing.Point(224, 22)
        Me.CheckBox3.Name = "CheckBox3"
        Me.CheckBox3.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox3.TabIndex = 25
        Me.CheckBox3.Text = "启用代理"
        Me.CheckBox3.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.BackColor = System.Drawing.Color.White
        Me.Button14.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button14.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button14.ForeColor = System.Drawing.Color.Black
        Me.Button14.Location = New System.Drawing.Point(936, 19)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(58, 27)
        Me.Button14.TabIndex = 24
        Me.Button14.Text = "选择..."
        Me.Button14.UseVisualStyleBackColor = False
        '
        'keyw
        '
        Me.keyw.Location = New System.Drawing.Point(746, 21)
        Me.keyw.Name = "keyw"
        Me.keyw.Size = New System.Drawing.Size(184, 23)
        Me.keyw.TabIndex = 23
        '
        'Label29
        '
        Me.Label29.AutoSize = True
        Me.Label29.ForeColor = System.Drawing.Color.Black
        Me.Label29.Location = New System.Drawing.Point(693, 24)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(56, 17)
        Me.Label29.TabIndex = 22
        Me.Label29.Text = "关键词："
        '
        'filepath
        '
        Me.filepath.Location = New System.Drawing.Point(724, 57)
        Me.filepath.Name = "filepath"
        Me.filepath.Size = New System.Drawing.Size(90, 23)
        Me.filepath.TabIndex = 21
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.ForeColor = System.Drawing.Color.Black
        Me.Label2.Location = New System.Drawing.Point(620, 60)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(104, 17)
        Me.Label2.TabIndex = 20
        Me.Label2.Text = "数据导出文件名："
        '
        'CheckBox1
        '
        Me.CheckBox1.AutoSize = True
        Me.CheckBox1.Location = New System.Drawing.Point(144, 58)
        Me.CheckBox1.Name = "CheckBox1"
        Me.CheckBox1.Size = New System.Drawing.Size(87, 21)
        Me.CheckBox1.TabIndex = 19
        Me.CheckBox1.Text = "仅保留主域"
        Me.CheckBox1.UseVisualStyleBackColor = True
        '
        'ComboBox1
        '
        Me.ComboBox1.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(97, 20)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(121, 25)
        Me.ComboBox1.TabIndex = 18
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.ForeColor = System.Drawing.Color.Black
        Me.Label1.Location = New System.Drawing.Point(10, 24)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(92, 17)
        Me.Label1.TabIndex = 17
        Me.Label1.Text = "搜索引擎类型："
        '
        'Button1
        '
        Me.Button1.BackColor = System.Drawing.Color.White
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button1.ForeColor = System.Drawing.Color.Black
        Me.Button1.Location = New System.Drawing.Point(622, 19)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(58, 27)
        Me.Button1.TabIndex = 11
        Me.Button1.Text = "选择..."
        Me.Button1.UseVisualStyleBackColor = False
        '
        'zqxc
        '
        Me.zqxc.Location = New System.Drawing.Point(89, 57)
        Me.zqxc.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.zqxc.Name = "zqxc"
        Me.zqxc.Size = New System.Drawing.Size(49, 23)
        Me.zqxc.TabIndex = 8
        Me.zqxc.Value = New Decimal(New Integer() {30, 0, 0, 0})
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.ForeColor = System.Drawing.Color.Black
        Me.Label17.Location = New System.Drawing.Point(12, 60)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(80, 17)
        Me.Label17.TabIndex = 7
        Me.Label17.Text = "最大线程数："
        '
        'foot
        '
        Me.foot.Location = New System.Drawing.Point(432, 21)
        Me.foot.Name = "foot"
        Me.foot.Size = New System.Drawing.Size(184, 23)
        Me.foot.TabIndex = 4
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.ForeColor = System.Drawing.Color.Black
        Me.Label15.Location = New System.Drawing.Point(303, 24)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(133, 17)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "自定义Footprint脚本："
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.CheckBox4)
        Me.GroupBox9.Controls.Add(Me.Button46)
        Me.GroupBox9.Controls.Add(Me.Button44)
        Me.GroupBox9.Controls.Add(Me.Button32)
        Me.GroupBox9.Controls.Add(Me.Button2)
        Me.GroupBox9.Controls.Add(Me.ListView1)
        Me.GroupBox9.Controls.Add(Me.Button18)
        Me.GroupBox9.Controls.Add(Me.Button19)
        Me.GroupBox9.Controls.Add(Me.Button28)
        Me.GroupBox9.Controls.Add(Me.Button29)
        Me.GroupBox9.Controls.Add(Me.IPfile)
        Me.GroupBox9.Controls.Add(Me.Label26)
        Me.GroupBox9.ForeColor = System.Drawing.Color.Green
        Me.GroupBox9.Location = New System.Drawing.Point(11, 9)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Size = New System.Drawing.Size(1003, 256)
        Me.GroupBox9.TabIndex = 19
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "代理IP设置（仅谷歌提取时需配置此项）"
        '
        'CheckBox4
        '
        Me.CheckBox4.AutoSize = True
        Me.CheckBox4.Location = New System.Drawing.Point(492, 21)
        Me.CheckBox4.Name = "CheckBox4"
        Me.CheckBox4.Size = New System.Drawing.Size(75, 21)
        Me.CheckBox4.TabIndex = 11
        Me.CheckBox4.Text = "国内代理"
        Me.CheckBox4.UseVisualStyleBackColor = True
        '
        'Button46
        '
        Me.Button46.BackColor = System.Drawing.Color.White
        Me.Button46.Enabled = False
        Me.Button46.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button46.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button46.Location = New System.Drawing.Point(649, 18)
        Me.Button46.Name = "Button46"
        Me.Button46.Size = New System.Drawing.Size(74, 27)
        Me.Button46.TabIndex = 10
        Me.Button46.Text = "停止验证"
        Me.Button46.UseVisualStyleBackColor = False
        '
        'Button44
        '
        Me.Button44.BackColor = System.Drawing.Color.White
        Me.Button44.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button44.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button44.ForeColor = System.Drawing.Color.Black
        Me.Button44.Location = New System.Drawing.Point(742, 18)
        Me.Button44.Name = "Button44"
        Me.Button44.Size = New System.Drawing.Size(66, 27)
        Me.Button44.TabIndex = 9
        Me.Button44.Text = "全部删除"
        Me.Button44.UseVisualStyleBackColor = False
        '
        'Button32
        '
        Me.Button32.BackColor = System.Drawing.Color.White
        Me.Button32.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button32.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button32.ForeColor = System.Drawing.Color.Black
        Me.Button32.Location = New System.Drawing.Point(814, 18)
        Me.Button32.Name = "Button32"
        Me.Button32.Size = New System.Drawing.Size(70, 27)
        Me.Button32.TabIndex = 8
        Me.Button32.Text = "删除选中"
        Me.Button32.UseVisualStyleBackColor = False
        '
        'Button2
        '
        Me.Button2.BackColor = System.Drawing.Color.White
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button2.ForeColor = System.Drawing.Color.Black
        Me.Button2.Location = New System.Drawing.Point(890, 18)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(104, 27)
        Me.Button2.TabIndex = 7
        Me.Button2.Text = "删除不可用代理"
        Me.Button2.UseVisualStyleBackColor = False
        '
        'ListView1
        '
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView1.ForeColor = System.Drawing.Color.Gray
        Me.ListView1.GridLines = True
        Me.ListView1.Location = New System.Drawing.Point(3, 52)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.Size = New System.Drawing.Size(999, 202)
        Me.ListView1.TabIndex = 6
        Me.ListView1.UseCompatibleStateImageBehavior = False
        '
        'Button18
        '
        Me.Button18.BackColor = System.Drawing.Color.White
        Me.Button18.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button18.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button18.ForeColor = System.Drawing.Color.Green
        Me.Button18.Location = New System.Drawing.Point(570, 18)
        Me.Button18.Name = "Button18"
        Me.Button18.Size = New System.Drawing.Size(74, 27)
        Me.Button18.TabIndex = 5
        Me.Button18.Text = "验证代理"
        Me.Button18.UseVisualStyleBackColor = False
        '
        'Button19
        '
        Me.Button19.BackColor = System.Drawing.Color.White
        Me.Button19.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button19.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button19.ForeColor = System.Drawing.Color.Black
        Me.Button19.Location = New System.Drawing.Point(393, 18)
        Me.Button19.Name = "Button19"
        Me.Button19.Size = New System.Drawing.Size(93, 27)
        Me.Button19.TabIndex = 4
        Me.Button19.Text = "一键获取代理IP"
        Me.Button19.UseVisualStyleBackColor = False
        '
        'Button28
        '
        Me.Button28.BackColor = System.Drawing.Color.White
        Me.Button28.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button28.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button28.ForeColor = System.Drawing.Color.Black
        Me.Button28.Location = New System.Drawing.Point(318, 18)
        Me.Button28.Name = "Button28"
        Me.Button28.Size = New System.Drawing.Size(57, 27)
        Me.Button28.TabIndex = 3
        Me.Button28.Text = "导入"
        Me.Button28.UseVisualStyleBackColor = False
        '
        'Button29
        '
        Me.Button29.BackColor = System.Drawing.Color.White
        Me.Button29.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button29.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button29.ForeColor = System.Drawing.Color.Black
        Me.Button29.Location = New System.Drawing.Point(255, 18)
        Me.Button29.Name = "Button29"
        Me.Button29.Size = New System.Drawing.Size(57, 27)
        Me.Button29.TabIndex = 2
        Me.Button29.Text = "选择..."
        Me.Button29.UseVisualStyleBackColor = False
        '
        'IPfile
        '
        Me.IPfile.Location = New System.Drawing.Point(82, 20)
        Me.IPfile.Name = "IPfile"
        Me.IPfile.Size = New System.Drawing.Size(167, 23)
        Me.IPfile.TabIndex = 1
        '
        'Label26
        '
        Me.Label26.AutoSize = True
        Me.Label26.ForeColor = System.Drawing.Color.Black
        Me.Label26.Location = New System.Drawing.Point(7, 23)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(79, 17)
        Me.Label26.TabIndex = 0
        Me.Label26.Text = "代理IP文件："
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.FileName = "OpenFileDialog1"
        '
        'Panel2
        '
        Me.Panel2.BackgroundImage = My.Resources.Resources.mainbg
        Me.Panel2.Controls.Add(Me.GroupBox3)
        Me.Panel2.Controls.Add(Me.Button7)
        Me.Panel2.Controls.Add(Me.Button6)
        Me.Panel2.Controls.Add(Me.Button9)
        Me.Panel2.Controls.Add(Me.GroupBox2)
        Me.Panel2.Location = New System.Drawing.Point(0, 86)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(1024, 550)
        Me.Panel2.TabIndex = 23
        Me.Panel2.Visible = False
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.shuchu)
        Me.GroupBox3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox3.ForeColor = System.Drawing.Color.Green
        Me.GroupBox3.Location = New System.Drawing.Point(12, 270)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(1002, 271)
        Me.GroupBox3.TabIndex = 38
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "抓取结果输出"
        '
        'shuchu
        '
        Me.shuchu.BackColor = System.Drawing.Color.Gainsboro
        Me.shuchu.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.shuchu.Location = New System.Drawing.Point(7, 18)
        Me.shuchu.Multiline = True
        Me.shuchu.Name = "shuchu"
        Me.shuchu.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.shuchu.Size = New System.Drawing.Size(986, 245)
        Me.shuchu.TabIndex = 0
        '
        'Button7
        '
        Me.Button7.BackColor = System.Drawing.Color.White
        Me.Button7.Enabled = False
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button7.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button7.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button7.Location = New System.Drawing.Point(350, 230)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(326, 33)
        Me.Button7.TabIndex = 37
        Me.Button7.Text = "继续抓取"
        Me.Button7.UseVisualStyleBackColor = False
        '
        'Button6
        '
        Me.Button6.BackColor = System.Drawing.Color.White
        Me.Button6.Enabled = False
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button6.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button6.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button6.ForeColor = System.Drawing.Color.Red
        Me.Button6.Location = New System.Drawing.Point(682, 230)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(331, 33)
        Me.Button6.TabIndex = 36
        Me.Button6.Text = "停止抓取"
        Me.Button6.UseVisualStyleBackColor = False
        '
        'Button9
        '
        Me.Button9.BackColor = System.Drawing.Color.White
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button9.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button9.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Button9.ForeColor = System.Drawing.Color.Green
        Me.Button9.Location = New System.Drawing.Point(12, 230)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(332, 33)
        Me.Button9.TabIndex = 35
        Me.Button9.Text = "---->>>开始抓取<<<---"
        Me.Button9.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.CheckBox2)
        Me.GroupBox2.Controls.Add(Me.CheckBox38)
        Me.GroupBox2.Controls.Add(Me.Button25)
        Me.GroupBox2.Controls.Add(Me.upld)
        Me.GroupBox2.Controls.Add(Me.Label24)
        Me.GroupBox2.Controls.Add(Me.CheckBox34)
        Me.GroupBox2.Controls.Add(Me.CheckBox35)
        Me.GroupBox2.Controls.Add(Me.CheckBox36)
        Me.GroupBox2.Controls.Add(Me.Button8)
        Me.GroupBox2.Controls.Add(Me.pingbi)
        Me.GroupBox2.Controls.Add(Me.Label9)
        Me.GroupBox2.Controls.Add(Me.Label8)
        Me.GroupBox2.Controls.Add(Me.numlmit)
        Me.GroupBox2.Controls.Add(Me.Label7)
        Me.GroupBox2.Controls.Add(Me.CheckBox37)
        Me.GroupBox2.Controls.Add(Me.xcnum)
        Me.GroupBox2.Controls.Add(Me.chaoshi)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.Label3)
        Me.GroupBox2.Controls.Add(Me.Label5)
        Me.GroupBox2.Controls.Add(Me.url)
        Me.GroupBox2.Controls.Add(Me.startdata)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Label6)
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.Label10)
        Me.GroupBox2.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.GroupBox2.ForeColor = System.Drawing.Color.Green
        Me.GroupBox2.Location = New System.Drawing.Point(12, 7)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(1001, 215)
        Me.GroupBox2.TabIndex = 13
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "蜘蛛爬虫抓取设置"
        '
        'CheckBox2
        '
        Me.CheckBox2.AutoSize = True
        Me.CheckBox2.Location = New System.Drawing.Point(836, 25)
        Me.CheckBox2.Name = "CheckBox2"
        Me.CheckBox2.Size = New System.Drawing.Size(159, 21)
        Me.CheckBox2.TabIndex = 52
        Me.CheckBox2.Text = "数据源网址自动获取主域"
        Me.CheckBox2.UseVisualStyleBackColor = True
        '
        'CheckBox38
        '
        Me.CheckBox38.AutoSize = True
        Me.CheckBox38.Checked = True
        Me.CheckBox38.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox38.Location = New System.Drawing.Point(477, 177)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(123, 21)
        Me.CheckBox38.TabIndex = 51
        Me.CheckBox38.Text = "自动过滤重复网址"
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'Button25
        '
        Me.Button25.BackColor = System.Drawing.Color.White
        Me.Button25.Enabled = False
        Me.Button25.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button25.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button25.ForeColor = System.Drawing.Color.Black
        Me.Button25.Location = New System.Drawing.Point(929, 98)
        Me.Button25.Name = "Button25"
        Me.Button25.Size = New System.Drawing.Size(60, 25)
        Me.Button25.TabIndex = 50
        Me.Button25.Text = "选择..."
        Me.Button25.UseVisualStyleBackColor = False
        '
        'upld
        '
        Me.upld.Enabled = False
        Me.upld.Location = New System.Drawing.Point(276, 99)
        Me.upld.Name = "upld"
        Me.upld.Size = New System.Drawing.Size(647, 23)
        Me.upld.TabIndex = 49
        '
        'Label24
        '
        Me.Label24.AutoSize = True
        Me.Label24.ForeColor = System.Drawing.Color.Black
        Me.Label24.Location = New System.Drawing.Point(203, 102)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(79, 17)
        Me.Label24.TabIndex = 48
        Me.Label24.Text = "URL特征库："
        '
        'CheckBox34
        '
        Me.CheckBox34.AutoSize = True
        Me.CheckBox34.ForeColor = System.Drawing.Color.Black
        Me.CheckBox34.Location = New System.Drawing.Point(15, 100)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(182, 21)
        Me.CheckBox34.TabIndex = 47
        Me.CheckBox34.Text = "验证存在某个URL特征的网址"
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'CheckBox35
        '
        Me.CheckBox35.AutoSize = True
        Me.CheckBox35.ForeColor = System.Drawing.Color.Green
        Me.CheckBox35.Location = New System.Drawing.Point(303, 177)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(159, 21)
        Me.CheckBox35.TabIndex = 46
        Me.CheckBox35.Text = "自动抓取电子邮件并存档"
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'CheckBox36
        '
        Me.CheckBox36.AutoSize = True
        Me.CheckBox36.Location = New System.Drawing.Point(836, 64)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(159, 21)
        Me.CheckBox36.TabIndex = 45
        Me.CheckBox36.Text = "只保留过滤后的截断网址"
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.BackColor = System.Drawing.Color.White
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button8.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button8.ForeColor = System.Drawing.Color.Black
        Me.Button8.Location = New System.Drawing.Point(542, 136)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(60, 25)
        Me.Button8.TabIndex = 44
        Me.Button8.Text = "选择..."
        Me.Button8.UseVisualStyleBackColor = False
        '
        'pingbi
        '
        Me.pingbi.Location = New System.Drawing.Point(97, 137)
        Me.pingbi.Name = "pingbi"
        Me.pingbi.Size = New System.Drawing.Size(439, 23)
        Me.pingbi.TabIndex = 43
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.ForeColor = System.Drawing.Color.Black
        Me.Label9.Location = New System.Drawing.Point(7, 140)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(92, 17)
        Me.Label9.TabIndex = 42
        Me.Label9.Text = "屏蔽爬取网址："
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.ForeColor = System.Drawing.Color.Red
        Me.Label8.Location = New System.Drawing.Point(926, 140)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(63, 17)
        Me.Label8.TabIndex = 41
        Me.Label8.Text = "0为不限制"
        '
        'numlmit
        '
        Me.numlmit.Location = New System.Drawing.Point(846, 137)
        Me.numlmit.Name = "numlmit"
        Me.numlmit.Size = New System.Drawing.Size(74, 23)
        Me.numlmit.TabIndex = 40
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.ForeColor = System.Drawing.Color.Black
        Me.Label7.Location = New System.Drawing.Point(713, 140)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(140, 17)
        Me.Label7.TabIndex = 39
        Me.Label7.Text = "每个站点爬取数量限制："
        '
        'CheckBox37
        '
        Me.CheckBox37.AutoSize = True
        Me.CheckBox37.ForeColor = System.Drawing.Color.Black
        Me.CheckBox37.Location = New System.Drawing.Point(608, 138)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(99, 21)
        Me.CheckBox37.TabIndex = 38
        Me.CheckBox37.Text = "只爬站内页面"
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'xcnum
        '
        Me.xcnum.Location = New System.Drawing.Point(97, 176)
        Me.xcnum.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.xcnum.Name = "xcnum"
        Me.xcnum.Size = New System.Drawing.Size(59, 23)
        Me.xcnum.TabIndex = 36
        Me.xcnum.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'chaoshi
        '
        Me.chaoshi.Location = New System.Drawing.Point(229, 176)
        Me.chaoshi.Name = "chaoshi"
        Me.chaoshi.Size = New System.Drawing.Size(39, 23)
        Me.chaoshi.TabIndex = 37
        Me.chaoshi.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.ForeColor = System.Drawing.Color.Black
        Me.Label4.Location = New System.Drawing.Point(168, 179)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(68, 17)
        Me.Label4.TabIndex = 34
        Me.Label4.Text = "抓取超时："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.ForeColor = System.Drawing.Color.Black
        Me.Label3.Location = New System.Drawing.Point(43, 179)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(56, 17)
        Me.Label3.TabIndex = 33
        Me.Label3.Text = "线程数："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.ForeColor = System.Drawing.Color.Black
        Me.Label5.Location = New System.Drawing.Point(272, 179)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(20, 17)
        Me.Label5.TabIndex = 35
        Me.Label5.Text = "秒"
        '
        'url
        '
        Me.url.Location = New System.Drawing.Point(97, 63)
        Me.url.Name = "url"
        Me.url.Size = New System.Drawing.Size(666, 23)
        Me.url.TabIndex = 16
        '
        'startdata
        '
        Me.startdata.Location = New System.Drawing.Point(97, 24)
        Me.startdata.Name = "startdata"
        Me.startdata.Size = New System.Drawing.Size(666, 23)
        Me.startdata.TabIndex = 12
        '
        'Button4
        '
        Me.Button4.BackColor = System.Drawing.Color.White
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button4.ForeColor = System.Drawing.Color.Black
        Me.Button4.Location = New System.Drawing.Point(769, 62)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(60, 25)
        Me.Button4.TabIndex = 15
        Me.Button4.Text = "选择..."
        Me.Button4.UseVisualStyleBackColor = False
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.ForeColor = System.Drawing.Color.Black
        Me.Label6.Location = New System.Drawing.Point(8, 66)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(91, 17)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "URL过滤规则："
        '
        'Button5
        '
        Me.Button5.BackColor = System.Drawing.Color.White
        Me.Button5.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button5.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button5.ForeColor = System.Drawing.Color.Black
        Me.Button5.Location = New System.Drawing.Point(769, 23)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(60, 25)
        Me.Button5.TabIndex = 13
        Me.Button5.Text = "选择..."
        Me.Button5.UseVisualStyleBackColor = False
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.ForeColor = System.Drawing.Color.Black
        Me.Label10.Location = New System.Drawing.Point(19, 27)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(80, 17)
        Me.Label10.TabIndex = 11
        Me.Label10.Text = "初始数据源："
        '
        'Panel3
        '
        Me.Panel3.BackgroundImage = My.Resources.Resources.mainbg
        Me.Panel3.Controls.Add(Me.GroupBox4)
        Me.Panel3.Controls.Add(Me.GroupBox5)
        Me.Panel3.Controls.Add(Me.GroupBox6)
        Me.Panel3.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel3.Location = New System.Drawing.Point(0, 86)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(1024, 550)
        Me.Panel3.TabIndex = 24
        Me.Panel3.Visible = False
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.TextBox1)
        Me.GroupBox4.ForeColor = System.Drawing.Color.Green
        Me.GroupBox4.Location = New System.Drawing.Point(10, 395)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(1004, 147)
        Me.GroupBox4.TabIndex = 49
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "状态输出："
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox1.ForeColor = System.Drawing.Color.FromArgb(CType(CType(0, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(0, Byte), Integer))
        Me.TextBox1.Location = New System.Drawing.Point(8, 22)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(987, 117)
        Me.TextBox1.TabIndex = 0
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.ListView2)
        Me.GroupBox5.ForeColor = System.Drawing.Color.Green
        Me.GroupBox5.Location = New System.Drawing.Point(10, 140)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(1004, 252)
        Me.GroupBox5.TabIndex = 47
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "获取到的URL列表"
        '
        'ListView2
        '
        Me.ListView2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListView2.GridLines = True
        Me.ListView2.Location = New System.Drawing.Point(2, 19)
        Me.ListView2.Name = "ListView2"
        Me.ListView2.Size = New System.Drawing.Size(1000, 231)
        Me.ListView2.TabIndex = 0
        Me.ListView2.UseCompatibleStateImageBehavior = False
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.LinkLabel1)
        Me.GroupBox6.Controls.Add(Me.Button27)
        Me.GroupBox6.Controls.Add(Me.APIkey)
        Me.GroupBox6.Controls.Add(Me.Label23)
        Me.GroupBox6.Controls.Add(Me.Button15)
        Me.GroupBox6.Controls.Add(Me.Button12)
        Me.GroupBox6.Controls.Add(Me.iplist)
        Me.GroupBox6.Controls.Add(Me.Label12)
        Me.GroupBox6.Controls.Add(Me.Button10)
        Me.GroupBox6.Controls.Add(Me.Button13)
        Me.GroupBox6.Controls.Add(Me.Button16)
        Me.GroupBox6.Controls.Add(Me.sm)
        Me.GroupBox6.Controls.Add(Me.Label13)
        Me.GroupBox6.ForeColor = System.Drawing.Color.Green
        Me.GroupBox6.Location = New System.Drawing.Point(10, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Size = New System.Drawing.Size(1004, 131)
        Me.GroupBox6.TabIndex = 45
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "C段扫描设置"
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(698, 27)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(111, 17)
        Me.LinkLabel1.TabIndex = 57
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "如何获取Bing API?"
        '
        'Button27
        '
        Me.Button27.BackColor = System.Drawing.Color.White
        Me.Button27.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button27.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button27.ForeColor = System.Drawing.Color.Black
        Me.Button27.Location = New System.Drawing.Point(631, 23)
        Me.Button27.Name = "Button27"
        Me.Button27.Size = New System.Drawing.Size(60, 25)
        Me.Button27.TabIndex = 55
        Me.Button27.Text = "选择..."
        Me.Button27.UseVisualStyleBackColor = False
        '
        'APIkey
        '
        Me.APIkey.Location = New System.Drawing.Point(138, 24)
        Me.APIkey.Name = "APIkey"
        Me.APIkey.Size = New System.Drawing.Size(487, 23)
        Me.APIkey.TabIndex = 54
        '
        'Label23
        '
        Me.Label23.AutoSize = True
        Me.Label23.ForeColor = System.Drawing.Color.Black
        Me.Label23.Location = New System.Drawing.Point(8, 27)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(133, 17)
        Me.Label23.TabIndex = 53
        Me.Label23.Text = "Bing API 主帐户密钥："
        '
        'Button15
        '
        Me.Button15.BackColor = System.Drawing.Color.White
        Me.Button15.Enabled = False
        Me.Button15.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button15.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button15.ForeColor = System.Drawing.Color.Red
        Me.Button15.Location = New System.Drawing.Point(916, 53)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(77, 67)
        Me.Button15.TabIndex = 49
        Me.Button15.Text = "停止扫描"
        Me.Button15.UseVisualStyleBackColor = False
        '
        'Button12
        '
        Me.Button12.BackColor = System.Drawing.Color.White
        Me.Button12.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button12.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button12.ForeColor = System.Drawing.Color.Black
        Me.Button12.Location = New System.Drawing.Point(631, 93)
        Me.Button12.Name = "Button12"
        Me.Button12.Size = New System.Drawing.Size(60, 25)
        Me.Button12.TabIndex = 51
        Me.Button12.Text = "选择..."
        Me.Button12.UseVisualStyleBackColor = False
        '
        'iplist
        '
        Me.iplist.Location = New System.Drawing.Point(76, 94)
        Me.iplist.Name = "iplist"
        Me.iplist.Size = New System.Drawing.Size(549, 23)
        Me.iplist.TabIndex = 50
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.ForeColor = System.Drawing.Color.Black
        Me.Label12.Location = New System.Drawing.Point(21, 97)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(55, 17)
        Me.Label12.TabIndex = 49
        Me.Label12.Text = "IP文件："
        '
        'Button10
        '
        Me.Button10.BackColor = System.Drawing.Color.White
        Me.Button10.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button10.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button10.Location = New System.Drawing.Point(697, 90)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(213, 30)
        Me.Button10.TabIndex = 47
        Me.Button10.Text = "开始扫描IP下所有域名"
        Me.Button10.UseVisualStyleBackColor = False
        '
        'Button13
        '
        Me.Button13.BackColor = System.Drawing.Color.White
        Me.Button13.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button13.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button13.Location = New System.Drawing.Point(697, 55)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(213, 30)
        Me.Button13.TabIndex = 46
        Me.Button13.Text = "获取所有C段IP列表"
        Me.Button13.UseVisualStyleBackColor = False
        '
        'Button16
        '
        Me.Button16.BackColor = System.Drawing.Color.White
        Me.Button16.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button16.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button16.ForeColor = System.Drawing.Color.Black
        Me.Button16.Location = New System.Drawing.Point(631, 58)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(60, 25)
        Me.Button16.TabIndex = 45
        Me.Button16.Text = "选择..."
        Me.Button16.UseVisualStyleBackColor = False
        '
        'sm
        '
        Me.sm.Location = New System.Drawing.Point(76, 59)
        Me.sm.Name = "sm"
        Me.sm.Size = New System.Drawing.Size(549, 23)
        Me.sm.TabIndex = 44
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.ForeColor = System.Drawing.Color.Black
        Me.Label13.Location = New System.Drawing.Point(8, 62)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(68, 17)
        Me.Label13.TabIndex = 43
        Me.Label13.Text = "域名文件："
        '
        'Panel4
        '
        Me.Panel4.BackgroundImage = My.Resources.Resources.mainbg
        Me.Panel4.Controls.Add(Me.Button26)
        Me.Panel4.Controls.Add(Me.Button24)
        Me.Panel4.Controls.Add(Me.GroupBox11)
        Me.Panel4.Controls.Add(Me.GroupBox12)
        Me.Panel4.Controls.Add(Me.Button21)
        Me.Panel4.Controls.Add(Me.Button20)
        Me.Panel4.Controls.Add(Me.GroupBox10)
        Me.Panel4.Font = New System.Drawing.Font("微软雅黑", 9.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Panel4.Location = New System.Drawing.Point(0, 86)
        Me.Panel4.Name = "Panel4"
        Me.Panel4.Size = New System.Drawing.Size(1024, 550)
        Me.Panel4.TabIndex = 25
        Me.Panel4.Visible = False
        '
        'Button26
        '
        Me.Button26.BackColor = System.Drawing.Color.White
        Me.Button26.Enabled = False
        Me.Button26.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button26.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button26.ForeColor = System.Drawing.Color.Red
        Me.Button26.Location = New System.Drawing.Point(515, 299)
        Me.Button26.Name = "Button26"
        Me.Button26.Size = New System.Drawing.Size(497, 33)
        Me.Button26.TabIndex = 10
        Me.Button26.Text = "停止验证"
        Me.Button26.UseVisualStyleBackColor = False
        '
        'Button24
        '
        Me.Button24.BackColor = System.Drawing.Color.White
        Me.Button24.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button24.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button24.ForeColor = System.Drawing.Color.Green
        Me.Button24.Location = New System.Drawing.Point(10, 299)
        Me.Button24.Name = "Button24"
        Me.Button24.Size = New System.Drawing.Size(499, 33)
        Me.Button24.TabIndex = 9
        Me.Button24.Text = "开始验证"
        Me.Button24.UseVisualStyleBackColor = False
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.Label21)
        Me.GroupBox11.Controls.Add(Me.timeout)
        Me.GroupBox11.Controls.Add(Me.Label22)
        Me.GroupBox11.Controls.Add(Me.xiancheng)
        Me.GroupBox11.Controls.Add(Me.Label25)
        Me.GroupBox11.Controls.Add(Me.Button23)
        Me.GroupBox11.Controls.Add(Me.domain)
        Me.GroupBox11.Controls.Add(Me.shibie)
        Me.GroupBox11.Controls.Add(Me.Label27)
        Me.GroupBox11.Controls.Add(Me.Button22)
        Me.GroupBox11.Controls.Add(Me.yuanm)
        Me.GroupBox11.Controls.Add(Me.Label28)
        Me.GroupBox11.ForeColor = System.Drawing.Color.Green
        Me.GroupBox11.Location = New System.Drawing.Point(10, 193)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Size = New System.Drawing.Size(1003, 100)
        Me.GroupBox11.TabIndex = 8
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "资源识别（验证是否存在某个特定网址）"
        '
        'Label21
        '
        Me.Label21.AutoSize = True
        Me.Label21.ForeColor = System.Drawing.Color.Black
        Me.Label21.Location = New System.Drawing.Point(978, 64)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(20, 17)
        Me.Label21.TabIndex = 6
        Me.Label21.Text = "秒"
        '
        'timeout
        '
        Me.timeout.Location = New System.Drawing.Point(930, 61)
        Me.timeout.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.timeout.Name = "timeout"
        Me.timeout.Size = New System.Drawing.Size(47, 23)
        Me.timeout.TabIndex = 10
        Me.timeout.Value = New Decimal(New Integer() {10, 0, 0, 0})
        '
        'Label22
        '
        Me.Label22.AutoSize = True
        Me.Label22.ForeColor = System.Drawing.Color.Black
        Me.Label22.Location = New System.Drawing.Point(866, 64)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(68, 17)
        Me.Label22.TabIndex = 9
        Me.Label22.Text = "超时时间："
        '
        'xiancheng
        '
        Me.xiancheng.Location = New System.Drawing.Point(803, 61)
        Me.xiancheng.Name = "xiancheng"
        Me.xiancheng.Size = New System.Drawing.Size(47, 23)
        Me.xiancheng.TabIndex = 8
        Me.xiancheng.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label25
        '
        Me.Label25.AutoSize = True
        Me.Label25.ForeColor = System.Drawing.Color.Black
        Me.Label25.Location = New System.Drawing.Point(751, 64)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(56, 17)
        Me.Label25.TabIndex = 7
        Me.Label25.Text = "线程数："
        '
        'Button23
        '
        Me.Button23.BackColor = System.Drawing.Color.White
        Me.Button23.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button23.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button23.ForeColor = System.Drawing.Color.Black
        Me.Button23.Location = New System.Drawing.Point(687, 60)
        Me.Button23.Name = "Button23"
        Me.Button23.Size = New System.Drawing.Size(58, 25)
        Me.Button23.TabIndex = 6
        Me.Button23.Text = "选择..."
        Me.Button23.UseVisualStyleBackColor = False
        '
        'domain
        '
        Me.domain.AutoSize = True
        Me.domain.ForeColor = System.Drawing.Color.Black
        Me.domain.Location = New System.Drawing.Point(864, 26)
        Me.domain.Name = "domain"
        Me.domain.Size = New System.Drawing.Size(135, 21)
        Me.domain.TabIndex = 5
        Me.domain.Text = "自动获取主域后识别"
        Me.domain.UseVisualStyleBackColor = True
        '
        'shibie
        '
        Me.shibie.Location = New System.Drawing.Point(152, 61)
        Me.shibie.Name = "shibie"
        Me.shibie.Size = New System.Drawing.Size(529, 23)
        Me.shibie.TabIndex = 4
        '
        'Label27
        '
        Me.Label27.AutoSize = True
        Me.Label27.ForeColor = System.Drawing.Color.Black
        Me.Label27.Location = New System.Drawing.Point(78, 64)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(79, 17)
        Me.Label27.TabIndex = 3
        Me.Label27.Text = "URL识别库："
        '
        'Button22
        '
        Me.Button22.BackColor = System.Drawing.Color.White
        Me.Button22.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button22.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button22.ForeColor = System.Drawing.Color.Black
        Me.Button22.Location = New System.Drawing.Point(797, 24)
        Me.Button22.Name = "Button22"
        Me.Button22.Size = New System.Drawing.Size(58, 25)
        Me.Button22.TabIndex = 2
        Me.Button22.Text = "选择..."
        Me.Button22.UseVisualStyleBackColor = False
        '
        'yuanm
        '
        Me.yuanm.Location = New System.Drawing.Point(152, 25)
        Me.yuanm.Name = "yuanm"
        Me.yuanm.Size = New System.Drawing.Size(639, 23)
        Me.yuanm.TabIndex = 1
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.ForeColor = System.Drawing.Color.Black
        Me.Label28.Location = New System.Drawing.Point(30, 28)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(128, 17)
        Me.Label28.TabIndex = 0
        Me.Label28.Text = "需要识别的网址列表："
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.TextBox9)
        Me.GroupBox12.ForeColor = System.Drawing.Color.Green
        Me.GroupBox12.Location = New System.Drawing.Point(10, 341)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Size = New System.Drawing.Size(1004, 200)
        Me.GroupBox12.TabIndex = 7
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "状态输出"
        '
        'TextBox9
        '
        Me.TextBox9.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.TextBox9.ForeColor = System.Drawing.Color.Green
        Me.TextBox9.Location = New System.Drawing.Point(8, 20)
        Me.TextBox9.Multiline = True
        Me.TextBox9.Name = "TextBox9"
        Me.TextBox9.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox9.Size = New System.Drawing.Size(987, 172)
        Me.TextBox9.TabIndex = 0
        '
        'Button21
        '
        Me.Button21.BackColor = System.Drawing.Color.White
        Me.Button21.Enabled = False
        Me.Button21.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button21.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button21.ForeColor = System.Drawing.Color.Red
        Me.Button21.Location = New System.Drawing.Point(515, 154)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(499, 33)
        Me.Button21.TabIndex = 5
        Me.Button21.Text = "停止整理"
        Me.Button21.UseVisualStyleBackColor = False
        '
        'Button20
        '
        Me.Button20.BackColor = System.Drawing.Color.White
        Me.Button20.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button20.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button20.ForeColor = System.Drawing.Color.Green
        Me.Button20.Location = New System.Drawing.Point(10, 154)
        Me.Button20.Name = "Button20"
        Me.Button20.Size = New System.Drawing.Size(499, 33)
        Me.Button20.TabIndex = 4
        Me.Button20.Text = "开始整理"
        Me.Button20.UseVisualStyleBackColor = False
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.xcshu)
        Me.GroupBox10.Controls.Add(Me.Label16)
        Me.GroupBox10.Controls.Add(Me.buchong)
        Me.GroupBox10.Controls.Add(Me.Label18)
        Me.GroupBox10.Controls.Add(Me.zhuyu)
        Me.GroupBox10.Controls.Add(Me.jied)
        Me.GroupBox10.Controls.Add(Me.Button17)
        Me.GroupBox10.Controls.Add(Me.guolv)
        Me.GroupBox10.Controls.Add(Me.Label19)
        Me.GroupBox10.Controls.Add(Me.Button11)
        Me.GroupBox10.Controls.Add(Me.yuan)
        Me.GroupBox10.Controls.Add(Me.Label20)
        Me.GroupBox10.ForeColor = System.Drawing.Color.Green
        Me.GroupBox10.Location = New System.Drawing.Point(11, 5)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Size = New System.Drawing.Size(1003, 143)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "整理设置"
        '
        'xcshu
        '
        Me.xcshu.Location = New System.Drawing.Point(949, 105)
        Me.xcshu.Minimum = New Decimal(New Integer() {1, 0, 0, 0})
        Me.xcshu.Name = "xcshu"
        Me.xcshu.Size = New System.Drawing.Size(44, 23)
        Me.xcshu.TabIndex = 11
        Me.xcshu.Value = New Decimal(New Integer() {1, 0, 0, 0})
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.ForeColor = System.Drawing.Color.Black
        Me.Label16.Location = New System.Drawing.Point(897, 108)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(56, 17)
        Me.Label16.TabIndex = 10
        Me.Label16.Text = "线程数："
        '
        'buchong
        '
        Me.buchong.Enabled = False
        Me.buchong.Location = New System.Drawing.Point(496, 105)
        Me.buchong.Name = "buchong"
        Me.buchong.Size = New System.Drawing.Size(395, 23)
        Me.buchong.TabIndex = 9
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.ForeColor = System.Drawing.Color.Black
        Me.Label18.Location = New System.Drawing.Point(325, 108)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(176, 17)
        Me.Label18.TabIndex = 8
        Me.Label18.Text = "在主域或截断网址后补充网址："
        '
        'zhuyu
        '
        Me.zhuyu.AutoSize = True
        Me.zhuyu.ForeColor = System.Drawing.Color.Black
        Me.zhuyu.Location = New System.Drawing.Point(188, 106)
        Me.zhuyu.Name = "zhuyu"
        Me.zhuyu.Size = New System.Drawing.Size(123, 21)
        Me.zhuyu.TabIndex = 7
        Me.zhuyu.Text = "只保留唯一主域名"
        Me.zhuyu.UseVisualStyleBackColor = True
        '
        'jied
        '
        Me.jied.AutoSize = True
        Me.jied.ForeColor = System.Drawing.Color.Black
        Me.jied.Location = New System.Drawing.Point(10, 106)
        Me.jied.Name = "jied"
        Me.jied.Size = New System.Drawing.Size(159, 21)
        Me.jied.TabIndex = 6
        Me.jied.Text = "只保留过滤后的截断网址"
        Me.jied.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Me.Button17.BackColor = System.Drawing.Color.White
        Me.Button17.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button17.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button17.ForeColor = System.Drawing.Color.Black
        Me.Button17.Location = New System.Drawing.Point(935, 64)
        Me.Button17.Name = "Button17"
        Me.Button17.Size = New System.Drawing.Size(58, 25)
        Me.Button17.TabIndex = 5
        Me.Button17.Text = "选择..."
        Me.Button17.UseVisualStyleBackColor = False
        '
        'guolv
        '
        Me.guolv.Location = New System.Drawing.Point(153, 65)
        Me.guolv.Name = "guolv"
        Me.guolv.Size = New System.Drawing.Size(775, 23)
        Me.guolv.TabIndex = 4
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.ForeColor = System.Drawing.Color.Black
        Me.Label19.Location = New System.Drawing.Point(36, 67)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(121, 17)
        Me.Label19.TabIndex = 3
        Me.Label19.Text = "识别/截断网址规则："
        '
        'Button11
        '
        Me.Button11.BackColor = System.Drawing.Color.White
        Me.Button11.FlatAppearance.BorderColor = System.Drawing.Color.LightGray
        Me.Button11.FlatStyle = System.Windows.Forms.FlatStyle.Flat
        Me.Button11.ForeColor = System.Drawing.Color.Black
        Me.Button11.Location = New System.Drawing.Point(935, 24)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(58, 25)
        Me.Button11.TabIndex = 2
        Me.Button11.Text = "选择..."
        Me.Button11.UseVisualStyleBackColor = False
        '
        'yuan
        '
        Me.yuan.Location = New System.Drawing.Point(153, 25)
        Me.yuan.Name = "yuan"
        Me.yuan.Size = New System.Drawing.Size(775, 23)
        Me.yuan.TabIndex = 1
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.ForeColor = System.Drawing.Color.Black
        Me.Label20.Location = New System.Drawing.Point(7, 28)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(151, 17)
        Me.Label20.TabIndex = 0
        Me.Label20.Text = "需要整理的URL列表文件："
        '
        'Form3
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackgroundImage = My.Resources.Resources.mainbg
        Me.ClientSize = New System.Drawing.Size(1024, 666)
        Me.Controls.Add(Me.Panel6)
        Me.Controls.Add(Me.PictureBox8)
        Me.Controls.Add(Me.PictureBox7)
        Me.Controls.Add(Me.PictureBox6)
        Me.Controls.Add(Me.PictureBox5)
        Me.Controls.Add(Me.PictureBox4)
        Me.Controls.Add(Me.PictureBox3)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.Panel1)
        Me.Controls.Add(Me.Panel4)
        Me.Controls.Add(Me.Panel3)
        Me.Controls.Add(Me.Panel2)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.None
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "Form3"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "URL外链资源批量抓取工具-主程序"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox8, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel6.ResumeLayout(False)
        Me.Panel6.PerformLayout()
        Me.Panel1.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox7.PerformLayout()
        CType(Me.mpage, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.yc, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.zqxc, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox9.PerformLayout()
        Me.Panel2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.numlmit, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xcnum, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.chaoshi, System.ComponentModel.ISupportInitialize).EndInit()
        Me.Panel3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox4.PerformLayout()
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox6.PerformLayout()
        Me.Panel4.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox11.PerformLayout()
        CType(Me.timeout, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.xiancheng, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox12.PerformLayout()
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox10.PerformLayout()
        CType(Me.xcshu, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
