' Replacement for the outside library IntraSell_Net_Base (base form and business functions), which
' can't be had: grid export.
Imports System.IO
Imports System.Text

Public Module FunctionsDataGrid

    ''' <summary>
    ''' Writes the grid's visible columns, in their order on screen, as ; separated CSV to the file: a
    ''' line of the header texts, then a line for each row of the table the grid shows. The encoding is
    ''' the default one when Nothing. flag is taken as the callers pass it (none sets it).
    ''' </summary>
    Public Sub ExportDGToCSV(grid As DataGridView, fileName As String, Optional encoding As Encoding = Nothing, Optional flag As Boolean = False)
        Dim spalten = grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        Dim csv As New StringBuilder(String.Join(";", spalten.Select(Function(c) c.HeaderText)) & vbCrLf)
        ' The rows are read from the grid's bound list, less an entry being added: under Mono the
        ' grid's own rows miss the last ones while its row for a new entry is pending.
        For Each zeile In CType(grid.DataSource, BindingSource).List.Cast(Of DataRowView).Where(Function(r) Not r.IsNew)
            csv.Append(String.Join(";", spalten.Select(Function(c) zeile(c.DataPropertyName))) & vbCrLf)
        Next
        File.WriteAllText(fileName, csv.ToString(), If(encoding, Encoding.Default))
    End Sub

End Module
