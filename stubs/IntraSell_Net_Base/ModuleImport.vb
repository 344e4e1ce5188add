' Replacement for the outside library IntraSell_Net_Base (base form and business functions), which
' can't be had: what the article and the customer import share.
Imports MySql.Data.MySqlClient

Friend Module ModuleImport

    ''' <summary>
    ''' Stores werte (column, value; with Quelle and the column of the external number) as a new row of
    ''' the table and returns its key. A row already imported from that Quelle under that number is
    ''' updated when aktualisieren is set and otherwise left as it is (then Nothing is returned).
    ''' </summary>
    Function Speichern(tabelle As String, schluessel As String, externSpalte As String, aktualisieren As Boolean,
                       werte As Dictionary(Of String, Object)) As Object
        Dim cmd As New MySqlCommand($"select `{schluessel}` from `{tabelle}` where Quelle = @Quelle and `{externSpalte}` = @{externSpalte}")
        For Each w In werte
            cmd.Parameters.AddWithValue("@" & w.Key, w.Value)
        Next
        Dim id = FunctionsVars.FirstRow(cmd)
        If id Is Nothing Then
            cmd.CommandText = $"insert into `{tabelle}` (`{String.Join("`, `", werte.Keys)}`) values (@{String.Join(", @", werte.Keys)}); select LAST_INSERT_ID()"
            Return FunctionsVars.FirstRow(cmd)
        End If
        If Not aktualisieren Then Return Nothing
        cmd.CommandText = $"update `{tabelle}` set {String.Join(", ", werte.Keys.Select(Function(k) $"`{k}` = @{k}"))} where `{schluessel}` = @id"
        cmd.Parameters.AddWithValue("@id", id)
        ModuleCommons.RunSQL(cmd)
        Return id
    End Function

End Module
