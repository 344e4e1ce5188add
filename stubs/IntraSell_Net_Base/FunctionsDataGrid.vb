' Replacement for the outside library IntraSell_Net_Base (base form and business functions), which
' can't be had: grid export.
Imports System.IO
Imports System.Text

Public Module FunctionsDataGrid

    ''' <summary>
    ''' Writes the grid's visible columns, in their order on screen, as ; separated CSV to the file: a
    ''' line of the header texts, then a line for each row of the grid. The encoding is
    ''' the default one when Nothing. flag is taken as the callers pass it (none sets it).
    ''' </summary>
    Public Sub ExportDGToCSV(grid As DataGridView, fileName As String, Optional encoding As Encoding = Nothing, Optional flag As Boolean = False)
        Dim spalten = grid.Columns.Cast(Of DataGridViewColumn).Where(Function(c) c.Visible).OrderBy(Function(c) c.DisplayIndex).ToList()
        Dim csv As New StringBuilder(String.Join(";", spalten.Select(Function(c) c.HeaderText)) & vbCrLf)
        For Each zeile In grid.Rows.Cast(Of DataGridViewRow).Where(Function(r) Not r.IsNewRow)
            csv.Append(String.Join(";", spalten.Select(Function(c) zeile.Cells(c.Index).Value)) & vbCrLf)
        Next
        File.WriteAllText(fileName, csv.ToString(), If(encoding, Encoding.Default))
    End Sub

End Module
