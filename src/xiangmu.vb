' Shows and edits the logged-in user's xiangmu rows, split by a shouzhi flag of '0' or '1' picked
' with RadioButton1 or RadioButton2. Every query opens and closes the form-level connection around
' a single call, then binds ListBox1 to the result table named biao. Choosing a list item copies
' its text into Textlist. Button1 inserts that text and Button2 deletes it under the current flag,
' and both then reload the list through listbw. The username always comes from
' LoginForm1.UsernameTextBox.
Imports System.Data.SqlClient
Public Class xiangmu
    ''' <summary>
    ''' One connection and one command serve every handler, and each handler opens and closes the
    ''' connection itself.
    ''' </summary>
    Dim sqlConnection1 As New SqlConnection(LoginForm1.yitenconn)
    Dim cmd As New SqlCommand
    ''' <summary>
    ''' Always loads the rows flagged shouzhi '0', and the event is raised both when the button is
    ''' checked and when it is unchecked.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        Dim da As SqlDataAdapter
        Dim Ds As DataSet
        Dim SQLstr As String
        sqlConnection1.Open()
        SQLstr = "select * from xiangmu where username=@username and  shouzhi='0'  order by username desc"
        da = New SqlDataAdapter(SQLstr, sqlConnection1)
        da.SelectCommand.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)

        Ds = New DataSet()

        Try
            ' The connection is already open, so Fill leaves it open, and Finally closes it even
            ' when the query throws.
            da.Fill(Ds, "biao")
        Finally
            sqlConnection1.Close()
        End Try
        ListBox1.DataSource = Ds.Tables("biao")
        ' Each item shows the xiangmu column, which the SelectedIndexChanged handler copies into
        ' Textlist.
        ListBox1.DisplayMember = "xiangmu"
    End Sub

    ''' <summary>
    ''' Same query as the RadioButton1 handler, but for rows flagged shouzhi '1'.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Dim da As SqlDataAdapter
        Dim Ds As DataSet
        Dim SQLstr As String
        sqlConnection1.Open()
        SQLstr = "select * from xiangmu where username=@username and  shouzhi='1'  order by username desc"
        da = New SqlDataAdapter(SQLstr, sqlConnection1)
        da.SelectCommand.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)

        Ds = New DataSet()

        Try
            da.Fill(Ds, "biao")
        Finally
            sqlConnection1.Close()
        End Try
        ListBox1.DataSource = Ds.Tables("biao")
        ListBox1.DisplayMember = "xiangmu"
    End Sub
    ''' <summary>
    ''' Reload used on form load and after each insert or delete. The flag follows RadioButton2, so
    ''' with neither button checked it is '0'; for example, RadioButton2 checked gives shouzhi='1'.
    ''' </summary>
    Private Sub listbw()
        Dim da As SqlDataAdapter
        Dim Ds As DataSet
        Dim SQLstr As String
        Dim sh As String
        If RadioButton2.Checked Then
            sh = "1"
        Else
            sh = "0"
        End If
        sqlConnection1.Open()
        SQLstr = "select * from xiangmu where username=@username and  shouzhi='" & sh & "'  order by username desc"
        da = New SqlDataAdapter(SQLstr, sqlConnection1)
        da.SelectCommand.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)

        Ds = New DataSet()

        Try
            da.Fill(Ds, "biao")
        Finally
            sqlConnection1.Close()
        End Try
        ListBox1.DataSource = Ds.Tables("biao")
        ListBox1.DisplayMember = "xiangmu"
    End Sub
    Private Sub xiangmu_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        listbw()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim sh As String
        If RadioButton2.Checked Then
            sh = "1"
        Else
            sh = "0"
        End If
        cmd.CommandType = CommandType.Text
        ' The flag goes into the SQL as a quoted literal, while the username and item name go in
        ' as parameters.
        cmd.CommandText = "INSERT xiangmu (username,xiangmu,shouzhi) VALUES (@username,@xiangmu,'" & sh & "')"
        ' The command is shared with Button2, so the parameters left from the last call must be
        ' cleared before these names are added again.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)
        cmd.Parameters.AddWithValue("@xiangmu", Textlist.Text)
        cmd.Connection = sqlConnection1
        sqlConnection1.Open()
        Try
            cmd.ExecuteNonQuery()
        Finally
            sqlConnection1.Close()
        End Try
        ' Reached only when ExecuteNonQuery did not throw.
        MsgBox("添加成功！")
        listbw()

    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        Me.Close()
    End Sub
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Dim i
        i = MsgBox("您确认要删除本项目吗?", MsgBoxStyle.YesNo, "删除项目")
        If i = MsgBoxResult.Yes Then
            Dim sh As String
            If RadioButton2.Checked Then
                sh = "1"
            Else
                sh = "0"
            End If
            cmd.CommandType = CommandType.Text
            ' Matches on user, the text in Textlist and the flag, so every row with that name and
            ' flag is removed, not just one.
            cmd.CommandText = "delete from [xiangmu] where username=@username and xiangmu= @xiangmu and shouzhi=" & sh & ""
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)
            cmd.Parameters.AddWithValue("@xiangmu", Textlist.Text)
            cmd.Connection = sqlConnection1
            sqlConnection1.Open()
            cmd.ExecuteNonQuery()
            sqlConnection1.Close()
            MsgBox("删除成功！")
            listbw()
        End If
    End Sub

    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged
        '选中项目显示
        Textlist.Text = ListBox1.Text
    End Sub
End Class
