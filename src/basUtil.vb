Option Strict Off
Option Explicit On

Imports System.Data.OleDb

Module basUtil
    Public strLoggedInUser As String
    Private connStr As String
    Public myAccessConnection As OleDbConnection

    '--UPGRADE_NOTE: (CC7CACAB-72E1-4A4A-80BB-3C7488BDA502) Declaration of 'DOCRECORD' was changed from Public Type to Structure. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="CC7CACAB-72E1-4A4A-80BB-3C7488BDA502"'
    Public Structure DOCRECORD
        Dim LegacyImage As String
        Dim Document_ID As Integer
        Dim Document_Name As String
        Dim Document_Status As Short
        Dim strCategory As String
        Dim DocumentData As Object
        Dim Assigned_To As Object
    End Structure

    '--UPGRADE_NOTE: (CC7CACAB-72E1-4A4A-80BB-3C7488BDA502) Declaration of 'DOCVALUES' was changed from Public Type to Structure. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="CC7CACAB-72E1-4A4A-80BB-3C7488BDA502"'
    Public Structure DOCVALUES
        Dim Document_Name As String
        Dim Document_Location As String
        Dim Template_ID As Integer
        Dim Created_By As String
    End Structure
    '******************************************************************
    ' General Declarations Section
    ' This section holds the global variable and constants
    '*******************************************************************

    ' Application/Document Selector related variables
    Public strDocumentName(100) As String
    Public strPackageNames(100) As String
    Public intWeight(100) As Integer
    Public iDocumentCount As Integer
    Public iPackageCount As Integer
    Public inCurrentMode As Short

    Public strDocumentDirectory As String

    Public strTemplateLibraryPath As String

    'Library variables
    Public gDBPath As String
    Public gLoadDocument As Boolean
    Public gUser As New DOCVALUES

    'Export related variable
    Public strExcludeList() As String
    Public iExclude As Short
    Public gbIncludeMeta As Boolean
    Public AppRegistry As String
    Public gAppDoc As String
    Public gInputDoc As String

    ' General global variables
    Public DebugMode As Boolean
    Public gLogicalSizeX As Integer
    Public gLogicalSizeY As Integer
    Public Parallel_Running As Boolean
    Public hwnd As Integer
    Public gTotalGeneralPages As Integer

    'Workflow related variables
    Public strCurrentUserName As String
    Public iLastDocumentID As Integer ' Stores the last created Document id
    Public strLastDocumentName As String ' Stores the last created document name
    '--UPGRADE_NOTE: (CC7CACAB-72E1-4A4A-80BB-3C7488BDA502) Declaration of 'User' was changed from Public to Dim. Click for more: 'ms-help://MS.VSCC.v90/dv_commoner/local/redirect.htm?keyword="CC7CACAB-72E1-4A4A-80BB-3C7488BDA502"'
    Dim User As String

    Public strLibraryLocation As String
    Public gForm As Boolean

    ' this describes a logged in user to the program
    Public Structure customerInfo
        Dim UserID As String 'contains User ID
        Dim UserName As String 'contains User Name
        Dim strAllStates As String
    End Structure

    Public gX As Object
    Public gY As Object

    Public Function OpenDB() As Boolean

        On Error GoTo DBError

        'initialize the connection
        connStr = "Provider=Microsoft.ACE.OLEDB.12.0;Data Source=" & _
            Application.StartupPath & "\SignatureData.accdb"
        myAccessConnection = New OleDbConnection(connStr)
        If myAccessConnection.State = ConnectionState.Closed Then
            ' Open throws if the file or ACE provider is missing; DBError then shows why and
            ' returns False.
            myAccessConnection.Open()  'the all important connection
            If myAccessConnection.State = ConnectionState.Closed Then
                OpenDB = False
            Else
                OpenDB = True
            End If
        End If
        Exit Function
DBError:
        MsgBox(Err.Description)
        OpenDB = False
    End Function
    Public Sub CloseDB()
        ' OpenDB must run first; until then myAccessConnection is Nothing.
        If myAccessConnection.State = ConnectionState.Open Then
            myAccessConnection.Close()
        End If
    End Sub


End Module
