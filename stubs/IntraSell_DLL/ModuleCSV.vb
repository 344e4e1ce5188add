' Replacement for the outside library IntraSell_DLL (data access), which can't be had: query results as
' text.
Imports System.Text

Public Module ModuleCSV

    ''' <summary>
    ''' The query's result as ; separated text: a line of the column names, then one line a row, values
    ''' written in the current culture.
    ''' </summary>
    Public Function QueryToCSV(sql As String) As String
        Dim t = OpenRecordsetInMemory(sql)
        Dim csv As New StringBuilder(String.Join(";", t.Columns.Cast(Of DataColumn).Select(Function(c) c.ColumnName)) & vbCrLf)
        For Each r As DataRow In t.Rows
            csv.Append(String.Join(";", r.ItemArray) & vbCrLf)
        Next
        Return csv.ToString()
    End Function

End Module
