Imports System.Data.SqlClient
Imports System.Reflection

''' <summary>
''' Drives the program's own forms as a person would: the message loop runs while a form waits for
''' its timer, each modal form is answered from a timer while the click that showed it waits, and
''' each test ends with every form closed, so that the next one starts as the program does.
''' </summary>
Public MustInherit Class Ui

    Friend Shared ReadOnly Property Forms As Global.selrario.My.MyProject.MyForms
        Get
            Return Global.selrario.My.MyProject.Forms
        End Get
    End Property

    Private unanswered As String
    Private watchdog As Timer
    Private culture As Globalization.CultureInfo

    ''' <summary>
    ''' A modal form that nothing answers within 15 seconds would hold the test forever: it is
    ''' closed, and the test fails.
    ''' </summary>
    <SetUp>
    Public Sub WatchModalForms()
        Dim seen As New Dictionary(Of Form, Date)
        unanswered = Nothing
        culture = Threading.Thread.CurrentThread.CurrentCulture
        watchdog = New Timer With {.Interval = 1000}
        AddHandler watchdog.Tick, Sub()
                                      For Each form As Form In Application.OpenForms.OfType(Of Form)().Where(Function(f) f.Modal AndAlso f.Visible).ToList()
                                          If Not seen.ContainsKey(form) Then seen(form) = Now
                                          If Now - seen(form) > TimeSpan.FromSeconds(15) Then
                                              unanswered = form.Text
                                              form.Close()
                                          End If
                                      Next
                                  End Sub
        watchdog.Start()
    End Sub

    <TearDown>
    Public Sub FailOnUnansweredModalForms()
        watchdog.Dispose()
        CloseAllForms()
        Threading.Thread.CurrentThread.CurrentCulture = culture
        If unanswered IsNot Nothing Then Assert.Fail("Nothing answered the modal form " & unanswered)
    End Sub

    Protected Shared Sub CloseAllForms()
        For Each form As Form In Application.OpenForms.OfType(Of Form)().ToList()
            form.Dispose()
        Next
        For Each form As PropertyInfo In Forms.GetType().GetProperties()
            form.SetValue(Forms, Nothing)
        Next
    End Sub

    ''' <summary>
    ''' The rest of the test runs under a culture that writes a date's day first (02/01/2026), as
    ''' the program may be run; the test's end restores its own.
    ''' </summary>
    Protected Shared Sub DayFirstDates()
        Threading.Thread.CurrentThread.CurrentCulture = New Globalization.CultureInfo("en-GB")
    End Sub

    Protected Shared Sub WaitFor(ByVal condition As Func(Of Boolean))
        Dim deadline As Date = Now.AddSeconds(30)
        Do Until condition()
            If Now > deadline Then Throw New TimeoutException()
            Application.DoEvents()
            Threading.Thread.Sleep(5)
        Loop
    End Sub

    ''' <summary>
    ''' Clicks a button as a person does: its tab is brought to the front first.
    ''' </summary>
    Protected Shared Sub Click(ByVal button As Button)
        Dim parent As Control = button.Parent
        While parent IsNot Nothing
            If TypeOf parent Is TabPage Then CType(parent.Parent, TabControl).SelectedTab = parent
            parent = parent.Parent
        End While
        Application.DoEvents()
        button.PerformClick()
    End Sub

    ''' <summary>
    ''' Clicks the content of a grid's cell.
    ''' </summary>
    Protected Shared Sub CellClick(ByVal grid As DataGridView, ByVal column As Integer, ByVal row As Integer)
        GetType(DataGridView).GetMethod("OnCellContentClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(grid, {New DataGridViewCellEventArgs(column, row)})
    End Sub

    ''' <summary>
    ''' Runs action; each modal form that it shows is handed to reply once it is on screen.
    ''' </summary>
    Protected Shared Sub Modal(ByVal action As Action, ByVal reply As Action(Of Form))
        Dim answered As New HashSet(Of Form)
        Dim failure As Exception = Nothing
        Dim timer As New Timer With {.Interval = 20}
        AddHandler timer.Tick, Sub()
                                   For Each form As Form In Application.OpenForms.OfType(Of Form)().ToList()
                                       If form.Modal AndAlso form.Visible AndAlso answered.Add(form) Then
                                           Try
                                               reply(form)
                                           Catch ex As Exception
                                               failure = If(failure, ex)
                                               form.Close()
                                           End Try
                                       End If
                                   Next
                               End Sub
        timer.Start()
        Try
            action()
        Finally
            timer.Dispose()
        End Try
        If failure IsNot Nothing Then Throw New Exception("A modal form's answer failed.", failure)
    End Sub

    ''' <summary>
    ''' Runs action, answering each message box that it shows with reply; gives their texts.
    ''' </summary>
    Protected Shared Function Answer(ByVal action As Action, Optional ByVal reply As DialogResult = DialogResult.OK) As String
        Dim texts As New List(Of String)
        Modal(action, Sub(box)
                          If box.GetType().Name <> "MessageBoxForm" Then Exit Sub
                          texts.Add(box.GetType().GetField("msgbox_text", BindingFlags.NonPublic Or BindingFlags.Instance).GetValue(box))
                          box.DialogResult = reply
                      End Sub)
        Return String.Join(vbLf, texts)
    End Function

    ''' <summary>
    ''' Registers an account through reg, starting from the login form; gives what reg said.
    ''' </summary>
    Protected Shared Function Register(ByVal name As String, Optional ByVal password As String = "pass1", Optional ByVal again As String = "pass1", Optional ByVal email As String = "a@b.cn", Optional ByVal wrongSum As Boolean = False) As String
        Forms.LoginForm1.Show()
        Click(Forms.LoginForm1.Button1)
        Dim reg As reg = Forms.reg
        WaitFor(Function() reg.Visible)
        reg.username.Text = name
        reg.userpass.Text = password
        reg.userpass1.Text = again
        reg.email.Text = email
        reg.yanzheng.Text = Val(reg.jiashu1.Text) + Val(reg.jiashu2.Text) + If(wrongSum, 1, 0)
        Return Answer(Sub() Click(reg.Button1))
    End Function

    Protected Shared Function NewName() As String
        Return "u" & Guid.NewGuid().ToString("N").Substring(0, 12)
    End Function

    ''' <summary>
    ''' Signs in from the login form; gives what it said.
    ''' </summary>
    Protected Shared Function SignIn(ByVal name As String, ByVal password As String) As String
        Forms.LoginForm1.Show()
        Forms.LoginForm1.UsernameTextBox.Text = name
        Forms.LoginForm1.PasswordTextBox.Text = password
        Return Answer(Sub() Click(Forms.LoginForm1.OK))
    End Function

    ''' <summary>
    ''' A new account, registered and signed in, with main's header filled in; gives its name.
    ''' </summary>
    Protected Shared Function NewUser() As String
        Dim name As String = NewName()
        Register(name)
        SignIn(name, "pass1")
        WaitFor(Function() Forms.main.Visible AndAlso Not Forms.main.Timer1.Enabled)
        Return name
    End Function

    ''' <summary>
    ''' Opens 软件设置 from main.
    ''' </summary>
    Protected Shared Function OpenSettings() As edit
        Click(Forms.main.Button5)
        Dim edit As edit = Forms.edit
        WaitFor(Function() edit.Visible)
        Return edit
    End Function

    ''' <summary>
    ''' Reads the database that the program writes, through its own connection string.
    ''' </summary>
    Protected Shared Function Rows(ByVal sql As String, ByVal ParamArray values As Object()) As DataTable
        Dim table As New DataTable
        Using connection As New SqlConnection(New Conn().Ret(""))
            Dim adapter As New SqlDataAdapter(sql, connection)
            For i As Integer = 0 To values.Length - 1
                adapter.SelectCommand.Parameters.AddWithValue("@p" & i, values(i))
            Next
            adapter.Fill(table)
        End Using
        Return table
    End Function

    ''' <summary>
    ''' An entry in the database, as the program stores one.
    ''' </summary>
    Protected Shared Sub Entry(ByVal name As String, ByVal day As Date, ByVal shouru As Double, ByVal zhichu As Double, Optional ByVal xiangmu As String = "工资")
        Rows("INSERT shouzhi (nameid,userdate,shouru,zhichu,xiangmu,memo) VALUES (@p0,@p1,@p2,@p3,@p4,'')", name, day, shouru, zhichu, xiangmu)
    End Sub
End Class
