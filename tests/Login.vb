''' <summary>
''' Exercises the login form and registration through the Register and SignIn helpers, whose
''' returned string the tests read as the message shown, empty when none was. Each test takes a
''' fresh name from NewName, so a "taken" name can only be one the test itself registered.
''' Registration is also checked for the account row, the seeded categories and the return to the
''' login form.
''' </summary>
Public Class Login
    Inherits Ui

    <Test>
    Public Sub TheMainFormIsShown()
        Forms.LoginForm1.Show()
        WaitFor(Function() Forms.LoginForm1.Visible)
        Assert.That(Forms.LoginForm1.OK.Text, Does.StartWith("登陆"))
    End Sub

    <Test>
    Public Sub SignInOpensMain()
        Dim name As String = NewName()
        Register(name)
        Assert.That(SignIn(name, "pass1"), [Is].Empty)
        Assert.That(Forms.main.Visible And Not Forms.LoginForm1.Visible)
    End Sub

    <Test>
    Public Sub AWrongPasswordIsRefused()
        Dim name As String = NewName()
        Register(name)
        Assert.That(SignIn(name, "pass2"), Does.StartWith("用户名或密码错误"))
        Assert.That(Forms.LoginForm1.Visible)
    End Sub

    <Test>
    Public Sub RegisterAddsTheAccountWithItsCategoriesAndReturnsToTheLoginForm()
        Dim name As String = NewName()
        DayFirstDates()
        ' The e-mail is given with spaces around it and stored without them; addate is compared by
        ' date only.
        Assert.That(Register(name, email:=" x@y.cn "), [Is].Empty)
        Dim account As DataRow = Rows("select * from admin where adminname=@p0", name).Rows(0)
        Assert.That(account("email") & "/" & CDate(account("addate")).Date, [Is].EqualTo("x@y.cn/" & Today))
        ' A new account is seeded with 8 categories with shouzhi=1 and 14 with shouzhi=0.
        Assert.That(Rows("select * from xiangmu where username=@p0 and shouzhi=1", name).Rows.Count, [Is].EqualTo(8))
        Assert.That(Rows("select * from xiangmu where username=@p0 and shouzhi=0", name).Rows.Count, [Is].EqualTo(14))
        Assert.That(Forms.LoginForm1.Visible And Not Forms.reg.Visible)
        ' After registering, the login form holds the new name and password.
        Assert.That(Forms.LoginForm1.UsernameTextBox.Text & "/" & Forms.LoginForm1.PasswordTextBox.Text, [Is].EqualTo(name & "/pass1"))
    End Sub

    <Test>
    Public Sub RegisterRefusesABadNameAPasswordMismatchABadEmailAWrongSumAndATakenName()
        Dim name As String = NewName()
        ' A three-letter name and one lengthened by eight digits both fail the same format check.
        Assert.That(Register("abc"), [Is].EqualTo("用户名格式不正确。"))
        Assert.That(Register(name & "12345678"), [Is].EqualTo("用户名格式不正确。"))
        Assert.That(Register(name, again:="pass2"), [Is].EqualTo("密码格式错误。"))
        Assert.That(Register(name, email:=""), [Is].EqualTo("邮箱输入不正确！"))
        Assert.That(Register(name, email:="a.b"), [Is].EqualTo("邮箱输入不正确！"))
        Assert.That(Register(name, wrongSum:=True), [Is].EqualTo("验证信息错误。"))
        ' None of the refused attempts wrote an account, so the unaltered Register that follows
        ' succeeds and only the repeat is refused as taken.
        Assert.That(Rows("select * from admin where adminname=@p0", name).Rows.Count, [Is].EqualTo(0))
        Register(name)
        Assert.That(Register(name), [Is].EqualTo("用户名已经注册，请更换用户名。"))
    End Sub

    <Test>
    Public Sub RegCheckResetNewSumAndBack()
        Dim taken As String = NewName()
        Register(taken)
        Click(Forms.LoginForm1.Button1)
        Dim reg As reg = Forms.reg
        reg.username.Text = NewName()
        Assert.That(Answer(Sub() Click(reg.Button4)), [Is].EqualTo("用户名可以注册。"))
        reg.username.Text = taken
        Assert.That(Answer(Sub() Click(reg.Button4)), [Is].EqualTo("用户名已经注册，请更换用户名。"))
        reg.jiashu1.Text = "x"
        reg.jiashu2.Text = "x"
        Click(reg.Button5)
        ' Button5 replaces both sum fields with digits.
        Assert.That(reg.jiashu1.Text & reg.jiashu2.Text, Does.Match("^\d+$"))
        reg.userpass.Text = "p"
        reg.userpass1.Text = "p"
        Click(reg.Button2)
        ' Button2 clears the name and both passwords.
        Assert.That(reg.username.Text & reg.userpass.Text & reg.userpass1.Text, [Is].Empty)
        Click(reg.Button3)
        Assert.That(Forms.LoginForm1.Visible And Not reg.Visible)
    End Sub
End Class
