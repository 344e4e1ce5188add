' Replacement for the outside library IntraSell_Net_Base (base form and business functions), which
' can't be had: the employees' rights.
Imports MySql.Data.MySqlClient

Public Module ModuleBerechtigungBasis

    ''' <summary>
    ''' True when the employee holds the right in `ofMitarbeiter-Rechte`.
    ''' </summary>
    Public Function HasRecht(MitarbeiterID As Integer, Recht As String) As Boolean
        Dim cmd As New MySqlCommand("select 1 from `ofMitarbeiter-Rechte` where MitarbeiterID = @MitarbeiterID and Recht = @Recht")
        cmd.Parameters.AddWithValue("@MitarbeiterID", MitarbeiterID)
        cmd.Parameters.AddWithValue("@Recht", Recht)
        Return FunctionsVars.FirstRow(cmd) IsNot Nothing
    End Function

End Module
