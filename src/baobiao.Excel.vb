Imports Excel = Microsoft.Office.Interop.Excel
Imports System.Data.OleDb

Partial Public Class baobiao
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' This is wired only through the Handles clause, so Button3 must stay a WithEvents field of
    ''' this class. If it is renamed, this clause must be renamed with it, or the project no longer
    ''' compiles.
    ''' </summary>
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        showcl()
    End Sub
    Private Sub zsumcl()
    End Sub

    ''' <summary>
    ''' Exports the grid to a new Excel workbook: the visible columns' header texts in the first row,
    ''' each grid row's values below, then shows Excel.
    ''' </summary>
    Public Sub DcExcel(ByVal dgv As DataGridView)
        Dim xlApp As New Excel.Application
        Dim xlSheet As Excel.Worksheet = xlApp.Workbooks.Add().ActiveSheet
        Dim col As Integer = 0
        For Each column As DataGridViewColumn In dgv.Columns
            If column.Visible Then
                col = col + 1
                xlSheet.Cells(1, col) = column.HeaderText
                For row As Integer = 0 To dgv.Rows.Count - 1
                    xlSheet.Cells(row + 2, col) = dgv.Rows(row).Cells(column.Index).Value
                Next
            End If
        Next
        xlApp.Visible = True
    End Sub
End Class
