''' <summary>
''' Lets the logged-in admin edit their display name, greeting text and avatar, saves them to the
''' admin table, and shows them on the main form. On load, the dialog is filled from the main form
''' and the login name. OK writes to the database only when the network is available, then updates
''' the main form's labels and picture. The avatar is saved as the focused item's index into
''' ImageList1.
''' </summary>
Public Class Dluser

    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click

        If My.Computer.Network.IsAvailable = True Then
            Dim conn As New SqlClient.SqlConnection(LoginForm1.yitenconn)
            Dim c As New SqlClient.SqlCommand
            Dim dr As SqlClient.SqlDataReader
            c.CommandType = CommandType.Text
            If ListView1.SelectedItems.Count = 0 Then
                ' With nothing selected, the images column is left unchanged and only the name and
                ' greeting are written.
                c.CommandText = "update  [admin] set username=@username,zhufu=@zhufu where adminname= @adminname"
            Else
                ' The saved image number is the focused row's position; for example, the third row
                ' writes images=2, the same index later used with ImageList1.
                c.CommandText = "update  [admin] set username=@username,zhufu=@zhufu,images=" & ListView1.FocusedItem.Index & " where adminname= @adminname"

            End If
            c.Parameters.AddWithValue("@username", TBusername.Text)
            c.Parameters.AddWithValue("@zhufu", TBzhufu.Text)
            c.Parameters.AddWithValue("@adminname", LoginForm1.UsernameTextBox.Text)
            c.Connection = conn
            conn.Open()
            Try
                ' No rows are read from the reader, and the Finally block closes the connection
                ' even when the update throws.
                dr = c.ExecuteReader()
            Finally
                conn.Close()
            End Try
        Else
            MsgBox("网络错误！")
            ' Returning here leaves the main form untouched and the dialog open.
            Return ' 结束该过程
        End If

        If ListView1.SelectedItems.Count <> 0 Then
            main.PB1.Image = ImageList1.Images(ListView1.FocusedItem.Index)
        End If
        ' Empty fields show default texts on the main form, while the database still receives the
        ' empty strings.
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

        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

    Private Sub RichTextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs)

    End Sub

    Private Sub Dluser_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        TBadminname.Text = LoginForm1.UsernameTextBox.Text
        TBusername.Text = main.namebox.Text
        TBzhufu.Text = main.xinqing1.Text
        ' ListView1 rows take their icons from ImageList1, so a row index picks the matching
        ' image.
        Me.ListView1.SmallImageList = Me.ImageList1
        Me.PB1.Image = main.PB1.Image
    End Sub

    Private Sub ListView1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListView1.SelectedIndexChanged
        ' Previews the chosen avatar using the same index that OK saves.
        Me.PB1.Image = Me.ImageList1.Images(Me.ListView1.FocusedItem.Index)
    End Sub
End Class
