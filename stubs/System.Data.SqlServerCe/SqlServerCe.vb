' Stand-in for SQL Server Compact (System.Data.SqlServerCe), which is not served here and whose
' engine runs only on Windows. It holds only the members the forms call and hands them on to
' SQLite through Mono.Data.Sqlite, so the data file beside the program is an SQLite database.
Imports Mono.Data.Sqlite

Public Class SqlCeConnection
    Friend ReadOnly Connection As SqliteConnection

    Public Sub New()
        Connection = New SqliteConnection()
    End Sub

    ' SQL Server Compact does not make a missing database file; neither does this.
    Public Sub New(connectionString As String)
        Connection = New SqliteConnection(connectionString & ";FailIfMissing=True")
    End Sub

    Public Sub Open()
        Connection.Open()
    End Sub

    Public Sub Close()
        Connection.Close()
    End Sub
End Class

Public Class SqlCeDataAdapter
    Private ReadOnly Adapter As SqliteDataAdapter

    Public Sub New(selectCommandText As String, selectConnection As SqlCeConnection)
        Adapter = New SqliteDataAdapter(selectCommandText, selectConnection.Connection)
    End Sub

    Public Function Fill(dataSet As DataSet, srcTable As String) As Integer
        Return Adapter.Fill(dataSet, srcTable)
    End Function
End Class
