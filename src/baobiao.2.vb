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
End Class
