'Stand-in for SQL Server Compact's SqlCeDataReader: reads the rows of an SQLite query, through Mono.Data.Sqlite.
Public Class SqlCeDataReader
    Private ReadOnly reader As Mono.Data.Sqlite.SqliteDataReader

    Friend Sub New(ByVal reader As Mono.Data.Sqlite.SqliteDataReader)
        Me.reader = reader
    End Sub

    Public Function Read() As Boolean
        Return reader.Read()
    End Function

    Default Public ReadOnly Property Item(ByVal columnName As String) As Object
        Get
            Return reader(columnName)
        End Get
    End Property

    Public Sub Close()
        reader.Close()
    End Sub
End Class
