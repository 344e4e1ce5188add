' Replacement for the outside library IntraSell_DLL (data access), which can't be had: single values
' and the program's variables (table ofVariablen).
Imports MySql.Data.MySqlClient

Public Module FunctionsVars

    Public Function FirstRow(sql As String) As Object
        Return FirstRow(New MySqlCommand(sql))
    End Function

    ''' <summary>
    ''' The first column of the first row: Nothing when there is no row, DBNull when it is NULL.
    ''' </summary>
    Public Function FirstRow(cmd As MySqlCommand) As Object
        Return Ausfuehren(cmd, Function() cmd.ExecuteScalar())
    End Function

    Public Function VarValue_Default(name As String, defaultWert As String) As String
        Dim cmd As New MySqlCommand("select Wert from ofVariablen where Name = @Name")
        cmd.Parameters.AddWithValue("@Name", name)
        Dim wert = FirstRow(cmd)
        Return If(IsNull(wert), defaultWert, CStr(wert))
    End Function

    Public Sub SetVarValue(name As String, wert As String)
        Dim cmd As New MySqlCommand("insert into ofVariablen (Name, Wert) values (@Name, @Wert) on duplicate key update Wert = @Wert")
        cmd.Parameters.AddWithValue("@Name", name)
        cmd.Parameters.AddWithValue("@Wert", wert)
        RunSQL(cmd)
    End Sub

    Public Function IsNull(wert As Object) As Boolean
        Return wert Is Nothing OrElse IsDBNull(wert)
    End Function

End Module
