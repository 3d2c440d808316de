Imports System.Runtime.InteropServices

Public Class MainWindow
    Inherits Ui

    <Test>
    Public Sub TheHeaderShowsTheProfileAndTodaysRemindersAndOpensOne()
        Dim name As String = NewName()
        Register(name)
        Rows("update admin set username=N'小王', zhufu=N'加油', images=3 where adminname=@p0", name)
        ' The three reminders start and end on the same day: today, three days back and three days
        ' ahead. Only today's shows in tx_grid afterwards.
        Rows("INSERT tixing (tx_nameid,tx_title,tx_ce,tx_tjdate,tx_enddate) VALUES (@p0,N'交房租',N'五号前',@p1,@p1)", name, Today)
        Rows("INSERT tixing (tx_nameid,tx_title,tx_ce,tx_tjdate,tx_enddate) VALUES (@p0,N'已过',N'',@p1,@p1)", name, Today.AddDays(-3))
        Rows("INSERT tixing (tx_nameid,tx_title,tx_ce,tx_tjdate,tx_enddate) VALUES (@p0,N'未到',N'',@p1,@p1)", name, Today.AddDays(3))
        SignIn(name, "pass1")
        Dim main As main = Forms.main
        ' The header is read only once Timer1 is no longer enabled.
        WaitFor(Function() Not main.Timer1.Enabled)
        Assert.That(main.namebox.Text & "/" & main.xinqing1.Text, [Is].EqualTo("小王/加油"))
        Assert.That(main.PB1.Image, [Is].Not.Null)
        ' The avatar list holds 60 images; images=3 picks one of them, so PB1 has an image.
        Assert.That(main.ImageList1.Images.Count, [Is].EqualTo(60))
        Assert.That(main.tx_grid.Rows.Count & "/" & main.tx_grid.Rows(0).Cells("tx_title").Value, [Is].EqualTo("1/交房租"))
        Dim shown As String = ""
        ' Clicking the title cell of the only reminder row opens tx_show, and closing it inside
        ' the handler lets Modal return.
        Modal(Sub() CellClick(main.tx_grid, 1, 0),
              Sub(dialog)
                  Dim show As tx_show = dialog
                  shown = show.tx_title.Text & "/" & show.tx_ce.Text
                  show.Close()
              End Sub)
        Assert.That(shown, [Is].EqualTo("交房租/五号前"))
    End Sub

    <Test>
    Public Sub AnIncomeAndAnExpenseAreRecordedWithTheirKindsCategories()
        Dim name As String = NewUser()
        Dim main As main = Forms.main
        Click(main.Button9)
        main.RadioButton2.Checked = True
        ' RadioButton2 fills ComboBox1 with the income categories, and it opens on one of them.
        Assert.That(main.ComboBox1.Text, [Is].AnyOf("投资收益", "工资", "奖金", "补贴", "分红", "利息收入", "外快", "其他收入"))
        main.ComboBox1.Text = "工资"
        ' "12.50元" is accepted even with its trailing unit and is stored as 12.5.
        main.TextBox1.Text = "12.50元"
        main.TextBox2.Text = "十二月"
        Assert.That(Answer(Sub() Click(main.Button9)), [Is].EqualTo("添加成功！"))
        main.RadioButton1.Checked = True
        Assert.That(main.ComboBox1.Text, [Is].AnyOf("生活费", "餐费", "过路费", "服装", "医药", "房租", "宽带", "通信费", "礼金", "利息支出", "其他支出", "保险费", "油费"))
        main.ComboBox1.Text = "餐费"
        main.TextBox1.Text = "3"
        Answer(Sub() Click(main.Button9))
        Dim entries As DataTable = Rows("select * from shouzhi where nameid=@p0 order by id", name)
        Assert.That(entries.Rows.Count, [Is].EqualTo(2))
        Assert.That(entries.Rows(0)("shouru") & "/" & entries.Rows(0)("zhichu") & "/" & entries.Rows(0)("xiangmu") & "/" & entries.Rows(0)("memo"), [Is].EqualTo("12.5/0/工资/十二月"))
        Assert.That(entries.Rows(1)("shouru") & "/" & entries.Rows(1)("zhichu") & "/" & entries.Rows(1)("xiangmu"), [Is].EqualTo("0/3/餐费"))
        ' The entry's date is DateTimePicker1's, compared by date only.
        Assert.That(entries.Rows(1)("userdate"), [Is].EqualTo(main.DateTimePicker1.Value.Date))
        ' After a save, TextBox1 and TextBox2 together read 0.00, the amount's reset value.
        Assert.That(main.TextBox1.Text & main.TextBox2.Text, [Is].EqualTo("0.00"))
    End Sub

    <Test>
    Public Sub AnAmountOfZeroOrTextIsRefused()
        Dim name As String = NewUser()
        Dim main As main = Forms.main
        For Each amount As String In {"0", "abc"}
            main.TextBox1.Text = amount
            ' A refused amount raises no message box; the error is set on TextBox1 through
            ' ErrorProvider1 instead.
            Assert.That(Answer(Sub() Click(main.Button9)), [Is].Empty)
            Assert.That(main.ErrorProvider1.GetError(main.TextBox1), [Is].EqualTo("请输入０～９的数字！"))
        Next
        Assert.That(Rows("select * from shouzhi where nameid=@p0", name).Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub TheDiaryIsSavedThenChangedLoadedByDateAndCleared()
        Dim name As String = NewUser()
        Dim main As main = Forms.main
        DayFirstDates()
        Dim day As New Date(Today.Year, 1, 2)
        main.dtpk2.Value = day
        main.TextBox3.Text = "周一"
        ' All 5000 characters must be stored, so neirong takes long text.
        main.rtb.Text = New String("记"c, 5000)
        main.RadioButton3.Checked = True
        Assert.That(Answer(Sub() Click(main.saverj)), [Is].EqualTo("保存日记成功！"))
        Assert.That(Rows("select * from riji where nameid=@p0", name).Rows(0)("neirong").Length, [Is].EqualTo(5000))
        main.rtb.Text = "改过"
        ' Saving again on the same date changes the existing row rather than adding one, and with
        ' RadioButton4 checked flat is stored as 0.
        main.RadioButton4.Checked = True
        Assert.That(Answer(Sub() Click(main.saverj)), [Is].EqualTo("修改日记成功！"))
        Dim diary As DataTable = Rows("select * from riji where nameid=@p0", name)
        Assert.That(diary.Rows.Count, [Is].EqualTo(1))
        Assert.That(diary.Rows(0)("title") & "/" & diary.Rows(0)("neirong") & "/" & diary.Rows(0)("flat"), [Is].EqualTo("周一/改过/0"))
        Click(main.Button4)
        Assert.That(main.TextBox3.Text & main.rtb.Text, [Is].Empty)
        main.dtpk2.Value = day.AddDays(1)
        ' Moving dtpk2 away and back reloads that date's diary after Button4 cleared the fields.
        main.dtpk2.Value = day
        Assert.That(main.TextBox3.Text & "/" & main.rtb.Text, [Is].EqualTo("周一/改过"))
    End Sub

    <Test>
    Public Sub ADiaryWithoutTitleOrTextOrWithThePlaceholderTitleIsRefused()
        Dim name As String = NewUser()
        Dim main As main = Forms.main
        ' An empty title, text that is only a space, and the title 日记标题 are each refused with the
        ' same message.
        For Each entry As String() In {New String() {"", "正文"}, New String() {"标题", " "}, New String() {"日记标题", "正文"}}
            main.TextBox3.Text = entry(0)
            main.rtb.Text = entry(1)
            Assert.That(Answer(Sub() Click(main.saverj)), [Is].EqualTo("日记标题或内容不能为空！"))
        Next
        Assert.That(Rows("select * from riji where nameid=@p0", name).Rows.Count, [Is].EqualTo(0))
    End Sub

    <Test>
    Public Sub TheWindowGoesToTheTrayComesBackAndItsMenuOpensTheFormsAndExits()
        NewUser()
        Dim main As main = Forms.main
        ' Mono raises Resize as Minimized while it shows a minimized form, so that main_Resize hides
        ' it again: the window comes back at the second restore.
        Dim trayDoubleClick As Action = Sub() GetType(NotifyIcon).GetMethod("OnMouseDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.biaozhi, {New MouseEventArgs(MouseButtons.Left, 2, 0, 0, 0)})
        ' The tray icon's double-click and the 主界面 menu item are each put through the same
        ' minimize-and-restore cycle.
        For Each restore As Action In {trayDoubleClick, Sub() main.主界面ToolStripMenuItem.PerformClick()}
            main.WindowState = FormWindowState.Minimized
            WaitFor(Function() Not main.Visible)
            restore()
            WaitFor(Function() main.WindowState = FormWindowState.Normal)
            restore()
            WaitFor(Function() main.Visible And main.WindowState = FormWindowState.Normal)
        Next
        main.添加收支ToolStripMenuItem.PerformClick()
        main.项目设置ToolStripMenuItem.PerformClick()
        main.报表统计ToolStripMenuItem.PerformClick()
        main.系统设置ToolStripMenuItem.PerformClick()
        ' The four menu items open their forms, and all four stay visible at once.
        Assert.That(Forms.szlist.Visible And Forms.xiangmu.Visible And Forms.baobiao.Visible And Forms.edit.Visible)
        ' The login form is held in a local first, so the check after exit reads the same
        ' instance.
        Dim login As LoginForm1 = Forms.LoginForm1
        ' Exiting disposes both main and the login form and hides the tray icon.
        main.退出小富婆ToolStripMenuItem.PerformClick()
        Assert.That(main.IsDisposed And login.IsDisposed And Not main.biaozhi.Visible)
    End Sub

    ''' <summary>
    ''' dup and dup2 act on raw file descriptors; a started process inherits descriptor 1, which
    ''' Console.SetOut does not change.
    ''' </summary>
    <DllImport("libc")>
    Private Shared Function dup(ByVal fd As Integer) As Integer
    End Function

    <DllImport("libc")>
    Private Shared Function dup2(ByVal fd As Integer, ByVal fd2 As Integer) As Integer
    End Function

    ''' <summary>
    ''' What a program that action starts prints: the test's own standard output, which it inherits,
    ''' goes to a file while action runs.
    ''' </summary>
    Private Shared Function Printed(ByVal action As Action) As String
        Dim path As String = IO.Path.GetTempFileName()
        ' A copy of the real descriptor 1 is kept so standard output can be put back afterwards.
        Dim saved As Integer = dup(1)
        Using file As New IO.FileStream(path, IO.FileMode.Open)
            ' Descriptor 1 now refers to the temp file, so any process started during the action
            ' writes there.
            dup2(file.SafeFileHandle.DangerousGetHandle().ToInt32(), 1)
            action()
            ' Standard output is restored before the Using block closes the file.
            dup2(saved, 1)
        End Using
        WaitFor(Function() IO.File.ReadAllText(path).Contains(vbLf))
        ' Trim drops that line feed.
        Return IO.File.ReadAllText(path).Trim()
    End Function

    <Test>
    Public Sub TheLinksOpenTheirAddressesAndTheCalculatorStarts()
        NewUser()
        Dim main As main = Forms.main
        Assert.That(Printed(Sub() Click(main.Button6)), [Is].EqualTo("iexplore.exe http://www.homefinance.example/bbs"))
        Assert.That(Printed(Sub() Click(main.Button8)), [Is].EqualTo("iexplore.exe http://www.homefinance.example"))
        Assert.That(Printed(Sub() Click(main.Button10)), [Is].EqualTo("iexplore.exe http://www.homefinance.example/pages/Index/Main.aspx?type=4"))
        Assert.That(Printed(Sub() main.小富婆理财ToolStripMenuItem.PerformClick()), [Is].EqualTo("iexplore.exe http://www.homefinance.example/bbs"))
        Click(main.Button3)
        Dim link As LinkLabel = Forms.baobiao.LinkLabel1
        ' LinkClicked is raised through the protected OnLinkClicked, with the label's first link.
        Assert.That(Printed(Sub() GetType(LinkLabel).GetMethod("OnLinkClicked", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(link, {New LinkLabelLinkClickedEventArgs(link.Links(0))})), [Is].EqualTo("iexplore.exe http://www.cynemex.example"))
        ' Counting first means an xcalc already running can't satisfy the wait.
        Dim before As Integer = Process.GetProcessesByName("xcalc").Length
        Click(main.Button7)
        WaitFor(Function() Process.GetProcessesByName("xcalc").Length > before)
        ' Every xcalc process is killed, including any that ran before the test.
        For Each calculator As Process In Process.GetProcessesByName("xcalc")
            calculator.Kill()
        Next
    End Sub
End Class
