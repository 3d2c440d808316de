''' <summary>
''' 修改收支 of szlist: Dialog1 opened on the entry selected in szlist.szDGV, whose changes OK saves to
''' that row by its id.
''' </summary>
Public Class Dialog2
    Inherits Dialog1

    ''' <summary>
    ''' Runs after Dialog1's Load, which has cleared the fields.
    ''' </summary>
    Private Sub Dialog2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        Me.Text = "修改收支"
        Dim row As DataGridViewRow = szlist.szDGV.CurrentRow
        If row Is Nothing Then
            MsgBox("请先添加收支!")
            Me.Close()
            Exit Sub
        End If
        If Val(row.Cells("shouru").Value) <> 0 Then
            RadioButton2.Checked = True
            TextBox1.Text = row.Cells("shouru").Value
        Else
            RadioButton1.Checked = True
            TextBox1.Text = row.Cells("zhichu").Value
        End If
        id = row.Cells("id").Value
        DateTimePicker1.Value = row.Cells("userdate").Value
        ComboBox1.Text = row.Cells("xiangmu").Value.ToString()
        TextBox2.Text = row.Cells("memo").Value.ToString()
    End Sub
End Class
