Option Explicit On

Imports System.Data.OleDb

Module basUtil
    Public strLoggedInUser As String
    Private connStr As String
    Public myAccessConnection As OleDbConnection

    Public Function OpenDB() As Boolean
        'initialize the connection
        connStr = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & _
            Application.StartupPath & "\SignatureData.accdb"
        myAccessConnection = New OleDbConnection(connStr)
        If myAccessConnection.State = ConnectionState.Closed Then
            ' Open throws if the file or ACE provider is missing, so failure arrives as an
            ' exception, not False.
            myAccessConnection.Open()  'the all important connection
            If myAccessConnection.State = ConnectionState.Closed Then
                OpenDB = False
            Else
                OpenDB = True
            End If
        End If
    End Function
    Public Sub CloseDB()
        ' OpenDB must run first; until then myAccessConnection is Nothing.
        If myAccessConnection.State = ConnectionState.Open Then
            myAccessConnection.Close()
        End If
    End Sub


End Module
