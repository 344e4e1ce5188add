' Replacement for the outside library IntraSell_DLL (data access), which can't be had: the program's
' connection object.
Imports MySql.Data.MySqlClient

Public Module ModuleGlobal

    Public intrasell As New ClassIntraSell

End Module

Public Class ClassIntraSell

    Private conn As MySqlConnection

    ''' <summary>
    ''' Makes the connection on the first call. Later calls keep that object (forms and table
    ''' adapters hold it) and only give it the connection string while it is closed.
    ''' </summary>
    Public Sub Init(connString As String)
        If conn Is Nothing Then
            conn = New MySqlConnection(connString)
        ElseIf conn.State = ConnectionState.Closed Then
            conn.ConnectionString = connString
        End If
    End Sub

    Public Sub OpenConn()
        If conn.State <> ConnectionState.Open Then conn.Open()
    End Sub

    Public Sub CloseConn()
        conn?.Close()
    End Sub

    Public Function MySQLConn() As MySqlConnection
        Return conn
    End Function

End Class
