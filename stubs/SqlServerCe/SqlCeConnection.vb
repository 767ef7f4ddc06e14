'Stand-in for SQL Server Compact's SqlCeConnection: the database is an SQLite file, opened through Mono.Data.Sqlite.
Public Class SqlCeConnection
    Friend ReadOnly Sqlite As Mono.Data.Sqlite.SqliteConnection

    'the device's root \ is the folder that the program runs in
    Public Sub New(ByVal connectionString As String)
        Dim device As New System.Data.Common.DbConnectionStringBuilder()
        device.ConnectionString = connectionString
        Dim path As String = CStr(device("Data Source")).TrimStart("\"c).Replace("\"c, System.IO.Path.DirectorySeparatorChar)
        Dim file As New Mono.Data.Sqlite.SqliteConnectionStringBuilder()
        file.DataSource = System.IO.Path.GetFullPath(path)
        'a database file that does not exist is an error on Open, as on the device
        file.FailIfMissing = True
        Sqlite = New Mono.Data.Sqlite.SqliteConnection(file.ConnectionString)
    End Sub

    Public Sub Open()
        Sqlite.Open()
    End Sub

    Public Sub Close()
        Sqlite.Close()
    End Sub
End Class
