'Stand-in for SQL Server Compact's SqlCeCommand: the given SQL runs as it is in SQLite, through Mono.Data.Sqlite.
Public Class SqlCeCommand
    Private ReadOnly command As Mono.Data.Sqlite.SqliteCommand

    Public Sub New(ByVal commandText As String, ByVal connection As SqlCeConnection)
        command = New Mono.Data.Sqlite.SqliteCommand(commandText, connection.Sqlite)
    End Sub

    Public Function ExecuteReader() As SqlCeDataReader
        Return New SqlCeDataReader(command.ExecuteReader())
    End Function
End Class
