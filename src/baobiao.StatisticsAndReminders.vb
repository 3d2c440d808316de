' Builds a statistics summary and manages dated reminders for the user logged in through
' LoginForm1. Each handler opens the shared sqlConnection1 and closes it before it returns. The
' summary fills whole tables and reports their row counts. Reminders are inserted through the
' shared cmd and listed by tx_list. tx_del deletes the grid's current row and then calls tx_list
' to reload the grid. Two buttons pass a grid to DcExcel for export.
Imports System.Data.SqlClient
Partial Public Class baobiao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Doubles single quotes so the value can sit inside a SQL string literal, so O'Neil becomes
    ''' O''Neil, and turns " |" into "_"; a DBNull input returns a single space instead.
    ''' </summary>
    Public Function ChangeChar(ByVal Sqlchar) As String '单引号替换函数
        If IsDBNull(Sqlchar) Then

            Return " "
        Else
            Dim tempstr As String
            tempstr = Replace(Sqlchar, "'", "''")
            tempstr = Replace(tempstr, " |", "_")
            Return tempstr
        End If

    End Function

    ''' <summary>
    ''' Exports the szDGV grid through DcExcel; tuexcel below does the same for rjdgv.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        DcExcel(szDGV)
    End Sub

    Private Sub tuexcel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tuexcel.Click

        DcExcel(rjdgv)
    End Sub

    Private Sub BackgroundWorker1_DoWork(ByVal sender As System.Object, ByVal e As System.ComponentModel.DoWorkEventArgs)

    End Sub

    Private Sub tjxiangmu_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tjxiangmu.SelectedIndexChanged

    End Sub

    ''' <summary>
    ''' Writes the summary text in a fixed order: user name, nickname, total records, today's
    ''' records, then member count.
    ''' </summary>
    Private Sub tongji_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tongji.Click
        Dim today As Date
        '开始
        sqlConnection1.Open()

        Dim adpt As SqlDataAdapter
        Dim ds, ds2, ds3 As DataSet
        Dim idsql As String
        ' Counts by loading every id row and reading Rows.Count; Str puts a leading space before
        ' positive numbers.
        idsql = "select id from shouzhi"
        adpt = New SqlDataAdapter(idsql, sqlConnection1)
        ds = New DataSet
        adpt.Fill(ds, "shouzhi")
        '显示记账总条数
        tongjitxt.Text = "小富婆家庭理财软件" + vbCrLf + "会员名：" + LoginForm1.UsernameTextBox.Text + vbCrLf
        tongjitxt.Text = tongjitxt.Text + "昵称：" + main.namebox.Text + vbCrLf
        tongjitxt.Text = tongjitxt.Text + "记账总条数：" + Str(ds.Tables(0).Rows.Count) + vbCrLf
        '显示今日记账条数
        today = Now
        Dim todaysql As String
        ' Only rows whose userdate equals today's date written as yyyy-MM-dd are counted, so
        ' userdate must be stored in that exact form.
        todaysql = "select * from shouzhi where  userdate='" & Format(today, "yyyy-MM-dd") & "' order by userdate desc"
        Dim adpt2 As SqlDataAdapter
        adpt2 = New SqlDataAdapter(todaysql, sqlConnection1)
        ds2 = New DataSet
        adpt2.Fill(ds2, "shouzhi")
        tongjitxt.Text = tongjitxt.Text + "今日记账条数：" + Str(ds2.Tables(0).Rows.Count) + vbCrLf
        sqlConnection1.Close()
        '开始读取会员
        sqlConnection1.Open()
        Dim adpt3 As SqlDataAdapter
        Dim huiyuan As String
        huiyuan = "select * from [admin] order by id desc"
        adpt3 = New SqlDataAdapter(huiyuan, sqlConnection1)
        ds3 = New DataSet
        adpt3.Fill(ds3, "admin")
        tongjitxt.Text = tongjitxt.Text + "总会员数：" + Str(ds3.Tables(0).Rows.Count) + vbCrLf
        sqlConnection1.Close()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        '保存提醒
        If tx_title.Text <> "" And tx_ce.Text <> "" Then


            ' The insert runs only when both title and content are non-empty; otherwise a prompt
            ' is shown and nothing is written.
            cmd.CommandText = "INSERT tixing (tx_nameid,tx_title,tx_date,tx_ce,tx_tjdate,tx_enddate) VALUES (" _
            + "@tx_nameid,@tx_title,@tx_date,@tx_ce,@tx_tjdate,@tx_enddate" _
            + ")"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@tx_nameid", LoginForm1.UsernameTextBox.Text)
            cmd.Parameters.AddWithValue("@tx_title", Trim(tx_title.Text))
            cmd.Parameters.AddWithValue("@tx_date", Format(tx_dt.Value.Date, "yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@tx_ce", tx_ce.Text)
            ' tx_tjdate reuses the tx_dt date, so a new reminder's start date equals its reminder
            ' date.
            cmd.Parameters.AddWithValue("@tx_tjdate", Format(tx_dt.Value.Date, "yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@tx_enddate", Format(tx_enddate.Value.Date, "yyyy-MM-dd"))
            cmd.Connection = sqlConnection1
            sqlConnection1.Open()
            ' Finally closes the connection even if the insert throws; the exception then
            ' propagates and the success message is skipped.
            Try
                cmd.ExecuteNonQuery()
            Finally
                sqlConnection1.Close()
            End Try
            MsgBox("提醒保存成功！")
        Else
            MsgBox("请输入提醒标题或提醒内容")
        End If

    End Sub

    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        tx_list()
    End Sub
    ''' <summary>
    ''' Shows the current user's reminders that are active today, then hides key columns and sets
    ''' header texts.
    ''' </summary>
    Private Sub tx_list()
        sqlConnection1.Open()

        Dim sql1 As String
        Dim ds As DataSet
        Dim adapter1 As SqlDataAdapter

        ' Dates are compared as yyyy-MM-dd text, which sorts in date order, so a row shows while
        ' start date <= today <= end date.
        sql1 = "select * from [tixing] where tx_nameid=@tx_nameid and tx_tjdate<='"
        sql1 = sql1 & Format(My.Computer.Clock.LocalTime, "yyyy-MM-dd") & "'  and tx_enddate>='"
        sql1 = sql1 & Format(My.Computer.Clock.LocalTime, "yyyy-MM-dd") & "'"

        adapter1 = New SqlDataAdapter(sql1, sqlConnection1)
        adapter1.SelectCommand.Parameters.AddWithValue("@tx_nameid", LoginForm1.UsernameTextBox.Text)
        ds = New DataSet

        adapter1.Fill(ds, "biao")
        tx_grid.DataSource = ds.Tables("biao")
        sqlConnection1.Close()

        ' Column tweaks run after binding because the grid creates its columns from the bound
        ' table.
        tx_grid.Columns("ID").Visible = False
        tx_grid.Columns("tx_nameid").Visible = False
        tx_grid.Columns("tx_title").Width = 150
        tx_grid.Columns("tx_title").HeaderText = "提醒标题"
        tx_grid.Columns("tx_tjdate").HeaderText = "开始日期"
        tx_grid.Columns("tx_date").HeaderText = "提醒日期"
        tx_grid.Columns("tx_enddate").HeaderText = "结束日期"
        tx_grid.Columns("tx_ce").HeaderText = "提醒内容"
    End Sub

    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Any failure in tx_del, such as no current row, shows the select prompt; Catch closes the
        ' connection because tx_del has no Finally of its own.
        Try
            tx_del()
        Catch
            MsgBox("请选择需要删除的记录！!")
            sqlConnection1.Close()
        Finally

        End Try

    End Sub
    Private Sub tx_del()
        sqlConnection1.Open()

        Dim sql1 As String
        Dim ds As DataSet
        Dim adapter1 As SqlDataAdapter

        sql1 = "delete from  tixing where id=@id"
        adapter1 = New SqlDataAdapter(sql1, sqlConnection1)
        adapter1.SelectCommand.Parameters.AddWithValue("@id", tx_grid.CurrentRow.Cells("id").Value)
        ds = New DataSet

        ' Fill runs the DELETE; tx_list afterwards rebinds the grid to the remaining active
        ' reminders.
        adapter1.Fill(ds, "biao")
        tx_grid.DataSource = ds.Tables("biao")
        sqlConnection1.Close()
        MsgBox("删除成功！")
        tx_list()
    End Sub

End Class
