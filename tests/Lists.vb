''' <summary>
''' Drives the category list, the entry list with its two dialogs, and the profile form through
''' their controls, then checks both what the forms show and what the database holds. Each test
''' starts from NewUser, so the rows it counts by name are only its own. EntryList opens 收支管理 and
''' returns it only once it is enabled, and every later step reads that form's grid and labels. Each
''' deletion is answered No first, to show the row is kept, and then Yes, to show it is gone from
''' both the table and the form.
''' </summary>
Public Class Lists
    Inherits Ui

    Private Shared Function Items(ByVal list As ListControl) As String
        ' Reads the items from the list's bound DataTable, not from the control, joining the
        ' xiangmu column with commas; a Contains check on that string also matches part of a
        ' longer name.
        Return String.Join(",", CType(list.DataSource, DataTable).Rows.Cast(Of DataRow)().Select(Function(row) row("xiangmu")))
    End Function

    <Test>
    Public Sub CategoriesAreListedByKindAddedAndDeletedAfterConfirmation()
        Dim name As String = NewUser()
        Click(Forms.main.Button2)
        Dim xiangmu As xiangmu = Forms.xiangmu
        ' The list opens on the kind that holds 餐费, and checking RadioButton2 reloads it with the
        ' other kind, so the two kinds never show together.
        Assert.That(Items(xiangmu.ListBox1), Does.Contain("餐费").And.Not.Contain("工资"))
        xiangmu.RadioButton2.Checked = True
        Assert.That(Items(xiangmu.ListBox1), Does.Contain("工资").And.Not.Contain("餐费"))
        ' A 51-character name is expected to fail inside the database insert, and the SqlException
        ' comes out of the click itself rather than as a message box.
        xiangmu.Textlist.Text = New String("稿"c, 51)
        Assert.Throws(Of SqlClient.SqlException)(Sub() Click(xiangmu.Button1))
        xiangmu.Textlist.Text = "稿费"
        Assert.That(Answer(Sub() Click(xiangmu.Button1)), [Is].EqualTo("添加成功！"))
        Assert.That(Items(xiangmu.ListBox1), Does.Contain("稿费"))
        xiangmu.Textlist.Text = "稿费"
        ' No shows only the question, and the next query proves the category, stored with
        ' shouzhi=1, is still there.
        Assert.That(Answer(Sub() Click(xiangmu.Button2), DialogResult.No), [Is].EqualTo("您确认要删除本项目吗?"))
        Assert.That(Rows("select * from xiangmu where username=@p0 and xiangmu=N'稿费' and shouzhi=1", name).Rows.Count, [Is].EqualTo(1))
        ' With Yes, Answer returns both boxes joined by a line feed: the question first, then the
        ' success message.
        Assert.That(Answer(Sub() Click(xiangmu.Button2), DialogResult.Yes), [Is].EqualTo("您确认要删除本项目吗?" & vbLf & "删除成功！"))
        Assert.That(Items(xiangmu.ListBox1), Does.Not.Contain("稿费"))
        Assert.That(Rows("select * from xiangmu where username=@p0 and xiangmu=N'稿费'", name).Rows.Count, [Is].EqualTo(0))
    End Sub

    ''' <summary>
    ''' Opens 收支管理 from main and waits for its first query.
    ''' </summary>
    Private Shared Function EntryList() As szlist
        Click(Forms.main.Button1)
        Dim szlist As szlist = Forms.szlist
        ' Reading the grid or the labels before the form is enabled would race with its first
        ' load.
        WaitFor(Function() szlist.Enabled)
        Return szlist
    End Function

    <Test>
    Public Sub TheEntryListShowsTheLast30DaysWithTheirTotalsAndAllEntries()
        Dim name As String = NewUser()
        ' The entries lie 0, 30 and 31 days back: the first two fall in the list's opening window,
        ' and the third counts only toward the all-time totals, so the window gives 100 − 30 = 70
        ' and the total is 107 − 30 = 77.
        Entry(name, Today, 100, 0)
        Entry(name, Today.AddDays(-30), 0, 30)
        Entry(name, Today.AddDays(-31), 7, 0)
        DayFirstDates()
        Dim szlist As szlist = EntryList()
        Assert.That(szlist.szDGV.Rows.Count, [Is].EqualTo(2))
        Assert.That(szlist.Label1.Text & szlist.Label2.Text & szlist.Label3.Text, [Is].EqualTo("当月收入： 100当月支出： 30当月余额： 70"))
        Assert.That(szlist.Label4.Text & szlist.Label5.Text & szlist.Label6.Text, [Is].EqualTo("总 收 入： 107总 支 出： 30总 余 额： 77"))
        ' Narrowing the dates to 31 days back through yesterday keeps the 7 income and the 30
        ' expense, so the balance becomes 7 − 30 = −23; the label has no space before a minus
        ' sign, unlike " 70".
        szlist.Dt1.Value = Today.AddDays(-31)
        szlist.Dt2.Value = Today.AddDays(-1)
        Click(szlist.Button3)
        Assert.That(szlist.szDGV.Rows.Count, [Is].EqualTo(2))
        Assert.That(szlist.Label3.Text, [Is].EqualTo("当月余额：-23"))
        ' Button4 lists all three entries again, and the balance label then shows the all-time 77.
        Click(szlist.Button4)
        Assert.That(szlist.szDGV.Rows.Count, [Is].EqualTo(3))
        Assert.That(szlist.Label3.Text, [Is].EqualTo("当月余额： 77"))
    End Sub

    <Test>
    Public Sub TheSelectedEntryIsDeletedAfterConfirmation()
        Dim name As String = NewUser()
        Entry(name, Today, 100, 0)
        Entry(name, Today, 0, 5)
        Dim szlist As szlist = EntryList()
        ' The id is read from the grid before deleting, so the check afterwards targets exactly
        ' the chosen row.
        szlist.szDGV.CurrentCell = szlist.szDGV.Rows(1).Cells("userdate")
        Dim id As Integer = szlist.szDGV.CurrentRow.Cells("id").Value
        Assert.That(Answer(Sub() Click(szlist.delBu), DialogResult.No), [Is].EqualTo("您确认要删除本条收支吗?"))
        Assert.That(Rows("select * from shouzhi where nameid=@p0", name).Rows.Count, [Is].EqualTo(2))
        Answer(Sub() Click(szlist.delBu), DialogResult.Yes)
        Assert.That(Rows("select * from shouzhi where id=@p0", id).Rows.Count, [Is].EqualTo(0))
        Assert.That(szlist.szDGV.Rows.Count, [Is].EqualTo(1))
    End Sub

    <Test>
    Public Sub DeletingOrChangingWithNoEntrySaysSo()
        NewUser()
        Dim szlist As szlist = EntryList()
        ' With no entries, Yes on the confirmation still ends in the message asking for an entry
        ' first, and Button2 shows that message without ever making Dialog2 visible.
        Assert.That(Answer(Sub() Click(szlist.delBu), DialogResult.Yes), [Is].EqualTo("您确认要删除本条收支吗?" & vbLf & "请先添加收支!"))
        Assert.That(Answer(Sub() Click(szlist.Button2)), [Is].EqualTo("请先添加收支!"))
        Assert.That(Forms.Dialog2.Visible, [Is].False)
    End Sub

    <Test>
    Public Sub Dialog1AddsAnEntryThatTheListAndItsTotalsShow()
        Dim name As String = NewUser()
        Dim szlist As szlist = EntryList()
        ' Modal runs the click and passes the form it opens to the second action, so the dialog is
        ' filled in while it is shown.
        Modal(Sub() Click(szlist.addBu), Sub(form)
                                             Dim dialog As Dialog1 = form
                                             dialog.RadioButton2.Checked = True
                                             dialog.ComboBox1.Text = "奖金"
                                             dialog.TextBox1.Text = "abc"
                                             dialog.OK_Button.PerformClick()
                                             ' A non-numeric amount leaves an error on TextBox1
                                             ' and keeps the dialog open, so only the second OK,
                                             ' with 88, saves.
                                             Assert.That(dialog.ErrorProvider1.GetError(dialog.TextBox1), [Is].EqualTo("请输入０～９的数字！"))
                                             dialog.TextBox1.Text = "88"
                                             dialog.TextBox2.Text = "年终"
                                             dialog.OK_Button.PerformClick()
                                         End Sub)
        Dim entry As DataRow = Rows("select * from shouzhi where nameid=@p0", name).Rows(0)
        ' RadioButton2 marks an income here, so 88 goes to shouru and zhichu stays 0.
        Assert.That(entry("shouru") & "/" & entry("zhichu") & "/" & entry("xiangmu") & "/" & entry("memo"), [Is].EqualTo("88/0/奖金/年终"))
        Assert.That(szlist.szDGV.Rows.Count, [Is].EqualTo(1))
        Assert.That(szlist.Label4.Text, [Is].EqualTo("总 收 入： 88"))
    End Sub

    <Test>
    Public Sub Dialog2ChangesTheSelectedEntrysAmountAndCategory()
        Dim name As String = NewUser()
        Entry(name, Today.AddDays(-1), 0, 12)
        Entry(name, Today, 50, 0)
        Dim szlist As szlist = EntryList()
        For i As Integer = 0 To 1
            Dim row As DataGridViewRow = szlist.szDGV.Rows(i)
            szlist.szDGV.CurrentCell = row.Cells("userdate")
            ' Builds what Dialog2 should show for this row. Comparing zhichu with 0 yields True or
            ' False, which matches RadioButton1.Checked only if that button marks expenses. Adding
            ' shouru and zhichu gives the row's single amount: for the expense row, 0 + 12 gives
            ' 12.
            Dim expected As String = row.Cells("userdate").Value & "/" & (row.Cells("zhichu").Value <> 0) & "/" & Val(row.Cells("shouru").Value + row.Cells("zhichu").Value) & "/工资"
            Dim opened As String = ""
            Modal(Sub() Click(szlist.Button2), Sub(form)
                                                   Dim dialog As Dialog2 = form
                                                   opened = dialog.DateTimePicker1.Value.Date & "/" & dialog.RadioButton1.Checked & "/" & dialog.TextBox1.Text & "/" & dialog.ComboBox1.Text
                                                   dialog.RadioButton1.Checked = True
                                                   dialog.ComboBox1.Text = "餐费"
                                                   dialog.TextBox1.Text = "9"
                                                   dialog.OK_Button.PerformClick()
                                               End Sub)
            Assert.That(opened, [Is].EqualTo(expected))
        Next
        Dim entries As DataTable = Rows("select * from shouzhi where nameid=@p0 order by userdate", name)
        For Each entry As DataRow In entries.Rows
            ' Both rows end as 9 spent on 餐费, and ordering by userdate shows the earlier row kept
            ' yesterday's date, so the dialog changes the amount and the category but not the
            ' date; the total spent becomes 9 + 9 = 18.
            Assert.That(entry("shouru") & "/" & entry("zhichu") & "/" & entry("xiangmu"), [Is].EqualTo("0/9/餐费"))
        Next
        Assert.That(entries.Rows(0)("userdate"), [Is].EqualTo(Today.AddDays(-1)))
        Assert.That(szlist.Label5.Text, [Is].EqualTo("总 支 出： 18"))
    End Sub

    <Test>
    Public Sub TheProfileKeepsNicknameMottoAndAvatar()
        Dim name As String = NewUser()
        Dim main As main = Forms.main
        ' PictureBox has no PerformClick, so the protected Control.OnClick is invoked through
        ' reflection to raise PB1's Click.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(main.PB1, {EventArgs.Empty})
        Dim profile As Dluser = Forms.Dluser
        WaitFor(Function() profile.Visible)
        Assert.That(profile.TBadminname.Text & "/" & profile.TBusername.Text, [Is].EqualTo(name & "/小富婆软件"))
        profile.TBusername.Text = "新名"
        profile.TBzhufu.Text = "开心"
        ' Both FocusedItem and Selected are set on item 5, and the saved images column reads 5,
        ' the avatar's index in the list.
        profile.ListView1.FocusedItem = profile.ListView1.Items(5)
        profile.ListView1.Items(5).Selected = True
        Click(profile.OK_Button)
        Dim account As DataRow = Rows("select * from admin where adminname=@p0", name).Rows(0)
        Assert.That(account("username") & "/" & account("zhufu") & "/" & account("images"), [Is].EqualTo("新名/开心/5"))
        Assert.That(main.namebox.Text & "/" & main.xinqing1.Text, [Is].EqualTo("新名/开心"))
        Assert.That(profile.IsDisposed)
        ' 基本资料 starts from main's header, so a new e-mail alone keeps the nickname and motto.
        Dim edit As edit = OpenSettings()
        ' Only tx_email is changed before saving the settings.
        edit.tx_email.Text = "new@mail.cn"
        Click(edit.ziliao_ok)
        account = Rows("select * from admin where adminname=@p0", name).Rows(0)
        Assert.That(account("username") & "/" & account("zhufu") & "/" & account("email"), [Is].EqualTo("新名/开心/new@mail.cn"))
    End Sub
End Class
