Imports System.Data.OleDb
Imports System.Text
Imports System.Security.Cryptography

Public Class edit
    ''' <summary>
    ''' Shared connection used by editpass, add_Click and Button1_Click; each of them opens it and
    ''' closes it again, because opening a SqlConnection that is already open throws.
    ''' </summary>
    Dim sqlConnection1 As New SqlClient.SqlConnection(LoginForm1.yitenconn)
    Dim cmd As New SqlClient.SqlCommand

    ''' <summary>
    ''' Hashes the UTF-16 (UnicodeEncoding) bytes of the text with SHA-1 and returns the 20-byte
    ''' digest as Base64, always 28 characters ending in one '='; Button1_Click uses it as a second
    ''' stored form of the old password, alongside the MD5 hex form.
    ''' </summary>
    Public Function GenerateHashDigest( _
    ByVal strSource As String) As String

        '创建UnicodeEncoding实例
        Dim ByteConverter As New System.Text.UnicodeEncoding

        '将测试字符串转化成Byte数组
        Dim PlainByte As Byte() = ByteConverter.GetBytes(strSource)

        Dim hashValue As Byte()

        '创建SHA1CryptoServiceProvider实例
        Dim objSHA1CSP As New _
        System.Security.Cryptography.SHA1CryptoServiceProvider()

        '用SHA1加密Byte数组
        hashValue = objSHA1CSP.ComputeHash(PlainByte)

        '将计算得到的哈希值输出到字符串
        Return Convert.ToBase64String(hashValue)

    End Function 'GenerateHashDigest

    ''' <summary>
    ''' Sets up the form: moves both date pickers back, copies the current profile from LoginForm1
    ''' and main into the edit fields, then loads the category list and the 1–30 cycle list.
    ''' </summary>
    Private Sub edit_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' Year and day come from DT2 but the month comes from DT1; New DateTime throws
        ' ArgumentOutOfRangeException when that day does not exist in that month, for example day
        ' 31 in a 30-day month.
        Dim enddate = New DateTime(Me.DT2.Value.Year, Me.DT1.Value.Month, Me.DT2.Value.Day, 0, 0, 0)
        Dim bgongji As New TimeSpan(30, 0, 0, 0, 0)
        Dim newtime As DateTime = enddate.Subtract(bgongji)
        Dim bbgongji As New TimeSpan(60, 0, 0, 0, 0)
        Dim beginnewtime As DateTime = enddate.Subtract(bbgongji)
        ' DT1 ends up 60 days before enddate and DT2 30 days before it, so the range shown spans
        ' 30 days.
        Me.DT1.Value = beginnewtime
        Me.DT2.Value = newtime


        ' The username label holds the login name, and Button1_Click later uses it as adminname in
        ' the password lookup.
        username.Text = LoginForm1.UsernameTextBox.Text
        TBadminname.Text = LoginForm1.UsernameTextBox.Text
        TBusername.Text = main.namebox.Text
        TBzhufu.Text = main.xinqing1.Text
        tx_email.Text = Trim(LoginForm1.email)
        ' Binding ImageList1 makes a ListView item's index equal its image index, which is why the
        ' save handlers store FocusedItem.Index in the images column.
        Me.ListView1.SmallImageList = Me.ImageList1
        ' The preview starts with the avatar the main form already shows.
        Me.PB1.Image = main.PB1.Image
        zhichuxiangmu()
        zidongzhouqi()
    End Sub

    ''' <summary>
    ''' Fills ComboBox3 with the numbers 1 through 30; it is called only from Load, so the items are
    ''' added once.
    ''' </summary>
    Private Sub zidongzhouqi()
        For i As Integer = 1 To 30
            ComboBox3.Items.Add(i)
        Next
    End Sub


    ''' <summary>
    ''' Loads the class rows whose shouzhi is '2' into ComboBox2 and shows their xiangmu column;
    ''' RadioButton2_CheckedChanged does the same for '1'.
    ''' </summary>
    Private Sub zhichuxiangmu()

        Dim odc As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=db/123.mdb;User ID=admin;Password=;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim ds As New DataSet
        Dim oda As New OleDbDataAdapter("select * from class where shouzhi='2'", odc)

        ' Fill opens and closes the connection itself when it is closed.
        oda.Fill(ds, "class")
        ' Setting DataSource replaces the previous list, so switching between the radio buttons
        ' does not stack entries; ComboBox2.Text later becomes the xiangmu value in add_Click.
        Me.ComboBox2.DataSource = ds.Tables("class")
        Me.ComboBox2.DisplayMember = "xiangmu"
        odc.Open()
        odc.Close()

    End Sub

    ''' <summary>
    ''' Writes two uppercase hex digits per byte, so a 16-byte MD5 digest becomes 32 characters; for
    ''' example byte 10 gives "0A" and 255 gives "FF".
    ''' </summary>
    Private Function ByteArrayToString(ByVal arrInput() As Byte) As String
        Dim sb As New System.Text.StringBuilder(arrInput.Length)
        For i As Integer = 0 To arrInput.Length - 1
            sb.Append(arrInput(i).ToString("X2"))
        Next
        Return sb.ToString()
    End Function


    ''' <summary>
    ''' Stores the MD5 hex of the new password in TextBox2 for the logged-in admin; only
    ''' Button1_Click calls it, after the old password has matched, and sqlConnection1 must be
    ''' closed on entry.
    ''' </summary>
    Private Sub editpass()

        Dim original As String = TextBox2.Text
        Dim MD5String As String
        ' 把字符串存入一个字节组中  
        Dim Bytes() As Byte = Encoding.ASCII.GetBytes(original)
        ' 然后将其传入MD5CryptoServiceProvider对象  
        Dim hashedBytes As Byte() = New MD5CryptoServiceProvider().ComputeHash(Bytes)
        ' 最后，将产生的MD5 hash值转换为一个字符串  
        MD5String = ByteArrayToString(hashedBytes)

        cmd.CommandType = CommandType.Text
        cmd.CommandText = "update [admin] set  adminpwd =@adminpwd where adminname=@adminname"
        ' Clearing is required because Button1_Click leaves @adminname and @adminpwd on the shared
        ' command.
        cmd.Parameters.Clear()
        cmd.Parameters.AddWithValue("@adminpwd", MD5String)
        cmd.Parameters.AddWithValue("@adminname", LoginForm1.UsernameTextBox.Text)
        cmd.Connection = sqlConnection1
        sqlConnection1.Open()
        cmd.ExecuteNonQuery()
        sqlConnection1.Close()
        MsgBox("密码修改成功！")
    End Sub

  
    ''' <summary>
    ''' Same update as ziliao_ok_Click but without email; it chooses the default texts from
    ''' LoginForm1.username and LoginForm1.zhufu, the values read at login, and also closes the
    ''' form.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Dim iselrario As Integer
        If My.Computer.Network.IsAvailable() Then
            ' Local connection and command shadow the fields, so the shared command's parameters
            ' stay untouched.
            Dim sqlConnection1 As New SqlClient.SqlConnection(LoginForm1.yitenconn)
            Dim cmd As New SqlClient.SqlCommand
            Dim reader As SqlClient.SqlDataReader
            cmd.CommandType = CommandType.Text
            If Me.ListView1.SelectedItems.Count = 0 Then
                cmd.CommandText = "update  [admin] set username=@username,zhufu=@zhufu where adminname= @adminname"
            Else
                ' The focused item's integer index is written straight into the SQL text as the
                ' images value.
                cmd.CommandText = "update  [admin] set username=@username,zhufu=@zhufu,images=" & Me.ListView1.FocusedItem.Index & " where adminname= @adminname"
            End If
            cmd.Parameters.AddWithValue("@username", TBusername.Text)
            cmd.Parameters.AddWithValue("@zhufu", TBzhufu.Text)
            cmd.Parameters.AddWithValue("@adminname", LoginForm1.UsernameTextBox.Text)
            cmd.Connection = sqlConnection1
            sqlConnection1.Open()
            reader = cmd.ExecuteReader()
            sqlConnection1.Close()
        Else
            MsgBox("网络错误！")

            Exit Sub
        End If

        ' The same index picks the image from ImageList1 for the main form, matching what is
        ' stored in images.
        If Me.ListView1.SelectedItems.Count <> 0 Then
            iselrario = Val(LoginForm1.imagess)
            main.PB1.Image = Me.ImageList1.Images.Item(Me.ListView1.FocusedItem.Index)
        End If

        If LoginForm1.username = "" Then
            main.namebox.Text = "小富婆软件"
        Else
            main.namebox.Text = TBusername.Text
        End If

        If LoginForm1.zhufu = "" Then
            main.xinqing1.Text = "聚沙成塔 积少成多"
        Else
            main.xinqing1.Text = TBzhufu.Text
        End If
        Me.DialogResult = DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    ''' <summary>
    ''' Shows the chosen avatar in the local preview only; nothing is saved until a save button is
    ''' pressed.
    ''' </summary>
    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        PB1.Image = Me.ImageList1.Images.Item(Me.ListView1.FocusedItem.Index)
    End Sub

    ''' <summary>
    ''' Saves the display name, the blessing text, the trimmed email and, when an avatar is
    ''' selected, its index; it then mirrors them onto the main form. Setting DialogResult ends the
    ''' dialog when the form is shown with ShowDialog.
    ''' </summary>
    Private Sub ziliao_ok_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ziliao_ok.Click
        Dim iselrario As Integer
        If My.Computer.Network.IsAvailable() Then
            Dim sqlConnection1 As New SqlClient.SqlConnection(LoginForm1.yitenconn)
            Dim cmd As New SqlClient.SqlCommand
            Dim reader As SqlClient.SqlDataReader
            cmd.CommandType = CommandType.Text
            If Me.ListView1.SelectedItems.Count = 0 Then
                cmd.CommandText = "update  [admin] set username=@username,zhufu=@zhufu,email=@email where adminname= @adminname"
            Else
                cmd.CommandText = "update  [admin] set username=@username,zhufu=@zhufu,images=" & Me.ListView1.FocusedItem.Index & ",email=@email where adminname= @adminname"
            End If
            cmd.Parameters.AddWithValue("@username", TBusername.Text)
            cmd.Parameters.AddWithValue("@zhufu", TBzhufu.Text)
            ' Trimmed the same way Load trims LoginForm1.email, so surrounding spaces do not reach
            ' the column.
            cmd.Parameters.AddWithValue("@email", Trim(tx_email.Text))
            cmd.Parameters.AddWithValue("@adminname", LoginForm1.UsernameTextBox.Text)
            cmd.Connection = sqlConnection1
            sqlConnection1.Open()
            reader = cmd.ExecuteReader()
            sqlConnection1.Close()
        Else
            MsgBox("网络错误！")
            Exit Sub
        End If

        If Me.ListView1.SelectedItems.Count <> 0 Then
            iselrario = Val(LoginForm1.imagess)
            main.PB1.Image = Me.ImageList1.Images.Item(Me.ListView1.FocusedItem.Index)

        End If

        ' An empty field is saved as empty, but the main form shows a fixed default text instead
        ' of a blank.
        If TBusername.Text = "" Then
            main.namebox.Text = "小富婆软件"
        Else
            main.namebox.Text = TBusername.Text
        End If
        If TBzhufu.Text = "" Then
            main.xinqing1.Text = "聚沙成塔 积少成多"
        Else
            main.xinqing1.Text = TBzhufu.Text
        End If
        Me.DialogResult = Windows.Forms.DialogResult.OK


    End Sub

    Private Sub ziliao_colse_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ziliao_colse.Click
        Me.DialogResult = DialogResult.Cancel
        Me.Close()
    End Sub

    ''' <summary>
    ''' CheckedChanged fires both when a button is checked and when it is unchecked, so this reloads
    ''' the '2' category set in either case.
    ''' </summary>
    Private Sub RadioButton1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton1.CheckedChanged
        zhichuxiangmu()
    End Sub

    ''' <summary>
    ''' Same as zhichuxiangmu but for shouzhi '1', the set paired with the shouru insert in
    ''' add_Click.
    ''' </summary>
    Private Sub RadioButton2_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RadioButton2.CheckedChanged
        Dim odc As New OleDbConnection("Provider=Microsoft.Jet.OLEDB.4.0;Data Source=db/123.mdb;User ID=admin;Password=;Jet OLEDB:Database Password=YOUR_DB_PASSWORD")
        Dim ds As New DataSet
        Dim oda As New OleDbDataAdapter("select * from class where shouzhi='1'", odc)

        oda.Fill(ds, "class")
        Me.ComboBox2.DataSource = ds.Tables("class")
        Me.ComboBox2.DisplayMember = "xiangmu"
        odc.Open()
        odc.Close()

    End Sub

    ''' <summary>
    ''' Adds one entry for the logged-in user: RadioButton1 writes the amount to zhichu and
    ''' RadioButton2 writes it to shouru; with neither checked, nothing is inserted.
    ''' </summary>
    Private Sub add_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles add.Click
        ' Val reads only a leading number, so "", "abc" and "0" are rejected, "12abc" becomes 12,
        ' and "-3" is accepted.
        If Val(TextBox4.Text) = 0 Then
            TextBox4.Focus()
            ErrorProvider1.SetError(TextBox4, "请输入０～９的数字！")
            Exit Sub
        End If
        ErrorProvider1.Clear()
        ' Normalises the text to the parsed value before it is sent, for example "12.50" becomes
        ' "12.5".
        TextBox4.Text = Val(TextBox4.Text)

        If RadioButton1.Checked Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "INSERT shouzhi (nameid,userdate,zhichu,xiangmu,memo) VALUES (@nameid,@userdate,@amount,@xiangmu,@memo)"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
            ' The date is sent as a yyyy-MM-dd string taken from DT1 only.
            cmd.Parameters.AddWithValue("@userdate", Format(Me.DT1.Value.Date, "yyyy-MM-dd"))
            cmd.Parameters.AddWithValue("@amount", TextBox4.Text)
            cmd.Parameters.AddWithValue("@xiangmu", ComboBox2.Text)
            cmd.Parameters.AddWithValue("@memo", TextBox5.Text)
            cmd.Connection = sqlConnection1
            sqlConnection1.Open()
            ' Finally closes the shared connection even if the insert throws, so the next Open
            ' does not fail; the exception still propagates and the success message is skipped.
            Try
                cmd.ExecuteNonQuery()
            Finally
                sqlConnection1.Close()
            End Try
            MsgBox("添加成功！", , "小富婆家庭理财软件")
            ' "0.00" parses to 0, so pressing add again without typing an amount is rejected.
            TextBox4.Text = "0.00"
            TextBox5.Text = ""
        Else
            If RadioButton2.Checked Then

                cmd.CommandType = CommandType.Text
                cmd.CommandText = "INSERT shouzhi (nameid,userdate,shouru,xiangmu,memo) VALUES (@nameid,@userdate,@amount,@xiangmu,@memo)"
                cmd.Parameters.Clear()
                cmd.Parameters.AddWithValue("@nameid", LoginForm1.UsernameTextBox.Text)
                cmd.Parameters.AddWithValue("@userdate", Format(Me.DT1.Value.Date, "yyyy-MM-dd"))
                cmd.Parameters.AddWithValue("@amount", TextBox4.Text)
                cmd.Parameters.AddWithValue("@xiangmu", ComboBox2.Text)
                cmd.Parameters.AddWithValue("@memo", TextBox5.Text)
                cmd.Connection = sqlConnection1
                sqlConnection1.Open()
                Try
                    cmd.ExecuteNonQuery()
                Finally
                    sqlConnection1.Close()
                End Try
                MsgBox("添加成功！")
                TextBox4.Text = "0.00"
                TextBox5.Text = ""
            End If

        End If
    End Sub

    Private Sub TextBox3_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox3.TextChanged

    End Sub

    Private Sub TextBox2_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox2.TextChanged

    End Sub

    ''' <summary>
    ''' Changes the password: it checks the new and confirm fields, looks for the admin under the
    ''' MD5 hex of the old password, and then under its SHA-1 Base64 form; a match on either calls
    ''' editpass, which always stores the MD5 hex form.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click

        Dim original As String = TextBox1.Text
        Dim MD5String As String
        ' 把字符串存入一个字节组中  
        Dim Bytes() As Byte = Encoding.ASCII.GetBytes(original)
        ' 然后将其传入MD5CryptoServiceProvider对象  
        Dim hashedBytes As Byte() = New MD5CryptoServiceProvider().ComputeHash(Bytes)
        ' 最后，将产生的MD5 hash值转换为一个字符串  
        MD5String = ByteArrayToString(hashedBytes)

        If Trim(Me.TextBox2.Text) = "" Or Trim(Me.TextBox3.Text) = "" Then
            MsgBox("新密码或确认密码不能为空！")
            Exit Sub
        End If
        ' The comparison uses trimmed text, but editpass hashes TextBox2 untrimmed, so any
        ' trailing spaces become part of the stored hash.
        If Trim(Me.TextBox2.Text) <> Trim(Me.TextBox3.Text) Then
            MsgBox("新密码跟确认密码不相符！")
            Exit Sub
        End If

        If My.Computer.Network.IsAvailable() Then
            cmd.CommandType = CommandType.Text
            cmd.CommandText = "select * from [admin] where adminname=@adminname and adminpwd=@adminpwd"
            cmd.Parameters.Clear()
            cmd.Parameters.AddWithValue("@adminname", username.Text)
            cmd.Parameters.AddWithValue("@adminpwd", MD5String)
            cmd.Connection = sqlConnection1
            sqlConnection1.Open()
            Dim myReader As SqlClient.SqlDataReader
            myReader = cmd.ExecuteReader
            ' The connection is closed before editpass because editpass opens the same
            ' sqlConnection1 again.
            If myReader.Read Then
                sqlConnection1.Close()
                editpass()
            Else
                sqlConnection1.Close()
                ' Second attempt with the Base64 SHA-1 form of the old password.
                Dim numberAfterGenerate As String = GenerateHashDigest(Me.TextBox1.Text)
                Dim numberFromDB As String = numberAfterGenerate

                If (numberFromDB <> numberAfterGenerate) Then
                    MsgBox("密码错误!")
                Else

                    ' A separate connection lets editpass open sqlConnection1 while myReader2 is
                    ' still open on this one.
                    Dim hashConnection As New SqlClient.SqlConnection(LoginForm1.yitenconn)
                    Dim sqlcom As New SqlClient.SqlCommand
                    sqlcom.CommandType = CommandType.Text
                    sqlcom.CommandText = "select * from [admin] where adminname=@adminname and adminpwd=@adminpwd"
                    sqlcom.Parameters.AddWithValue("@adminname", username.Text)
                    sqlcom.Parameters.AddWithValue("@adminpwd", numberAfterGenerate)
                    sqlcom.Connection = hashConnection
                    hashConnection.Open()
                    Dim myReader2 As SqlClient.SqlDataReader
                    myReader2 = sqlcom.ExecuteReader
                    If myReader2.Read Then
                        editpass()
                    Else
                        MsgBox("原始密码错误！！~`~")
                    End If
                    hashConnection.Close()
                End If
            End If

        Else
            MsgBox("网络错误！请查看网络是否连接正确！")
            Exit Sub
        End If

    End Sub

    ''' <summary>
    ''' Closing a modal form without setting DialogResult leaves the caller with Cancel.
    ''' </summary>
    Private Sub Button2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        Me.Close()
    End Sub
End Class
