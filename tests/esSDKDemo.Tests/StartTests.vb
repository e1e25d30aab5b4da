''' <summary>
''' Checks start-up: Main shows the login window, whose Load opens the database again, and OpenDB
''' reports a missing file by message and a False result.
''' </summary>
Public Class StartTests

    <Fact> Sub MainShowsTheLoginWindowAndOpensTheDatabase()
        NewDatabase()
        ' Closed here, so that only the login window's Load can open it again.
        myAccessConnection.Close()
        Dim seen As String = Nothing
        ' The timer ticks inside Main's message loop; closing the login window there lets Main
        ' return, so seen holds the state from while it ran.
        Using t As New Timer With {.Interval = 50}
            AddHandler t.Tick,
                Sub()
                    t.Stop()
                    Dim f = Global.esSDKDemo.My.Forms.frmLogin
                    seen = f.Text & " " & f.Visible & " " & myAccessConnection.State.ToString()
                    f.Close()
                End Sub
            t.Start()
            frmLogin.Main()
        End Using
        Assert.Equal("Login... True Open", seen)
    End Sub

    <Fact> Sub OpenDBWithoutTheDatabaseSaysWhyAndGivesFalse()
        NewDatabase()
        File.Delete(DbPath)
        Dim result As Boolean = True
        Dim messages = Modals(Sub() result = OpenDB())
        Assert.False(result)
        ' Exactly one message, and it names the missing file.
        Assert.Contains("SignatureData.accdb", Assert.Single(messages))
    End Sub

End Class
