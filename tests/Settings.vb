''' <summary>
''' Tests the settings form opened from main, each test starting from a freshly registered and
''' signed-in account made through Ui's helpers. Each test fills controls, clicks buttons through
''' Click so their tab comes to the front, then checks the message boxes Answer collects and the
''' rows Rows reads back.
''' </summary>
Public Class Settings
    Inherits Ui

    <Test>
    Public Sub TheProfileIsSavedWithTheEmail()
        Dim name As String = NewUser()
        Dim edit As edit = OpenSettings()
        Assert.That(edit.username.Text & "/" & edit.tx_email.Text, [Is].EqualTo(name & "/a@b.cn"))
        edit.TBusername.Text = "阿花"
        edit.TBzhufu.Text = "省钱"
        edit.tx_email.Text = " new@mail.cn "
        edit.TabControl1.SelectedTab = edit.TabPage2
        ' Selecting item 7 should store "7" in images.
        edit.ListView1.FocusedItem = edit.ListView1.Items(7)
        edit.ListView1.Items(7).Selected = True
        Click(edit.ziliao_ok)
        Dim account As DataRow = Rows("select * from admin where adminname=@p0", name).Rows(0)
        Assert.That(account("username") & "/" & account("zhufu") & "/" & account("email") & "/" & account("images"), [Is].EqualTo("阿花/省钱/new@mail.cn/7"))
        ' Main's header must show the new name and motto without being reopened.
        Assert.That(Forms.main.namebox.Text & "/" & Forms.main.xinqing1.Text, [Is].EqualTo("阿花/省钱"))
    End Sub

    <Test>
    Public Sub ThePasswordChangesOnlyWithTheOldOneAndTwoEqualNewOnes()
        Dim name As String = NewUser()
        Dim edit As edit = OpenSettings()
        ' Each row holds the old password, the new one, the confirmation and the expected message;
        ' the third row succeeding only with pass1 shows that the earlier rows changed nothing.
        For Each attempt As String() In {New String() {"pass1", "", "", "新密码或确认密码不能为空！"},
                                         New String() {"pass1", "new1", "new2", "新密码跟确认密码不相符！"},
                                         New String() {"wrong", "new1", "new1", "原始密码错误！！~`~"},
                                         New String() {"pass1", "new1", "new1", "密码修改成功！"}}
            edit.TextBox1.Text = attempt(0)
            edit.TextBox2.Text = attempt(1)
            edit.TextBox3.Text = attempt(2)
            Assert.That(Answer(Sub() Click(edit.Button1)), [Is].EqualTo(attempt(3)))
        Next
        ' Closing every form makes SignIn start from a fresh login form.
        CloseAllForms()
        Assert.That(SignIn(name, "pass1"), Does.StartWith("用户名或密码错误"))
        Assert.That(SignIn(name, "new1"), [Is].Empty)
    End Sub

    <Test>
    Public Sub AnEntryIsAddedWithTheAccessFilesCategories()
        Dim name As String = NewUser()
        Dim edit As edit = OpenSettings()
        Click(edit.add)
        Assert.That(CType(edit.ComboBox2.DataSource, DataTable).Rows.Count, [Is].EqualTo(13))
        Assert.That(edit.ComboBox2.Text, [Is].EqualTo("生活费"))
        edit.RadioButton2.Checked = True
        Assert.That(CType(edit.ComboBox2.DataSource, DataTable).Rows.Count, [Is].EqualTo(8))
        edit.ComboBox2.Text = "分红"
        edit.TextBox4.Text = "0"
        Click(edit.add)
        ' "0" is refused through the error provider, not a message box.
        Assert.That(edit.ErrorProvider1.GetError(edit.TextBox4), [Is].EqualTo("请输入０～９的数字！"))
        edit.TextBox4.Text = "66"
        edit.TextBox5.Text = "股票"
        Assert.That(Answer(Sub() Click(edit.add)), [Is].EqualTo("添加成功！"))
        Dim entry As DataRow = Rows("select * from shouzhi where nameid=@p0", name).Rows(0)
        ' Under RadioButton2, 66 lands in shouru while zhichu stays 0, and the day comes from DT1.
        Assert.That(entry("userdate") & "/" & entry("shouru") & "/" & entry("zhichu") & "/" & entry("xiangmu") & "/" & entry("memo"), [Is].EqualTo(edit.DT1.Value.Date & "/66/0/分红/股票"))
    End Sub
End Class
