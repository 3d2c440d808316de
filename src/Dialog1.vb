Imports System.Data.SqlClient
''' <summary>
''' 添加收支 of szlist: records an entry of the signed-in user as main.Button9 does, then shows it in
''' szlist. Dialog2 is this form with id set to the entry it changes.
''' </summary>
Public Class Dialog1
    ''' <summary>
    ''' The id of the entry that OK updates; Nothing inserts a new entry.
    ''' </summary>
    Protected id As Object

    Private Sub Dialog1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ErrorProvider1.Clear()
        TextBox1.Text = "0.00"
        TextBox2.Text = ""
        xiangmulist()
    End Sub

    ''' <summary>
    ''' Fires for both radio buttons, since checking one clears the other.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        xiangmulist()
    End Sub

    ''' <summary>
    ''' Lists the user's categories of the checked kind: shouzhi '0' for 支出, '1' for 收入.
    ''' </summary>
    Private Sub xiangmulist()
        Dim sqlConnection1 As New SqlConnection(LoginForm1.yitenconn)
        Dim sql As String = "select * from xiangmu where username=@username and shouzhi=@shouzhi order by username desc"
        Dim sda As New SqlDataAdapter(sql, sqlConnection1)
        sda.SelectCommand.Parameters.AddWithValue("@username", LoginForm1.UsernameTextBox.Text)
        sda.SelectCommand.Parameters.AddWithValue("@shouzhi", If(RadioButton2.Checked, "1", "0"))
        Dim ds As New DataSet()
        sda.Fill(ds, "biao")
        ComboBox1.DataSource = ds.Tables("biao")
        ComboBox1.DisplayMember = "xiangmu"
    End Sub

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        ' Val gives 0 both for "0" and for text that does not start with a number, so both are
        ' refused, as in main.
        If Val(TextBox1.Text) = 0 Then
            TextBox1.Focus()
            ErrorProvider1.SetError(TextBox1, "请输入０～９的数字！")
            Exit Sub
        End If
        ErrorProvider1.Clear()
        TextBox1.Text = Val(TextBox1.Text)

        Dim sqlConnection1 As New SqlConnection(LoginForm1.yitenconn)
        Dim cmd As New SqlCommand
        ' An expense fills zhichu and an income shouru; the other column stays 0.
        If id Is Nothing Then
            cmd.CommandText = "INSERT shouzhi (nameid,userdate,shouru,zhichu,xiangmu,memo) VALUES (@nameid,@userdate,@shouru,@zhichu,@xiangmu,@memo)"
        Else
            cmd.CommandText = "update shouzhi set userdate=@userdate,shouru=@shouru,zhichu=@zhichu,xiangmu=@xiangmu,memo=@memo where id=@id and nameid=@nameid"
            cmd.Parameters.AddWithValue("@id", id)
        End If
        cmd.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
        cmd.Parameters.AddWithValue("@userdate", Format(DateTimePicker1.Value.Date, "yyyy-MM-dd"))
        cmd.Parameters.AddWithValue("@shouru", If(RadioButton2.Checked, TextBox1.Text, "0"))
        cmd.Parameters.AddWithValue("@zhichu", If(RadioButton1.Checked, TextBox1.Text, "0"))
        cmd.Parameters.AddWithValue("@xiangmu", ComboBox1.Text)
        cmd.Parameters.AddWithValue("@memo", TextBox2.Text)
        cmd.Connection = sqlConnection1
        sqlConnection1.Open()
        cmd.ExecuteNonQuery()
        sqlConnection1.Close()
        szlist.showcl()

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub
End Class
