' Replacement for System.Data.OleDb's OleDbDataReader, compiled in where there is no OLE DB: reads
' the rows of an SQLite query.

Namespace Global.System.Data.OleDb

    Public Class OleDbDataReader

        Private ReadOnly reader As SqliteDataReader

        Friend Sub New(reader As SqliteDataReader)
            Me.reader = reader
        End Sub

        Public ReadOnly Property HasRows As Boolean
            Get
                Return reader.HasRows
            End Get
        End Property

        Default Public ReadOnly Property Item(name As String) As Object
            Get
                Return reader(name)
            End Get
        End Property

        Public Function Read() As Boolean
            Return reader.Read()
        End Function

        Public Sub Close()
            reader.Close()
        End Sub

    End Class

End Namespace
