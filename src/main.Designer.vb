<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class main
    Inherits System.Windows.Forms.Form

    'Form 重写 Dispose，以清理组件列表。
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        If disposing AndAlso components IsNot Nothing Then
            components.Dispose()
        End If
        MyBase.Dispose(disposing)
    End Sub

    'Windows 窗体设计器所必需的
    Private components As System.ComponentModel.IContainer

    '注意: 以下过程是 Windows 窗体设计器所必需的
    '可以使用 Windows 窗体设计器修改它。  
    '不要使用代码编辑器修改它。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(main))
        Me.PB1 = New System.Windows.Forms.PictureBox()
        Me.namebox = New System.Windows.Forms.Label()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.Button2 = New System.Windows.Forms.Button()
        Me.Button3 = New System.Windows.Forms.Button()
        Me.TabControl1 = New System.Windows.Forms.TabControl()
        Me.tab = New System.Windows.Forms.TabPage()
        Me.GroupBox2 = New System.Windows.Forms.GroupBox()
        Me.tx_grid = New System.Windows.Forms.DataGridView()
        Me.WebBrowser3 = New System.Windows.Forms.WebBrowser()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.GroupBox1 = New System.Windows.Forms.GroupBox()
        Me.TextBox2 = New System.Windows.Forms.TextBox()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.ComboBox1 = New System.Windows.Forms.ComboBox()
        Me.Button9 = New System.Windows.Forms.Button()
        Me.RadioButton2 = New System.Windows.Forms.RadioButton()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.RadioButton1 = New System.Windows.Forms.RadioButton()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DateTimePicker1 = New System.Windows.Forms.DateTimePicker()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.Label11 = New System.Windows.Forms.Label()
        Me.TabPage3 = New System.Windows.Forms.TabPage()
        Me.RadioButton4 = New System.Windows.Forms.RadioButton()
        Me.RadioButton3 = New System.Windows.Forms.RadioButton()
        Me.Button4 = New System.Windows.Forms.Button()
        Me.TextBox3 = New System.Windows.Forms.TextBox()
        Me.dtpk2 = New System.Windows.Forms.DateTimePicker()
        Me.saverj = New System.Windows.Forms.Button()
        Me.rtb = New System.Windows.Forms.RichTextBox()
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.WebBrowser4 = New System.Windows.Forms.WebBrowser()
        Me.TabPage4 = New System.Windows.Forms.TabPage()
        Me.WebBrowser2 = New System.Windows.Forms.WebBrowser()
        Me.Button5 = New System.Windows.Forms.Button()
        Me.Button6 = New System.Windows.Forms.Button()
        Me.Button7 = New System.Windows.Forms.Button()
        Me.Button8 = New System.Windows.Forms.Button()
        Me.xinqing1 = New System.Windows.Forms.Label()
        Me.biaozhi = New System.Windows.Forms.NotifyIcon(Me.components)
        Me.ContextMenuStrip1 = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.退出小富婆ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.添加收支ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.项目设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.报表统计ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.系统设置ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.小富婆理财ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.主界面ToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.Timer1 = New System.Windows.Forms.Timer(Me.components)
        Me.Label12 = New System.Windows.Forms.Label()
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser()
        Me.Button10 = New System.Windows.Forms.Button()
        Me.Button11 = New System.Windows.Forms.Button()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControl1.SuspendLayout()
        Me.tab.SuspendLayout()
        Me.GroupBox2.SuspendLayout()
        CType(Me.tx_grid, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.GroupBox1.SuspendLayout()
        Me.TabPage3.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        Me.TabPage4.SuspendLayout()
        Me.ContextMenuStrip1.SuspendLayout()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'PB1
        '
        Me.PB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB1.ErrorImage = CType(resources.GetObject("PB1.ErrorImage"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(12, 8)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(55, 52)
        Me.PB1.TabIndex = 0
        Me.PB1.TabStop = False
        '
        'namebox
        '
        Me.namebox.AutoSize = True
        Me.namebox.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.namebox.Location = New System.Drawing.Point(128, 9)
        Me.namebox.Name = "namebox"
        Me.namebox.Size = New System.Drawing.Size(52, 14)
        Me.namebox.TabIndex = 1
        Me.namebox.Text = "昵称："
        '
        'Button1
        '
        Me.Button1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button1.Location = New System.Drawing.Point(4, 65)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 2
        Me.Button1.Text = "收支管理"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button2.Location = New System.Drawing.Point(85, 65)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 3
        Me.Button2.Text = "项目设置"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button3
        '
        Me.Button3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button3.Location = New System.Drawing.Point(166, 65)
        Me.Button3.Name = "Button3"
        Me.Button3.Size = New System.Drawing.Size(75, 23)
        Me.Button3.TabIndex = 4
        Me.Button3.Text = "报表统计"
        Me.Button3.UseVisualStyleBackColor = True
        '
        'TabControl1
        '
        Me.TabControl1.Controls.Add(Me.tab)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage4)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(3, 95)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(242, 415)
        Me.TabControl1.TabIndex = 5
        '
        'tab
        '
        Me.tab.Controls.Add(Me.GroupBox2)
        Me.tab.Controls.Add(Me.WebBrowser3)
        Me.tab.Controls.Add(Me.Label4)
        Me.tab.Controls.Add(Me.Label5)
        Me.tab.Controls.Add(Me.Label6)
        Me.tab.Controls.Add(Me.Label7)
        Me.tab.Controls.Add(Me.GroupBox1)
        Me.tab.Cursor = System.Windows.Forms.Cursors.Default
        Me.tab.Location = New System.Drawing.Point(4, 21)
        Me.tab.Name = "tab"
        Me.tab.Padding = New System.Windows.Forms.Padding(3)
        Me.tab.Size = New System.Drawing.Size(234, 390)
        Me.tab.TabIndex = 0
        Me.tab.Text = "首 页"
        Me.tab.UseVisualStyleBackColor = True
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.tx_grid)
        Me.GroupBox2.Location = New System.Drawing.Point(2, 216)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Size = New System.Drawing.Size(229, 140)
        Me.GroupBox2.TabIndex = 31
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "理财提醒"
        '
        'tx_grid
        '
        Me.tx_grid.AllowUserToAddRows = False
        Me.tx_grid.AllowUserToDeleteRows = False
        Me.tx_grid.AllowUserToResizeColumns = False
        Me.tx_grid.AllowUserToResizeRows = False
        Me.tx_grid.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.tx_grid.ColumnHeadersVisible = False
        Me.tx_grid.Location = New System.Drawing.Point(3, 15)
        Me.tx_grid.MultiSelect = False
        Me.tx_grid.Name = "tx_grid"
        Me.tx_grid.RowHeadersVisible = False
        Me.tx_grid.RowTemplate.Height = 23
        Me.tx_grid.Size = New System.Drawing.Size(223, 119)
        Me.tx_grid.TabIndex = 1
        '
        'WebBrowser3
        '
        Me.WebBrowser3.Anchor = System.Windows.Forms.AnchorStyles.Right
        Me.WebBrowser3.Location = New System.Drawing.Point(2, 362)
        Me.WebBrowser3.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser3.Name = "WebBrowser3"
        Me.WebBrowser3.ScrollBarsEnabled = False
        Me.WebBrowser3.Size = New System.Drawing.Size(229, 22)
        Me.WebBrowser3.TabIndex = 27
        Me.WebBrowser3.Url = New System.Uri("http://www.homefinance.example/ad/baidu.html", System.UriKind.Absolute)
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(-69, 215)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(53, 12)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "说  明："
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(-69, 184)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(41, 12)
        Me.Label5.TabIndex = 14
        Me.Label5.Text = "金额："
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(-69, 154)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(41, 12)
        Me.Label6.TabIndex = 13
        Me.Label6.Text = "项目："
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(-69, 120)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(53, 12)
        Me.Label7.TabIndex = 12
        Me.Label7.Text = "日　期："
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.TextBox2)
        Me.GroupBox1.Controls.Add(Me.TextBox1)
        Me.GroupBox1.Controls.Add(Me.ComboBox1)
        Me.GroupBox1.Controls.Add(Me.Button9)
        Me.GroupBox1.Controls.Add(Me.RadioButton2)
        Me.GroupBox1.Controls.Add(Me.Label8)
        Me.GroupBox1.Controls.Add(Me.RadioButton1)
        Me.GroupBox1.Controls.Add(Me.Label9)
        Me.GroupBox1.Controls.Add(Me.DateTimePicker1)
        Me.GroupBox1.Controls.Add(Me.Label10)
        Me.GroupBox1.Controls.Add(Me.Label11)
        Me.GroupBox1.Location = New System.Drawing.Point(2, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Size = New System.Drawing.Size(229, 203)
        Me.GroupBox1.TabIndex = 30
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "添加收支"
        '
        'TextBox2
        '
        Me.TextBox2.Location = New System.Drawing.Point(56, 116)
        Me.TextBox2.Multiline = True
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox2.Size = New System.Drawing.Size(167, 52)
        Me.TextBox2.TabIndex = 19
        '
        'TextBox1
        '
        Me.TextBox1.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox1.Location = New System.Drawing.Point(56, 91)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(80, 21)
        Me.TextBox1.TabIndex = 18
        Me.TextBox1.Text = "0.00"
        Me.TextBox1.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Location = New System.Drawing.Point(56, 67)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(159, 20)
        Me.ComboBox1.TabIndex = 17
        '
        'Button9
        '
        Me.Button9.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button9.Location = New System.Drawing.Point(73, 174)
        Me.Button9.Name = "Button9"
        Me.Button9.Size = New System.Drawing.Size(75, 23)
        Me.Button9.TabIndex = 20
        Me.Button9.Text = "保存"
        Me.Button9.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(130, 19)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton2.TabIndex = 21
        Me.RadioButton2.Text = "收 入"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(5, 134)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(53, 12)
        Me.Label8.TabIndex = 26
        Me.Label8.Text = "说  明："
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(56, 19)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton1.TabIndex = 22
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "支 出"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'Label9
        '
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(5, 95)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(53, 12)
        Me.Label9.TabIndex = 25
        Me.Label9.Text = "金  额："
        '
        'DateTimePicker1
        '
        Me.DateTimePicker1.Checked = False
        Me.DateTimePicker1.Location = New System.Drawing.Point(56, 42)
        Me.DateTimePicker1.Name = "DateTimePicker1"
        Me.DateTimePicker1.Size = New System.Drawing.Size(159, 21)
        Me.DateTimePicker1.TabIndex = 16
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(6, 71)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(53, 12)
        Me.Label10.TabIndex = 24
        Me.Label10.Text = "项  目："
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(6, 46)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(53, 12)
        Me.Label11.TabIndex = 23
        Me.Label11.Text = "日　期："
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.RadioButton4)
        Me.TabPage3.Controls.Add(Me.RadioButton3)
        Me.TabPage3.Controls.Add(Me.Button4)
        Me.TabPage3.Controls.Add(Me.TextBox3)
        Me.TabPage3.Controls.Add(Me.dtpk2)
        Me.TabPage3.Controls.Add(Me.saverj)
        Me.TabPage3.Controls.Add(Me.rtb)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(234, 390)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "写日记"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RadioButton4
        '
        Me.RadioButton4.AutoSize = True
        Me.RadioButton4.Location = New System.Drawing.Point(66, 339)
        Me.RadioButton4.Name = "RadioButton4"
        Me.RadioButton4.Size = New System.Drawing.Size(59, 16)
        Me.RadioButton4.TabIndex = 7
        Me.RadioButton4.Text = "非公开"
        Me.RadioButton4.UseVisualStyleBackColor = True
        '
        'RadioButton3
        '
        Me.RadioButton3.AutoSize = True
        Me.RadioButton3.Checked = True
        Me.RadioButton3.Location = New System.Drawing.Point(13, 339)
        Me.RadioButton3.Name = "RadioButton3"
        Me.RadioButton3.Size = New System.Drawing.Size(47, 16)
        Me.RadioButton3.TabIndex = 6
        Me.RadioButton3.TabStop = True
        Me.RadioButton3.Text = "公开"
        Me.RadioButton3.UseVisualStyleBackColor = True
        '
        'Button4
        '
        Me.Button4.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.Button4.Location = New System.Drawing.Point(121, 362)
        Me.Button4.Name = "Button4"
        Me.Button4.Size = New System.Drawing.Size(67, 23)
        Me.Button4.TabIndex = 5
        Me.Button4.Text = "清除"
        Me.Button4.UseVisualStyleBackColor = True
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.Font = New System.Drawing.Font("宋体", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.TextBox3.Location = New System.Drawing.Point(0, 3)
        Me.TextBox3.MaxLength = 50
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.Size = New System.Drawing.Size(226, 21)
        Me.TextBox3.TabIndex = 1
        '
        'dtpk2
        '
        Me.dtpk2.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.dtpk2.Location = New System.Drawing.Point(130, 338)
        Me.dtpk2.Name = "dtpk2"
        Me.dtpk2.Size = New System.Drawing.Size(84, 21)
        Me.dtpk2.TabIndex = 3
        '
        'saverj
        '
        Me.saverj.Location = New System.Drawing.Point(37, 362)
        Me.saverj.Name = "saverj"
        Me.saverj.Size = New System.Drawing.Size(67, 23)
        Me.saverj.TabIndex = 4
        Me.saverj.Text = "保存日记"
        Me.saverj.UseVisualStyleBackColor = True
        '
        'rtb
        '
        Me.rtb.BackColor = System.Drawing.SystemColors.Window
        Me.rtb.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.rtb.Location = New System.Drawing.Point(0, 28)
        Me.rtb.Name = "rtb"
        Me.rtb.Size = New System.Drawing.Size(226, 305)
        Me.rtb.TabIndex = 2
        Me.rtb.Text = "每天坚持写一篇日记~`~"
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.WebBrowser4)
        Me.TabPage2.Location = New System.Drawing.Point(4, 21)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(234, 390)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "理财大学"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'WebBrowser4
        '
        Me.WebBrowser4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser4.Location = New System.Drawing.Point(3, 3)
        Me.WebBrowser4.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser4.Name = "WebBrowser4"
        Me.WebBrowser4.Size = New System.Drawing.Size(228, 384)
        Me.WebBrowser4.TabIndex = 1
        Me.WebBrowser4.Url = New System.Uri("http://www.homefinance.example/ad/licaidaxue.html", System.UriKind.Absolute)
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.WebBrowser2)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Size = New System.Drawing.Size(234, 390)
        Me.TabPage4.TabIndex = 3
        Me.TabPage4.Text = "更新"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'WebBrowser2
        '
        Me.WebBrowser2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.WebBrowser2.Location = New System.Drawing.Point(0, 0)
        Me.WebBrowser2.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser2.Name = "WebBrowser2"
        Me.WebBrowser2.Size = New System.Drawing.Size(234, 390)
        Me.WebBrowser2.TabIndex = 0
        Me.WebBrowser2.Url = New System.Uri("http://www.homefinance.example/update.html", System.UriKind.Absolute)
        '
        'Button5
        '
        Me.Button5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button5.Location = New System.Drawing.Point(5, 583)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(75, 23)
        Me.Button5.TabIndex = 11
        Me.Button5.Text = "软件设置"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'Button6
        '
        Me.Button6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button6.Location = New System.Drawing.Point(86, 612)
        Me.Button6.Name = "Button6"
        Me.Button6.Size = New System.Drawing.Size(75, 23)
        Me.Button6.TabIndex = 12
        Me.Button6.Text = "理财大学"
        Me.Button6.UseVisualStyleBackColor = True
        '
        'Button7
        '
        Me.Button7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button7.Location = New System.Drawing.Point(86, 583)
        Me.Button7.Name = "Button7"
        Me.Button7.Size = New System.Drawing.Size(75, 23)
        Me.Button7.TabIndex = 13
        Me.Button7.Text = "计算器"
        Me.Button7.UseVisualStyleBackColor = True
        '
        'Button8
        '
        Me.Button8.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Button8.Location = New System.Drawing.Point(5, 612)
        Me.Button8.Name = "Button8"
        Me.Button8.Size = New System.Drawing.Size(75, 23)
        Me.Button8.TabIndex = 14
        Me.Button8.Text = "资讯/主页"
        Me.Button8.UseVisualStyleBackColor = True
        '
        'xinqing1
        '
        Me.xinqing1.AutoSize = True
        Me.xinqing1.Location = New System.Drawing.Point(84, 32)
        Me.xinqing1.Name = "xinqing1"
        Me.xinqing1.Size = New System.Drawing.Size(59, 12)
        Me.xinqing1.TabIndex = 15
        Me.xinqing1.Text = "我的心情:"
        '
        'biaozhi
        '
        Me.biaozhi.BalloonTipIcon = System.Windows.Forms.ToolTipIcon.Info
        Me.biaozhi.BalloonTipText = "小富婆家庭理财软件，让您记帐更省心！"
        Me.biaozhi.BalloonTipTitle = "小富婆"
        Me.biaozhi.ContextMenuStrip = Me.ContextMenuStrip1
        Me.biaozhi.Icon = CType(resources.GetObject("biaozhi.Icon"), System.Drawing.Icon)
        Me.biaozhi.Text = "小富婆软件"
        Me.biaozhi.Visible = True
        '
        'ContextMenuStrip1
        '
        Me.ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.退出小富婆ToolStripMenuItem, Me.添加收支ToolStripMenuItem, Me.项目设置ToolStripMenuItem, Me.报表统计ToolStripMenuItem, Me.系统设置ToolStripMenuItem, Me.小富婆理财ToolStripMenuItem, Me.主界面ToolStripMenuItem})
        Me.ContextMenuStrip1.Name = "ContextMenuStrip1"
        Me.ContextMenuStrip1.Size = New System.Drawing.Size(155, 158)
        '
        '退出小富婆ToolStripMenuItem
        '
        Me.退出小富婆ToolStripMenuItem.Name = "退出小富婆ToolStripMenuItem"
        Me.退出小富婆ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.退出小富婆ToolStripMenuItem.Text = "退出小富婆"
        '
        '添加收支ToolStripMenuItem
        '
        Me.添加收支ToolStripMenuItem.Name = "添加收支ToolStripMenuItem"
        Me.添加收支ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.添加收支ToolStripMenuItem.Text = "添加收支"
        '
        '项目设置ToolStripMenuItem
        '
        Me.项目设置ToolStripMenuItem.Name = "项目设置ToolStripMenuItem"
        Me.项目设置ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.项目设置ToolStripMenuItem.Text = "项目设置"
        '
        '报表统计ToolStripMenuItem
        '
        Me.报表统计ToolStripMenuItem.Name = "报表统计ToolStripMenuItem"
        Me.报表统计ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.报表统计ToolStripMenuItem.Text = "报表统计"
        '
        '系统设置ToolStripMenuItem
        '
        Me.系统设置ToolStripMenuItem.Name = "系统设置ToolStripMenuItem"
        Me.系统设置ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.系统设置ToolStripMenuItem.Text = "系统设置"
        '
        '小富婆理财ToolStripMenuItem
        '
        Me.小富婆理财ToolStripMenuItem.Name = "小富婆理财ToolStripMenuItem"
        Me.小富婆理财ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.小富婆理财ToolStripMenuItem.Text = "小富婆理财大学"
        '
        '主界面ToolStripMenuItem
        '
        Me.主界面ToolStripMenuItem.Name = "主界面ToolStripMenuItem"
        Me.主界面ToolStripMenuItem.Size = New System.Drawing.Size(154, 22)
        Me.主界面ToolStripMenuItem.Text = "主界面"
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'ImageList1
        '
        Me.ImageList1.ImageStream = CType(resources.GetObject("ImageList1.ImageStream"), System.Windows.Forms.ImageListStreamer)
        Me.ImageList1.TransparentColor = System.Drawing.Color.Transparent
        Me.ImageList1.Images.SetKeyName(0, "Image1.gif")
        Me.ImageList1.Images.SetKeyName(1, "Image2.gif")
        Me.ImageList1.Images.SetKeyName(2, "Image3.gif")
        Me.ImageList1.Images.SetKeyName(3, "Image4.gif")
        Me.ImageList1.Images.SetKeyName(4, "Image5.gif")
        Me.ImageList1.Images.SetKeyName(5, "Image6.gif")
        Me.ImageList1.Images.SetKeyName(6, "Image7.gif")
        Me.ImageList1.Images.SetKeyName(7, "Image8.gif")
        Me.ImageList1.Images.SetKeyName(8, "Image9.gif")
        Me.ImageList1.Images.SetKeyName(9, "Image10.gif")
        Me.ImageList1.Images.SetKeyName(10, "Image11.gif")
        Me.ImageList1.Images.SetKeyName(11, "Image12.gif")
        Me.ImageList1.Images.SetKeyName(12, "Image13.gif")
        Me.ImageList1.Images.SetKeyName(13, "Image14.gif")
        Me.ImageList1.Images.SetKeyName(14, "Image15.gif")
        Me.ImageList1.Images.SetKeyName(15, "Image16.gif")
        Me.ImageList1.Images.SetKeyName(16, "Image17.gif")
        Me.ImageList1.Images.SetKeyName(17, "Image18.gif")
        Me.ImageList1.Images.SetKeyName(18, "Image19.gif")
        Me.ImageList1.Images.SetKeyName(19, "Image20.gif")
        Me.ImageList1.Images.SetKeyName(20, "Image21.gif")
        Me.ImageList1.Images.SetKeyName(21, "Image22.gif")
        Me.ImageList1.Images.SetKeyName(22, "Image23.gif")
        Me.ImageList1.Images.SetKeyName(23, "Image24.gif")
        Me.ImageList1.Images.SetKeyName(24, "Image25.gif")
        Me.ImageList1.Images.SetKeyName(25, "Image26.gif")
        Me.ImageList1.Images.SetKeyName(26, "Image27.gif")
        Me.ImageList1.Images.SetKeyName(27, "Image28.gif")
        Me.ImageList1.Images.SetKeyName(28, "Image29.gif")
        Me.ImageList1.Images.SetKeyName(29, "Image30.gif")
        Me.ImageList1.Images.SetKeyName(30, "Image31.gif")
        Me.ImageList1.Images.SetKeyName(31, "Image32.gif")
        Me.ImageList1.Images.SetKeyName(32, "Image33.gif")
        Me.ImageList1.Images.SetKeyName(33, "Image34.gif")
        Me.ImageList1.Images.SetKeyName(34, "Image35.gif")
        Me.ImageList1.Images.SetKeyName(35, "Image36.gif")
        Me.ImageList1.Images.SetKeyName(36, "Image37.gif")
        Me.ImageList1.Images.SetKeyName(37, "Image38.gif")
        Me.ImageList1.Images.SetKeyName(38, "Image39.gif")
        Me.ImageList1.Images.SetKeyName(39, "Image40.gif")
        Me.ImageList1.Images.SetKeyName(40, "Image41.gif")
        Me.ImageList1.Images.SetKeyName(41, "Image42.gif")
        Me.ImageList1.Images.SetKeyName(42, "Image43.gif")
        Me.ImageList1.Images.SetKeyName(43, "Image44.gif")
        Me.ImageList1.Images.SetKeyName(44, "Image45.gif")
        Me.ImageList1.Images.SetKeyName(45, "Image46.gif")
        Me.ImageList1.Images.SetKeyName(46, "Image47.gif")
        Me.ImageList1.Images.SetKeyName(47, "Image48.gif")
        Me.ImageList1.Images.SetKeyName(48, "Image49.gif")
        Me.ImageList1.Images.SetKeyName(49, "Image50.gif")
        Me.ImageList1.Images.SetKeyName(50, "Image51.gif")
        Me.ImageList1.Images.SetKeyName(51, "Image52.gif")
        Me.ImageList1.Images.SetKeyName(52, "Image53.gif")
        Me.ImageList1.Images.SetKeyName(53, "Image54.gif")
        Me.ImageList1.Images.SetKeyName(54, "Image55.gif")
        Me.ImageList1.Images.SetKeyName(55, "Image56.gif")
        Me.ImageList1.Images.SetKeyName(56, "Image57.gif")
        Me.ImageList1.Images.SetKeyName(57, "Image58.gif")
        Me.ImageList1.Images.SetKeyName(58, "Image59.gif")
        Me.ImageList1.Images.SetKeyName(59, "Image60.gif")
        '
        'Timer1
        '
        Me.Timer1.Interval = 10
        '
        'Label12
        '
        Me.Label12.AutoSize = True
        Me.Label12.Font = New System.Drawing.Font("宋体", 10.5!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(134, Byte))
        Me.Label12.Location = New System.Drawing.Point(79, 9)
        Me.Label12.Name = "Label12"
        Me.Label12.Size = New System.Drawing.Size(52, 14)
        Me.Label12.TabIndex = 17
        Me.Label12.Text = "昵称："
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(6, 516)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(234, 61)
        Me.WebBrowser1.TabIndex = 72
        Me.WebBrowser1.Url = New System.Uri("http://www.homefinance.example/ad/logo1.html", System.UriKind.Absolute)
        Me.WebBrowser1.WebBrowserShortcutsEnabled = False
        '
        'Button10
        '
        Me.Button10.Location = New System.Drawing.Point(167, 583)
        Me.Button10.Name = "Button10"
        Me.Button10.Size = New System.Drawing.Size(75, 23)
        Me.Button10.TabIndex = 73
        Me.Button10.Text = "找回密码"
        Me.Button10.UseVisualStyleBackColor = True
        '
        'Button11
        '
        Me.Button11.Location = New System.Drawing.Point(167, 612)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(75, 23)
        Me.Button11.TabIndex = 74
        Me.Button11.Text = "理财说明"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'main
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(247, 644)
        Me.Controls.Add(Me.Button11)
        Me.Controls.Add(Me.Button10)
        Me.Controls.Add(Me.WebBrowser1)
        Me.Controls.Add(Me.Label12)
        Me.Controls.Add(Me.xinqing1)
        Me.Controls.Add(Me.Button3)
        Me.Controls.Add(Me.Button8)
        Me.Controls.Add(Me.Button7)
        Me.Controls.Add(Me.Button6)
        Me.Controls.Add(Me.Button5)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.namebox)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.TabControl1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Location = New System.Drawing.Point(780, 0)
        Me.MaximizeBox = False
        Me.Name = "main"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "小富婆2012"
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControl1.ResumeLayout(False)
        Me.tab.ResumeLayout(False)
        Me.tab.PerformLayout()
        Me.GroupBox2.ResumeLayout(False)
        CType(Me.tx_grid, System.ComponentModel.ISupportInitialize).EndInit()
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox1.PerformLayout()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage4.ResumeLayout(False)
        Me.ContextMenuStrip1.ResumeLayout(False)
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents namebox As System.Windows.Forms.Label
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents tab As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button7 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
    Friend WithEvents xinqing1 As System.Windows.Forms.Label
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Public WithEvents biaozhi As System.Windows.Forms.NotifyIcon
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents DateTimePicker1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents Timer1 As System.Windows.Forms.Timer
    Friend WithEvents Label12 As System.Windows.Forms.Label
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents TabPage4 As System.Windows.Forms.TabPage
    Friend WithEvents WebBrowser2 As System.Windows.Forms.WebBrowser
    Friend WithEvents WebBrowser4 As System.Windows.Forms.WebBrowser
    Friend WithEvents saverj As System.Windows.Forms.Button
    Friend WithEvents rtb As System.Windows.Forms.RichTextBox
    Friend WithEvents dtpk2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents WebBrowser3 As System.Windows.Forms.WebBrowser
    Friend WithEvents ContextMenuStrip1 As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents 退出小富婆ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 添加收支ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 项目设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 报表统计ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 系统设置ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 小富婆理财ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents 主界面ToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents RadioButton4 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton3 As System.Windows.Forms.RadioButton
    Friend WithEvents GroupBox1 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox2 As System.Windows.Forms.GroupBox
    Friend WithEvents tx_grid As System.Windows.Forms.DataGridView
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents Button10 As System.Windows.Forms.Button
End Class
