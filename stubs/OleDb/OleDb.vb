' Stand-in for the Jet OLE DB provider, a Windows database engine that can't be had here (Mono's own
' System.Data.OleDb throws NotImplementedException). Only the members that edit and baobiao use,
' under System.Data.OleDb, so that this source class is taken before System.Data's. It is compiled
' into the program only where the real one is missing (not on Windows). The callers' SQL runs for
' real through SQLite, on an in-memory database made from the SQL that the Data Source file holds.
Imports Mono.Data.Sqlite

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection
        Friend ReadOnly Database As New SqliteConnection("Data Source=:memory:")

        ''' <summary>
        ''' Only Data Source is read; the provider, user and password are Jet's own.
        ''' </summary>
        Public Sub New(ByVal connectionString As String)
            Dim file As String = Text.RegularExpressions.Regex.Match(connectionString, "Data Source=([^;]*)").Groups(1).Value
            Database.Open()
            Using load As New SqliteCommand(IO.File.ReadAllText(file), Database)
                load.ExecuteNonQuery()
            End Using
        End Sub

        Public Sub Open()
        End Sub

        Public Sub Close()
        End Sub
    End Class

    Public Class OleDbDataAdapter
        Private ReadOnly adapter As SqliteDataAdapter

        Public Sub New(ByVal selectCommandText As String, ByVal selectConnection As OleDbConnection)
            adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Database)
        End Sub

        Public Function Fill(ByVal dataSet As DataSet, ByVal srcTable As String) As Integer
            Return adapter.Fill(dataSet, srcTable)
        End Function
    End Class

End Namespace
