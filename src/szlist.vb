' Shows one user's income and expense records from the shouzhi table in a grid and writes income,
' expense and balance totals into labels. Loading disables the form and leaves the first query to
' a timer tick. That tick moves the start date back 30 days, calls showcl and then enables the
' form again. showcl fills the grid and then calls zsumcl and sumcl, and each of these queries
' again and rebinds the grid, so the grid ends up showing sumcl's date-range rows. Every query
' uses the one shared connection field, opened and closed around each query.
Imports System.Data.SqlClient

Public Class szlist

    ''' <summary>
    ''' Shared by all query methods. Each opens and closes it, and SqlConnection.Open throws if the
    ''' connection is already open, so no method here may run while another holds it open.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(LoginForm1.yitenconn)

    Private Sub addBu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles addBu.Click
        '添加收支
        Dialog1.ShowDialog()
    End Sub

    ''' <summary>
    ''' A delete runs only after the user answers Yes.
    ''' </summary>
    Private Sub delBu_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles delBu.Click
        Try
            Dim msgresult As Object
            msgresult = MsgBox("您确认要删除本条收支吗?", MsgBoxStyle.YesNo, "删除收支")
            If msgresult = MsgBoxResult.Yes Then
                delcl()
            End If
            Exit Sub
        Catch
            MsgBox("请先添加收支!")
            sqlConnection1.Close()
            Exit Sub
        Finally
        End Try
    End Sub

    ''' <summary>
    ''' Runs the DELETE through the adapter's select command, which Fill executes, and then reloads
    ''' the grid with showcl.
    ''' </summary>
    Private Sub delcl()    '清除
        sqlConnection1.Open()
        Dim strSql As String = "delete from  shouzhi where id=@id"
        Dim sda As New SqlDataAdapter(strSql, sqlConnection1)
        ' The key comes from the current grid row's id column, which showcl hides but keeps in the
        ' grid.
        sda.SelectCommand.Parameters.AddWithValue("@id", Convert.ToString(szDGV.CurrentRow.Cells("id").Value))
        Dim ds As New DataSet
        sda.Fill(ds, "biao")
        szDGV.DataSource = ds.Tables("biao")
        sqlConnection1.Close()
        showcl()
    End Sub


    ''' <summary>
    ''' The data source is cleared before the new query result is bound.
    ''' </summary>
    Sub showcl()  '载入收支数据    
        szDGV.DataSource = Nothing
        sqlConnection1.Open()
        ' Both date bounds are inclusive and are passed as yyyy-MM-dd strings taken from the two
        ' pickers.
        Dim strSql As String = "select * from shouzhi where nameid=@nameid and userdate>=@date1 and userdate<=@date2 order by nameid desc"
        Dim sda As New SqlDataAdapter(strSql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        sda.SelectCommand.Parameters.AddWithValue("@date1", Format(Dt1.Value.Date, "yyyy-MM-dd"))
        sda.SelectCommand.Parameters.AddWithValue("@date2", Format(Dt2.Value.Date, "yyyy-MM-dd"))
        Dim ds As New DataSet
        sda.Fill(ds, "biao")
        szDGV.DataSource = ds.Tables("biao")
        sqlConnection1.Close()
        szDGV.Columns("userdate").Width = 80
        szDGV.Columns("shouru").Width = 60
        szDGV.Columns("zhichu").Width = 60
        szDGV.Columns("xiangmu").Width = 100
        szDGV.Columns("memo").Width = 800
        szDGV.Columns("userdate").HeaderText = "时间"
        szDGV.Columns("shouru").HeaderText = "收入"
        szDGV.Columns("zhichu").HeaderText = "支出"
        szDGV.Columns("xiangmu").HeaderText = "项目"
        szDGV.Columns("memo").HeaderText = "说明"
        szDGV.Columns("ID").Visible = False
        szDGV.Columns("nameID").Visible = False
        ' zsumcl and sumcl each rebind the grid, so the grid finally holds sumcl's rows, ordered
        ' by userdate descending.
        zsumcl()  '显示总计金额
        sumcl() '显示选定月份金额
    End Sub
    ''' <summary>
    ''' Totals every record of the user, ignoring the date pickers, and writes them into the same
    ''' three labels that sumcl uses.
    ''' </summary>
    Public Sub allshow()  '显示所有月份金额
        sqlConnection1.Open()
        Dim strSql As String = "select * from shouzhi where nameid=@nameid order by userdate desc"
        Dim sda As New SqlDataAdapter(strSql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        Dim ds As New DataSet
        sda.Fill(ds, "biao")
        szDGV.DataSource = ds.Tables("biao")
        Dim zhichu As Double
        Dim shouru As Double
        Dim i As Integer
        ' Val takes the leading number in each cell. For example, expense cells 12.5 and 30 with
        ' income cells 100 and 0 give the labels 42.5, 100 and a balance of 57.5. Str puts a
        ' leading space before positive numbers.
        For i = 0 To ds.Tables(0).Rows.Count - 1
            zhichu = Val(ds.Tables(0).Rows(i)("zhichu")) + zhichu
        Next
        Label2.Text = "当月支出：" + Str(zhichu)
        For i = 0 To ds.Tables(0).Rows.Count - 1
            shouru = Val(ds.Tables(0).Rows(i)("shouru")) + shouru
        Next
        Label1.Text = "当月收入：" + Str(shouru)
        Label3.Text = "当月余额：" + Str(shouru - zhichu)
        sqlConnection1.Close()
    End Sub

    Private Sub szlist_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' The form stays disabled until Timer1_Tick has loaded the data.
        Me.Enabled = False
        Timer1.Enabled = True
    End Sub

    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Close()
    End Sub

    Private Sub Dt1_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dt1.ValueChanged

    End Sub

    Private Sub Dt2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Dt2.ValueChanged

    End Sub


    ''' <summary>
    ''' Same query as showcl, ordered by date. It sums only the rows inside the picked range.
    ''' </summary>
    Private Sub sumcl()  '指定时间所记金额
        sqlConnection1.Open()
        Dim strSql As String = "select * from shouzhi where nameid=@nameid and userdate>=@date1 and userdate<=@date2 order by userdate desc"
        Dim sda As New SqlDataAdapter(strSql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        sda.SelectCommand.Parameters.AddWithValue("@date1", Format(Dt1.Value.Date, "yyyy-MM-dd"))
        sda.SelectCommand.Parameters.AddWithValue("@date2", Format(Dt2.Value.Date, "yyyy-MM-dd"))
        Dim ds As New DataSet
        sda.Fill(ds, "biao")
        szDGV.DataSource = ds.Tables("biao")
        Dim zhichu As Double
        Dim shouru As Double
        Dim i As Integer
        For i = 0 To ds.Tables(0).Rows.Count - 1    '指定时间支出统计
            zhichu = Val(ds.Tables(0).Rows(i)("zhichu")) + zhichu
        Next
        Label2.Text = "当月支出：" + Str(zhichu)
        For i = 0 To ds.Tables(0).Rows.Count - 1     '指定时间收入统计
            shouru = Val(ds.Tables(0).Rows(i)("shouru")) + shouru
        Next
        Label1.Text = "当月收入：" + Str(shouru)
        Label3.Text = "当月余额：" + Str(shouru - zhichu)
        sqlConnection1.Close()
    End Sub

    ''' <summary>
    ''' Totals over all of the user's rows go to Label4 through Label6, so they stay separate from
    ''' the range totals that sumcl writes.
    ''' </summary>
    Private Sub zsumcl()  '总金额统计
        sqlConnection1.Open()
        Dim strSql As String = "select * from shouzhi where nameid=@nameid order by nameid desc"
        Dim sda As New SqlDataAdapter(strSql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        Dim ds As New DataSet
        sda.Fill(ds, "biao")
        szDGV.DataSource = ds.Tables("biao")
        Dim zhichu As Double
        Dim shouru As Double
        Dim i As Integer
        For i = 0 To ds.Tables(0).Rows.Count - 1
            zhichu = Val(ds.Tables(0).Rows(i)("zhichu")) + zhichu
        Next
        Label5.Text = "总 支 出：" + Str(zhichu)
        For i = 0 To ds.Tables(0).Rows.Count - 1
            shouru = Val(ds.Tables(0).Rows(i)("shouru")) + shouru
        Next
        Label4.Text = "总 收 入：" + Str(shouru)
        Label6.Text = "总 余 额：" + Str(shouru - zhichu)
        sqlConnection1.Close()
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        '修改收支
        Dialog2.ShowDialog()
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick

        ' The time of day is dropped so the subtraction starts from midnight.
        Dim myDate As DateTime = New DateTime(Dt1.Value.Year, Dt1.Value.Month, Dt1.Value.Day, 0, 0, 0)

        Dim myTimeSpan As TimeSpan = New TimeSpan(30, 0, 0, 0, 0)

        Dim NewDate As DateTime

        ' For example, a start date of 15 April becomes 16 March.
        NewDate = myDate.Subtract(myTimeSpan)

        Dt1.Value = NewDate   '与系统时间间隔上个30天

        showcl()

        szDGV.SelectionMode = DataGridViewSelectionMode.FullRowSelect

        ' Turning the timer off makes this setup run only on the first tick after loading.
        Timer1.Enabled = False
        Me.Enabled = True
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Reloads the grid and all totals for the dates now set in the pickers.
        showcl()   '指定时间段内 反显收支数据
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        allshow()   '显示所有金额
    End Sub

    Private Sub szlist_MaximumSizeChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.MaximumSizeChanged

    End Sub

    ''' <summary>
    ''' The grid fills the form width less 10 and leaves 110 pixels of height for the other
    ''' controls. For example, an 800 by 600 form gives a 790 by 490 grid.
    ''' </summary>
    Private Sub szlist_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        szDGV.Width = Me.Width - 10
        szDGV.Height = Me.Height - 110
    End Sub


    Private Sub szDGV_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles szDGV.CellContentClick

    End Sub

End Class
