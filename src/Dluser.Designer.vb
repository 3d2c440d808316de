<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Dluser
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Dluser))
        Me.OK_Button = New System.Windows.Forms.Button
        Me.Cancel_Button = New System.Windows.Forms.Button
        Me.lausername = New System.Windows.Forms.Label
        Me.Laadminname = New System.Windows.Forms.Label
        Me.Lazhufu = New System.Windows.Forms.Label
        Me.Laimage = New System.Windows.Forms.Label
        Me.TBusername = New System.Windows.Forms.TextBox
        Me.TBadminname = New System.Windows.Forms.TextBox
        Me.TBzhufu = New System.Windows.Forms.TextBox
        Me.PB1 = New System.Windows.Forms.PictureBox
        Me.ListView1 = New System.Windows.Forms.ListView
        Me.ImageList1 = New System.Windows.Forms.ImageList(Me.components)
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'OK_Button
        '
        Me.OK_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.OK_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.OK_Button.Location = New System.Drawing.Point(3, 3)
        Me.OK_Button.Name = "OK_Button"
        Me.OK_Button.Size = New System.Drawing.Size(67, 21)
        Me.OK_Button.TabIndex = 0
        Me.OK_Button.Text = "确定"
        '
        'Cancel_Button
        '
        Me.Cancel_Button.Anchor = System.Windows.Forms.AnchorStyles.None
        Me.Cancel_Button.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Cancel_Button.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Cancel_Button.Location = New System.Drawing.Point(76, 3)
        Me.Cancel_Button.Name = "Cancel_Button"
        Me.Cancel_Button.Size = New System.Drawing.Size(67, 21)
        Me.Cancel_Button.TabIndex = 1
        Me.Cancel_Button.Text = "取消"
        '
        'lausername
        '
        Me.lausername.AutoSize = True
        Me.lausername.Location = New System.Drawing.Point(24, 9)
        Me.lausername.Name = "lausername"
        Me.lausername.Size = New System.Drawing.Size(41, 12)
        Me.lausername.TabIndex = 1
        Me.lausername.Text = "昵称："
        '
        'Laadminname
        '
        Me.Laadminname.AutoSize = True
        Me.Laadminname.Location = New System.Drawing.Point(239, 9)
        Me.Laadminname.Name = "Laadminname"
        Me.Laadminname.Size = New System.Drawing.Size(41, 12)
        Me.Laadminname.TabIndex = 2
        Me.Laadminname.Text = "帐号："
        '
        'Lazhufu
        '
        Me.Lazhufu.AutoSize = True
        Me.Lazhufu.Location = New System.Drawing.Point(15, 48)
        Me.Lazhufu.Name = "Lazhufu"
        Me.Lazhufu.Size = New System.Drawing.Size(65, 12)
        Me.Lazhufu.TabIndex = 3
        Me.Lazhufu.Text = "个性签名："
        '
        'Laimage
        '
        Me.Laimage.AutoSize = True
        Me.Laimage.Location = New System.Drawing.Point(316, 124)
        Me.Laimage.Name = "Laimage"
        Me.Laimage.Size = New System.Drawing.Size(41, 12)
        Me.Laimage.TabIndex = 4
        Me.Laimage.Text = "头像："
        '
        'TBusername
        '
        Me.TBusername.Location = New System.Drawing.Point(17, 24)
        Me.TBusername.MaxLength = 7
        Me.TBusername.Name = "TBusername"
        Me.TBusername.Size = New System.Drawing.Size(160, 21)
        Me.TBusername.TabIndex = 5
        '
        'TBadminname
        '
        Me.TBadminname.Enabled = False
        Me.TBadminname.Location = New System.Drawing.Point(210, 24)
        Me.TBadminname.Name = "TBadminname"
        Me.TBadminname.Size = New System.Drawing.Size(160, 21)
        Me.TBadminname.TabIndex = 6
        '
        'TBzhufu
        '
        Me.TBzhufu.Location = New System.Drawing.Point(17, 63)
        Me.TBzhufu.MaxLength = 12
        Me.TBzhufu.Name = "TBzhufu"
        Me.TBzhufu.Size = New System.Drawing.Size(353, 21)
        Me.TBzhufu.TabIndex = 7
        '
        'PB1
        '
        Me.PB1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PB1.ErrorImage = CType(resources.GetObject("PB1.ErrorImage"), System.Drawing.Image)
        Me.PB1.Location = New System.Drawing.Point(315, 148)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(55, 52)
        Me.PB1.TabIndex = 8
        Me.PB1.TabStop = False
        '
        'ListView1
        '
        ListViewGroup1.Header = "ListViewGroup"
        ListViewGroup1.Name = "ListViewGroup1"
        Me.ListView1.Groups.AddRange(New System.Windows.Forms.ListViewGroup() {ListViewGroup1})
        Me.ListView1.Items.AddRange(New System.Windows.Forms.ListViewItem() {ListViewItem1, ListViewItem2, ListViewItem3, ListViewItem4, ListViewItem5, ListViewItem6, ListViewItem7, ListViewItem8, ListViewItem9, ListViewItem10, ListViewItem11, ListViewItem12, ListViewItem13, ListViewItem14, ListViewItem15, ListViewItem16, ListViewItem17, ListViewItem18, ListViewItem19, ListViewItem20, ListViewItem21, ListViewItem22, ListViewItem23, ListViewItem24, ListViewItem25, ListViewItem26, ListViewItem27, ListViewItem28, ListViewItem29, ListViewItem30, ListViewItem31, ListViewItem32, ListViewItem33, ListViewItem34, ListViewItem35, ListViewItem36, ListViewItem37, ListViewItem38, ListViewItem39, ListViewItem40, ListViewItem41, ListViewItem42, ListViewItem43, ListViewItem44, ListViewItem45, ListViewItem46, ListViewItem47, ListViewItem48, ListViewItem49, ListViewItem50, ListViewItem51, ListViewItem52, ListViewItem53, ListViewItem54, ListViewItem55, ListViewItem56, ListViewItem57, ListViewItem58, ListViewItem59, ListViewItem60})
        Me.ListView1.LargeImageList = Me.ImageList1
        Me.ListView1.Location = New System.Drawing.Point(17, 90)
        Me.ListView1.Name = "ListView1"
        Me.ListView1.ShowItemToolTips = True
        Me.ListView1.Size = New System.Drawing.Size(183, 190)
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.ListView1.Sorting = System.Windows.Forms.SortOrder.Ascending
        Me.ListView1.StateImageList = Me.ImageList1
        Me.ListView1.TabIndex = 11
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
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanel1.ColumnCount = 2
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.OK_Button, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Cancel_Button, 1, 0)
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(277, 253)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 1
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(146, 27)
        Me.TableLayoutPanel1.TabIndex = 0
        '
        'Dluser
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 12.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(435, 291)
        Me.Controls.Add(Me.ListView1)
        Me.Controls.Add(Me.PB1)
        Me.Controls.Add(Me.TBzhufu)
        Me.Controls.Add(Me.TBadminname)
        Me.Controls.Add(Me.TBusername)
        Me.Controls.Add(Me.Laimage)
        Me.Controls.Add(Me.Lazhufu)
        Me.Controls.Add(Me.Laadminname)
        Me.Controls.Add(Me.lausername)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "Dluser"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "小富婆-小富婆家庭理财软件"
        CType(Me.PB1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents OK_Button As System.Windows.Forms.Button
    Friend WithEvents Cancel_Button As System.Windows.Forms.Button
    Friend WithEvents lausername As System.Windows.Forms.Label
    Friend WithEvents Laadminname As System.Windows.Forms.Label
    Friend WithEvents Lazhufu As System.Windows.Forms.Label
    Friend WithEvents Laimage As System.Windows.Forms.Label
    Friend WithEvents TBusername As System.Windows.Forms.TextBox
    Friend WithEvents TBadminname As System.Windows.Forms.TextBox
    Friend WithEvents TBzhufu As System.Windows.Forms.TextBox
    Friend WithEvents PB1 As System.Windows.Forms.PictureBox
    Friend WithEvents ListView1 As System.Windows.Forms.ListView
    Friend WithEvents ImageList1 As System.Windows.Forms.ImageList
    Friend WithEvents TableLayoutPanel1 As System.Windows.Forms.TableLayoutPanel
End Class
