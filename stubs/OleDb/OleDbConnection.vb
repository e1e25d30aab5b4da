' Replacement for System.Data.OleDb's OleDbConnection, compiled in where there is no OLE DB: it
' opens the file that the connection string's Data Source names as an SQLite database.

Namespace Global.System.Data.OleDb

    Public Class OleDbConnection

        Private ReadOnly path As String
        Friend ReadOnly Connection As SqliteConnection

        Public Sub New(connectionString As String)
            Dim parts As New DbConnectionStringBuilder With {.ConnectionString = connectionString}
            path = parts("Data Source").ToString().Replace("\"c, IO.Path.DirectorySeparatorChar)
            Connection = New SqliteConnection("Data Source=" & path)
        End Sub

        Public ReadOnly Property State As ConnectionState
            Get
                Return Connection.State
            End Get
        End Property

        ' Like the Access engine, a file that doesn't exist is not made.
        Public Sub Open()
            If Not File.Exists(path) Then
                Throw New FileNotFoundException("Could not find file '" & path & "'.", path)
            End If
            Connection.Open()
        End Sub

        Public Sub Close()
            Connection.Close()
        End Sub

    End Class

End Namespace
