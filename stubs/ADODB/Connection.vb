' Stand-in for ADO's Connection, of Windows' COM data library, which is not here: it opens the
' SQLite database that a data link (.udl) file names, through Mono.Data.Sqlite.
Public Class Connection

    Friend Database As SqliteConnection

    ' ConnectionString is "File name=<path of the .udl>". A data link holds an [oledb] line, a
    ' comment line, then the initialisation string on its last line.
    Public Sub Open(ByVal ConnectionString As String)
        Dim Link() As String = File.ReadAllLines(Split(ConnectionString, "=", 2)(1))
        Database = New SqliteConnection(Link(Link.Length - 1))
        Database.Open()
    End Sub

    Public Sub Close()
        Database.Close()
    End Sub

End Class
