''' <summary>
''' Supplies fixed connection strings: Ret for SQL Server, Retacc for a Jet OLE DB Access file at a
''' relative path.
''' </summary>
Public Class Conn
    Public Function Ret(ByVal str As String) As String

        Return "Data Source=sql.example;User ID=<db-user>;Password=<db-password>;database=<db-name>"
    End Function
    Public Function Retacc(ByVal str As String) As String

        Return "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=db/123.mdb;" & _
              "User ID=admin;Password=;" & _
              "Jet OLEDB:Database Password=<db-password>"
    End Function

End Class
