<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Fmsoltemex
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  '不要
    '使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Fmsoltemex))
        Me.GroupBox5 = New System.Windows.Forms.GroupBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.ComboBox2 = New System.Windows.Forms.ComboBox()
        Me.TextBox4 = New System.Windows.Forms.TextBox()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.PictureBox5 = New System.Windows.Forms.PictureBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.LinkLabel3 = New System.Windows.Forms.LinkLabel()
        Me.LinkLabel2 = New System.Windows.Forms.LinkLabel()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.GroupBox4 = New System.Windows.Forms.GroupBox()
        Me.ListBox2 = New System.Windows.Forms.ListBox()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer2 = New System.Windows.Forms.Timer(Me.components)
        Me.Timer3 = New System.Windows.Forms.Timer(Me.components)
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.SkinEngine1 = New Sunisoft.IrisSkin.SkinEngine(CType(Me, System.ComponentModel.Component))
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.WaveToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Wave1ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Wave2ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.自定义ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.漪爱在线词典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.首页ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.成语词典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.新华字典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.汉语辞海ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.谜语大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.名人名言ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.歇后语大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.英汉词典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.诗词大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.脑筋急转弯ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.更多软件下载ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.漪爱ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.漪爱谜语大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.漪爱新华字典ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.漪爱歇后语大全ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.反义词速查ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.做慈善你也有能力ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.中华慈善总会ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.广东省希望工程ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.关于我们ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.工作室介绍ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.联系方式ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Button9)
        Me.GroupBox5.Controls.Add(Me.Button8)
        Me.GroupBox5.Controls.Add(Me.Button2)
        Me.GroupBox5.Controls.Add(Me.Button7)
        Me.GroupBox5.Controls.Add(Me.Button6)
        Me.GroupBox5.Controls.Add(Me.Button1)
        Me.GroupBox5.Controls.Add(Me.Button4)
        Me.GroupBox5.Location = New System.Drawing.Point(595, 121)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Size = New System.Drawing.Size(68, 268)
        Me.GroupBox5.TabIndex = 23
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "功能选项"
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(11, 182)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(41, 12)
        Me.Label1.TabIndex = 19
        Me.Label1.Text = "———"
        '
        'Button9
        '
        Me.Button9.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.Button9.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Fuchsia
        Me.Button9.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button9.Location = New System.Drawing.Point(6, 233)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(45, 27)
        Me.Button9.TabIndex = 18
        Me.Button9.Text = "关于"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.Button8.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Fuchsia
        Me.Button8.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button8.Location = New System.Drawing.Point(6, 115)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(45, 27)
        Me.Button8.TabIndex = 17
        Me.Button8.Text = "删除"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.Button2.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Fuchsia
        Me.Button2.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button2.Location = New System.Drawing.Point(6, 17)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(45, 27)
        Me.Button2.TabIndex = 16
        Me.Button2.Text = "添加"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Enabled = False
        Me.Button7.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.Button7.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Fuchsia
        Me.Button7.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button7.Location = New System.Drawing.Point(6, 49)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(45, 27)
        Me.Button7.TabIndex = 16
        Me.Button7.Text = "取消"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.Button6.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Fuchsia
        Me.Button6.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button6.Location = New System.Drawing.Point(6, 82)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(45, 27)
        Me.Button6.TabIndex = 15
        Me.Button6.Text = "修改"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Enabled = False
        Me.Button1.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.Button1.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Fuchsia
        Me.Button1.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button1.Location = New System.Drawing.Point(6, 148)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(45, 27)
        Me.Button1.TabIndex = 13
        Me.Button1.Text = "保存"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatAppearance.BorderColor = System.Drawing.Color.Lime
        Me.Button4.FlatAppearance.MouseDownBackColor = System.Drawing.Color.Fuchsia
        Me.Button4.FlatAppearance.MouseOverBackColor = System.Drawing.Color.Lime
        Me.Button4.Location = New System.Drawing.Point(6, 196)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(45, 27)
        Me.Button4.TabIndex = 12
        Me.Button4.Text = "帮助"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'ComboBox2
        '
        Me.ComboBox2.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox2.Enabled = False
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"精确", "模糊"})
        Me.ComboBox2.Location = New System.Drawing.Point(403, 17)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(77, 20)
        Me.ComboBox2.TabIndex = 15
        '
        'TextBox4
        '
        Me.TextBox4.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox4.Enabled = False
        Me.TextBox4.Location = New System.Drawing.Point(98, 16)
        Me.TextBox4.Multiline = True
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(296, 21)
        Me.TextBox4.TabIndex = 14
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoEllipsis = True
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LinkLabel1.Location = New System.Drawing.Point(3, 395)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(77, 14)
        Me.LinkLabel1.TabIndex = 24
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "LinkLabel1"
        '
        'TextBox3
        '
        Me.TextBox3.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox3.Location = New System.Drawing.Point(6, 231)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox3.ReadOnly = True
        Me.TextBox3.Size = New System.Drawing.Size(214, 31)
        Me.TextBox3.TabIndex = 10
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.ComboBox2)
        Me.GroupBox3.Controls.Add(Me.TextBox4)
        Me.GroupBox3.Controls.Add(Me.ComboBox1)
        Me.GroupBox3.Controls.Add(Me.Button3)
        Me.GroupBox3.Location = New System.Drawing.Point(110, 72)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(553, 43)
        Me.GroupBox3.TabIndex = 21
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "搜索选项"
        '
        'ComboBox1
        '
        Me.ComboBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"按谜面搜索", "按谜底搜索"})
        Me.ComboBox1.Location = New System.Drawing.Point(6, 17)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(86, 20)
        Me.ComboBox1.TabIndex = 13
        '
        'Button3
        '
        Me.Button3.BackColor = System.Drawing.SystemColors.Window
        Me.Button3.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.Button3.Enabled = False
        Me.Button3.Location = New System.Drawing.Point(496, 12)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(40, 27)
        Me.Button3.TabIndex = 12
        Me.Button3.Text = "搜索"
        Me.Button3.UseVisualStyleBackColor = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Button5)
        Me.GroupBox2.Controls.Add(Me.TextBox3)
        Me.GroupBox2.Controls.Add(Me.PictureBox5)
        Me.GroupBox2.Controls.Add(Me.TextBox2)
        Me.GroupBox2.Controls.Add(Me.TextBox1)
        Me.GroupBox2.Controls.Add(Me.LinkLabel3)
        Me.GroupBox2.Controls.Add(Me.LinkLabel2)
        Me.GroupBox2.Location = New System.Drawing.Point(284, 121)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(305, 268)
        Me.GroupBox2.TabIndex = 20
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "详细内容"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(229, 231)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(70, 31)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "显示谜底"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'PictureBox5
        '
        Me.PictureBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox5.Image = CType(resources.GetObject("PictureBox5.Image"), System.Drawing.Image)
        Me.PictureBox5.InitialImage = Nothing
        Me.PictureBox5.Location = New System.Drawing.Point(173, 20)
        Me.PictureBox5.Name = "PictureBox5"
        Me.PictureBox5.Size = New System.Drawing.Size(125, 125)
        Me.PictureBox5.TabIndex = 30
        Me.PictureBox5.TabStop = False
        '
        'TextBox2
        '
        Me.TextBox2.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox2.Location = New System.Drawing.Point(5, 165)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ReadOnly = True
        Me.TextBox2.Size = New System.Drawing.Size(293, 41)
        Me.TextBox2.TabIndex = 9
        '
        'TextBox1
        '
        Me.TextBox1.BackColor = System.Drawing.SystemColors.Window
        Me.TextBox1.Location = New System.Drawing.Point(5, 20)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.Size = New System.Drawing.Size(169, 125)
        Me.TextBox1.TabIndex = 8
        '
        'LinkLabel3
        '
        Me.LinkLabel3.AutoEllipsis = True
        Me.LinkLabel3.AutoSize = True
        Me.LinkLabel3.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LinkLabel3.Location = New System.Drawing.Point(2, 214)
        Me.LinkLabel3.Name = "LinkLabel3"
        Me.LinkLabel3.Size = New System.Drawing.Size(77, 14)
        Me.LinkLabel3.TabIndex = 25
        Me.LinkLabel3.TabStop = True
        Me.LinkLabel3.Text = "LinkLabel2"
        '
        'LinkLabel2
        '
        Me.LinkLabel2.AutoEllipsis = True
        Me.LinkLabel2.AutoSize = True
        Me.LinkLabel2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.LinkLabel2.Location = New System.Drawing.Point(6, 148)
        Me.LinkLabel2.Name = "LinkLabel2"
        Me.LinkLabel2.Size = New System.Drawing.Size(77, 14)
        Me.LinkLabel2.TabIndex = 25
        Me.LinkLabel2.TabStop = True
        Me.LinkLabel2.Text = "LinkLabel2"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.ListBox1)
        Me.GroupBox1.Location = New System.Drawing.Point(110, 121)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(168, 268)
        Me.GroupBox1.TabIndex = 19
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "搜索结果"
        '
        'ListBox1
        '
        Me.ListBox1.BackColor = System.Drawing.SystemColors.Window
        Me.ListBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(3, 17)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(162, 240)
        Me.ListBox1.TabIndex = 0
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.ListBox2)
        Me.GroupBox4.Location = New System.Drawing.Point(4, 72)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Size = New System.Drawing.Size(100, 317)
        Me.GroupBox4.TabIndex = 22
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "谜语类别"
        '
        'ListBox2
        '
        Me.ListBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Location = New System.Drawing.Point(6, 20)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(88, 288)
        Me.ListBox2.TabIndex = 33
        '
        'Timer3
        '
        Me.Timer3.Interval = 2000
        '
        'PictureBox2
        '
        Me.PictureBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox2.Image = CType(resources.GetObject("PictureBox2.Image"), System.Drawing.Image)
        Me.PictureBox2.Location = New System.Drawing.Point(4, 6)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(585, 60)
        Me.PictureBox2.TabIndex = 31
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox1.Image = CType(resources.GetObject("PictureBox1.Image"), System.Drawing.Image)
        Me.PictureBox1.InitialImage = Nothing
        Me.PictureBox1.Location = New System.Drawing.Point(602, 6)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(58, 60)
        Me.PictureBox1.TabIndex = 30
        Me.PictureBox1.TabStop = False
        '
        'SkinEngine1
        '
        Me.SkinEngine1.SerialNumber = ""
        Me.SkinEngine1.SkinFile = Nothing
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Dock = System.Windows.Forms.DockStyle.None
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem1, Me.漪爱在线词典ToolStripMenuItem, Me.更多软件下载ToolStripMenuItem, Me.做慈善你也有能力ToolStripMenuItem, Me.关于我们ToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(284, 396)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(381, 24)
        Me.MenuStrip1.TabIndex = 32
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ToolStripMenuItem1
        '
        Me.ToolStripMenuItem1.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.WaveToolStripMenuItem, Me.Wave1ToolStripMenuItem, Me.Wave2ToolStripMenuItem, Me.自定义ToolStripMenuItem})
        Me.ToolStripMenuItem1.Name = "ToolStripMenuItem1"
        Me.ToolStripMenuItem1.Size = New System.Drawing.Size(65, 20)
        Me.ToolStripMenuItem1.Text = "更换皮肤"
        '
        'WaveToolStripMenuItem
        '
        Me.WaveToolStripMenuItem.Name = "WaveToolStripMenuItem"
        Me.WaveToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.WaveToolStripMenuItem.Text = "蓝色理想"
        '
        'Wave1ToolStripMenuItem
        '
        Me.Wave1ToolStripMenuItem.Name = "Wave1ToolStripMenuItem"
        Me.Wave1ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.Wave1ToolStripMenuItem.Text = "绿色希望"
        '
        'Wave2ToolStripMenuItem
        '
        Me.Wave2ToolStripMenuItem.Name = "Wave2ToolStripMenuItem"
        Me.Wave2ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.Wave2ToolStripMenuItem.Text = "浅蓝回忆"
        '
        '自定义ToolStripMenuItem
        '
        Me.自定义ToolStripMenuItem.Name = "自定义ToolStripMenuItem"
        Me.自定义ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.自定义ToolStripMenuItem.Text = "自定义"
        '
        '漪爱在线词典ToolStripMenuItem
        '
        Me.漪爱在线词典ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.首页ToolStripMenuItem, Me.成语词典ToolStripMenuItem, Me.新华字典ToolStripMenuItem, Me.汉语辞海ToolStripMenuItem, Me.谜语大全ToolStripMenuItem, Me.名人名言ToolStripMenuItem, Me.歇后语大全ToolStripMenuItem, Me.英汉词典ToolStripMenuItem, Me.诗词大全ToolStripMenuItem, Me.脑筋急转弯ToolStripMenuItem})
        Me.漪爱在线词典ToolStripMenuItem.Name = "漪爱在线词典ToolStripMenuItem"
        Me.漪爱在线词典ToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.漪爱在线词典ToolStripMenuItem.Text = "漪爱在线词典"
        '
        '首页ToolStripMenuItem
        '
        Me.首页ToolStripMenuItem.Name = "首页ToolStripMenuItem"
        Me.首页ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.首页ToolStripMenuItem.Text = "首页"
        '
        '成语词典ToolStripMenuItem
        '
        Me.成语词典ToolStripMenuItem.Name = "成语词典ToolStripMenuItem"
        Me.成语词典ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.成语词典ToolStripMenuItem.Text = "成语词典"
        '
        '新华字典ToolStripMenuItem
        '
        Me.新华字典ToolStripMenuItem.Name = "新华字典ToolStripMenuItem"
        Me.新华字典ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.新华字典ToolStripMenuItem.Text = "新华字典"
        '
        '汉语辞海ToolStripMenuItem
        '
        Me.汉语辞海ToolStripMenuItem.Name = "汉语辞海ToolStripMenuItem"
        Me.汉语辞海ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.汉语辞海ToolStripMenuItem.Text = "汉语辞海"
        '
        '谜语大全ToolStripMenuItem
        '
        Me.谜语大全ToolStripMenuItem.Name = "谜语大全ToolStripMenuItem"
        Me.谜语大全ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.谜语大全ToolStripMenuItem.Text = "谜语大全"
        '
        '名人名言ToolStripMenuItem
        '
        Me.名人名言ToolStripMenuItem.Name = "名人名言ToolStripMenuItem"
        Me.名人名言ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.名人名言ToolStripMenuItem.Text = "名人名言"
        '
        '歇后语大全ToolStripMenuItem
        '
        Me.歇后语大全ToolStripMenuItem.Name = "歇后语大全ToolStripMenuItem"
        Me.歇后语大全ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.歇后语大全ToolStripMenuItem.Text = "歇后语大全"
        '
        '英汉词典ToolStripMenuItem
        '
        Me.英汉词典ToolStripMenuItem.Name = "英汉词典ToolStripMenuItem"
        Me.英汉词典ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.英汉词典ToolStripMenuItem.Text = "英汉词典"
        '
        '诗词大全ToolStripMenuItem
        '
        Me.诗词大全ToolStripMenuItem.Name = "诗词大全ToolStripMenuItem"
        Me.诗词大全ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.诗词大全ToolStripMenuItem.Text = "诗词大全"
        '
        '脑筋急转弯ToolStripMenuItem
        '
        Me.脑筋急转弯ToolStripMenuItem.Name = "脑筋急转弯ToolStripMenuItem"
        Me.脑筋急转弯ToolStripMenuItem.Size = New System.Drawing.Size(130, 22)
        Me.脑筋急转弯ToolStripMenuItem.Text = "脑筋急转弯"
        '
        '更多软件下载ToolStripMenuItem
        '
        Me.更多软件下载ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.漪爱ToolStripMenuItem, Me.漪爱谜语大全ToolStripMenuItem, Me.漪爱新华字典ToolStripMenuItem, Me.漪爱歇后语大全ToolStripMenuItem, Me.反义词速查ToolStripMenuItem})
        Me.更多软件下载ToolStripMenuItem.Name = "更多软件下载ToolStripMenuItem"
        Me.更多软件下载ToolStripMenuItem.Size = New System.Drawing.Size(89, 20)
        Me.更多软件下载ToolStripMenuItem.Text = "更多软件下载"
        '
        '漪爱ToolStripMenuItem
        '
        Me.漪爱ToolStripMenuItem.Name = "漪爱ToolStripMenuItem"
        Me.漪爱ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.漪爱ToolStripMenuItem.Text = "漪爱成语词典"
        '
        '漪爱谜语大全ToolStripMenuItem
        '
        Me.漪爱谜语大全ToolStripMenuItem.Name = "漪爱谜语大全ToolStripMenuItem"
        Me.漪爱谜语大全ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.漪爱谜语大全ToolStripMenuItem.Text = "漪爱谜语大全"
        '
        '漪爱新华字典ToolStripMenuItem
        '
        Me.漪爱新华字典ToolStripMenuItem.Name = "漪爱新华字典ToolStripMenuItem"
        Me.漪爱新华字典ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.漪爱新华字典ToolStripMenuItem.Text = "漪爱新华字典"
        '
        '漪爱歇后语大全ToolStripMenuItem
        '
        Me.漪爱歇后语大全ToolStripMenuItem.Name = "漪爱歇后语大全ToolStripMenuItem"
        Me.漪爱歇后语大全ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.漪爱歇后语大全ToolStripMenuItem.Text = "漪爱歇后语大全"
        '
        '反义词速查ToolStripMenuItem
        '
        Me.反义词速查ToolStripMenuItem.Name = "反义词速查ToolStripMenuItem"
        Me.反义词速查ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.反义词速查ToolStripMenuItem.Text = "反义词速查 "
        '
        '做慈善你也有能力ToolStripMenuItem
        '
        Me.做慈善你也有能力ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.中华慈善总会ToolStripMenuItem, Me.广东省希望工程ToolStripMenuItem})
        Me.做慈善你也有能力ToolStripMenuItem.Name = "做慈善你也有能力ToolStripMenuItem"
        Me.做慈善你也有能力ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.做慈善你也有能力ToolStripMenuItem.Text = "公益慈善"
        '
        '中华慈善总会ToolStripMenuItem
        '
        Me.中华慈善总会ToolStripMenuItem.Name = "中华慈善总会ToolStripMenuItem"
        Me.中华慈善总会ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.中华慈善总会ToolStripMenuItem.Text = "中华慈善总会"
        '
        '广东省希望工程ToolStripMenuItem
        '
        Me.广东省希望工程ToolStripMenuItem.Name = "广东省希望工程ToolStripMenuItem"
        Me.广东省希望工程ToolStripMenuItem.Size = New System.Drawing.Size(160, 22)
        Me.广东省希望工程ToolStripMenuItem.Text = " 广东省希望工程"
        '
        '关于我们ToolStripMenuItem
        '
        Me.关于我们ToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.工作室介绍ToolStripMenuItem, Me.联系方式ToolStripMenuItem})
        Me.关于我们ToolStripMenuItem.Name = "关于我们ToolStripMenuItem"
        Me.关于我们ToolStripMenuItem.Size = New System.Drawing.Size(65, 20)
        Me.关于我们ToolStripMenuItem.Text = "关于我们"
        '
        '工作室介绍ToolStripMenuItem
        '
        Me.工作室介绍ToolStripMenuItem.Name = "工作室介绍ToolStripMenuItem"
        Me.工作室介绍ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.工作室介绍ToolStripMenuItem.Text = "漪爱简介"
        '
        '联系方式ToolStripMenuItem
        '
        Me.联系方式ToolStripMenuItem.Name = "联系方式ToolStripMenuItem"
        Me.联系方式ToolStripMenuItem.Size = New System.Drawing.Size(118, 22)
        Me.联系方式ToolStripMenuItem.Text = "联系我们"
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.Filter = "Sunisoft skin file (ssk file) | *.ssk"
        '
        'Fmsoltemex
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.SystemColors.Window
        Me.ClientSize = New System.Drawing.Size(672, 427)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.LinkLabel1)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox4)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "Fmsoltemex"
        Me.Text = "漪爱谜语大全2009 V1.3 Builder 090827"
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox5.PerformLayout()
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox3.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        CType(Me.PictureBox5, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents GroupBox5 As System.Windows.Forms.GroupBox
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents LinkLabel1 As System.Windows.Forms.LinkLabel
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox3 As System.Windows.Forms.GroupBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents LinkLabel2 As System.Windows.Forms.LinkLabel
    Friend WithEvents GroupBox4 As System.Windows.Forms.GroupBox
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Timer2 As System.Windows.Forms.Timer
    Friend WithEvents Timer3 As System.Windows.Forms.Timer
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents SkinEngine1 As Sunisoft.IrisSkin.SkinEngine
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents WaveToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Wave1ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Wave2ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 自定义ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 漪爱在线词典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 首页ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 成语词典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 新华字典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 汉语辞海ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 谜语大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 名人名言ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 歇后语大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 英汉词典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 诗词大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 脑筋急转弯ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 更多软件下载ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 漪爱ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 漪爱谜语大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 漪爱新华字典ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 漪爱歇后语大全ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 反义词速查ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 做慈善你也有能力ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 中华慈善总会ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 广东省希望工程ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents OpenFileDialog1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents LinkLabel3 As System.Windows.Forms.LinkLabel
    Friend WithEvents 关于我们ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 工作室介绍ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 联系方式ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem

End Class
