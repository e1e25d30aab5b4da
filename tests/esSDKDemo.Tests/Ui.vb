' Helpers of the tests: a new database where OpenDB looks for it, and the modal windows that the
' forms open, read and closed from a timer.
Module Ui

    Public ReadOnly DbPath As String = Path.Combine(Application.StartupPath, "SignatureData.accdb")

    ' A database made from the shipped script, and the program's connection opened on it.
    Sub NewDatabase(ParamArray statements As String())
        If File.Exists(DbPath) Then File.Delete(DbPath)
        Using c As New SqliteConnection("Data Source=" & DbPath)
            c.Open()
            For Each statement In {File.ReadAllText(Path.Combine(Application.StartupPath, "SignatureData.sql"))}.Concat(statements)
                Using cmd As New SqliteCommand(statement, c)
                    cmd.ExecuteNonQuery()
                End Using
            Next
        End Using
        Assert.True(OpenDB())
    End Sub

    Function Rows(sql As String) As List(Of Object())
        Dim result As New List(Of Object())
        Using c As New SqliteConnection("Data Source=" & DbPath)
            c.Open()
            Using cmd As New SqliteCommand(sql, c), r = cmd.ExecuteReader()
                While r.Read()
                    Dim row(r.FieldCount - 1) As Object
                    r.GetValues(row)
                    result.Add(row)
                End While
            End Using
        End Using
        Return result
    End Function

    ' Runs act; each modal window that opens meanwhile is handed to onModal, if any, and closed.
    ' Returns the texts of the message boxes that were shown.
    Function Modals(act As Action, Optional onModal As Action(Of Form) = Nothing) As List(Of String)
        Dim texts As New List(Of String)
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick,
                Sub()
                    For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) x.Modal).ToList()
                        If f.GetType().Name = "MessageBoxForm" Then
                            texts.Add(f.GetType().GetField("msgbox_text", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f))
                        ElseIf onModal IsNot Nothing Then
                            onModal(f)
                        End If
                        f.Close()
                    Next
                End Sub
            t.Start()
            act()
        End Using
        Return texts
    End Function

    ' A stroke drawn with the mouse across a capture control.
    Sub Draw(pad As Control, ParamArray points As Drawing.Point())
        Dim raise = Sub(name As String, p As Drawing.Point) pad.GetType().GetMethod(name, Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(pad, {New MouseEventArgs(MouseButtons.Left, 1, p.X, p.Y, 0)})
        raise("OnMouseDown", points(0))
        For Each p In points.Skip(1)
            raise("OnMouseMove", p)
        Next
    End Sub

End Module
