' When the form opens, it loads one record from the tixing table into the tx_title and tx_ce
' boxes. The record is chosen by the id cell of the current row in main's tx_grid.
Imports System.Data.SqlClient
Public Class tx_show

    Private Sub tx_show_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        Dim s_cmd As SqlCommand
        Dim s_rd As SqlDataReader
        Dim s_cnn As SqlConnection
        s_cnn = New SqlConnection(LoginForm1.yitenconn)
        s_cmd = New SqlCommand
        s_cmd.CommandType = CommandType.Text
        s_cmd.CommandText = "select * from [tixing] where id=@id"
        s_cmd.Parameters.AddWithValue("@id", main.tx_grid.CurrentRow.Cells("id").Value)
        s_cmd.Connection = s_cnn
        s_cnn.Open()
        s_rd = s_cmd.ExecuteReader
        ' If no row has that id, Read returns False and both boxes keep the text they already had.
        If s_rd.Read() Then
            tx_title.Text = Trim(s_rd("tx_title").ToString())
            tx_ce.Text = Trim(s_rd("tx_ce").ToString())

        End If
        s_cnn.Close()
    End Sub
End Class
