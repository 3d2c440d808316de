Partial Class baobiao
    Inherits System.Windows.Forms.Form

    'NOTE: The following procedure is required by the Windows Form Designer
    'It can be modified using the Windows Form Designer.  
    'Do not modify it using the code editor.
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        ' 注释:
        '   启动 Windows 窗体设计器时需要用到此过程。
        '   可以使用 Windows 窗体设计器修改此过程。
        '   不要使用代码编辑器修改它。
        Me.components = New System.ComponentModel.Container()
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim DataGridViewCellStyle2 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(baobiao))
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.sum = New System.Windows.Forms.Label()
        Me.tjxiangmu = New System.Windows.Forms.ComboBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.Dt2 = New System.Windows.Forms.DateTimePicker()
        Me.Dt1 = New System.Windows.Forms.DateTimePicker()
        Me.szDGV = New System.Windows.Forms.DataGridView()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.LinkLabel1 = New System.Windows.Forms.LinkLabel()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.GB2 = New System.Windows.Forms.GroupBox()
        Me.qtongji = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.yueq = New System.Windows.Forms.Label()
        Me.y1 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.Label12 = New System.Windows.Forms.Label()
        Me.Label13 = New System.Windows.Forms.Label()
        Me.Label14 = New System.Windows.Forms.Label()
        Me.Label15 = New System.Windows.Forms.Label()
        Me.Label16 = New System.Windows.Forms.Label()
        Me.sr2 = New System.Windows.Forms.Label()
        Me.sr3 = New System.Windows.Forms.Label()
        Me.sr4 = New System.Windows.Forms.Label()
        Me.sr5 = New System.Windows.Forms.Label()
        Me.sr6 = New System.Windows.Forms.Label()
        Me.sr7 = New System.Windows.Forms.Label()
        Me.sr8 = New System.Windows.Forms.Label()
        Me.sr9 = New System.Windows.Forms.Label()
        Me.sr10 = New System.Windows.Forms.Label()
        Me.sr11 = New System.Windows.Forms.Label()
        Me.sr12 = New System.Windows.Forms.Label()
        Me.Label28 = New System.Windows.Forms.Label()
        Me.zc1 = New System.Windows.Forms.Label()
        Me.zc2 = New System.Windows.Forms.Label()
        Me.zc3 = New System.Windows.Forms.Label()
        Me.zc5 = New System.Windows.Forms.Label()
        Me.zc4 = New System.Windows.Forms.Label()
        Me.zc6 = New System.Windows.Forms.Label()
        Me.zc7 = New System.Windows.Forms.Label()
        Me.zc8 = New System.Windows.Forms.Label()
        Me.zc9 = New System.Windows.Forms.Label()
        Me.zc10 = New System.Windows.Forms.Label()
        Me.zc11 = New System.Windows.Forms.Label()
        Me.zc12 = New System.Windows.Forms.Label()
        Me.jy12 = New System.Windows.Forms.Label()
        Me.jy11 = New System.Windows.Forms.Label()
        Me.jy10 = New System.Windows.Forms.Label()
        Me.jy9 = New System.Windows.Forms.Label()
        Me.jy8 = New System.Windows.Forms.Label()
        Me.jy7 = New System.Windows.Forms.Label()
        Me.jy6 = New System.Windows.Forms.Label()
        Me.jy5 = New System.Windows.Forms.Label()
        Me.jy3 = New System.Windows.Forms.Label()
        Me.jy2 = New System.Windows.Forms.Label()
        Me.Label51 = New System.Windows.Forms.Label()
        Me.jy1 = New System.Windows.Forms.Label()
        Me.jy4 = New System.Windows.Forms.Label()
        Me.sr1 = New System.Windows.Forms.Label()
        Me.gb1 = New System.Windows.Forms.GroupBox()
        Me.jinsum = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.m1 = New System.Windows.Forms.Label()
        Me.m2 = New System.Windows.Forms.Label()
        Me.m4 = New System.Windows.Forms.Label()
        Me.m5 = New System.Windows.Forms.Label()
        Me.m6 = New System.Windows.Forms.Label()
        Me.m7 = New System.Windows.Forms.Label()
        Me.m8 = New System.Windows.Forms.Label()
        Me.m9 = New System.Windows.Forms.Label()
        Me.m10 = New System.Windows.Forms.Label()
        Me.m11 = New System.Windows.Forms.Label()
        Me.m12 = New System.Windows.Forms.Label()
        Me.shouru = New System.Windows.Forms.Label()
        Me.s2 = New System.Windows.Forms.Label()
        Me.s3 = New System.Windows.Forms.Label()
        Me.s4 = New System.Windows.Forms.Label()
        Me.s5 = New System.Windows.Forms.Label()
        Me.s6 = New System.Windows.Forms.Label()
        Me.s7 = New System.Windows.Forms.Label()
        Me.s8 = New System.Windows.Forms.Label()
        Me.s9 = New System.Windows.Forms.Label()
        Me.s10 = New System.Windows.Forms.Label()
        Me.s11 = New System.Windows.Forms.Label()
        Me.s12 = New System.Windows.Forms.Label()
        Me.zhichu = New System.Windows.Forms.Label()
        Me.z1 = New System.Windows.Forms.Label()
        Me.z2 = New System.Windows.Forms.Label()
        Me.z3 = New System.Windows.Forms.Label()
        Me.z5 = New System.Windows.Forms.Label()
        Me.z4 = New System.Windows.Forms.Label()
        Me.z6 = New System.Windows.Forms.Label()
        Me.z7 = New System.Windows.Forms.Label()
        Me.z8 = New System.Windows.Forms.Label()
        Me.z9 = New System.Windows.Forms.Label()
        Me.z10 = New System.Windows.Forms.Label()
        Me.z11 = New System.Windows.Forms.Label()
        Me.z12 = New System.Windows.Forms.Label()
        Me.j12 = New System.Windows.Forms.Label()
        Me.j11 = New System.Windows.Forms.Label()
        Me.j10 = New System.Windows.Forms.Label()
        Me.j9 = New System.Windows.Forms.Label()
        Me.j8 = New System.Windows.Forms.Label()
        Me.j7 = New System.Windows.Forms.Label()
        Me.j6 = New System.Windows.Forms.Label()
        Me.j5 = New System.Windows.Forms.Label()
        Me.j3 = New System.Windows.Forms.Label()
        Me.j2 = New System.Windows.Forms.Label()
        Me.jieyu = New System.Windows.Forms.Label()
        Me.j1 = New System.Windows.Forms.Label()
        Me.j4 = New System.Windows.Forms.Label()
        Me.s1 = New System.Windows.Forms.Label()
        Me.m3 = New System.Windows.Forms.Label()
        Me.tongdata = New System.Windows.Forms.DateTimePicker()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.tuexcel = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.rjall = New System.Windows.Forms.Button()
        Me.rjchaxun = New System.Windows.Forms.Button()
        Me.rjrq2 = New System.Windows.Forms.DateTimePicker()
        Me.rjrq1 = New System.Windows.Forms.DateTimePicker()
        Me.rjdgv = New System.Windows.Forms.DataGridView()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.tixing = New System.Windows.Forms.TabPage()
        Me.GroupBox3 = New System.Windows.Forms.GroupBox()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.tx_grid = New System.Windows.Forms.DataGridView()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.Label19 = New System.Windows.Forms.Label()
        Me.tx_enddate = New System.Windows.Forms.DateTimePicker()
        Me.tx_ce = New System.Windows.Forms.RichTextBox()
        Me.Label17 = New System.Windows.Forms.Label()
        Me.Label18 = New System.Windows.Forms.Label()
        Me.tx_dt = New System.Windows.Forms.DateTimePicker()
        Me.tx_date = New System.Windows.Forms.DateTimePicker()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.tx_title = New System.Windows.Forms.TextBox()
        Me.TabPage6 = New System.Windows.Forms.TabPage()
        Me.Label20 = New System.Windows.Forms.Label()
        Me.tongjitxt = New System.Windows.Forms.RichTextBox()
        Me.tongji = New System.Windows.Forms.Button()
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.GroupBox1.SuspendLayout()
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.szDGV, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        Me.GB2.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.gb1.SuspendLayout()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        CType(Me.rjdgv, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage4.SuspendLayout()
        Me.tixing.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        CType(Me.tx_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox2.SuspendLayout()
        Me.TabPage6.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TabControl1)
        Me.GroupBox1.Location = New System.Drawing.Point(4, 2)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(798, 542)
        Me.GroupBox1.TabIndex = 4
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "查询条件"
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.Controls.Add(Me.tixing)
        Me.TabControl1.Controls.Add(Me.TabPage6)
        Me.TabControl1.Cursor = System.Windows.Forms.Cursors.Default
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(6, 13)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(786, 523)
        Me.TabControl1.TabIndex = 0
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.sum)
        Me.TabPage1.Controls.Add(Me.tjxiangmu)
        Me.TabPage1.Controls.Add(Me.ComboBox1)
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.Button3)
        Me.TabPage1.Controls.Add(Me.Dt2)
        Me.TabPage1.Controls.Add(Me.Dt1)
        Me.TabPage1.Controls.Add(Me.szDGV)
        Me.TabPage1.Location = New System.Drawing.Point(4, 21)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(778, 498)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "日期查询"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'sum
        '
        Me.sum.AutoSize = True
        Me.sum.Location = New System.Drawing.Point(640, 12)
        Me.sum.Name = "sum"
        Me.sum.Size = New System.Drawing.Size(53, 12)
        Me.sum.TabIndex = 21
        Me.sum.Text = "查询合计"
        '
        'tjxiangmu
        '
        Me.tjxiangmu.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tjxiangmu.FormattingEnabled = True
        Me.tjxiangmu.Location = New System.Drawing.Point(310, 9)
        Me.tjxiangmu.Name = "tjxiangmu"
        Me.tjxiangmu.Size = New System.Drawing.Size(92, 20)
        Me.tjxiangmu.TabIndex = 20
        Me.tjxiangmu.Text = "请选择"
        '
        'ComboBox1
        '
        Me.ComboBox1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"请选择", "支出", "收入"})
        Me.ComboBox1.Location = New System.Drawing.Point(232, 9)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(72, 20)
        Me.ComboBox1.TabIndex = 19
        Me.ComboBox1.Text = "请选择"
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button2.Location = New System.Drawing.Point(543, 6)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(91, 23)
        Me.Button2.TabIndex = 18
        Me.Button2.Text = "导出EXCEL数据"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button1.Location = New System.Drawing.Point(462, 6)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 17
        Me.Button1.Text = "列出全部"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button3.Location = New System.Drawing.Point(411, 6)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(45, 23)
        Me.Button3.TabIndex = 16
        Me.Button3.Text = "查询"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'Dt2
        '
        Me.Dt2.Location = New System.Drawing.Point(119, 8)
        Me.Dt2.Name = "Dt2"
        Me.Dt2.Size = New System.Drawing.Size(107, 21)
        Me.Dt2.TabIndex = 15
        '
        'Dt1
        '
        Me.Dt1.Location = New System.Drawing.Point(6, 8)
        Me.Dt1.Name = "Dt1"
        Me.Dt1.Size = New System.Drawing.Size(107, 21)
        Me.Dt1.TabIndex = 14
        '
        'szDGV
        '
        Me.szDGV.AllowUserToAddRows = False
        Me.szDGV.AllowUserToDeleteRows = False
        DataGridViewCellStyle1.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.szDGV.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle1
        Me.szDGV.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.szDGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.szDGV.Location = New System.Drawing.Point(0, 34)
        Me.szDGV.Name = "szDGV"
        Me.szDGV.RowTemplate.Height = 23
        Me.szDGV.Size = New System.Drawing.Size(778, 464)
        Me.szDGV.TabIndex = 4
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.LinkLabel1)
        Me.TabPage2.Controls.Add(Me.Label2)
        Me.TabPage2.Controls.Add(Me.GB2)
        Me.TabPage2.Controls.Add(Me.gb1)
        Me.TabPage2.Controls.Add(Me.tongdata)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(778, 498)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "月份统计"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'LinkLabel1
        '
        Me.LinkLabel1.AutoSize = True
        Me.LinkLabel1.Location = New System.Drawing.Point(328, 472)
        Me.LinkLabel1.Name = "LinkLabel1"
        Me.LinkLabel1.Size = New System.Drawing.Size(125, 12)
        Me.LinkLabel1.TabIndex = 10
        Me.LinkLabel1.TabStop = True
        Me.LinkLabel1.Text = "小富婆理财软件官方站"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label2.Location = New System.Drawing.Point(689, 472)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(83, 14)
        Me.Label2.TabIndex = 9
        Me.Label2.Text = "单位：(元)"
        '
        'GB2
        '
        Me.GB2.Controls.Add(Me.qtongji)
        Me.GB2.Controls.Add(Me.TableLayoutPanel2)
        Me.GB2.Location = New System.Drawing.Point(1, 242)
        Me.GB2.Name = "GB2"
        Me.GB2.Size = New System.Drawing.Size(776, 213)
        Me.GB2.TabIndex = 8
        Me.GB2.TabStop = False
        Me.GB2.Text = "GroupBox2"
        '
        'qtongji
        '
        Me.qtongji.AutoSize = True
        Me.qtongji.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.qtongji.ForeColor = System.Drawing.Color.Black
        Me.qtongji.Location = New System.Drawing.Point(5, 189)
        Me.qtongji.Name = "qtongji"
        Me.qtongji.Size = New System.Drawing.Size(55, 14)
        Me.qtongji.TabIndex = 9
        Me.qtongji.Text = "Label2"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TableLayoutPanel2.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel2.ColumnCount = 16
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.yueq, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.y1, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label5, 2, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label6, 4, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label7, 5, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label8, 6, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label9, 7, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label10, 8, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label11, 9, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label12, 10, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label13, 11, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label14, 12, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label15, 3, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.Label16, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr2, 2, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr3, 3, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr4, 4, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr5, 5, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr6, 6, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr7, 7, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr8, 8, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr9, 9, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr10, 10, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr11, 11, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.sr12, 12, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.Label28, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc1, 1, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc2, 2, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc3, 3, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc5, 5, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc4, 4, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc6, 6, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc7, 7, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc8, 8, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc9, 9, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc10, 10, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc11, 11, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.zc12, 12, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.jy12, 12, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy11, 11, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy10, 10, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy9, 9, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy8, 8, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy7, 7, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy6, 6, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy5, 5, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy3, 3, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy2, 2, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.Label51, 0, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy1, 1, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.jy4, 4, 3)
        Me.TableLayoutPanel2.Controls.Add(Me.sr1, 1, 1)
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(3, 25)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 4
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(771, 156)
        Me.TableLayoutPanel2.TabIndex = 7
        '
        'yueq
        '
        Me.yueq.AutoSize = True
        Me.yueq.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.yueq.Location = New System.Drawing.Point(5, 2)
        Me.yueq.Name = "yueq"
        Me.yueq.Size = New System.Drawing.Size(31, 12)
        Me.yueq.TabIndex = 0
        Me.yueq.Text = "月份"
        '
        'y1
        '
        Me.y1.AutoSize = True
        Me.y1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.y1.Location = New System.Drawing.Point(57, 2)
        Me.y1.Name = "y1"
        Me.y1.Size = New System.Drawing.Size(31, 12)
        Me.y1.TabIndex = 1
        Me.y1.Text = "一月"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label5.Location = New System.Drawing.Point(117, 2)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(31, 12)
        Me.Label5.TabIndex = 2
        Me.Label5.Text = "二月"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label6.Location = New System.Drawing.Point(234, 2)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(31, 12)
        Me.Label6.TabIndex = 4
        Me.Label6.Text = "四月"
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label7.Location = New System.Drawing.Point(294, 2)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(31, 12)
        Me.Label7.TabIndex = 5
        Me.Label7.Text = "五月"
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label8.Location = New System.Drawing.Point(354, 2)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(31, 12)
        Me.Label8.TabIndex = 6
        Me.Label8.Text = "六月"
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label9.Location = New System.Drawing.Point(414, 2)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(31, 12)
        Me.Label9.TabIndex = 7
        Me.Label9.Text = "七月"
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label10.Location = New System.Drawing.Point(474, 2)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(31, 12)
        Me.Label10.TabIndex = 8
        Me.Label10.Text = "八月"
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label11.Location = New System.Drawing.Point(534, 2)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(31, 12)
        Me.Label11.TabIndex = 9
        Me.Label11.Text = "九月"
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(594, 2)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(31, 12)
        Me.Label12.TabIndex = 10
        Me.Label12.Text = "十月"
        '
        'Label13
        '
        Me.Label13.AutoSize = True
        Me.Label13.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label13.Location = New System.Drawing.Point(654, 2)
        Me.Label13.Name = "Label13"
        Me.Label13.Size = New System.Drawing.Size(44, 12)
        Me.Label13.TabIndex = 11
        Me.Label13.Text = "十一月"
        '
        'Label14
        '
        Me.Label14.AutoSize = True
        Me.Label14.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label14.Location = New System.Drawing.Point(714, 2)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(44, 12)
        Me.Label14.TabIndex = 12
        Me.Label14.Text = "十二月"
        '
        'Label15
        '
        Me.Label15.AutoSize = True
        Me.Label15.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label15.Location = New System.Drawing.Point(174, 2)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(31, 12)
        Me.Label15.TabIndex = 3
        Me.Label15.Text = "三月"
        '
        'Label16
        '
        Me.Label16.AutoSize = True
        Me.Label16.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label16.Location = New System.Drawing.Point(5, 42)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(31, 12)
        Me.Label16.TabIndex = 13
        Me.Label16.Text = "收入"
        '
        'sr2
        '
        Me.sr2.AutoSize = True
        Me.sr2.Location = New System.Drawing.Point(117, 42)
        Me.sr2.Name = "sr2"
        Me.sr2.Size = New System.Drawing.Size(17, 12)
        Me.sr2.TabIndex = 15
        Me.sr2.Text = "sr"
        '
        'sr3
        '
        Me.sr3.AutoSize = True
        Me.sr3.Location = New System.Drawing.Point(174, 42)
        Me.sr3.Name = "sr3"
        Me.sr3.Size = New System.Drawing.Size(23, 12)
        Me.sr3.TabIndex = 16
        Me.sr3.Text = "sr3"
        '
        'sr4
        '
        Me.sr4.AutoSize = True
        Me.sr4.Location = New System.Drawing.Point(234, 42)
        Me.sr4.Name = "sr4"
        Me.sr4.Size = New System.Drawing.Size(23, 12)
        Me.sr4.TabIndex = 17
        Me.sr4.Text = "sr4"
        '
        'sr5
        '
        Me.sr5.AutoSize = True
        Me.sr5.Location = New System.Drawing.Point(294, 42)
        Me.sr5.Name = "sr5"
        Me.sr5.Size = New System.Drawing.Size(23, 12)
        Me.sr5.TabIndex = 18
        Me.sr5.Text = "sr5"
        '
        'sr6
        '
        Me.sr6.AutoSize = True
        Me.sr6.Location = New System.Drawing.Point(354, 42)
        Me.sr6.Name = "sr6"
        Me.sr6.Size = New System.Drawing.Size(23, 12)
        Me.sr6.TabIndex = 19
        Me.sr6.Text = "sr6"
        '
        'sr7
        '
        Me.sr7.AutoSize = True
        Me.sr7.Location = New System.Drawing.Point(414, 42)
        Me.sr7.Name = "sr7"
        Me.sr7.Size = New System.Drawing.Size(23, 12)
        Me.sr7.TabIndex = 20
        Me.sr7.Text = "sr7"
        '
        'sr8
        '
        Me.sr8.AutoSize = True
        Me.sr8.Location = New System.Drawing.Point(474, 42)
        Me.sr8.Name = "sr8"
        Me.sr8.Size = New System.Drawing.Size(23, 12)
        Me.sr8.TabIndex = 21
        Me.sr8.Text = "sr8"
        '
        'sr9
        '
        Me.sr9.AutoSize = True
        Me.sr9.Location = New System.Drawing.Point(534, 42)
        Me.sr9.Name = "sr9"
        Me.sr9.Size = New System.Drawing.Size(23, 12)
        Me.sr9.TabIndex = 22
        Me.sr9.Text = "sr9"
        '
        'sr10
        '
        Me.sr10.AutoSize = True
        Me.sr10.Location = New System.Drawing.Point(594, 42)
        Me.sr10.Name = "sr10"
        Me.sr10.Size = New System.Drawing.Size(29, 12)
        Me.sr10.TabIndex = 23
        Me.sr10.Text = "sr10"
        '
        'sr11
        '
        Me.sr11.AutoSize = True
        Me.sr11.Location = New System.Drawing.Point(654, 42)
        Me.sr11.Name = "sr11"
        Me.sr11.Size = New System.Drawing.Size(29, 12)
        Me.sr11.TabIndex = 24
        Me.sr11.Text = "sr11"
        '
        'sr12
        '
        Me.sr12.AutoSize = True
        Me.sr12.Location = New System.Drawing.Point(714, 42)
        Me.sr12.Name = "sr12"
        Me.sr12.Size = New System.Drawing.Size(29, 12)
        Me.sr12.TabIndex = 25
        Me.sr12.Text = "sr12"
        '
        'Label28
        '
        Me.Label28.AutoSize = True
        Me.Label28.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label28.Location = New System.Drawing.Point(5, 82)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(31, 12)
        Me.Label28.TabIndex = 26
        Me.Label28.Text = "支出"
        '
        'zc1
        '
        Me.zc1.AutoSize = True
        Me.zc1.Location = New System.Drawing.Point(57, 82)
        Me.zc1.Name = "zc1"
        Me.zc1.Size = New System.Drawing.Size(23, 12)
        Me.zc1.TabIndex = 27
        Me.zc1.Text = "zc1"
        '
        'zc2
        '
        Me.zc2.AutoSize = True
        Me.zc2.Location = New System.Drawing.Point(117, 82)
        Me.zc2.Name = "zc2"
        Me.zc2.Size = New System.Drawing.Size(23, 12)
        Me.zc2.TabIndex = 28
        Me.zc2.Text = "zc2"
        '
        'zc3
        '
        Me.zc3.AutoSize = True
        Me.zc3.Location = New System.Drawing.Point(174, 82)
        Me.zc3.Name = "zc3"
        Me.zc3.Size = New System.Drawing.Size(23, 12)
        Me.zc3.TabIndex = 29
        Me.zc3.Text = "zc3"
        '
        'zc5
        '
        Me.zc5.AutoSize = True
        Me.zc5.Location = New System.Drawing.Point(294, 82)
        Me.zc5.Name = "zc5"
        Me.zc5.Size = New System.Drawing.Size(23, 12)
        Me.zc5.TabIndex = 30
        Me.zc5.Text = "zc5"
        '
        'zc4
        '
        Me.zc4.AutoSize = True
        Me.zc4.Location = New System.Drawing.Point(234, 82)
        Me.zc4.Name = "zc4"
        Me.zc4.Size = New System.Drawing.Size(23, 12)
        Me.zc4.TabIndex = 31
        Me.zc4.Text = "zc4"
        '
        'zc6
        '
        Me.zc6.AutoSize = True
        Me.zc6.Location = New System.Drawing.Point(354, 82)
        Me.zc6.Name = "zc6"
        Me.zc6.Size = New System.Drawing.Size(23, 12)
        Me.zc6.TabIndex = 32
        Me.zc6.Text = "zc6"
        '
        'zc7
        '
        Me.zc7.AutoSize = True
        Me.zc7.Location = New System.Drawing.Point(414, 82)
        Me.zc7.Name = "zc7"
        Me.zc7.Size = New System.Drawing.Size(23, 12)
        Me.zc7.TabIndex = 33
        Me.zc7.Text = "zc7"
        '
        'zc8
        '
        Me.zc8.AutoSize = True
        Me.zc8.Location = New System.Drawing.Point(474, 82)
        Me.zc8.Name = "zc8"
        Me.zc8.Size = New System.Drawing.Size(23, 12)
        Me.zc8.TabIndex = 34
        Me.zc8.Text = "zc8"
        '
        'zc9
        '
        Me.zc9.AutoSize = True
        Me.zc9.Location = New System.Drawing.Point(534, 82)
        Me.zc9.Name = "zc9"
        Me.zc9.Size = New System.Drawing.Size(23, 12)
        Me.zc9.TabIndex = 35
        Me.zc9.Text = "zc9"
        '
        'zc10
        '
        Me.zc10.AutoSize = True
        Me.zc10.Location = New System.Drawing.Point(594, 82)
        Me.zc10.Name = "zc10"
        Me.zc10.Size = New System.Drawing.Size(29, 12)
        Me.zc10.TabIndex = 36
        Me.zc10.Text = "zc10"
        '
        'zc11
        '
        Me.zc11.AutoSize = True
        Me.zc11.Location = New System.Drawing.Point(654, 82)
        Me.zc11.Name = "zc11"
        Me.zc11.Size = New System.Drawing.Size(29, 12)
        Me.zc11.TabIndex = 37
        Me.zc11.Text = "zc11"
        '
        'zc12
        '
        Me.zc12.AutoSize = True
        Me.zc12.Location = New System.Drawing.Point(714, 82)
        Me.zc12.Name = "zc12"
        Me.zc12.Size = New System.Drawing.Size(29, 12)
        Me.zc12.TabIndex = 38
        Me.zc12.Text = "zc12"
        '
        'jy12
        '
        Me.jy12.AutoSize = True
        Me.jy12.Location = New System.Drawing.Point(714, 122)
        Me.jy12.Name = "jy12"
        Me.jy12.Size = New System.Drawing.Size(29, 12)
        Me.jy12.TabIndex = 39
        Me.jy12.Text = "jy12"
        '
        'jy11
        '
        Me.jy11.AutoSize = True
        Me.jy11.Location = New System.Drawing.Point(654, 122)
        Me.jy11.Name = "jy11"
        Me.jy11.Size = New System.Drawing.Size(29, 12)
        Me.jy11.TabIndex = 40
        Me.jy11.Text = "jy11"
        '
        'jy10
        '
        Me.jy10.AutoSize = True
        Me.jy10.Location = New System.Drawing.Point(594, 122)
        Me.jy10.Name = "jy10"
        Me.jy10.Size = New System.Drawing.Size(29, 12)
        Me.jy10.TabIndex = 41
        Me.jy10.Text = "jy10"
        '
        'jy9
        '
        Me.jy9.AutoSize = True
        Me.jy9.Location = New System.Drawing.Point(534, 122)
        Me.jy9.Name = "jy9"
        Me.jy9.Size = New System.Drawing.Size(23, 12)
        Me.jy9.TabIndex = 42
        Me.jy9.Text = "jy9"
        '
        'jy8
        '
        Me.jy8.AutoSize = True
        Me.jy8.Location = New System.Drawing.Point(474, 122)
        Me.jy8.Name = "jy8"
        Me.jy8.Size = New System.Drawing.Size(23, 12)
        Me.jy8.TabIndex = 43
        Me.jy8.Text = "jy8"
        '
        'jy7
        '
        Me.jy7.AutoSize = True
        Me.jy7.Location = New System.Drawing.Point(414, 122)
        Me.jy7.Name = "jy7"
        Me.jy7.Size = New System.Drawing.Size(23, 12)
        Me.jy7.TabIndex = 44
        Me.jy7.Text = "jy7"
        '
        'jy6
        '
        Me.jy6.AutoSize = True
        Me.jy6.Location = New System.Drawing.Point(354, 122)
        Me.jy6.Name = "jy6"
        Me.jy6.Size = New System.Drawing.Size(23, 12)
        Me.jy6.TabIndex = 45
        Me.jy6.Text = "jy6"
        '
        'jy5
        '
        Me.jy5.AutoSize = True
        Me.jy5.Location = New System.Drawing.Point(294, 122)
        Me.jy5.Name = "jy5"
        Me.jy5.Size = New System.Drawing.Size(23, 12)
        Me.jy5.TabIndex = 46
        Me.jy5.Text = "jy5"
        '
        'jy3
        '
        Me.jy3.AutoSize = True
        Me.jy3.Location = New System.Drawing.Point(174, 122)
        Me.jy3.Name = "jy3"
        Me.jy3.Size = New System.Drawing.Size(23, 12)
        Me.jy3.TabIndex = 47
        Me.jy3.Text = "jy3"
        '
        'jy2
        '
        Me.jy2.AutoSize = True
        Me.jy2.Location = New System.Drawing.Point(117, 122)
        Me.jy2.Name = "jy2"
        Me.jy2.Size = New System.Drawing.Size(23, 12)
        Me.jy2.TabIndex = 48
        Me.jy2.Text = "jy2"
        '
        'Label51
        '
        Me.Label51.AutoSize = True
        Me.Label51.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label51.Location = New System.Drawing.Point(5, 122)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(31, 12)
        Me.Label51.TabIndex = 49
        Me.Label51.Text = "结余"
        '
        'jy1
        '
        Me.jy1.AutoSize = True
        Me.jy1.Location = New System.Drawing.Point(57, 122)
        Me.jy1.Name = "jy1"
        Me.jy1.Size = New System.Drawing.Size(23, 12)
        Me.jy1.TabIndex = 50
        Me.jy1.Text = "jy1"
        '
        'jy4
        '
        Me.jy4.AutoSize = True
        Me.jy4.Location = New System.Drawing.Point(234, 122)
        Me.jy4.Name = "jy4"
        Me.jy4.Size = New System.Drawing.Size(23, 12)
        Me.jy4.TabIndex = 51
        Me.jy4.Text = "jy4"
        '
        'sr1
        '
        Me.sr1.AutoEllipsis = True
        Me.sr1.AutoSize = True
        Me.sr1.Location = New System.Drawing.Point(57, 42)
        Me.sr1.Name = "sr1"
        Me.sr1.Size = New System.Drawing.Size(23, 12)
        Me.sr1.TabIndex = 14
        Me.sr1.Text = "sr1"
        '
        'gb1
        '
        Me.gb1.Controls.Add(Me.jinsum)
        Me.gb1.Controls.Add(Me.TableLayoutPanel1)
        Me.gb1.Location = New System.Drawing.Point(1, 15)
        Me.gb1.Name = "gb1"
        Me.gb1.Size = New System.Drawing.Size(775, 205)
        Me.gb1.TabIndex = 7
        Me.gb1.TabStop = False
        Me.gb1.Text = "GroupBox2"
        '
        'jinsum
        '
        Me.jinsum.AutoSize = True
        Me.jinsum.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.jinsum.ForeColor = System.Drawing.Color.Black
        Me.jinsum.Location = New System.Drawing.Point(5, 183)
        Me.jinsum.Name = "jinsum"
        Me.jinsum.Size = New System.Drawing.Size(55, 14)
        Me.jinsum.TabIndex = 8
        Me.jinsum.Text = "jinsum"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Center
        Me.TableLayoutPanel1.CellBorderStyle = System.Windows.Forms.TableLayoutPanelCellBorderStyle.Inset
        Me.TableLayoutPanel1.ColumnCount = 16
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 55.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 58.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 116.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m1, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m2, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m4, 4, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m5, 5, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m6, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m7, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m8, 8, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m9, 9, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m10, 10, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m11, 11, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.m12, 12, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.shouru, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s2, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s3, 3, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s4, 4, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s5, 5, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s6, 6, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s7, 7, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s8, 8, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s9, 9, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s10, 10, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s11, 11, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.s12, 12, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.zhichu, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z1, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z2, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z3, 3, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z5, 5, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z4, 4, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z6, 6, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z7, 7, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z8, 8, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z9, 9, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z10, 10, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z11, 11, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.z12, 12, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.j12, 12, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j11, 11, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j10, 10, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j9, 9, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j8, 8, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j7, 7, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j6, 6, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j5, 5, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j3, 3, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j2, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.jieyu, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j1, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.j4, 4, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.s1, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.m3, 3, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 19)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 38.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 32.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(769, 159)
        Me.TableLayoutPanel1.TabIndex = 6
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label1.Location = New System.Drawing.Point(5, 2)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(31, 12)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "月份"
        '
        'm1
        '
        Me.m1.AutoSize = True
        Me.m1.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m1.Location = New System.Drawing.Point(57, 2)
        Me.m1.Name = "m1"
        Me.m1.Size = New System.Drawing.Size(31, 12)
        Me.m1.TabIndex = 1
        Me.m1.Text = "一月"
        '
        'm2
        '
        Me.m2.AutoSize = True
        Me.m2.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m2.Location = New System.Drawing.Point(117, 2)
        Me.m2.Name = "m2"
        Me.m2.Size = New System.Drawing.Size(31, 12)
        Me.m2.TabIndex = 2
        Me.m2.Text = "二月"
        '
        'm4
        '
        Me.m4.AutoSize = True
        Me.m4.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m4.Location = New System.Drawing.Point(234, 2)
        Me.m4.Name = "m4"
        Me.m4.Size = New System.Drawing.Size(31, 12)
        Me.m4.TabIndex = 4
        Me.m4.Text = "四月"
        '
        'm5
        '
        Me.m5.AutoSize = True
        Me.m5.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m5.Location = New System.Drawing.Point(294, 2)
        Me.m5.Name = "m5"
        Me.m5.Size = New System.Drawing.Size(31, 12)
        Me.m5.TabIndex = 5
        Me.m5.Text = "五月"
        '
        'm6
        '
        Me.m6.AutoSize = True
        Me.m6.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m6.Location = New System.Drawing.Point(354, 2)
        Me.m6.Name = "m6"
        Me.m6.Size = New System.Drawing.Size(31, 12)
        Me.m6.TabIndex = 6
        Me.m6.Text = "六月"
        '
        'm7
        '
        Me.m7.AutoSize = True
        Me.m7.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m7.Location = New System.Drawing.Point(414, 2)
        Me.m7.Name = "m7"
        Me.m7.Size = New System.Drawing.Size(31, 12)
        Me.m7.TabIndex = 7
        Me.m7.Text = "七月"
        '
        'm8
        '
        Me.m8.AutoSize = True
        Me.m8.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m8.Location = New System.Drawing.Point(474, 2)
        Me.m8.Name = "m8"
        Me.m8.Size = New System.Drawing.Size(31, 12)
        Me.m8.TabIndex = 8
        Me.m8.Text = "八月"
        '
        'm9
        '
        Me.m9.AutoSize = True
        Me.m9.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m9.Location = New System.Drawing.Point(534, 2)
        Me.m9.Name = "m9"
        Me.m9.Size = New System.Drawing.Size(31, 12)
        Me.m9.TabIndex = 9
        Me.m9.Text = "九月"
        '
        'm10
        '
        Me.m10.AutoSize = True
        Me.m10.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m10.Location = New System.Drawing.Point(594, 2)
        Me.m10.Name = "m10"
        Me.m10.Size = New System.Drawing.Size(31, 12)
        Me.m10.TabIndex = 10
        Me.m10.Text = "十月"
        '
        'm11
        '
        Me.m11.AutoSize = True
        Me.m11.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m11.Location = New System.Drawing.Point(654, 2)
        Me.m11.Name = "m11"
        Me.m11.Size = New System.Drawing.Size(44, 12)
        Me.m11.TabIndex = 11
        Me.m11.Text = "十一月"
        '
        'm12
        '
        Me.m12.AutoSize = True
        Me.m12.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m12.Location = New System.Drawing.Point(714, 2)
        Me.m12.Name = "m12"
        Me.m12.Size = New System.Drawing.Size(44, 12)
        Me.m12.TabIndex = 12
        Me.m12.Text = "十二月"
        '
        'shouru
        '
        Me.shouru.AutoSize = True
        Me.shouru.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.shouru.Location = New System.Drawing.Point(5, 43)
        Me.shouru.Name = "shouru"
        Me.shouru.Size = New System.Drawing.Size(31, 12)
        Me.shouru.TabIndex = 13
        Me.shouru.Text = "收入"
        '
        's2
        '
        Me.s2.AutoSize = True
        Me.s2.Location = New System.Drawing.Point(117, 43)
        Me.s2.Name = "s2"
        Me.s2.Size = New System.Drawing.Size(17, 12)
        Me.s2.TabIndex = 15
        Me.s2.Text = "s2"
        '
        's3
        '
        Me.s3.AutoSize = True
        Me.s3.Location = New System.Drawing.Point(174, 43)
        Me.s3.Name = "s3"
        Me.s3.Size = New System.Drawing.Size(17, 12)
        Me.s3.TabIndex = 16
        Me.s3.Text = "s3"
        '
        's4
        '
        Me.s4.AutoSize = True
        Me.s4.Location = New System.Drawing.Point(234, 43)
        Me.s4.Name = "s4"
        Me.s4.Size = New System.Drawing.Size(17, 12)
        Me.s4.TabIndex = 17
        Me.s4.Text = "s4"
        '
        's5
        '
        Me.s5.AutoSize = True
        Me.s5.Location = New System.Drawing.Point(294, 43)
        Me.s5.Name = "s5"
        Me.s5.Size = New System.Drawing.Size(17, 12)
        Me.s5.TabIndex = 18
        Me.s5.Text = "s5"
        '
        's6
        '
        Me.s6.AutoSize = True
        Me.s6.Location = New System.Drawing.Point(354, 43)
        Me.s6.Name = "s6"
        Me.s6.Size = New System.Drawing.Size(17, 12)
        Me.s6.TabIndex = 19
        Me.s6.Text = "s6"
        '
        's7
        '
        Me.s7.AutoSize = True
        Me.s7.Location = New System.Drawing.Point(414, 43)
        Me.s7.Name = "s7"
        Me.s7.Size = New System.Drawing.Size(17, 12)
        Me.s7.TabIndex = 20
        Me.s7.Text = "s7"
        '
        's8
        '
        Me.s8.AutoSize = True
        Me.s8.Location = New System.Drawing.Point(474, 43)
        Me.s8.Name = "s8"
        Me.s8.Size = New System.Drawing.Size(17, 12)
        Me.s8.TabIndex = 21
        Me.s8.Text = "s8"
        '
        's9
        '
        Me.s9.AutoSize = True
        Me.s9.Location = New System.Drawing.Point(534, 43)
        Me.s9.Name = "s9"
        Me.s9.Size = New System.Drawing.Size(17, 12)
        Me.s9.TabIndex = 22
        Me.s9.Text = "s9"
        '
        's10
        '
        Me.s10.AutoSize = True
        Me.s10.Location = New System.Drawing.Point(594, 43)
        Me.s10.Name = "s10"
        Me.s10.Size = New System.Drawing.Size(23, 12)
        Me.s10.TabIndex = 23
        Me.s10.Text = "s10"
        '
        's11
        '
        Me.s11.AutoSize = True
        Me.s11.Location = New System.Drawing.Point(654, 43)
        Me.s11.Name = "s11"
        Me.s11.Size = New System.Drawing.Size(23, 12)
        Me.s11.TabIndex = 24
        Me.s11.Text = "s11"
        '
        's12
        '
        Me.s12.AutoSize = True
        Me.s12.Location = New System.Drawing.Point(714, 43)
        Me.s12.Name = "s12"
        Me.s12.Size = New System.Drawing.Size(23, 12)
        Me.s12.TabIndex = 25
        Me.s12.Text = "s12"
        '
        'zhichu
        '
        Me.zhichu.AutoSize = True
        Me.zhichu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.zhichu.Location = New System.Drawing.Point(5, 84)
        Me.zhichu.Name = "zhichu"
        Me.zhichu.Size = New System.Drawing.Size(31, 12)
        Me.zhichu.TabIndex = 26
        Me.zhichu.Text = "支出"
        '
        'z1
        '
        Me.z1.AutoSize = True
        Me.z1.Location = New System.Drawing.Point(57, 84)
        Me.z1.Name = "z1"
        Me.z1.Size = New System.Drawing.Size(17, 12)
        Me.z1.TabIndex = 27
        Me.z1.Text = "z1"
        '
        'z2
        '
        Me.z2.AutoSize = True
        Me.z2.Location = New System.Drawing.Point(117, 84)
        Me.z2.Name = "z2"
        Me.z2.Size = New System.Drawing.Size(17, 12)
        Me.z2.TabIndex = 28
        Me.z2.Text = "z2"
        '
        'z3
        '
        Me.z3.AutoSize = True
        Me.z3.Location = New System.Drawing.Point(174, 84)
        Me.z3.Name = "z3"
        Me.z3.Size = New System.Drawing.Size(17, 12)
        Me.z3.TabIndex = 29
        Me.z3.Text = "z3"
        '
        'z5
        '
        Me.z5.AutoSize = True
        Me.z5.Location = New System.Drawing.Point(294, 84)
        Me.z5.Name = "z5"
        Me.z5.Size = New System.Drawing.Size(17, 12)
        Me.z5.TabIndex = 30
        Me.z5.Text = "z5"
        '
        'z4
        '
        Me.z4.AutoSize = True
        Me.z4.Location = New System.Drawing.Point(234, 84)
        Me.z4.Name = "z4"
        Me.z4.Size = New System.Drawing.Size(17, 12)
        Me.z4.TabIndex = 31
        Me.z4.Text = "z4"
        '
        'z6
        '
        Me.z6.AutoSize = True
        Me.z6.Location = New System.Drawing.Point(354, 84)
        Me.z6.Name = "z6"
        Me.z6.Size = New System.Drawing.Size(17, 12)
        Me.z6.TabIndex = 32
        Me.z6.Text = "z6"
        '
        'z7
        '
        Me.z7.AutoSize = True
        Me.z7.Location = New System.Drawing.Point(414, 84)
        Me.z7.Name = "z7"
        Me.z7.Size = New System.Drawing.Size(17, 12)
        Me.z7.TabIndex = 33
        Me.z7.Text = "z7"
        '
        'z8
        '
        Me.z8.AutoSize = True
        Me.z8.Location = New System.Drawing.Point(474, 84)
        Me.z8.Name = "z8"
        Me.z8.Size = New System.Drawing.Size(17, 12)
        Me.z8.TabIndex = 34
        Me.z8.Text = "z8"
        '
        'z9
        '
        Me.z9.AutoSize = True
        Me.z9.Location = New System.Drawing.Point(534, 84)
        Me.z9.Name = "z9"
        Me.z9.Size = New System.Drawing.Size(17, 12)
        Me.z9.TabIndex = 35
        Me.z9.Text = "z9"
        '
        'z10
        '
        Me.z10.AutoSize = True
        Me.z10.Location = New System.Drawing.Point(594, 84)
        Me.z10.Name = "z10"
        Me.z10.Size = New System.Drawing.Size(23, 12)
        Me.z10.TabIndex = 36
        Me.z10.Text = "z10"
        '
        'z11
        '
        Me.z11.AutoSize = True
        Me.z11.Location = New System.Drawing.Point(654, 84)
        Me.z11.Name = "z11"
        Me.z11.Size = New System.Drawing.Size(23, 12)
        Me.z11.TabIndex = 37
        Me.z11.Text = "z11"
        '
        'z12
        '
        Me.z12.AutoSize = True
        Me.z12.Location = New System.Drawing.Point(714, 84)
        Me.z12.Name = "z12"
        Me.z12.Size = New System.Drawing.Size(23, 12)
        Me.z12.TabIndex = 38
        Me.z12.Text = "z12"
        '
        'j12
        '
        Me.j12.AutoSize = True
        Me.j12.Location = New System.Drawing.Point(714, 124)
        Me.j12.Name = "j12"
        Me.j12.Size = New System.Drawing.Size(23, 12)
        Me.j12.TabIndex = 39
        Me.j12.Text = "j12"
        '
        'j11
        '
        Me.j11.AutoSize = True
        Me.j11.Location = New System.Drawing.Point(654, 124)
        Me.j11.Name = "j11"
        Me.j11.Size = New System.Drawing.Size(23, 12)
        Me.j11.TabIndex = 40
        Me.j11.Text = "j11"
        '
        'j10
        '
        Me.j10.AutoSize = True
        Me.j10.Location = New System.Drawing.Point(594, 124)
        Me.j10.Name = "j10"
        Me.j10.Size = New System.Drawing.Size(23, 12)
        Me.j10.TabIndex = 41
        Me.j10.Text = "j10"
        '
        'j9
        '
        Me.j9.AutoSize = True
        Me.j9.Location = New System.Drawing.Point(534, 124)
        Me.j9.Name = "j9"
        Me.j9.Size = New System.Drawing.Size(17, 12)
        Me.j9.TabIndex = 42
        Me.j9.Text = "j9"
        '
        'j8
        '
        Me.j8.AutoSize = True
        Me.j8.Location = New System.Drawing.Point(474, 124)
        Me.j8.Name = "j8"
        Me.j8.Size = New System.Drawing.Size(17, 12)
        Me.j8.TabIndex = 43
        Me.j8.Text = "j8"
        '
        'j7
        '
        Me.j7.AutoSize = True
        Me.j7.Location = New System.Drawing.Point(414, 124)
        Me.j7.Name = "j7"
        Me.j7.Size = New System.Drawing.Size(17, 12)
        Me.j7.TabIndex = 44
        Me.j7.Text = "j7"
        '
        'j6
        '
        Me.j6.AutoSize = True
        Me.j6.Location = New System.Drawing.Point(354, 124)
        Me.j6.Name = "j6"
        Me.j6.Size = New System.Drawing.Size(17, 12)
        Me.j6.TabIndex = 45
        Me.j6.Text = "j6"
        '
        'j5
        '
        Me.j5.AutoSize = True
        Me.j5.Location = New System.Drawing.Point(294, 124)
        Me.j5.Name = "j5"
        Me.j5.Size = New System.Drawing.Size(17, 12)
        Me.j5.TabIndex = 46
        Me.j5.Text = "j5"
        '
        'j3
        '
        Me.j3.AutoSize = True
        Me.j3.Location = New System.Drawing.Point(174, 124)
        Me.j3.Name = "j3"
        Me.j3.Size = New System.Drawing.Size(17, 12)
        Me.j3.TabIndex = 47
        Me.j3.Text = "j3"
        '
        'j2
        '
        Me.j2.AutoSize = True
        Me.j2.Location = New System.Drawing.Point(117, 124)
        Me.j2.Name = "j2"
        Me.j2.Size = New System.Drawing.Size(17, 12)
        Me.j2.TabIndex = 48
        Me.j2.Text = "j2"
        '
        'jieyu
        '
        Me.jieyu.AutoSize = True
        Me.jieyu.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.jieyu.Location = New System.Drawing.Point(5, 124)
        Me.jieyu.Name = "jieyu"
        Me.jieyu.Size = New System.Drawing.Size(31, 12)
        Me.jieyu.TabIndex = 49
        Me.jieyu.Text = "结余"
        '
        'j1
        '
        Me.j1.AutoSize = True
        Me.j1.Location = New System.Drawing.Point(57, 124)
        Me.j1.Name = "j1"
        Me.j1.Size = New System.Drawing.Size(17, 12)
        Me.j1.TabIndex = 50
        Me.j1.Text = "j1"
        '
        'j4
        '
        Me.j4.AutoSize = True
        Me.j4.Location = New System.Drawing.Point(234, 124)
        Me.j4.Name = "j4"
        Me.j4.Size = New System.Drawing.Size(17, 12)
        Me.j4.TabIndex = 51
        Me.j4.Text = "j4"
        '
        's1
        '
        Me.s1.AutoEllipsis = True
        Me.s1.AutoSize = True
        Me.s1.Location = New System.Drawing.Point(57, 43)
        Me.s1.Name = "s1"
        Me.s1.Size = New System.Drawing.Size(17, 12)
        Me.s1.TabIndex = 14
        Me.s1.Text = "s1"
        '
        'm3
        '
        Me.m3.AutoSize = True
        Me.m3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.m3.Location = New System.Drawing.Point(174, 2)
        Me.m3.Name = "m3"
        Me.m3.Size = New System.Drawing.Size(31, 12)
        Me.m3.TabIndex = 3
        Me.m3.Text = "三月"
        '
        'tongdata
        '
        Me.tongdata.Location = New System.Drawing.Point(270, 7)
        Me.tongdata.Name = "tongdata"
        Me.tongdata.Size = New System.Drawing.Size(107, 21)
        Me.tongdata.TabIndex = 1
        Me.tongdata.Visible = False
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.WebBrowser2)
        Me.TabPage3.Controls.Add(Me.tuexcel)
        Me.TabPage3.Controls.Add(Me.Label3)
        Me.TabPage3.Controls.Add(Me.rjall)
        Me.TabPage3.Controls.Add(Me.rjchaxun)
        Me.TabPage3.Controls.Add(Me.rjrq2)
        Me.TabPage3.Controls.Add(Me.rjrq1)
        Me.TabPage3.Controls.Add(Me.rjdgv)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(778, 498)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "日记本"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Location = New System.Drawing.Point(544, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.ScrollBarsEnabled = False
        Me.WebBrowser2.Size = New System.Drawing.Size(234, 61)
        Me.WebBrowser2.TabIndex = 74
        Me.WebBrowser2.Url = New System.Uri("http://www.homeledger.example/ad/logo1.html", System.UriKind.Absolute)
        Me.WebBrowser2.WebBrowserShortcutsEnabled = False
        '
        'tuexcel
        '
        Me.tuexcel.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tuexcel.Location = New System.Drawing.Point(88, 37)
        Me.tuexcel.Name = "tuexcel"
        Me.tuexcel.Size = New System.Drawing.Size(97, 23)
        Me.tuexcel.TabIndex = 24
        Me.tuexcel.Text = "导出EXCEL数据"
        Me.tuexcel.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(208, 43)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(185, 12)
        Me.Label3.TabIndex = 23
        Me.Label3.Text = "双击""日记正文""可查看详细日记。"
        '
        'rjall
        '
        Me.rjall.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rjall.Location = New System.Drawing.Point(7, 37)
        Me.rjall.Name = "rjall"
        Me.rjall.Size = New System.Drawing.Size(75, 23)
        Me.rjall.TabIndex = 22
        Me.rjall.Text = "列出全部"
        Me.rjall.UseVisualStyleBackColor = True
        '
        'rjchaxun
        '
        Me.rjchaxun.Cursor = System.Windows.Forms.Cursors.Hand
        Me.rjchaxun.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.rjchaxun.Location = New System.Drawing.Point(238, 7)
        Me.rjchaxun.Name = "rjchaxun"
        Me.rjchaxun.Size = New System.Drawing.Size(45, 23)
        Me.rjchaxun.TabIndex = 21
        Me.rjchaxun.Text = "查询"
        Me.rjchaxun.UseVisualStyleBackColor = True
        '
        'rjrq2
        '
        Me.rjrq2.Location = New System.Drawing.Point(120, 9)
        Me.rjrq2.Name = "rjrq2"
        Me.rjrq2.Size = New System.Drawing.Size(107, 21)
        Me.rjrq2.TabIndex = 20
        '
        'rjrq1
        '
        Me.rjrq1.Location = New System.Drawing.Point(7, 9)
        Me.rjrq1.Name = "rjrq1"
        Me.rjrq1.Size = New System.Drawing.Size(107, 21)
        Me.rjrq1.TabIndex = 19
        '
        'rjdgv
        '
        Me.rjdgv.AllowUserToAddRows = False
        Me.rjdgv.AllowUserToDeleteRows = False
        DataGridViewCellStyle2.BackColor = System.Drawing.Color.FromArgb(CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer), CType(CType(224, Byte), Integer))
        Me.rjdgv.AlternatingRowsDefaultCellStyle = DataGridViewCellStyle2
        Me.rjdgv.BorderStyle = System.Windows.Forms.BorderStyle.Fixed3D
        Me.rjdgv.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.rjdgv.Location = New System.Drawing.Point(-2, 66)
        Me.rjdgv.Name = "rjdgv"
        Me.rjdgv.RowTemplate.Height = 23
        Me.rjdgv.Size = New System.Drawing.Size(780, 433)
        Me.rjdgv.TabIndex = 18
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.WebBrowser1)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(778, 498)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "软件游戏下载"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser1.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.Size = New System.Drawing.Size(778, 498)
        Me.WebBrowser1.TabIndex = 0
        Me.WebBrowser1.Url = New System.Uri("http://www.homeledger.example/ad/soft.html", System.UriKind.Absolute)
        '
        'tixing
        '
        Me.tixing.Controls.Add(Me.GroupBox3)
        Me.tixing.Controls.Add(Me.WebBrowser3)
        Me.tixing.Controls.Add(Me.GroupBox2)
        Me.tixing.Location = New System.Drawing.Point(4, 21)
        Me.tixing.Name = "tixing"
        Me.tixing.Size = New System.Drawing.Size(778, 498)
        Me.tixing.TabIndex = 4
        Me.tixing.Text = "提醒设置"
        Me.tixing.UseVisualStyleBackColor = True
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.Button7)
        Me.GroupBox3.Controls.Add(Me.Button5)
        Me.GroupBox3.Controls.Add(Me.tx_grid)
        Me.GroupBox3.Location = New System.Drawing.Point(0, 238)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Size = New System.Drawing.Size(775, 260)
        Me.GroupBox3.TabIndex = 81
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "提醒列表"
        '
        'Button7
        '
        Me.Button7.Location = New System.Drawing.Point(682, 150)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 3
        Me.Button7.Text = "删除提醒"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(682, 102)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 1
        Me.Button5.Text = "列出提醒"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'tx_grid
        '
        Me.tx_grid.AllowUserToAddRows = False
        Me.tx_grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tx_grid.Location = New System.Drawing.Point(11, 19)
        Me.tx_grid.Name = "tx_grid"
        Me.tx_grid.RowTemplate.Height = 23
        Me.tx_grid.Size = New System.Drawing.Size(653, 231)
        Me.tx_grid.TabIndex = 0
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Location = New System.Drawing.Point(557, 16)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScrollBarsEnabled = False
        Me.WebBrowser3.Size = New System.Drawing.Size(200, 200)
        Me.WebBrowser3.TabIndex = 44
        Me.WebBrowser3.TabStop = False
        Me.WebBrowser3.Url = New System.Uri("http://www.homeledger.example/ad/tx_200.html", System.UriKind.Absolute)
        Me.WebBrowser3.WebBrowserShortcutsEnabled = False
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.Label19)
        Me.GroupBox2.Controls.Add(Me.tx_enddate)
        Me.GroupBox2.Controls.Add(Me.tx_ce)
        Me.GroupBox2.Controls.Add(Me.Label17)
        Me.GroupBox2.Controls.Add(Me.Label18)
        Me.GroupBox2.Controls.Add(Me.tx_dt)
        Me.GroupBox2.Controls.Add(Me.tx_date)
        Me.GroupBox2.Controls.Add(Me.Button4)
        Me.GroupBox2.Controls.Add(Me.Label4)
        Me.GroupBox2.Controls.Add(Me.tx_title)
        Me.GroupBox2.Location = New System.Drawing.Point(3, 3)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(532, 229)
        Me.GroupBox2.TabIndex = 80
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "提醒设置"
        '
        'Label19
        '
        Me.Label19.AutoSize = True
        Me.Label19.Location = New System.Drawing.Point(186, 17)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(65, 12)
        Me.Label19.TabIndex = 81
        Me.Label19.Text = "结束日期："
        '
        'tx_enddate
        '
        Me.tx_enddate.Location = New System.Drawing.Point(257, 13)
        Me.tx_enddate.Name = "tx_enddate"
        Me.tx_enddate.Size = New System.Drawing.Size(109, 21)
        Me.tx_enddate.TabIndex = 80
        '
        'tx_ce
        '
        Me.tx_ce.Location = New System.Drawing.Point(47, 64)
        Me.tx_ce.Name = "tx_ce"
        Me.tx_ce.Size = New System.Drawing.Size(479, 128)
        Me.tx_ce.TabIndex = 3
        Me.tx_ce.Text = "全民理财，振兴中华！"
        '
        'Label17
        '
        Me.Label17.AutoSize = True
        Me.Label17.Location = New System.Drawing.Point(6, 40)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(41, 12)
        Me.Label17.TabIndex = 77
        Me.Label17.Text = "标题："
        '
        'Label18
        '
        Me.Label18.AutoSize = True
        Me.Label18.Location = New System.Drawing.Point(6, 99)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(41, 12)
        Me.Label18.TabIndex = 78
        Me.Label18.Text = "内容："
        '
        'tx_dt
        '
        Me.tx_dt.Location = New System.Drawing.Point(8, 159)
        Me.tx_dt.Name = "tx_dt"
        Me.tx_dt.Size = New System.Drawing.Size(99, 21)
        Me.tx_dt.TabIndex = 79
        Me.tx_dt.Visible = False
        '
        'tx_date
        '
        Me.tx_date.Location = New System.Drawing.Point(73, 13)
        Me.tx_date.Name = "tx_date"
        Me.tx_date.Size = New System.Drawing.Size(107, 21)
        Me.tx_date.TabIndex = 1
        '
        'Button4
        '
        Me.Button4.Location = New System.Drawing.Point(230, 198)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(75, 23)
        Me.Button4.TabIndex = 4
        Me.Button4.Text = "保存提醒"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(6, 18)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 1
        Me.Label4.Text = "开始日期："
        '
        'tx_title
        '
        Me.tx_title.Location = New System.Drawing.Point(47, 37)
        Me.tx_title.Name = "tx_title"
        Me.tx_title.Size = New System.Drawing.Size(479, 21)
        Me.tx_title.TabIndex = 2
        '
        'TabPage6
        '
        Me.TabPage6.Controls.Add(Me.Label20)
        Me.TabPage6.Controls.Add(Me.tongjitxt)
        Me.TabPage6.Controls.Add(Me.tongji)
        Me.TabPage6.Location = New System.Drawing.Point(4, 21)
        Me.TabPage6.Name = "TabPage6"
        Me.TabPage6.Size = New System.Drawing.Size(778, 498)
        Me.TabPage6.TabIndex = 5
        Me.TabPage6.Text = "在线统计"
        Me.TabPage6.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.AutoSize = True
        Me.Label20.Location = New System.Drawing.Point(144, 16)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(0, 12)
        Me.Label20.TabIndex = 3
        '
        'tongjitxt
        '
        Me.tongjitxt.Location = New System.Drawing.Point(3, 40)
        Me.tongjitxt.Name = "tongjitxt"
        Me.tongjitxt.Size = New System.Drawing.Size(241, 455)
        Me.tongjitxt.TabIndex = 2
        Me.tongjitxt.Text = ""
        '
        'tongji
        '
        Me.tongji.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.tongji.Location = New System.Drawing.Point(3, 11)
        Me.tongji.Name = "tongji"
        Me.tongji.Size = New System.Drawing.Size(122, 23)
        Me.tongji.TabIndex = 0
        Me.tongji.Text = "刷新统计信息"
        Me.tongji.UseVisualStyleBackColor = True
        '
        'Timer1
        '
        '
        'baobiao
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(804, 547)
        Me.Controls.Add(Me.GroupBox1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.Name = "baobiao"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "报表统计-小富婆家庭理财软件"
        Me.GroupBox1.ResumeLayout(False)
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.szDGV, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        Me.GB2.ResumeLayout(False)
        Me.GB2.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.gb1.ResumeLayout(False)
        Me.gb1.PerformLayout()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.rjdgv, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage4.ResumeLayout(False)
        Me.tixing.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        CType(Me.tx_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox2.PerformLayout()
        Me.TabPage6.ResumeLayout(False)
        Me.TabPage6.PerformLayout()
        Me.ResumeLayout(False)

    End Sub
End Class
