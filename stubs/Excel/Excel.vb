' Stand-in for Microsoft Excel, a host program that can't be had here: only the members that
' baobiao.DcExcel calls, under the namespace of the Excel interop assembly. It is compiled into the
' program only where that assembly is missing (not on Windows). Showing the application writes the
' active sheet's cells as tab-separated lines to a file in the temp folder and prints its path.
Namespace Global.Microsoft.Office.Interop.Excel

    Public Class Application
        Public ReadOnly Property Workbooks As New Workbooks

        Public WriteOnly Property Visible As Boolean
            Set(ByVal value As Boolean)
                If Not value Then Exit Property
                For Each book As Workbook In Workbooks.Books
                    Dim path As String = IO.Path.Combine(IO.Path.GetTempPath(), "excel-" & Guid.NewGuid().ToString("N") & ".txt")
                    IO.File.WriteAllText(path, book.ActiveSheet.Cells.ToText())
                    Console.WriteLine(path)
                Next
            End Set
        End Property
    End Class

    Public Class Workbooks
        Friend ReadOnly Books As New List(Of Workbook)

        Public Function Add() As Workbook
            Dim book As New Workbook
            Books.Add(book)
            Return book
        End Function
    End Class

    Public Class Workbook
        Public ReadOnly Property ActiveSheet As New Worksheet
    End Class

    Public Class Worksheet
        Public ReadOnly Property Cells As New Range
    End Class

    Public Class Range
        Private ReadOnly values As New Dictionary(Of Point, Object)

        Default Public Property Item(ByVal row As Integer, ByVal column As Integer) As Object
            Get
                Return If(values.ContainsKey(New Point(column, row)), values(New Point(column, row)), Nothing)
            End Get
            Set(ByVal value As Object)
                values(New Point(column, row)) = value
            End Set
        End Property

        Friend Function ToText() As String
            Dim text As New Text.StringBuilder
            Dim columns As Integer = values.Keys.Select(Function(p) p.X).DefaultIfEmpty().Max()
            For row As Integer = 1 To values.Keys.Select(Function(p) p.Y).DefaultIfEmpty().Max()
                Dim cells As New List(Of String)
                For column As Integer = 1 To columns
                    cells.Add(Convert.ToString(Item(row, column)))
                Next
                text.AppendLine(String.Join(vbTab, cells))
            Next
            Return text.ToString()
        End Function
    End Class

End Namespace
