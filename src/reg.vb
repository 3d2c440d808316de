Imports System.Data.SqlClient
Imports System.Text
''' <summary>
''' Registration form that checks the entered account details and a simple addition puzzle, stores
''' the new account with an MD5 hex password, seeds the user's default category rows, and hands
''' control back to LoginForm1.
''' </summary>
Public Class reg
    ''' <summary>
    ''' Whenever this form closes, the user is returned to the login form; the close itself is not
    ''' cancelled.
    ''' </summary>
    Private Sub reg_FormClosing(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosingEventArgs) Handles Me.FormClosing
        LoginForm1.Show()
        Me.Hide()
    End Sub

    Private Sub reg_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim a As Integer
        Dim b As Integer
        ' Randomize seeds Rnd from the system timer, so each load shows a different pair of
        ' numbers for the addition check.
        Randomize()
        ' Rnd() is in [0,1), so Rnd()*100 is below 100, but storing it in an Integer rounds it:
        ' 45.67 becomes 46 and 99.7 becomes 100, so each addend lies between 0 and 100.
        a = Val(Rnd() * 100)
        b = Val(Rnd() * 100)
        jiashu1.Text = a
        jiashu2.Text = b
    End Sub
    ''' <summary>
    ''' Turns a byte array into uppercase hex text, two characters per byte, so a 16-byte MD5 digest
    ''' becomes a 32-character string.
    ''' </summary>
    Private Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim sb As New System.Text.StringBuilder(arrInput.Length)
        For i As Integer = 0 To arrInput.Length - 1
            ' "X2" pads to two digits, so the byte 10 becomes "0A" rather than "A"; without the
            ' padding, different digests could produce the same text.
            sb.Append(arrInput(i).ToString("X2"))
        Next
        Return sb.ToString()
    End Function
    Private Sub Button1_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Dim str As String = userpass.Text '将TextBox中的内容赋值给字符串str 
        Dim result As String
        Dim pwd As Byte() '用于流保存加密结果 

        ' The hash is computed before any validation. ASCII encoding turns every character outside
        ' ASCII into '?', and the stored adminpwd is the hex MD5 of those bytes, so any code that
        ' compares against it must produce the same form.
        pwd = System.Text.Encoding.ASCII.GetBytes(str) '将字符串str中的内容保存到流pwd中 
        Dim md5 As New System.Security.Cryptography.MD5CryptoServiceProvider '创建MD5加密对象 
        pwd = md5.ComputeHash(pwd) '开始加密 
        result = ByteArrayToString(pwd) '将得到的流转变为字符串 
        '验证
        If My.Computer.Network.IsAvailable Then
            ' Usernames must be 4 to 19 characters long. Or evaluates every operand, which is
            ' harmless here because the checks have no side effects.
            If username.Text = "" Or Len(username.Text) <= 3 Or Len(username.Text) >= 20 Then
                MsgBox("用户名格式不正确。", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
                Exit Sub
            End If
            ' Both password boxes must be non-empty and identical; no length or character rule is
            ' applied.
            If userpass.Text = "" Or userpass1.Text = "" Or userpass.Text <> userpass1.Text Then
                MsgBox("密码格式错误。", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
                Exit Sub
            End If
            If email.Text = "" Then
                MsgBox("邮箱输入不正确！", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
                Exit Sub
            End If
            If InStr(email.Text, "@") = 0 Or InStr(email.Text, ".") = 0 Then
                MsgBox("邮箱输入不正确！")
                Exit Sub
            End If

            ' Val reads the leading number of the answer, so with addends 46 and 3, both "49" and
            ' "49abc" are accepted; an empty answer counts as 0.
            If Val(yanzheng.Text) = (Val(jiashu1.Text) + Val(jiashu2.Text)) Then
                Dim myconnection As New SqlClient.SqlConnection(LoginForm1.yitenconn)
                Dim mycommand As New SqlClient.SqlCommand
                mycommand.CommandType = CommandType.Text '语句类型
                mycommand.CommandText = "select * from admin where adminname=@username"
                ' The lookup compares the name exactly as typed, without Trim, while the email
                ' below is trimmed before it is stored.
                mycommand.Parameters.AddWithValue("@username", username.Text)
                mycommand.Connection = myconnection
                myconnection.Open()
                Dim myreader As SqlClient.SqlDataReader
                ' The reader stays open on this connection until the connection is closed further
                ' down.
                myreader = mycommand.ExecuteReader()
                If myreader.Read Then
                    MsgBox("用户名已经注册，请更换用户名。", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
                Else
                    ' The same command is reused, so @username, added for the lookup, stays bound,
                    ' and each AddWithValue call below adds one more parameter to it.
                    mycommand.CommandText = "INSERT admin (adminname,adminpwd,addate,email) VALUES (@username,@adminpwd,@addate,@email)"
                    mycommand.Parameters.AddWithValue("@adminpwd", result)
                    ' The registration time is sent as text in 24-hour "yyyy-MM-dd HH:mm:ss" form
                    ' from the local clock, not as a DateTime value.
                    mycommand.Parameters.AddWithValue("@addate", Format(My.Computer.Clock.LocalTime, "yyyy-MM-dd HH:mm:ss"))
                    mycommand.Parameters.AddWithValue("@email", Trim(email.Text))
                    mycommand.Connection = myconnection
                    ' Closing the connection also closes the reader opened above and frees the
                    ' connection, so the INSERT can run on it after reopening.
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    ' Each INSERT below adds one default xiangmu row for the new user. Rows marked
                    ' shouzhi '1' are income items such as salary, bonus and interest; all of them
                    ' bind @username from the parameter already on the command.
                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('投资收益','1',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('工资','1',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('奖金','1',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('补贴','1',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('分红','1',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('利息收入','1',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('外快','1',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('其他收入','1',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    ' From here on shouzhi is '0', which marks spending items such as meals, rent,
                    ' broadband and fuel.
                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('生活费','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('餐费','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('过路费','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('服装','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('医药','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('生活费','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('房租','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('宽带','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('通信费','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('礼金','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('利息支出','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('其他支出','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('保险费','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    mycommand.CommandText = "INSERT xiangmu (xiangmu,shouzhi,username) VALUES ('油费','0',@username)"
                    mycommand.Connection = myconnection
                    myconnection.Close()
                    myconnection.Open()
                    mycommand.ExecuteNonQuery()
                    myconnection.Close()

                    ' On success the login form is prefilled with the new name and the plain
                    ' password typed here, not its hash, so the user can sign in straight away.
                    LoginForm1.Show()
                    LoginForm1.UsernameTextBox.Text = username.Text
                    LoginForm1.PasswordTextBox.Text = userpass.Text
                    Me.Hide()
                End If
                ' Closes the connection on the duplicate-name branch as well, where it is still
                ' open with the reader.
                myconnection.Close()
            Else
                MsgBox("验证信息错误。", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
            End If
        Else
            ' IsAvailable only reports whether any network connection is up; it does not test
            ' whether the database can be reached.
            MsgBox("网络错误", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
        End If

    End Sub
 
    ''' <summary>
    ''' Clears only the name and the two password boxes; the email and the addition answer keep
    ''' their contents.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        username.Text = ""
        userpass.Text = ""
        userpass1.Text = ""
    End Sub

    ''' <summary>
    ''' Cancel path: returns to the login form without saving anything.
    ''' </summary>
    Private Sub Button3_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        LoginForm1.Show()
        Me.Hide()
    End Sub

    ''' <summary>
    ''' Availability check, using the same 4-to-19-character rule and the same exact-match lookup
    ''' that the register button applies, but it writes nothing.
    ''' </summary>
    Private Sub Button4_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        If username.Text = "" Or Len(username.Text) <= 3 Or Len(username.Text) >= 20 Then
            MsgBox("用户名格式不正确。", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
            Exit Sub
        Else
            Dim myconnection As New SqlClient.SqlConnection(LoginForm1.yitenconn)
            Dim mycommand As New SqlClient.SqlCommand
            mycommand.CommandType = CommandType.Text '语句类型
            mycommand.CommandText = "select * from admin where adminname=@username"
            mycommand.Parameters.AddWithValue("@username", username.Text)
            mycommand.Connection = myconnection
            ' Open sits outside the Try, so a failure to connect skips the Finally; once the
            ' connection is open, the Finally closes it even if the query throws.
            myconnection.Open()
            Dim myreader As SqlClient.SqlDataReader
            Try
                myreader = mycommand.ExecuteReader()
                ' Any matching admin row means the name is taken. A free name can still be taken
                ' by someone else before Register is clicked, and the register handler checks
                ' again for that reason.
                If myreader.Read Then
                    MsgBox("用户名已经注册，请更换用户名。", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
                Else

                    MsgBox("用户名可以注册。", MsgBoxStyle.OkOnly, "小富婆家庭理财软件")
                End If
            Finally
                myconnection.Close()
            End Try
        End If

    End Sub

    ''' <summary>
    ''' Draws a new pair of addends the same way reg_Load does, so the user can get a fresh puzzle;
    ''' any answer already typed must then match the new sum.
    ''' </summary>
    Private Sub Button5_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button5.Click
        Dim a As Integer
        Dim b As Integer
        Randomize()
        a = Val(Rnd() * 100)
        b = Val(Rnd() * 100)
        jiashu1.Text = a
        jiashu2.Text = b
    End Sub
End Class
