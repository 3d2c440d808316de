Imports System.Text
Imports System.Security.Cryptography
Public Class LoginForm1
    ''' <summary>
    ''' These public fields are filled from the matched admin row when a login succeeds, so other
    ''' forms can read them after this form hides. yitenconn is set in LoginForm1_Load and must be
    ''' set before OK_Click opens a connection.
    ''' </summary>
    Public imagess As String
    Public username As String
    Public zhufu As String
    Public yitenconn As String
    Public yitenacc As String
    Public email As String
    ''' <summary>
    ''' Hashes the UTF-16 bytes of the input with SHA-1 and returns the 20-byte digest as Base64,
    ''' which is a 28-character string ending in "=". OK_Click tries this as the second
    ''' stored-password format.
    ''' </summary>
    Public Function GenerateHashDigest(ByVal strSource As String) As String
        Dim uEncode As New UnicodeEncoding()
        Dim bytSource() As Byte = uEncode.GetBytes(strSource)

        Dim sh As New SHA1CryptoServiceProvider()
        Dim bytHashValue() As Byte = sh.ComputeHash(bytSource)

        Return Convert.ToBase64String(bytHashValue)
    End Function
    Private Sub Cancel_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        Me.Close()
    End Sub
    ''' <summary>
    ''' Writes each byte as two uppercase hex digits, so a 16-byte MD5 digest becomes 32 characters.
    ''' For example, bytes 0x0A and 0xFF give "0AFF".
    ''' </summary>
    Private Function ByteArrayToString(ByVal arrInput() As Byte) As String

        Dim sb As New System.Text.StringBuilder(arrInput.Length)

        For i As Integer = 0 To arrInput.Length - 1

            sb.Append(arrInput(i).ToString("X2"))

        Next

        Return sb.ToString()

    End Function
    Private Sub OK_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK.Click
        Dim source As String
        Dim DigestSource As String
        source = PasswordTextBox.Text
        ' ASCII encoding turns every character outside 0 to 127 into '?' before hashing.
        Dim byteSource() As Byte = Encoding.ASCII.GetBytes(source)

        Dim byteDigestSource() As Byte = New MD5CryptoServiceProvider().ComputeHash(byteSource)
        DigestSource = ByteArrayToString(byteDigestSource)
        ' Both lookups need the database, so without a network connection the user sees only an
        ' error message.
        If My.Computer.Network.IsAvailable Then

            Dim nconn As New SqlClient.SqlConnection(yitenconn)
            Dim ncmd As New SqlClient.SqlCommand
            ncmd.CommandType = CommandType.Text
            ' The username and digest are passed as parameters. A row matches only if adminpwd
            ' holds exactly the same string as the computed digest.
            ncmd.CommandText = "select * from [admin] where adminname=@adminname and adminpwd=@adminpwd"
            ncmd.Parameters.AddWithValue("@adminname", UsernameTextBox.Text)
            ncmd.Parameters.AddWithValue("@adminpwd", DigestSource)
            ncmd.Connection = nconn
            nconn.Open()
            Dim ndr As SqlClient.SqlDataReader = ncmd.ExecuteReader
            ' This is the first attempt, with the stored password as uppercase MD5 hex. On a
            ' match, the images, username, email and zhufu columns are copied into the public
            ' fields before main is shown, so main can read them.
            If ndr.Read Then
                Me.imagess = ndr("images").ToString
                Me.username = ndr("username").ToString
                Me.email = ndr("email").ToString
                Me.zhufu = ndr("zhufu").ToString

                main.Show()
                Me.Hide()
                ' Clearing the box means the password must be typed again if this form is shown
                ' later.
                PasswordTextBox.Text = ""
                nconn.Close()
            Else

                ' The first connection is closed before the second lookup opens its own.
                nconn.Close()
                '验证密码
                Dim strTest As String
                Dim ts As String
                ' This is the second attempt, with the stored password as Base64 SHA-1 of the
                ' UTF-16 text. Rows stored in either format can therefore log in.
                ts = GenerateHashDigest(PasswordTextBox.Text)
                strTest = ts
                If strTest <> ts Then
                    MsgBox("密码错误!", , "小富婆家庭理财软件")
                Else

                    Dim nconn2 As New SqlClient.SqlConnection(yitenconn)
                    Dim ncmd2 As New SqlClient.SqlCommand
                    ncmd2.CommandType = CommandType.Text
                    ncmd2.CommandText = "select * from [admin] where adminname=@adminname and adminpwd=@adminpwd"
                    ncmd2.Parameters.AddWithValue("@adminname", UsernameTextBox.Text)
                    ncmd2.Parameters.AddWithValue("@adminpwd", ts)
                    ncmd2.Connection = nconn2
                    nconn2.Open()

                    Dim ndr2 As SqlClient.SqlDataReader = ncmd2.ExecuteReader

                    If ndr2.Read Then
                        Me.email = ndr2("email").ToString
                        Me.imagess = ndr2("images").ToString
                        Me.username = ndr2("username").ToString
                        Me.zhufu = ndr2("zhufu").ToString

                        main.Show()
                        Me.Hide()
                        PasswordTextBox.Text = ""

                    Else
                        ' This is reached only when neither hash format matched a row for this
                        ' username.
                        MsgBox("用户名或密码错误！请重新输入。:", , "小富婆家庭理财软件")
                    End If
                    nconn2.Close()
                End If
            End If
        Else
            MsgBox("网络错误！", , "小富婆家庭理财软件")

        End If
    End Sub

    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)
        If My.Computer.Network.IsAvailable Then
            Dim nconn As New SqlClient.SqlConnection(yitenconn)
            Dim ncmd As New SqlClient.SqlCommand
            ncmd.CommandType = CommandType.Text
            ' Inserts one admin row built from fixed literal values.
            ncmd.CommandText = "INSERT admin (adminname,adminpwd) VALUES ('yu','yupass')"
            ncmd.Connection = nconn
            nconn.Open()
            ncmd.ExecuteNonQuery()
            nconn.Close()
        Else
            MsgBox("网络错误！", , "小富婆家庭理财软件")

        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Shows reg and hides this form without closing it, so this instance and its fields stay
        ' available.
        reg.Show()
        Me.Hide()
    End Sub
    Private Sub LoginForm1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Dim conn As New Conn
        ' The connection string for every SQL lookup here comes from the Conn helper.
        yitenconn = conn.Ret("aa")
        Me.yitenacc = conn.Retacc("bb")
    End Sub

End Class
