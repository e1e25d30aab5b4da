' Replacement for System.Data.OleDb's OleDbCommand, compiled in where there is no OLE DB: runs
' the SQL on the SQLite connection. Like OLE DB it binds parameters by position: each "?" or
' "@Name" marker takes the next value added, and the names play no part.

Namespace Global.System.Data.OleDb

    Public Class OleDbCommand

        Private ReadOnly sql As String
        Private ReadOnly connection As OleDbConnection

        Public Sub New(sql As String, connection As OleDbConnection)
            Me.sql = sql
            Me.connection = connection
        End Sub

        Public Property CommandType As CommandType = CommandType.Text

        Public ReadOnly Property Parameters As New OleDbParameterCollection

        Public Function ExecuteReader() As OleDbDataReader
            Return New OleDbDataReader(Prepare().ExecuteReader())
        End Function

        Public Function ExecuteNonQuery() As Integer
            Using command = Prepare()
                Return command.ExecuteNonQuery()
            End Using
        End Function

        ' Turns every marker outside quotes and brackets into "?" and binds the values in order.
        Private Function Prepare() As SqliteCommand
            Dim text As New StringBuilder
            Dim closing As Char = Nothing
            Dim i = 0
            While i < sql.Length
                Dim c = sql(i)
                If closing <> Nothing Then
                    If c = closing Then closing = Nothing
                ElseIf c = "'"c OrElse c = """"c Then
                    closing = c
                ElseIf c = "["c Then
                    closing = "]"c
                ElseIf c = "@"c Then
                    c = "?"c
                    While i + 1 < sql.Length AndAlso (Char.IsLetterOrDigit(sql(i + 1)) OrElse sql(i + 1) = "_"c)
                        i += 1
                    End While
                End If
                text.Append(c)
                i += 1
            End While
            Dim command As New SqliteCommand(text.ToString(), connection.Connection)
            For Each value In Parameters.Values
                command.Parameters.Add(New SqliteParameter With {.Value = value})
            Next
            Return command
        End Function

    End Class

    Public Class OleDbParameterCollection

        Friend ReadOnly Values As New List(Of Object)

        Public Sub AddWithValue(parameterName As String, value As Object)
            Values.Add(value)
        End Sub

    End Class

End Namespace
