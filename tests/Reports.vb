Public Class Reports
    Inherits Ui

    ''' <summary>
    ''' Opens 报表统计 from main and waits for its month totals.
    ''' </summary>
    Private Shared Function OpenReports() As baobiao
        Click(Forms.main.Button3)
        Dim baobiao As baobiao = Forms.baobiao
        WaitFor(Function() baobiao.TabControl1.Enabled)
        Return baobiao
    End Function

    <Test>
    Public Sub TheQueryIsNarrowedByTypeAndCategoryWithItsSumAndAllIsListed()
        Dim name As String = NewUser()
        Entry(name, Today, 100, 0, "工资")
        Entry(name, Today, 0, 30, "餐费")
        Entry(name, Today.AddDays(-5), 0, 20, "工资")
        Entry(name, Today.AddDays(-40), 7, 0, "工资")
        Dim baobiao As baobiao = OpenReports()
        Assert.That(CType(baobiao.tjxiangmu.DataSource, DataTable).Rows.Count, [Is].EqualTo(21))
        ' Each row holds the type, the category, the row count and the sum text. The entry 40 days
        ' back is left out of the query, which leaves income of 100 and expenses of 30 + 20 = 50,
        ' a balance of 50 over three rows; with 工资 alone, 100 − 20 = 80.
        For Each query As String() In {New String() {"请选择", "请选择", "3", "余额： 50"},
                                       New String() {"支出", "请选择", "2", "支出： 50"},
                                       New String() {"收入", "请选择", "1", "收入： 100"},
                                       New String() {"请选择", "工资", "2", "余额： 80"},
                                       New String() {"支出", "工资", "1", "支出： 20"},
                                       New String() {"收入", "工资", "1", "收入： 100"}}
            baobiao.ComboBox1.Text = query(0)
            baobiao.tjxiangmu.Text = query(1)
            Click(baobiao.Button3)
            ' The query itself is the failure message, so a failing row names itself.
            Assert.That(baobiao.szDGV.Rows.Count & "/" & baobiao.sum.Text, [Is].EqualTo(query(2) & "/" & query(3)), String.Join(",", query))
        Next
        Click(baobiao.Button1)
        ' Button1 lists all four entries and resets both combo boxes.
        Assert.That(baobiao.szDGV.Rows.Count & baobiao.ComboBox1.Text & baobiao.tjxiangmu.Text, [Is].EqualTo("4请选择请选择"))
    End Sub

    <Test>
    Public Sub TheMonthTotalsOfThisYearAndLastYear()
        Dim name As String = NewName()
        Register(name)
        Dim year As Integer = Today.Year
        ' January nets 12.4 − 7.5 = 4.9 and February 0 − 1 = −1. For the year, that is 12.4 income
        ' and 7.5 + 1 = 8.5 spent, leaving 3.9. Last year holds only March's 200, and the entry
        ' from two years back counts in neither year.
        Entry(name, New Date(year, 1, 10), 12.4, 0, "工资")
        Entry(name, New Date(year, 1, 31), 0, 7.5, "餐费")
        Entry(name, New Date(year, 2, 1), 0, 1, "餐费")
        Entry(name, New Date(year - 1, 3, 5), 200, 0, "奖金")
        Entry(name, New Date(year - 2, 3, 5), 9, 0, "奖金")
        ' The entries exist before signing in, so they are already in place when main and the
        ' reports open.
        SignIn(name, "pass1")
        Dim baobiao As baobiao = OpenReports()
        ' The February balance prints as "-1" with no leading space, unlike the positive values.
        Assert.That(baobiao.s1.Text & baobiao.z1.Text & baobiao.j1.Text & baobiao.z2.Text & baobiao.j2.Text, [Is].EqualTo(" 12.4 7.5 4.9 1-1"))
        Assert.That(baobiao.jinsum.Text, [Is].EqualTo(" " & year & "年总统计：   收入总金额： 12.4元    支出总金额： 8.5元    总结余： 3.9元"))
        Assert.That(baobiao.sr3.Text & baobiao.zc3.Text & baobiao.jy3.Text & baobiao.sr4.Text, [Is].EqualTo(" 200 0 200 0"))
        Assert.That(baobiao.qtongji.Text, [Is].EqualTo(" " & (year - 1) & "年总统计：   收入总金额： 200元    支出总金额： 0元    总结余： 200元"))
    End Sub

    ''' <summary>
    ''' The lines of the file that the Excel stand-in writes when click exports a grid.
    ''' </summary>
    Private Shared Function Exported(ByVal button As Button) As String()
        Dim printed As New IO.StringWriter
        Dim console As IO.TextWriter = System.Console.Out
        System.Console.SetOut(printed)
        Try
            Click(button)
        Finally
            ' Restored in Finally, so a failing click doesn't leave the console captured.
            System.Console.SetOut(console)
        End Try
        Return IO.File.ReadAllLines(printed.ToString().Trim())
    End Function

    <Test>
    Public Sub TheEntriesShownAreExportedToExcel()
        Dim name As String = NewUser()
        Entry(name, Today, 100, 0, "工资")
        Entry(name, Today.AddDays(-1), 0, 30, "餐费")
        Dim baobiao As baobiao = OpenReports()
        Click(baobiao.Button1)
        Dim lines As String() = Exported(baobiao.Button2)
        Assert.That(lines, [Is].EqualTo({"时间" & vbTab & "收入" & vbTab & "支出" & vbTab & "项目" & vbTab & "说明",
                                        Convert.ToString(Today) & vbTab & "100" & vbTab & "0" & vbTab & "工资" & vbTab,
                                        Convert.ToString(Today.AddDays(-1)) & vbTab & "0" & vbTab & "30" & vbTab & "餐费" & vbTab}))
    End Sub

    <Test>
    Public Sub TheDiaryIsListedByDatesOrAllOpenedChangedAndExported()
        Dim name As String = NewUser()
        ' One diary entry is three days old and one is seventy: rjchaxun's dates return only the
        ' recent one, and rjall returns both.
        Rows("INSERT riji (nameid,title,daterj,neirong,flat) VALUES (@p0,N'近',@p1,N'三天前',1)", name, Today.AddDays(-3))
        Rows("INSERT riji (nameid,title,daterj,neirong,flat) VALUES (@p0,N'远',@p1,N'七十天前',0)", name, Today.AddDays(-70))
        Dim baobiao As baobiao = OpenReports()
        Click(baobiao.rjchaxun)
        Assert.That(baobiao.rjdgv.Rows.Count, [Is].EqualTo(1))
        Click(baobiao.rjall)
        Assert.That(baobiao.rjdgv.Rows.Count, [Is].EqualTo(2))
        baobiao.rjdgv.CurrentCell = baobiao.rjdgv.Rows(1).Cells("title")
        Dim opened As String = ""
        Dim said As String = ""
        Modal(Sub() CellClick(baobiao.rjdgv, baobiao.rjdgv.Columns("title").Index, 1),
              Sub(form)
                  ' Modal can also hand over other forms; only rijishow is handled.
                  If TypeOf form IsNot rijishow Then Exit Sub
                  Dim entry As rijishow = form
                  WaitFor(Function() Not entry.Timer1.Enabled)
                  opened = entry.riji1.Text & "/" & entry.riji2.Text
                  entry.riji2.Text = "改写"
                  ' Button1 saves the rewritten text, and Button2 closes the entry.
                  said = Answer(Sub() Click(entry.Button1))
                  Click(entry.Button2)
              End Sub)
        Assert.That(opened & "/" & said, [Is].EqualTo("远/七十天前/修改日记成功！"))
        Assert.That(Rows("select * from riji where nameid=@p0 and title=N'远'", name).Rows(0)("neirong"), [Is].EqualTo("改写"))
        Dim lines As String() = Exported(baobiao.tuexcel)
        Assert.That(lines(0), [Is].EqualTo("时间" & vbTab & "标题" & vbTab & "日记正文" & vbTab & "flat"))
        ' A header line plus the two diary rows.
        Assert.That(lines.Length, [Is].EqualTo(3))
    End Sub

    <Test>
    Public Sub RemindersAreSavedListedWhileCurrentAndDeleted()
        Dim name As String = NewUser()
        Dim baobiao As baobiao = OpenReports()
        DayFirstDates()
        Assert.That(Answer(Sub() Click(baobiao.Button4)), [Is].EqualTo("请输入提醒标题或提醒内容"))
        ' Each reminder is a title, then its start and end as days from today: −1 to 1 spans
        ' today, −10 to −5 has passed, and 2 to 5 is still ahead. Button5 then lists only the
        ' first.
        For Each reminder As Object() In {New Object() {"当前", -1, 1}, New Object() {"过期", -10, -5}, New Object() {"未到", 2, 5}}
            baobiao.tx_title.Text = reminder(0)
            baobiao.tx_ce.Text = "内容"
            baobiao.tx_dt.Value = Today.AddDays(reminder(1))
            baobiao.tx_enddate.Value = Today.AddDays(reminder(2))
            Assert.That(Answer(Sub() Click(baobiao.Button4)), [Is].EqualTo("提醒保存成功！"))
        Next
        ' tx_date takes tx_dt's value, yesterday for the first reminder.
        Assert.That(Rows("select * from tixing where tx_nameid=@p0 and tx_date=@p1", name, Today.AddDays(-1)).Rows.Count, [Is].EqualTo(1))
        Assert.That(Rows("select * from tixing where tx_nameid=@p0", name).Rows.Count, [Is].EqualTo(3))
        Click(baobiao.Button5)
        Assert.That(baobiao.tx_grid.Rows.Count & "/" & baobiao.tx_grid.Rows(0).Cells("tx_title").Value, [Is].EqualTo("1/当前"))
        Assert.That(Answer(Sub() Click(baobiao.Button7)), [Is].EqualTo("删除成功！"))
        Assert.That(baobiao.tx_grid.Rows.Count, [Is].EqualTo(0))
        Assert.That(Rows("select * from tixing where tx_nameid=@p0 and tx_title=N'当前'", name).Rows.Count, [Is].EqualTo(0))
        ' With the grid empty, delete finds no row to remove.
        Assert.That(Answer(Sub() Click(baobiao.Button7)), [Is].EqualTo("请选择需要删除的记录！!"))
        ' tx_ce still holds 内容 and tx_enddate is still five days ahead from the last reminder, so
        ' a start of today makes this reminder current.
        baobiao.tx_title.Text = "又一个"
        baobiao.tx_dt.Value = Today
        Assert.That(Answer(Sub() Click(baobiao.Button4)), [Is].EqualTo("提醒保存成功！"))
        Click(baobiao.Button5)
        Assert.That(baobiao.tx_grid.Rows.Count & "/" & baobiao.tx_grid.Rows(0).Cells("tx_title").Value, [Is].EqualTo("1/又一个"))
    End Sub

    <Test>
    Public Sub TheStatisticsCountEntriesTodaysEntriesAndMembers()
        Dim name As String = NewUser()
        Entry(name, Today, 1, 0, "工资")
        Dim baobiao As baobiao = OpenReports()
        Click(baobiao.tongji)
        ' The expected counts come from the whole database, not just this account, matching totals
        ' over all members.
        Dim counts As String = "记账总条数： " & Rows("select id from shouzhi").Rows.Count & vbCrLf &
                               "今日记账条数： " & Rows("select id from shouzhi where userdate=@p0", Today).Rows.Count & vbCrLf &
                               "总会员数： " & Rows("select id from admin").Rows.Count
        Assert.That(baobiao.tongjitxt.Text, [Is].EqualTo("小富婆家庭理财软件" & vbCrLf & "会员名：" & name & vbCrLf & "昵称：小富婆软件" & vbCrLf & counts & vbCrLf))
    End Sub
End Class
