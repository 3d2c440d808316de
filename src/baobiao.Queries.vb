' Loads one user's income and expense records and diary entries from SQL Server into grids, and
' computes month-by-month totals for a chosen year and the year before it. The Load handler
' disables the tabs and sets the default date ranges. It then fills the category combo from a
' local Jet database and starts Timer1, whose first tick runs both yearly summaries and re-enables
' the tabs. Every SQL query filters on nameid, taken from LoginForm1's username box. Each query
' method opens the shared sqlConnection1, fills a fresh DataSet table named "biao" and closes the
' connection, so the connection must already be closed whenever one of them is called.
Imports System.Data.SqlClient
Imports System.Data.OleDb     '引用数据库

Partial Public Class baobiao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Builds one of four queries from the type box ComboBox1 ("支出" for expense, any other choice
    ''' for income) and the category box tjxiangmu, where "请选择" means no choice. It then binds the
    ''' result to szDGV and writes a total into the sum label. The date range runs from Dt1 to Dt2
    ''' inclusive, using only the date part written as yyyy-MM-dd literals, and rows come newest
    ''' first.
    ''' </summary>
    Public Sub showcl()
        Dim sql As String
        Dim sda As SqlClient.SqlDataAdapter
        Dim ds As DataSet

        Dim readsum1 As Double
        Dim readsum2 As Double


        Dim rows As Integer

        sqlConnection1.Open()

        ' The combined case is tested first, so choosing both a type and a category gives the
        ' narrowest filter. Type-only and category-only are tested afterwards.
        If ComboBox1.Text <> "请选择" And tjxiangmu.Text <> "请选择" Then ' 有查询条件
            If ComboBox1.Text = "支出" Then
                ' An expense query keeps only rows whose zhichu differs from the string '0'; the
                ' income branch below does the same with shouru.
                sql = "select * from shouzhi where nameid=@nameid and userdate>='" & Format(Dt1.Value.Date, "yyyy-MM-dd") & "'and userdate<='" & Format(Dt2.Value.Date, "yyyy-MM-dd") & "'and xiangmu=@xiangmu and zhichu<>'0' order by userdate desc"
            Else
                sql = "select * from shouzhi where nameid=@nameid and userdate>='" & Format(Dt1.Value.Date, "yyyy-MM-dd") & "'and userdate<='" & Format(Dt2.Value.Date, "yyyy-MM-dd") & "'and xiangmu=@xiangmu and shouru<>'0' order by userdate desc"
            End If

        ElseIf ComboBox1.Text <> "请选择" Then     ' 仅有收入、支出查询条件
            If ComboBox1.Text = "支出" Then
                sql = "select * from shouzhi where nameid=@nameid and userdate>='" & Format(Dt1.Value.Date, "yyyy-MM-dd") & "'and userdate<='" & Format(Dt2.Value.Date, "yyyy-MM-dd") & "'and zhichu<>'0' order by userdate desc"
            Else
                sql = "select * from shouzhi where nameid=@nameid and userdate>='" & Format(Dt1.Value.Date, "yyyy-MM-dd") & "'and userdate<='" & Format(Dt2.Value.Date, "yyyy-MM-dd") & "'and shouru<>'0' order by userdate desc"
            End If

        ElseIf tjxiangmu.Text <> "请选择" Then    ' 仅有项目查询条件
            sql = "select * from shouzhi where nameid=@nameid and userdate>='" & Format(Dt1.Value.Date, "yyyy-MM-dd") & "'and userdate<='" & Format(Dt2.Value.Date, "yyyy-MM-dd") & "'and xiangmu=@xiangmu order by userdate desc"

        Else                                    ' 无查询条件
            sql = "select * from shouzhi where nameid=@nameid and userdate>='" & Format(Dt1.Value.Date, "yyyy-MM-dd") & "'and userdate<='" & Format(Dt2.Value.Date, "yyyy-MM-dd") & "'order by userdate desc"
        End If
        ' Both parameters are added on every branch, so the branches differ only in their SQL
        ' text; queries without @xiangmu just leave it unused.
        sda = New SqlClient.SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        sda.SelectCommand.Parameters.AddWithValue("@xiangmu", tjxiangmu.Text)
        ds = New DataSet
        sda.Fill(ds, "biao")
        szDGV.DataSource = ds.Tables("biao")
        ' The filled DataTable holds its rows after the connection closes, so the grid keeps its
        ' data while the columns are styled below.
        sqlConnection1.Close()

        ' Columns are looked up by name, so these lines fail if the shouzhi table lacks any of
        ' userdate, shouru, zhichu, xiangmu, memo, ID or nameID.
        szDGV.Columns("userdate").Width = 80
        szDGV.Columns("shouru").Width = 60
        szDGV.Columns("zhichu").Width = 60
        szDGV.Columns("xiangmu").Width = 100
        szDGV.Columns("memo").Width = 420
        szDGV.Columns("userdate").HeaderText = "时间"
        szDGV.Columns("shouru").HeaderText = "收入"
        szDGV.Columns("zhichu").HeaderText = "支出"
        szDGV.Columns("xiangmu").HeaderText = "项目"
        szDGV.Columns("memo").HeaderText = "说明"
        szDGV.Columns("ID").Visible = False
        szDGV.Columns("nameID").Visible = False

        ' Val turns each cell into a Double, so a blank or non-numeric cell counts as 0. For
        ' example, zhichu values 12.5 and 30 give 42.5, shown as "支出： 42.5" because Str puts a
        ' space before non-negative numbers.
        If ComboBox1.Text = "支出" Then
            For rows = 0 To ds.Tables(0).Rows.Count - 1
                readsum1 = Val(ds.Tables(0).Rows(rows).Item("zhichu")) + readsum1
            Next
            sum.Text = ""
            sum.Text = "支出：" + Str(readsum1)
        End If


        If ComboBox1.Text = "收入" Then
            For rows = 0 To ds.Tables(0).Rows.Count - 1
                readsum2 = Val(ds.Tables(0).Rows(rows).Item("shouru")) + readsum2
            Next
            sum.Text = ""
            sum.Text = "收入：" + Str(readsum2)
        End If

        ' With no type chosen, both columns are summed and the label shows income minus expense.
        ' For example, income 100 and expense 42.5 display as " 57.5". With any other ComboBox1
        ' text, none of the three blocks runs and the label keeps its old value.
        If ComboBox1.Text = "请选择" Then

            For rows = 0 To ds.Tables(0).Rows.Count - 1
                readsum2 = Val(ds.Tables(0).Rows(rows).Item("shouru")) + readsum2
            Next
            For rows = 0 To ds.Tables(0).Rows.Count - 1
                readsum1 = Val(ds.Tables(0).Rows(rows).Item("zhichu")) + readsum1
            Next
            sum.Text = "余额：" + Str(readsum2 - readsum1)
        End If

    End Sub
    ''' <summary>
    ''' Lists every shouzhi row for the user, newest first, with no date, type or category filter,
    ''' and applies the same column layout as showcl. It leaves the sum label unchanged.
    ''' </summary>
    Public Sub allshow()

        Dim sql As String
        Dim sda As SqlClient.SqlDataAdapter
        Dim ds As DataSet

        sqlConnection1.Open()

        sql = "select * from shouzhi where nameid=@nameid order by userdate desc"
        sda = New SqlClient.SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        ds = New DataSet
        sda.Fill(ds, "biao")
        szDGV.DataSource = ds.Tables("biao")
        sqlConnection1.Close()

        szDGV.Columns("userdate").Width = 80
        szDGV.Columns("shouru").Width = 60
        szDGV.Columns("zhichu").Width = 60
        szDGV.Columns("xiangmu").Width = 100
        szDGV.Columns("memo").Width = 420
        szDGV.Columns("userdate").HeaderText = "时间"
        szDGV.Columns("shouru").HeaderText = "收入"
        szDGV.Columns("zhichu").HeaderText = "支出"
        szDGV.Columns("xiangmu").HeaderText = "项目"
        szDGV.Columns("memo").HeaderText = "说明"
        szDGV.Columns("ID").Visible = False
        szDGV.Columns("nameID").Visible = False

    End Sub

    ''' <summary>
    ''' Tabs stay disabled until Timer1's first tick has filled both yearly summaries. The group box
    ''' captions take tongdata's year and the year before it, each with Str's leading space.
    ''' </summary>
    Private Sub baobiao_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TabControl1.Enabled = False       '禁用分页
        Timer1.Enabled = True             '打开时间控件
        gb1.Text = Str(tongdata.Value.Year) + "年统计"
        GB2.Text = Str(tongdata.Value.Year - 1) + "年统计"

        Dim ts As TimeSpan
        ' ddq is midnight on Dt1's current day. The start dates are fixed spans of 30 and 60 days
        ' back from it, not calendar months.
        Dim ddq As New DateTime(Dt1.Value.Year, Dt1.Value.Month, Dt1.Value.Day, 0, 0, 0)  ' 作为基期
        ts = New TimeSpan(30, 0, 0, 0, 0)
        Dim qsrq As DateTime = ddq.Subtract(ts)    ' 上个月的此时，作为起始时间

        ts = New TimeSpan(60, 0, 0, 0, 0)
        Dim rjqs As DateTime = ddq.Subtract(ts)   ' 两个月前的此时，作为日记起始时间
        rjrq1.Value = rjqs
        ' Dt1 is overwritten only after both start dates have been computed, so both come from
        ' Dt1's original value.
        Dt1.Value = qsrq

        tj_xiangmu()    ' 初始化 分类统计 项目下拉菜单 

    End Sub

    ''' <summary>
    ''' Fills the category combo from the xiangmu column of the class table in a Jet database. The
    ''' file path db/123.mdb is relative, so it resolves against the process's current directory.
    ''' The combo text is then set to "请选择", which showcl treats as no category.
    ''' </summary>
    Private Sub tj_xiangmu()                                                           ' 获取到项目

        tjxiangmu.Items.Add("请选择")
        Dim oda As OleDbDataAdapter                                                    '定义适配器
        Dim odc As OleDbConnection                                                     ' 定义链接数据库变量

        Dim jet As String = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=db/123.mdb;" & _
                 "User ID=admin;Password=;Jet OLEDB:Database Password=<db-password>"
        odc = New OleDbConnection(jet)
        Dim ds As New DataSet
        ' Fill opens the closed connection itself and closes it again once the rows are read.
        oda = New OleDbDataAdapter("select * from class ", odc)
        oda.Fill(ds, "class")
        tjxiangmu.DataSource = ds.Tables("class")
        tjxiangmu.DisplayMember = "xiangmu"
        odc.Open()
        odc.Close()
        tjxiangmu.Text = "请选择"

    End Sub

    ''' <summary>
    ''' Disables itself after one pass, so the 24 monthly queries of sumcl and qsumcl run once,
    ''' after Load has returned. Only then are the tabs re-enabled.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        sumcl()               ' 今年统计数据 分月统计
        qsumcl()              ' 去年统计数据 分月统计
        Timer1.Enabled = False
        TabControl1.Enabled = True
    End Sub
    ''' <summary>
    ''' Loops over months 1 to 12 of tongdata's year. For each month it queries the user's rows
    ''' between the first and last day, sums zhichu into sum5 and shouru into sum6, and writes them
    ''' and their difference into that month's z, s and j labels. It also keeps yearly totals for
    ''' the jinsum line.
    ''' </summary>
    Private Sub sumcl()         ' 统计 月收支总情况
        Dim ds As DataSet
        Dim sda As SqlClient.SqlDataAdapter
        Dim sql As String
        Dim zithsum As Double = 0
        Dim zishsum As Double = 0
        Dim aa As Integer = 1
        Do
            Dim sum5 As Double = 0
            Dim sum6 As Double = 0
            sqlConnection1.Open()

            Dim ddq1 As New DateTime(tongdata.Value.Year, aa, 1, 0, 0, 0)
            ' Date.DaysInMonth gives the real last day, so February ends on the 29th in a leap
            ' year and on the 28th otherwise.
            Dim ddq2 As New DateTime(tongdata.Value.Year, aa, Date.DaysInMonth(tongdata.Value.Year, aa), 0, 0, 0)

            sql = "select * from shouzhi where nameid=@nameid and userdate>='" & Format(ddq1, "yyyy-MM-dd") & "'and userdate<='" & Format(ddq2, "yyyy-MM-dd") & "' order by nameid desc"
            sda = New SqlClient.SqlDataAdapter(sql, sqlConnection1)
            sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
            ds = New DataSet
            ' On a failed Fill the connection is closed before the exception is rethrown, so a
            ' later Open on sqlConnection1 does not hit an already-open connection.
            Try
                sda.Fill(ds, "biao")
            Catch
                sqlConnection1.Close()
                Throw
            End Try

            Dim rows As Integer
            For rows = 0 To ds.Tables(0).Rows.Count - 1
                sum5 = Val(ds.Tables(0).Rows(rows).Item("zhichu")) + sum5
            Next
            ' The yearly totals are updated only after a month's loop has finished, so each month
            ' adds to them exactly once.
            zithsum = sum5 + zithsum

            For rows = 0 To ds.Tables(0).Rows.Count - 1
                sum6 = Val(ds.Tables(0).Rows(rows).Item("shouru")) + sum6
            Next
            zishsum = sum6 + zishsum

            ' Exactly one of the twelve blocks matches on each pass, and aa selects which set of
            ' labels receives that month's figures.
            If aa = 1 Then
                z1.Text = Str(sum5)
                s1.Text = Str(sum6)
                j1.Text = Str(sum6 - sum5)
            End If

            If aa = 2 Then
                z2.Text = Str(sum5)
                s2.Text = Str(sum6)
                j2.Text = Str(sum6 - sum5)
            End If

            If aa = 3 Then
                z3.Text = Str(sum5)
                s3.Text = Str(sum6)
                j3.Text = Str(sum6 - sum5)
            End If

            If aa = 4 Then
                z4.Text = Str(sum5)
                s4.Text = Str(sum6)
                j4.Text = Str(sum6 - sum5)
            End If
            If aa = 5 Then
                z5.Text = Str(sum5)
                s5.Text = Str(sum6)
                j5.Text = Str(sum6 - sum5)
            End If

            If aa = 6 Then
                z6.Text = Str(sum5)
                s6.Text = Str(sum6)
                j6.Text = Str(sum6 - sum5)
            End If
            If aa = 7 Then
                z7.Text = Str(sum5)
                s7.Text = Str(sum6)
                j7.Text = Str(sum6 - sum5)
            End If
            If aa = 8 Then
                z8.Text = Str(sum5)
                s8.Text = Str(sum6)
                j8.Text = Str(sum6 - sum5)
            End If
            If aa = 9 Then
                z9.Text = Str(sum5)
                s9.Text = Str(sum6)
                j9.Text = Str(sum6 - sum5)
            End If
            If aa = 10 Then
                z10.Text = Str(sum5)
                s10.Text = Str(sum6)
                j10.Text = Str(sum6 - sum5)
            End If
            If aa = 11 Then
                z11.Text = Str(sum5)
                s11.Text = Str(sum6)
                j11.Text = Str(sum6 - sum5)
            End If
            If aa = 12 Then
                z12.Text = Str(sum5)
                s12.Text = Str(sum6)
                j12.Text = Str(sum6 - sum5)
            End If
            ' The connection is closed at the end of every month and opened again at the top of
            ' the next pass.
            sqlConnection1.Close()
            aa = aa + 1
        Loop Until aa > 12

        ' For example, income 5000 and expense 3200 give a 总结余 of 1800. Each amount carries Str's
        ' leading space.
        jinsum.Text = Str(tongdata.Value.Year) + "年总统计：   " + "收入总金额：" + Str(zishsum) + "元    " + "支出总金额：" + Str(zithsum) + "元    " + "总结余：" + Str(zishsum - zithsum) + "元"

    End Sub
    ''' <summary>
    ''' Works like sumcl, but for the year before tongdata's year. It writes into the zc, sr and jy
    ''' labels and the qtongji summary line.
    ''' </summary>
    Private Sub qsumcl()         ' 统计 月收支总情况             ' 去年的统计
        Dim ds As DataSet
        Dim sda As SqlClient.SqlDataAdapter
        Dim sql As String
        Dim zithsum As Double = 0
        Dim zishsum As Double = 0
        Dim aa As Integer = 1
        Do
            Dim sum5 As Double = 0
            Dim sum6 As Double = 0
            sqlConnection1.Open()

            Dim ddq1 As New DateTime(tongdata.Value.Year - 1, aa, 1, 0, 0, 0)
            Dim ddq2 As New DateTime(tongdata.Value.Year - 1, aa, Date.DaysInMonth(tongdata.Value.Year - 1, aa), 0, 0, 0)

            sql = "select * from shouzhi where nameid=@nameid and userdate>='" & Format(ddq1, "yyyy-MM-dd") & "'and userdate<='" & Format(ddq2, "yyyy-MM-dd") & "' order by nameid desc"
            sda = New SqlClient.SqlDataAdapter(sql, sqlConnection1)
            sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
            ds = New DataSet
            Try
                sda.Fill(ds, "biao")
            Catch
                sqlConnection1.Close()
                Throw
            End Try

            Dim rows As Integer
            For rows = 0 To ds.Tables(0).Rows.Count - 1
                sum5 = Val(ds.Tables(0).Rows(rows).Item("zhichu")) + sum5
            Next
            zithsum = sum5 + zithsum

            For rows = 0 To ds.Tables(0).Rows.Count - 1
                sum6 = Val(ds.Tables(0).Rows(rows).Item("shouru")) + sum6

            Next
            zishsum = sum6 + zishsum
            If aa = 1 Then
                zc1.Text = Str(sum5)
                sr1.Text = Str(sum6)
                jy1.Text = Str(sum6 - sum5)
            End If

            If aa = 2 Then
                zc2.Text = Str(sum5)
                sr2.Text = Str(sum6)
                jy2.Text = Str(sum6 - sum5)
            End If

            If aa = 3 Then
                zc3.Text = Str(sum5)
                sr3.Text = Str(sum6)
                jy3.Text = Str(sum6 - sum5)
            End If

            If aa = 4 Then
                zc4.Text = Str(sum5)
                sr4.Text = Str(sum6)
                jy4.Text = Str(sum6 - sum5)
            End If
            If aa = 5 Then
                zc5.Text = Str(sum5)
                sr5.Text = Str(sum6)
                jy5.Text = Str(sum6 - sum5)
            End If

            If aa = 6 Then
                zc6.Text = Str(sum5)
                sr6.Text = Str(sum6)
                jy6.Text = Str(sum6 - sum5)
            End If
            If aa = 7 Then
                zc7.Text = Str(sum5)
                sr7.Text = Str(sum6)
                jy7.Text = Str(sum6 - sum5)
            End If
            If aa = 8 Then
                zc8.Text = Str(sum5)
                sr8.Text = Str(sum6)
                jy8.Text = Str(sum6 - sum5)
            End If
            If aa = 9 Then
                zc9.Text = Str(sum5)
                sr9.Text = Str(sum6)
                jy9.Text = Str(sum6 - sum5)
            End If
            If aa = 10 Then
                zc10.Text = Str(sum5)
                sr10.Text = Str(sum6)
                jy10.Text = Str(sum6 - sum5)
            End If
            If aa = 11 Then
                zc11.Text = Str(sum5)
                sr11.Text = Str(sum6)
                jy11.Text = Str(sum6 - sum5)
            End If
            If aa = 12 Then
                zc12.Text = Str(sum5)
                sr12.Text = Str(sum6)
                jy12.Text = Str(sum6 - sum5)
            End If
            sqlConnection1.Close()
            aa = aa + 1
        Loop Until aa > 12

        qtongji.Text = Str(tongdata.Value.Year - 1) + "年总统计：   " + "收入总金额：" + Str(zishsum) + "元    " + "支出总金额：" + Str(zithsum) + "元    " + "总结余：" + Str(zishsum - zithsum) + "元"

    End Sub
    ''' <summary>
    ''' Starts iexplore.exe with a fixed web address. Process.Start throws if that program cannot be
    ''' found.
    ''' </summary>
    Private Sub LinkLabel1_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs) Handles LinkLabel1.LinkClicked
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.cynemex.example")
    End Sub

    ''' <summary>
    ''' Resets both filter boxes to "请选择" and lists every record for the user, ignoring the date
    ''' pickers. The sum label keeps its previous text.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ComboBox1.Text = "请选择"
        tjxiangmu.Text = "请选择"
        allshow()

    End Sub

    Private Sub LinkLabel2_LinkClicked(ByVal sender As System.Object, ByVal e As System.Windows.Forms.LinkLabelLinkClickedEventArgs)
        System.Diagnostics.Process.Start("iexplore.exe", "http://www.cynemex.example")

    End Sub

    Private Sub rjchaxun_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rjchaxun.Click
        rjshow()
    End Sub

    ''' <summary>
    ''' Lists the user's riji diary rows with daterj between rjrq1 and rjrq2 inclusive, newest
    ''' first. Columns are looked up by name, so daterj, title, neirong, ID and nameID must exist.
    ''' </summary>
    Public Sub rjshow()

        Dim sql As String
        Dim sda As SqlClient.SqlDataAdapter
        Dim ds As DataSet

        sqlConnection1.Open()

        sql = "select * from riji where nameid=@nameid and daterj>='" & Format(rjrq1.Value.Date, "yyyy-MM-dd") & "'and daterj<='" & Format(rjrq2.Value.Date, "yyyy-MM-dd") & "'order by daterj desc"
        sda = New SqlClient.SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        ds = New DataSet
        sda.Fill(ds, "biao")
        rjdgv.DataSource = ds.Tables("biao")
        sqlConnection1.Close()

        rjdgv.Columns("daterj").Width = 80
        rjdgv.Columns("title").Width = 200
        rjdgv.Columns("neirong").Width = 500

        rjdgv.Columns("daterj").HeaderText = "时间"
        rjdgv.Columns("title").HeaderText = "标题"
        rjdgv.Columns("neirong").HeaderText = "日记正文"

        rjdgv.Columns("ID").Visible = False
        rjdgv.Columns("nameID").Visible = False

    End Sub
    ''' <summary>
    ''' Lists all of the user's diary rows with no date filter, using the same column layout as
    ''' rjshow.
    ''' </summary>
    Public Sub rjallshow()

        Dim sql As String
        Dim sda As SqlClient.SqlDataAdapter
        Dim ds As DataSet

        sqlConnection1.Open()

        sql = "select * from riji where nameid=@nameid order by daterj desc"
        sda = New SqlClient.SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        ds = New DataSet
        sda.Fill(ds, "biao")

        rjdgv.DataSource = ds.Tables("biao")
        sqlConnection1.Close()

        rjdgv.Columns("daterj").Width = 80
        rjdgv.Columns("title").Width = 200
        rjdgv.Columns("neirong").Width = 500

        rjdgv.Columns("daterj").HeaderText = "时间"
        rjdgv.Columns("title").HeaderText = "标题"
        rjdgv.Columns("neirong").HeaderText = "日记正文"

        rjdgv.Columns("ID").Visible = False
        rjdgv.Columns("nameID").Visible = False
    End Sub

    Private Sub rjall_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles rjall.Click
        rjallshow()
    End Sub

    ''' <summary>
    ''' Opens rijishow as a modal dialog; the clicked cell in e is not passed to it.
    ''' </summary>
    Private Sub rjdgv_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles rjdgv.CellContentClick
        rijishow.ShowDialog()
    End Sub

    ''' <summary>
    ''' The double-click event opens the same modal dialog as a single content click.
    ''' </summary>
    Private Sub rjdgv_CellContentDoubleClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles rjdgv.CellContentDoubleClick
        rijishow.ShowDialog()
    End Sub

End Class
