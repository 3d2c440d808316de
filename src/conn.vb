Public Class Conn
    ''' <summary>
    ''' Both functions ignore the passed string and always return a fixed connection string.
    ''' </summary>
    Public Function Ret(ByVal str As String) As String

        str = "Data Source=sql.example;User ID=<db-user>;Password=<db-password>;database=<db-name>"

        Return str
    End Function
    Public Function Retacc(ByVal str As String) As String

        str = "Provider=Microsoft.Jet.OLEDB.4.0;Data Source=db/123.mdb;" & _
              "User ID=admin;Password=;" & _
              "Jet OLEDB:Database Password=<db-password>"

        Return str
    End Function

End Class
