<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class edit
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
        Dim ListViewGroup1 As System.Windows.Forms.ListViewGroup = New System.Windows.Forms.ListViewGroup("ListViewGroup", System.Windows.Forms.HorizontalAlignment.Left)
        Dim ListViewItem1 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image1.gif")
        Dim ListViewItem2 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image2.gif")
        Dim ListViewItem3 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image3.gif")
        Dim ListViewItem4 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image4.gif")
        Dim ListViewItem5 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image5.gif")
        Dim ListViewItem6 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image6.gif")
        Dim ListViewItem7 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image7.gif")
        Dim ListViewItem8 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image8.gif")
        Dim ListViewItem9 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image9.gif")
        Dim ListViewItem10 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image10.gif")
        Dim ListViewItem11 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image11.gif")
        Dim ListViewItem12 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image12.gif")
        Dim ListViewItem13 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image13.gif")
        Dim ListViewItem14 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image14.gif")
        Dim ListViewItem15 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image15.gif")
        Dim ListViewItem16 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image16.gif")
        Dim ListViewItem17 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image17.gif")
        Dim ListViewItem18 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image18.gif")
        Dim ListViewItem19 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image19.gif")
        Dim ListViewItem20 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image20.gif")
        Dim ListViewItem21 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image21.gif")
        Dim ListViewItem22 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image22.gif")
        Dim ListViewItem23 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image23.gif")
        Dim ListViewItem24 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image24.gif")
        Dim ListViewItem25 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image25.gif")
        Dim ListViewItem26 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image26.gif")
        Dim ListViewItem27 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image27.gif")
        Dim ListViewItem28 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image28.gif")
        Dim ListViewItem29 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image29.gif")
        Dim ListViewItem30 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image30.gif")
        Dim ListViewItem31 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image31.gif")
        Dim ListViewItem32 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image32.gif")
        Dim ListViewItem33 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image33.gif")
        Dim ListViewItem34 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image34.gif")
        Dim ListViewItem35 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image35.gif")
        Dim ListViewItem36 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image36.gif")
        Dim ListViewItem37 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image37.gif")
        Dim ListViewItem38 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image38.gif")
        Dim ListViewItem39 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image39.gif")
        Dim ListViewItem40 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image40.gif")
        Dim ListViewItem41 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image41.gif")
        Dim ListViewItem42 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image42.gif")
        Dim ListViewItem43 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image43.gif")
        Dim ListViewItem44 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image44.gif")
        Dim ListViewItem45 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image45.gif")
        Dim ListViewItem46 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image46.gif")
        Dim ListViewItem47 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image47.gif")
        Dim ListViewItem48 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image48.gif")
        Dim ListViewItem49 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image49.gif")
        Dim ListViewItem50 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image50.gif")
        Dim ListViewItem51 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image51.gif")
        Dim ListViewItem52 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image52.gif")
        Dim ListViewItem53 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image53.gif")
        Dim ListViewItem54 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image54.gif")
        Dim ListViewItem55 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image55.gif")
        Dim ListViewItem56 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image56.gif")
        Dim ListViewItem57 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image57.gif")
        Dim ListViewItem58 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image58.gif")
        Dim ListViewItem59 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image59.gif")
        Dim ListViewItem60 As System.Windows.Forms.ListViewItem = New System.Windows.Forms.ListViewItem("", "Image60.gif")
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(edit))
        Me.TabControl1 = New System.Windows.Forms.TabControl
        Me.TabPage1 = New System.Windows.Forms.TabPage
        Me.Button2 = New System.Windows.Forms.Button
        Me.Button1 = New System.Windows.Forms.Button
        Me.WebBrowser1 = New System.Windows.Forms.WebBrowser
        Me.username = New System.Windows.Forms.TextBox
        Me.Label4 = New System.Windows.Forms.Label
        Me.Label3 = New System.Windows.Forms.Label
        Me.Label2 = New System.Windows.Forms.Label
        Me.Label1 = New System.Windows.Forms.Label
        Me.TextBox3 = New System.Windows.Forms.TextBox
        Me.TextBox2 = New System.Windows.Forms.TextBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TabPage2 = New System.Windows.Forms.TabPage
        Me.Label5 = New System.Windows.Forms.Label
        Me.tx_email = New System.Windows.Forms.TextBox
        Me.ziliao_colse = New System.Windows.Forms.Button
        Me.ziliao_ok = New System.Windows.Forms.Button
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.PB1 = New System.Windows.Forms.PictureBox
        Me.TBzhufu = New System.Windows.Forms.TextBox
        Me.TBadminname = New System.Windows.Forms.TextBox
        Me.TBusername = New System.Windows.Forms.TextBox
        Me.Laimage = New System.Windows.Forms.Label
        Me.Lazhufu = New System.Windows.Forms.Label
        Me.Laadminname = New System.Windows.Forms.Label
        Me.lausername = New System.Windows.Forms.Label
        Me.TabPage3 = New System.Windows.Forms.TabPage
        Me.RadioButton2 = New System.Windows.Forms.RadioButton
        Me.RadioButton1 = New System.Windows.Forms.RadioButton
        Me.ed = New System.Windows.Forms.Button
        Me.del = New System.Windows.Forms.Button
        Me.add = New System.Windows.Forms.Button
        Me.ComboBox3 = New System.Windows.Forms.ComboBox
        Me.DataGridView1 = New System.Windows.Forms.DataGridView
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.TextBox4 = New System.Windows.Forms.TextBox
        Me.ComboBox2 = New System.Windows.Forms.ComboBox
        Me.Label11 = New System.Windows.Forms.Label
        Me.zhouqi = New System.Windows.Forms.Label
        Me.jine = New System.Windows.Forms.Label
        Me.xiangmu = New System.Windows.Forms.Label
        Me.shouzhi = New System.Windows.Forms.Label
        Me.enddate = New System.Windows.Forms.Label
        Me.begindate = New System.Windows.Forms.Label
        Me.DT2 = New System.Windows.Forms.DateTimePicker
        Me.DT1 = New System.Windows.Forms.DateTimePicker
        Me.ErrorProvider1 = New System.Windows.Forms.ErrorProvider(Me.components)
        Me.Label6 = New System.Windows.Forms.Label
        Me.TabControl1.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        Me.TabPage2.SuspendLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage3.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TabControl1
        '
        Me.TabControl1.Appearance = System.Windows.Forms.TabAppearance.FlatButtons
        Me.TabControl1.Controls.Add(Me.TabPage1)
        Me.TabControl1.Controls.Add(Me.TabPage2)
        Me.TabControl1.Controls.Add(Me.TabPage3)
        Me.TabControl1.HotTrack = True
        Me.TabControl1.Location = New System.Drawing.Point(3, 4)
        Me.TabControl1.Name = "TabControl1"
        Me.TabControl1.SelectedIndex = 0
        Me.TabControl1.Size = New System.Drawing.Size(460, 324)
        Me.TabControl1.TabIndex = 1
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.Button2)
        Me.TabPage1.Controls.Add(Me.Button1)
        Me.TabPage1.Controls.Add(Me.WebBrowser1)
        Me.TabPage1.Controls.Add(Me.username)
        Me.TabPage1.Controls.Add(Me.Label4)
        Me.TabPage1.Controls.Add(Me.Label3)
        Me.TabPage1.Controls.Add(Me.Label2)
        Me.TabPage1.Controls.Add(Me.Label1)
        Me.TabPage1.Controls.Add(Me.TextBox3)
        Me.TabPage1.Controls.Add(Me.TextBox2)
        Me.TabPage1.Controls.Add(Me.TextBox1)
        Me.TabPage1.Location = New System.Drawing.Point(4, 24)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(452, 296)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "更改密码"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(158, 226)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(75, 23)
        Me.Button2.TabIndex = 13
        Me.Button2.Text = "退出"
        Me.Button2.UseVisualStyleBackColor = True
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(61, 226)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(75, 23)
        Me.Button1.TabIndex = 12
        Me.Button1.Text = "修改密码"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'WebBrowser1
        '
        Me.WebBrowser1.Location = New System.Drawing.Point(311, 9)
        Me.WebBrowser1.MinimumSize = New System.Drawing.Size(20, 20)
        Me.WebBrowser1.Name = "WebBrowser1"
        Me.WebBrowser1.ScrollBarsEnabled = False
        Me.WebBrowser1.Size = New System.Drawing.Size(120, 240)
        Me.WebBrowser1.TabIndex = 10
        Me.WebBrowser1.Url = New System.Uri("http://www.ads.example/ad/pass.html", System.UriKind.Absolute)
        '
        'username
        '
        Me.username.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.username.Enabled = False
        Me.username.Location = New System.Drawing.Point(100, 31)
        Me.username.Name = "username"
        Me.username.Size = New System.Drawing.Size(162, 21)
        Me.username.TabIndex = 9
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(27, 40)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(65, 12)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "用 户 名："
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(27, 162)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(65, 12)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "确认密码："
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(27, 120)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(65, 12)
        Me.Label2.TabIndex = 6
        Me.Label2.Text = "新 密 码："
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(27, 77)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(65, 12)
        Me.Label1.TabIndex = 5
        Me.Label1.Text = "原始密码："
        '
        'TextBox3
        '
        Me.TextBox3.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox3.ForeColor = System.Drawing.Color.DodgerBlue
        Me.TextBox3.Location = New System.Drawing.Point(98, 162)
        Me.TextBox3.Name = "TextBox3"
        Me.TextBox3.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox3.Size = New System.Drawing.Size(164, 21)
        Me.TextBox3.TabIndex = 4
        '
        'TextBox2
        '
        Me.TextBox2.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox2.Location = New System.Drawing.Point(98, 117)
        Me.TextBox2.Name = "TextBox2"
        Me.TextBox2.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox2.Size = New System.Drawing.Size(164, 21)
        Me.TextBox2.TabIndex = 3
        '
        'TextBox1
        '
        Me.TextBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox1.Location = New System.Drawing.Point(98, 74)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.PasswordChar = Global.Microsoft.VisualBasic.ChrW(42)
        Me.TextBox1.Size = New System.Drawing.Size(164, 21)
        Me.TextBox1.TabIndex = 2
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.Label5)
        Me.TabPage2.Controls.Add(Me.tx_email)
        Me.TabPage2.Controls.Add(Me.ziliao_colse)
        Me.TabPage2.Controls.Add(Me.ziliao_ok)
        Me.TabPage2.Controls.Add(Me.ListView1)
        Me.TabPage2.Controls.Add(Me.PB1)
        Me.TabPage2.Controls.Add(Me.TBzhufu)
        Me.TabPage2.Controls.Add(Me.TBadminname)
        Me.TabPage2.Controls.Add(Me.TBusername)
        Me.TabPage2.Controls.Add(Me.Laimage)
        Me.TabPage2.Controls.Add(Me.Lazhufu)
        Me.TabPage2.Controls.Add(Me.Laadminname)
        Me.TabPage2.Controls.Add(Me.lausername)
        Me.TabPage2.Location = New System.Drawing.Point(4, 24)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(452, 296)
        Me.TabPage2.TabIndex = 1
        Me.TabPage2.Text = "基本资料"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(261, 40)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(47, 12)
        Me.Label5.TabIndex = 23
        Me.Label5.Text = "E-mail:"
        '
        'tx_email
        '
        Me.tx_email.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.tx_email.Location = New System.Drawing.Point(309, 36)
        Me.tx_email.Name = "tx_email"
        Me.tx_email.Size = New System.Drawing.Size(135, 21)
        Me.tx_email.TabIndex = 22
        '
        'ziliao_colse
        '
        Me.ziliao_colse.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ziliao_colse.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ziliao_colse.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.ziliao_colse.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ziliao_colse.Location = New System.Drawing.Point(366, 251)
        Me.ziliao_colse.Name = "ziliao_colse"
        Me.ziliao_colse.Size = New System.Drawing.Size(67, 21)
        Me.ziliao_colse.TabIndex = 1
        Me.ziliao_colse.Text = "退出"
        '
        'ziliao_ok
        '
        Me.ziliao_ok.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.ziliao_ok.Cursor = System.Windows.Forms.Cursors.Hand
        Me.ziliao_ok.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ziliao_ok.Location = New System.Drawing.Point(366, 212)
        Me.ziliao_ok.Name = "ziliao_ok"
        Me.ziliao_ok.Size = New System.Drawing.Size(67, 21)
        Me.ziliao_ok.TabIndex = 0
        Me.ziliao_ok.Text = "修改"
        '
        'ListView1
        '
        Me.ListView1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        ListViewGroup1.Header = "ListViewGroup"
        ListViewGroup1.Name = "ListViewGroup1"
        Me.ListView1.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1})
        ListViewItem1.StateImageIndex = 0
        ListViewItem2.Checked = True
        ListViewItem2.StateImageIndex = 1
        ListViewItem3.Checked = True
        ListViewItem3.StateImageIndex = 2
        ListViewItem4.Checked = True
        ListViewItem4.StateImageIndex = 3
        ListViewItem5.Checked = True
        ListViewItem5.StateImageIndex = 4
        ListViewItem6.Checked = True
        ListViewItem6.StateImageIndex = 5
        ListViewItem7.Checked = True
        ListViewItem7.StateImageIndex = 6
        ListViewItem8.Checked = True
        ListViewItem8.StateImageIndex = 7
        ListViewItem9.Checked = True
        ListViewItem9.StateImageIndex = 8
        ListViewItem10.Checked = True
        ListViewItem10.StateImageIndex = 9
        ListViewItem11.Checked = True
        ListViewItem11.StateImageIndex = 10
        ListViewItem12.Checked = True
        ListViewItem12.StateImageIndex = 11
        ListViewItem13.Checked = True
        ListViewItem13.StateImageIndex = 12
        ListViewItem14.Checked = True
        ListViewItem14.StateImageIndex = 13
        ListViewItem15.Checked = True
        ListViewItem15.StateImageIndex = 14
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35, ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem43, ListViewItem44, ListViewItem45, ListViewItem46, ListViewItem47, ListViewItem48, ListViewItem49, ListViewItem50, ListViewItem51, ListViewItem52, ListViewItem53, ListViewItem54, ListViewItem55, ListViewItem56, ListViewItem57, ListViewItem58, ListViewItem59, ListViewItem60})
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(14, 63)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowItemToolTips = True
        Me.ListView1.Size = New System.Drawing.Size(340, 227)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.TabIndex = 21
        Me.ListView1.UseCompatibleStateImageBehavior = False
        Me.ListView1.View = System.Windows.Forms.View.SmallIcon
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
        'PB1
        '
        Me.PB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB1.ErrorImage = CType(resources.GetObject("PB1.ErrorImage"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(372, 122)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(55, 52)
        Me.PB1.TabIndex = 20
        Me.PB1.TabStop = False
        '
        'TBzhufu
        '
        Me.TBzhufu.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBzhufu.Location = New System.Drawing.Point(77, 36)
        Me.TBzhufu.MaxLength = 12
        Me.TBzhufu.Name = "TBzhufu"
        Me.TBzhufu.Size = New System.Drawing.Size(169, 21)
        Me.TBzhufu.TabIndex = 19
        '
        'TBadminname
        '
        Me.TBadminname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBadminname.Enabled = False
        Me.TBadminname.Location = New System.Drawing.Point(309, 9)
        Me.TBadminname.Name = "TBadminname"
        Me.TBadminname.Size = New System.Drawing.Size(135, 21)
        Me.TBadminname.TabIndex = 18
        '
        'TBusername
        '
        Me.TBusername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TBusername.Location = New System.Drawing.Point(77, 9)
        Me.TBusername.MaxLength = 7
        Me.TBusername.Name = "TBusername"
        Me.TBusername.Size = New System.Drawing.Size(133, 21)
        Me.TBusername.TabIndex = 17
        '
        'Laimage
        '
        Me.Laimage.AutoSize = True
        Me.Laimage.Location = New System.Drawing.Point(373, 98)
        Me.Laimage.Name = "Laimage"
        Me.Laimage.Size = New System.Drawing.Size(41, 12)
        Me.Laimage.TabIndex = 16
        Me.Laimage.Text = "头像："
        '
        'Lazhufu
        '
        Me.Lazhufu.AutoSize = True
        Me.Lazhufu.Location = New System.Drawing.Point(6, 38)
        Me.Lazhufu.Name = "Lazhufu"
        Me.Lazhufu.Size = New System.Drawing.Size(65, 12)
        Me.Lazhufu.TabIndex = 15
        Me.Lazhufu.Text = "个性签名："
        '
        'Laadminname
        '
        Me.Laadminname.AutoSize = True
        Me.Laadminname.Location = New System.Drawing.Point(262, 12)
        Me.Laadminname.Name = "Laadminname"
        Me.Laadminname.Size = New System.Drawing.Size(41, 12)
        Me.Laadminname.TabIndex = 14
        Me.Laadminname.Text = "帐号："
        '
        'lausername
        '
        Me.lausername.AutoSize = True
        Me.lausername.Location = New System.Drawing.Point(12, 12)
        Me.lausername.Name = "lausername"
        Me.lausername.Size = New System.Drawing.Size(41, 12)
        Me.lausername.TabIndex = 13
        Me.lausername.Text = "昵称："
        '
        'TabPage3
        '
        Me.TabPage3.Controls.Add(Me.Label6)
        Me.TabPage3.Controls.Add(Me.RadioButton2)
        Me.TabPage3.Controls.Add(Me.RadioButton1)
        Me.TabPage3.Controls.Add(Me.ed)
        Me.TabPage3.Controls.Add(Me.del)
        Me.TabPage3.Controls.Add(Me.add)
        Me.TabPage3.Controls.Add(Me.ComboBox3)
        Me.TabPage3.Controls.Add(Me.DataGridView1)
        Me.TabPage3.Controls.Add(Me.TextBox5)
        Me.TabPage3.Controls.Add(Me.TextBox4)
        Me.TabPage3.Controls.Add(Me.ComboBox2)
        Me.TabPage3.Controls.Add(Me.Label11)
        Me.TabPage3.Controls.Add(Me.zhouqi)
        Me.TabPage3.Controls.Add(Me.jine)
        Me.TabPage3.Controls.Add(Me.xiangmu)
        Me.TabPage3.Controls.Add(Me.shouzhi)
        Me.TabPage3.Controls.Add(Me.enddate)
        Me.TabPage3.Controls.Add(Me.begindate)
        Me.TabPage3.Controls.Add(Me.DT2)
        Me.TabPage3.Controls.Add(Me.DT1)
        Me.TabPage3.Location = New System.Drawing.Point(4, 24)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Size = New System.Drawing.Size(452, 296)
        Me.TabPage3.TabIndex = 2
        Me.TabPage3.Text = "自动记帐"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'RadioButton2
        '
        Me.RadioButton2.AutoSize = True
        Me.RadioButton2.Location = New System.Drawing.Point(150, 36)
        Me.RadioButton2.Name = "RadioButton2"
        Me.RadioButton2.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton2.TabIndex = 23
        Me.RadioButton2.Text = "收 入"
        Me.RadioButton2.UseVisualStyleBackColor = True
        '
        'RadioButton1
        '
        Me.RadioButton1.AutoSize = True
        Me.RadioButton1.Checked = True
        Me.RadioButton1.Location = New System.Drawing.Point(95, 36)
        Me.RadioButton1.Name = "RadioButton1"
        Me.RadioButton1.Size = New System.Drawing.Size(53, 16)
        Me.RadioButton1.TabIndex = 24
        Me.RadioButton1.TabStop = True
        Me.RadioButton1.Text = "支 出"
        Me.RadioButton1.UseVisualStyleBackColor = True
        '
        'ed
        '
        Me.ed.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ed.Location = New System.Drawing.Point(266, 270)
        Me.ed.Name = "ed"
        Me.ed.Size = New System.Drawing.Size(75, 23)
        Me.ed.TabIndex = 21
        Me.ed.Text = "修改"
        Me.ed.UseVisualStyleBackColor = True
        '
        'del
        '
        Me.del.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.del.Location = New System.Drawing.Point(175, 270)
        Me.del.Name = "del"
        Me.del.Size = New System.Drawing.Size(75, 23)
        Me.del.TabIndex = 20
        Me.del.Text = "删除"
        Me.del.UseVisualStyleBackColor = True
        '
        'add
        '
        Me.add.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.add.Location = New System.Drawing.Point(83, 270)
        Me.add.Name = "add"
        Me.add.Size = New System.Drawing.Size(75, 23)
        Me.add.TabIndex = 19
        Me.add.Text = "添加"
        Me.add.UseVisualStyleBackColor = True
        '
        'ComboBox3
        '
        Me.ComboBox3.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Location = New System.Drawing.Point(313, 61)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(109, 20)
        Me.ComboBox3.TabIndex = 18
        '
        'DataGridView1
        '
        Me.DataGridView1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Location = New System.Drawing.Point(0, 115)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.RowTemplate.Height = 23
        Me.DataGridView1.Size = New System.Drawing.Size(452, 149)
        Me.DataGridView1.TabIndex = 17
        '
        'TextBox5
        '
        Me.TextBox5.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox5.Location = New System.Drawing.Point(94, 88)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(328, 21)
        Me.TextBox5.TabIndex = 16
        '
        'TextBox4
        '
        Me.TextBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.TextBox4.ImeMode = System.Windows.Forms.ImeMode.Disable
        Me.TextBox4.Location = New System.Drawing.Point(94, 61)
        Me.TextBox4.Name = "TextBox4"
        Me.TextBox4.Size = New System.Drawing.Size(64, 21)
        Me.TextBox4.TabIndex = 15
        '
        'ComboBox2
        '
        Me.ComboBox2.FlatStyle = System.Windows.Forms.FlatStyle.Popup
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Location = New System.Drawing.Point(313, 35)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(109, 20)
        Me.ComboBox2.TabIndex = 14
        '
        'Label11
        '
        Me.Label11.AutoSize = True
        Me.Label11.Location = New System.Drawing.Point(25, 91)
        Me.Label11.Name = "Label11"
        Me.Label11.Size = New System.Drawing.Size(47, 12)
        Me.Label11.TabIndex = 8
        Me.Label11.Text = "说 明："
        '
        'zhouqi
        '
        Me.zhouqi.AutoSize = True
        Me.zhouqi.Location = New System.Drawing.Point(242, 64)
        Me.zhouqi.Name = "zhouqi"
        Me.zhouqi.Size = New System.Drawing.Size(65, 12)
        Me.zhouqi.TabIndex = 7
        Me.zhouqi.Text = "间隔周期："
        '
        'jine
        '
        Me.jine.AutoSize = True
        Me.jine.Location = New System.Drawing.Point(25, 64)
        Me.jine.Name = "jine"
        Me.jine.Size = New System.Drawing.Size(47, 12)
        Me.jine.TabIndex = 6
        Me.jine.Text = "金 额："
        '
        'xiangmu
        '
        Me.xiangmu.AutoSize = True
        Me.xiangmu.Location = New System.Drawing.Point(242, 38)
        Me.xiangmu.Name = "xiangmu"
        Me.xiangmu.Size = New System.Drawing.Size(47, 12)
        Me.xiangmu.TabIndex = 5
        Me.xiangmu.Text = "项 目："
        '
        'shouzhi
        '
        Me.shouzhi.AutoSize = True
        Me.shouzhi.Location = New System.Drawing.Point(25, 38)
        Me.shouzhi.Name = "shouzhi"
        Me.shouzhi.Size = New System.Drawing.Size(47, 12)
        Me.shouzhi.TabIndex = 4
        Me.shouzhi.Text = "收 支："
        '
        'enddate
        '
        Me.enddate.AutoSize = True
        Me.enddate.Location = New System.Drawing.Point(242, 12)
        Me.enddate.Name = "enddate"
        Me.enddate.Size = New System.Drawing.Size(65, 12)
        Me.enddate.TabIndex = 3
        Me.enddate.Text = "结束日期："
        '
        'begindate
        '
        Me.begindate.AutoSize = True
        Me.begindate.Location = New System.Drawing.Point(22, 12)
        Me.begindate.Name = "begindate"
        Me.begindate.Size = New System.Drawing.Size(65, 12)
        Me.begindate.TabIndex = 2
        Me.begindate.Text = "开始日期："
        '
        'DT2
        '
        Me.DT2.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.DT2.Location = New System.Drawing.Point(313, 8)
        Me.DT2.Name = "DT2"
        Me.DT2.Size = New System.Drawing.Size(109, 21)
        Me.DT2.TabIndex = 1
        '
        'DT1
        '
        Me.DT1.AccessibleRole = System.Windows.Forms.AccessibleRole.None
        Me.DT1.Location = New System.Drawing.Point(93, 8)
        Me.DT1.Name = "DT1"
        Me.DT1.Size = New System.Drawing.Size(110, 21)
        Me.DT1.TabIndex = 0
        '
        'ErrorProvider1
        '
        Me.ErrorProvider1.ContainerControl = Me
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(173, 64)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(65, 12)
        Me.Label6.TabIndex = 25
        Me.Label6.Text = "间隔周期："
        '
        'edit
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(463, 325)
        Me.Controls.Add(Me.TabControl1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "edit"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "设置－小富婆家庭理财软件"
        Me.TabControl1.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        Me.TabPage2.ResumeLayout(False)
        Me.TabPage2.PerformLayout()
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage3.ResumeLayout(False)
        Me.TabPage3.PerformLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ErrorProvider1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents TabControl1 As System.Windows.Forms.TabControl
    Friend WithEvents TabPage1 As System.Windows.Forms.TabPage
    Friend WithEvents TabPage2 As System.Windows.Forms.TabPage
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents username As System.Windows.Forms.TextBox
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents TBzhufu As System.Windows.Forms.TextBox
    Friend WithEvents TBadminname As System.Windows.Forms.TextBox
    Friend WithEvents TBusername As System.Windows.Forms.TextBox
    Friend WithEvents Laimage As System.Windows.Forms.Label
    Friend WithEvents Lazhufu As System.Windows.Forms.Label
    Friend WithEvents Laadminname As System.Windows.Forms.Label
    Friend WithEvents lausername As System.Windows.Forms.Label
    Friend WithEvents ziliao_ok As System.Windows.Forms.Button
    Friend WithEvents ziliao_colse As System.Windows.Forms.Button
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TabPage3 As System.Windows.Forms.TabPage
    Friend WithEvents Label11 As System.Windows.Forms.Label
    Friend WithEvents zhouqi As System.Windows.Forms.Label
    Friend WithEvents jine As System.Windows.Forms.Label
    Friend WithEvents xiangmu As System.Windows.Forms.Label
    Friend WithEvents shouzhi As System.Windows.Forms.Label
    Friend WithEvents enddate As System.Windows.Forms.Label
    Friend WithEvents begindate As System.Windows.Forms.Label
    Friend WithEvents DT2 As System.Windows.Forms.DateTimePicker
    Friend WithEvents DT1 As System.Windows.Forms.DateTimePicker
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents WebBrowser1 As System.Windows.Forms.WebBrowser
    Friend WithEvents ed As System.Windows.Forms.Button
    Friend WithEvents del As System.Windows.Forms.Button
    Friend WithEvents add As System.Windows.Forms.Button
    Friend WithEvents RadioButton2 As System.Windows.Forms.RadioButton
    Friend WithEvents RadioButton1 As System.Windows.Forms.RadioButton
    Friend WithEvents ErrorProvider1 As System.Windows.Forms.ErrorProvider
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents tx_email As System.Windows.Forms.TextBox
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Label6 As System.Windows.Forms.Label

End Class
