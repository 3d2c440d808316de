' Shows one stored entry, matched by the logged-in user name and the date in the current row of
' baobiao.rjdgv, in two text boxes, and lets the user save edits to them. Loading happens once, on
' the timer's first tick after the form loads. Saving updates the row matched by that same
' user-and-date key.
Imports System.Data.SqlClient

Public Class rijishow
    Dim sqlConnection1 As New SqlConnection(LoginForm1.yitenconn)
    Dim cmd As New SqlCommand
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub

    Private Sub rijishow_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The query runs on the first tick, not here; the tick then turns the timer off so it
        ' loads only once.
        Timer1.Enabled = True
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        Call riji()
        Timer1.Enabled = False
    End Sub
    Private Sub riji()
        Dim conned As New SqlConnection(LoginForm1.yitenconn)
        Dim cmd As New SqlCommand
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "select * from [riji] where nameid=@nameid and daterj=@daterj"
        cmd.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        ' The key comes from the grid's current row, so that row must still be selected;
        ' Button1_Click reuses this key.
        cmd.Parameters.AddWithValue("@daterj", baobiao.rjdgv.CurrentRow.Cells("daterj").Value)
        cmd.Connection = conned
        conned.Open()
        Dim dr As SqlDataReader
        dr = cmd.ExecuteReader()
        ' Only the first match is shown; with no match, both boxes keep their text.
        If dr.Read Then
            riji2.Text = dr.Item("neirong").ToString
            riji1.Text = Trim(dr.Item("title").ToString)
        End If
        conned.Close()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Closing first keeps Open below from failing if the shared connection was left open.
        sqlConnection1.Close()
        cmd.CommandType = CommandType.Text
        cmd.CommandText = "update riji set title =@title,neirong=@neirong where daterj=@daterj and  nameid=@nameid"
        ' The class-level command is reused across clicks, so earlier parameters are removed
        ' first.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@title", Trim(riji1.Text))
        cmd.Parameters.AddWithValue("@neirong", riji2.Text)
        cmd.Parameters.AddWithValue("@daterj", baobiao.rjdgv.CurrentRow.Cells("daterj").Value)
        cmd.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        cmd.Connection = sqlConnection1
        sqlConnection1.Open()
        ' The affected-row count is not checked, so the message appears even when no row matched.
        cmd.ExecuteNonQuery()
        sqlConnection1.Close()
        MsgBox("修改日记成功！", vbOKOnly, "小富婆家庭理财软件")
    End Sub
End Class
