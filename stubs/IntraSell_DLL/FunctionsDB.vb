' Replacement for the outside library IntraSell_DLL (data access), which can't be had: the connection.
Imports MySql.Data.MySqlClient

Public Module FunctionsDB

    Public Function GetConnString() As String
        Return New ClassSettings().Read("intrasell_daten_2_ConnectionString")
    End Function

    ''' <summary>
    ''' The program's one connection, the object that intrasell.MySQLConn returns.
    ''' </summary>
    Public ReadOnly Property CurrentDB As MySqlConnection
        Get
            Return intrasell.MySQLConn()
        End Get
    End Property

End Module
