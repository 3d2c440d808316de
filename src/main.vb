' Main window that loads categories, saves amounts, shows reminders and reads and writes a per-day
' diary, all against SQL Server through the shared sqlConnection1 and cmd fields. ComboBox1 is
' filled from table xiangmu, filtered by shouzhi '0' or '1' according to which of RadioButton1 or
' RadioButton2 is chosen, and Button9 writes the entered amount into the zhichu or shouru column
' of shouzhi to match. A timer started in main_Load calls loadmain and tixinglist on every tick,
' filling header fields from LoginForm1, the reminder grid and the riji row for dtpk2's date,
' until loadmain finds the network available and stops the timer. saverj updates or inserts that
' single riji row per user and date. Every handler that uses sqlConnection1 opens and closes it
' within its own body, because opening an already open connection throws.
Imports System.Data.SqlClient

Public Class main
    ''' <summary>
    ''' Built when the form is created, so LoginForm1.yitenconn must already hold the connection
    ''' string by then. Handlers share this one connection and each must close it before returning.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(LoginForm1.yitenconn)
    ''' <summary>
    ''' Reused by Button9 and saverj for inserts and updates; each use clears Parameters first,
    ''' because old parameters stay on the command and re-adding the same names would clash.
    ''' </summary>
    Dim cmd As New SqlCommand



    Private Sub main_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        ' Closing this window also closes LoginForm1, and biaozhi is hidden as the form goes.
        LoginForm1.Close()
        biaozhi.Visible = False

    End Sub

    Private Sub main_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load


        ' The first tick comes after Load has finished, so the header, reminders and diary fill in
        ' shortly after the window opens.
        Timer1.Enabled = True
        ' Default diary title of today's date plus a suffix; riji replaces it if a diary row
        ' already exists for dtpk2's date.
        TextBox3.Text = Date.Today & "日记"


        sqlConnection1.Open()
        Dim sda As SqlDataAdapter

        ' shouzhi='0' is the same filter RadioButton1_CheckedChanged uses, so the list starts in
        ' the RadioButton1 state.
        Dim sql As String = "select * from xiangmu where username=@username and  shouzhi='0'  order by username desc"
        sda = New SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)
        Dim ds As New DataSet()
        sda.Fill(ds, "biao")
        sqlConnection1.Close()
        ' The xiangmu column is displayed, and ComboBox1.Text is what Button9 later stores as the
        ' entry's xiangmu value.
        ComboBox1.DataSource = ds.Tables("biao")
        ComboBox1.DisplayMember = "xiangmu"
    End Sub


   
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        ' Writes the bottom coordinate of the screen bounds into namebox before hiding the window.
        namebox.Text = My.Computer.Screen.Bounds.Bottom.ToString

        Me.Hide()
    End Sub

    Private Sub biaozhi_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles biaozhi.Click
        Me.Show()
    End Sub

    ''' <summary>
    ''' Double-clicking biaozhi also restores a minimized window, which a plain Show would leave
    ''' minimized.
    ''' </summary>
    Private Sub biaozhi_MouseDoubleClick(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) _
Handles biaozhi.MouseDoubleClick

        Me.Show()
        Me.WindowState = FormWindowState.Normal
    End Sub
   
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        ' Val reads the leading number and gives 0 for text that does not start with one, so
        ' "abc", "" and "0" are all rejected here, while "-3" passes.
        If Val(TextBox1.Text) = 0 Then
            TextBox1.Focus()
            ErrorProvider1.SetError(TextBox1, "请输入０～９的数字！")
        Else
            ErrorProvider1.Clear()
            ' Rewrites the box with the parsed number, e.g. "12.5abc" becomes "12.5", so the
            ' stored amount matches what the user now sees.
            TextBox1.Text = Val(TextBox1.Text)
            ' RadioButton1 sends the amount to the zhichu column and RadioButton2 to shouru; when
            ' neither is checked nothing is written and no message appears.
            If RadioButton1.Checked = True Then
                With cmd
                    .CommandType = CommandType.Text
                    .CommandText = "INSERT shouzhi (nameid,userdate,zhichu,xiangmu,memo) VALUES (@nameid,@userdate,@jine,@xiangmu,@memo)"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
                    ' Only the date part is sent, as a yyyy-MM-dd string, so the time in
                    ' DateTimePicker1 is dropped.
                    .Parameters.AddWithValue("@userdate", Format(DateTimePicker1.Value.Date, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@jine", TextBox1.Text)
                    .Parameters.AddWithValue("@xiangmu", ComboBox1.Text)
                    .Parameters.AddWithValue("@memo", TextBox2.Text)
                    .Connection = sqlConnection1
                    sqlConnection1.Open()
                    ' Finally closes the connection even if the insert throws, keeping it closed
                    ' for the next handler; the success message and field reset run only when the
                    ' insert returns.
                    Try
                        .ExecuteNonQuery()
                    Finally
                        sqlConnection1.Close()
                    End Try
                    MsgBox("添加成功！", , "小富婆家庭理财软件")
                    ' Resets the amount box to its starting text and clears the memo, ready for
                    ' the next entry.
                    TextBox1.Text = "0.00"
                    TextBox2.Text = ""
                End With
            ElseIf RadioButton2.Checked = True Then

                With cmd
                    .CommandType = CommandType.Text
                    .CommandText = "INSERT shouzhi (nameid,userdate,shouru,xiangmu,memo) VALUES (@nameid,@userdate,@jine,@xiangmu,@memo)"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
                    .Parameters.AddWithValue("@userdate", Format(DateTimePicker1.Value.Date, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@jine", TextBox1.Text)
                    .Parameters.AddWithValue("@xiangmu", ComboBox1.Text)
                    .Parameters.AddWithValue("@memo", TextBox2.Text)
                    .Connection = sqlConnection1
                    sqlConnection1.Open()
                    Try
                        .ExecuteNonQuery()
                    Finally
                        sqlConnection1.Close()
                    End Try
                    MsgBox("添加成功！")

                    TextBox1.Text = "0.00"
                    TextBox2.Text = ""
                End With
            End If
        End If

       
    End Sub

   

   
    
    Private Sub ComboBox1_LostFocus(ByVal sender As Object, ByVal e As System.EventArgs) Handles ComboBox1.LostFocus
        ' Any loss of focus from the combo, including a click elsewhere, moves focus to the amount
        ' box.
        TextBox1.Focus()
    End Sub


    ''' <summary>
    ''' Reloads ComboBox1 with the shouzhi='1' categories. The handler does not test Checked, so it
    ''' also runs when RadioButton2 is being unchecked.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged

        sqlConnection1.Open()
        Dim sda As SqlDataAdapter

        Dim sql As String = "select * from xiangmu where username=@username and  shouzhi='1'  order by username desc"
        sda = New SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)
        Dim ds As New DataSet()
        sda.Fill(ds, "biao")
        sqlConnection1.Close()
        ComboBox1.DataSource = ds.Tables("biao")
        ComboBox1.DisplayMember = "xiangmu"
    End Sub

    ''' <summary>
    ''' Same load as main_Load with shouzhi='0'; also runs on uncheck because Checked is not tested.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged

        sqlConnection1.Open()
        Dim sda As SqlDataAdapter

        Dim sql As String = "select * from xiangmu where username=@username and  shouzhi='0'  order by username desc"
        sda = New SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)
        Dim ds As New DataSet()
        sda.Fill(ds, "biao")
        sqlConnection1.Close()
        ComboBox1.DataSource = ds.Tables("biao")
        ComboBox1.DisplayMember = "xiangmu"
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        xiangmu.Show()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        szlist.Show()
    End Sub

    Private Sub PB1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles PB1.Click
        Dluser.Show()
    End Sub


    ''' <summary>
    ''' Runs on every tick until loadmain disables the timer, so tixinglist refreshes the grid once
    ''' per tick while the network is unavailable.
    ''' </summary>
    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call loadmain()
        Call tixinglist()
    End Sub
    Private Sub tixinglist()
        sqlConnection1.Open()
        Dim sda As SqlDataAdapter
        ' Shows at most four reminders belonging to this user or to 'admin' whose range covers
        ' today inclusively; one that starts on the 3rd and ends on the 10th of a month is listed
        ' from the 3rd through the 10th.
        Dim sql As String = "select top 4 id,tx_title from [tixing] where (tx_nameid=@nameid or tx_nameid='admin') and tx_tjdate<=@today  and tx_enddate>=@today"
        sda = New SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        ' Today's date comes from the local clock as a yyyy-MM-dd string, the same form the other
        ' date parameters use.
        sda.SelectCommand.Parameters.AddWithValue("@today", Format(My.Computer.Clock.LocalTime, "yyyy-MM-dd"))
        Dim ds As New DataSet()
        sda.Fill(ds, "biao")

        tx_grid.DataSource = ds.Tables("biao")
        sqlConnection1.Close()

       
        ' Hides the id column so the grid shows only titles, widened to 220 pixels.
        tx_grid.Columns("ID").Visible = False
        tx_grid.Columns("tx_title").Width = 220
    

    End Sub
    ''' <summary>
    ''' Opens its own connection rather than the shared field. With tx_tjdate both &gt;= and &lt;=
    ''' today, it matches only this user's reminders whose tx_tjdate is exactly today; admin rows
    ''' are not included here.
    ''' </summary>
    Private Sub tixing()
        Dim mysqlconnect As New SqlClient.SqlConnection(LoginForm1.yitenconn)
        Dim mysqlCommand As New SqlClient.SqlCommand
        Dim mysqlreader As SqlClient.SqlDataReader
        With mysqlCommand
            .CommandType = CommandType.Text
            .CommandText = "select * from [tixing] where tx_nameid=@nameid and tx_tjdate>=@today  and tx_tjdate<=@today"
            .Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
            .Parameters.AddWithValue("@today", Format(My.Computer.Clock.LocalTime, "yyyy-MM-dd"))
        End With
        mysqlCommand.Connection = mysqlconnect
        mysqlconnect.Open()
        mysqlreader = mysqlCommand.ExecuteReader
        If mysqlreader.Read Then
        Else
        End If
        mysqlconnect.Close()
    End Sub
    
    Public Sub loadmain()
        ' Without a network the header is left untouched and the timer stays on, so the next tick
        ' tries again.
        If My.Computer.Network.IsAvailable Then
            Dim a As Integer
            ' imagess is taken as an index into ImageList1, e.g. "3" shows image 3 and an empty
            ' string gives Val 0, the first image; any non-negative value must be below the image
            ' count.
            If Val(LoginForm1.imagess) >= 0 Then
                a = Val(LoginForm1.imagess)
                PB1.Image = ImageList1.Images(a)
            Else
                PB1.Image = PB1.ErrorImage
            End If

            ' An empty username or zhufu on LoginForm1 falls back to fixed text for namebox and
            ' xinqing1.
            If LoginForm1.username = "" Then
                namebox.Text = "小富婆软件"
            Else
                namebox.Text = LoginForm1.username
            End If
            If LoginForm1.zhufu = "" Then
                xinqing1.Text = "聚沙成塔 积少成多"
            Else
                xinqing1.Text = LoginForm1.zhufu
            End If
            riji()
            ' Turned off only after a full load, so the header and diary are filled once and later
            ' ticks stop.
            Timer1.Enabled = False

        End If
    End Sub
    ''' <summary>
    ''' Loads the riji row for the logged-in user and dtpk2's date into rtb and TextBox3. If no row
    ''' matches, both keep whatever they held before.
    ''' </summary>
    Private Sub riji()
        Dim mysqlconnect As New SqlClient.SqlConnection(LoginForm1.yitenconn)
        Dim mysqlCommand As New SqlClient.SqlCommand
        Dim mysqlreader As SqlClient.SqlDataReader
        With mysqlCommand
            .CommandType = CommandType.Text
            .CommandText = "select * from [riji] where nameid=@nameid and daterj=@daterj"
            .Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
            .Parameters.AddWithValue("@daterj", Format(dtpk2.Value.Date, "yyyy-MM-dd"))
        End With
        mysqlCommand.Connection = mysqlconnect
        mysqlconnect.Open()
        mysqlreader = mysqlCommand.ExecuteReader
        If mysqlreader.Read Then
            rtb.Text = mysqlreader("neirong").ToString()
            ' The title is trimmed, matching the trimmed title saverj stores.
            TextBox3.Text = Trim(mysqlreader("title").ToString())
        End If
        mysqlconnect.Close()
    End Sub


    Private Sub Button5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        edit.Show()
    End Sub


    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click
        ' Starts iexplore.exe with a fixed web address; Button6, Button10 and the 小富婆理财 menu item
        ' do the same with other pages.
        Process.Start("iexplore.exe", "http://www.homefinance.example")
    End Sub

    Private Sub Button6_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button6.Click

        Process.Start("iexplore.exe", "http://www.homefinance.example/bbs")

    End Sub
    Private Sub Form_Unload(ByVal Cancel As Integer)
        If Cancel = 0 Then
            Dim ans As MsgBoxResult
            ' Asks a yes/no question; a No answer sets Cancel to 1.
            ans = MsgBox("要关闭吗", MsgBoxStyle.YesNo)
            If ans = MsgBoxResult.No Then
                Cancel = 1
            End If
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        baobiao.Show()
    End Sub

    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Shows DateTimePicker1's date in the same yyyy-MM-dd form Button9 stores.
        MsgBox(Format(DateTimePicker1.Value.Date, "yyyy-MM-dd"))

    End Sub

    Private Sub saverj_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles saverj.Click
        ' Rejects a title that is blank after trimming, blank content, or a title still equal to
        ' the placeholder text, e.g. a title of "   " is refused.
        If Trim(TextBox3.Text) = "" Or Trim(rtb.Text) = "" Or TextBox3.Text = "日记标题" Then
            MsgBox("日记标题或内容不能为空！", , "小富婆家庭理财软件")
        Else

            Dim mysqlCommand As New SqlClient.SqlCommand
            Dim mysqlreader As SqlClient.SqlDataReader
            With mysqlCommand
                .CommandType = CommandType.Text
                .CommandText = "select * from [riji] where nameid=@nameid and daterj=@daterj"
                .Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
                .Parameters.AddWithValue("@daterj", Format(dtpk2.Value.Date, "yyyy-MM-dd"))
            End With
            mysqlCommand.Connection = sqlConnection1
            sqlConnection1.Open()
            ' An existing row for this user and date chooses update; otherwise a new row is
            ' inserted, so at most one diary is kept per user per day.
            mysqlreader = mysqlCommand.ExecuteReader
            If mysqlreader.Read Then
                ' Closing the connection also closes the open reader, which must happen before cmd
                ' can run on the same connection.
                sqlConnection1.Close()
                With cmd
                    .CommandType = CommandType.Text
                    ' flat is stored as 1 when RadioButton3 is checked and 0 otherwise, in both
                    ' the update and the insert.
                    If (RadioButton3.Checked) Then
                        .CommandText = "update riji set title =@title,flat=1 ,neirong=@neirong where daterj=@daterj and  nameid=@nameid"
                    Else
                        .CommandText = "update riji set title =@title,flat=0,neirong=@neirong where daterj=@daterj and  nameid=@nameid"
                    End If
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@title", Trim(TextBox3.Text))
                    .Parameters.AddWithValue("@neirong", rtb.Text)
                    .Parameters.AddWithValue("@daterj", Format(dtpk2.Value.Date, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)

                    .Connection = sqlConnection1
                    sqlConnection1.Open()
                    Try
                        .ExecuteNonQuery()
                    Finally
                        sqlConnection1.Close()
                    End Try
                    MsgBox("修改日记成功！", , "小富婆家庭理财软件")
                End With
            Else
                
                Dim flat As Integer
                If (RadioButton3.Checked) Then
                    flat = 1
                Else
                    flat = 0
                End If
                sqlConnection1.Close()
                With cmd
                    .CommandType = CommandType.Text
                    ' flat can only be 0 or 1 here, and it is written straight into the text while
                    ' the other values go as parameters.
                    .CommandText = "INSERT riji (nameid,title,daterj,neirong,flat) VALUES (@nameid,@title,@daterj,@neirong," & flat & ")"
                    .Parameters.Clear()
                    .Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
                    .Parameters.AddWithValue("@title", Trim(TextBox3.Text))
                    .Parameters.AddWithValue("@daterj", Format(dtpk2.Value.Date, "yyyy-MM-dd"))
                    .Parameters.AddWithValue("@neirong", rtb.Text)
                    .Connection = sqlConnection1
                    sqlConnection1.Open()
                    Try
                        .ExecuteNonQuery()
                    Finally
                        sqlConnection1.Close()
                    End Try
                    MsgBox("保存日记成功！", , "小富婆家庭理财软件")
                End With
            End If


        End If
    End Sub

    Private Sub dtpk2_ValueChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles dtpk2.ValueChanged
        ' Changing the diary date reloads that day's entry; when none exists, the previous text
        ' stays in the boxes.
        Call riji()

    End Sub

    Private Sub Button4_Click_2(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Clears the diary title and content boxes only; nothing is deleted from the database.
        TextBox3.Text = ""
        rtb.Text = ""
    End Sub

    Private Sub ComboBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox1.SelectedIndexChanged

    End Sub

    Private Sub 添加收支ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 添加收支ToolStripMenuItem.Click
        szlist.Show()
    End Sub

    Private Sub 退出小富婆ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 退出小富婆ToolStripMenuItem.Click
        ' Closing this form runs main_FormClosing, which also closes LoginForm1 before the
        ' explicit call below.
        Me.Close()
        LoginForm1.Close()
    End Sub

    Private Sub 项目设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 项目设置ToolStripMenuItem.Click
        xiangmu.Show()
    End Sub

    Private Sub 报表统计ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 报表统计ToolStripMenuItem.Click
        baobiao.Show()
    End Sub

    Private Sub 系统设置ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 系统设置ToolStripMenuItem.Click
        edit.Show()
    End Sub

    Private Sub 小富婆理财ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 小富婆理财ToolStripMenuItem.Click
        Process.Start("iexplore.exe", "http://www.homefinance.example/bbs")

    End Sub

    Private Sub main_Resize(ByVal sender As Object, ByVal e As System.EventArgs) Handles Me.Resize
        ' A minimized window is hidden, so it is brought back through biaozhi or
        ' 主界面ToolStripMenuItem, both of which Show it and set it to Normal.
        If Me.WindowState = FormWindowState.Minimized Then
            Me.Hide()

        End If
    End Sub

    Private Sub ToolStripTextBox1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub 主界面ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 主界面ToolStripMenuItem.Click
        Me.Show()
        Me.WindowState = FormWindowState.Normal

    End Sub

    Private Sub tab_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles tab.Click

    End Sub

   
    Private Sub Button7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button7.Click
        ' Starts the system calculator with focus in a normal window.
        Shell("calc", AppWinStyle.NormalFocus)
    End Sub

    Private Sub RadioButton3_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton3.CheckedChanged

    End Sub

    Private Sub tx_grid_CellContentClick(ByVal sender As System.Object, ByVal e As System.Windows.Forms.DataGridViewCellEventArgs) Handles tx_grid.CellContentClick
        ' Any clicked cell opens tx_show modally; the clicked row is not passed to it.
        tx_show.ShowDialog()
    End Sub

   
    Private Sub Button10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button10.Click
        Process.Start("iexplore.exe", "http://www.homefinance.example/pages/Index/Main.aspx?type=4")

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub
End Class
