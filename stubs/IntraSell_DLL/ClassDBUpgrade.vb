' Replacement for the outside library IntraSell_DLL (data access), which can't be had: the schema
' upgrade.
Imports System.IO

Public Class ClassDBUpgrade

    ''' <summary>
    ''' Runs every *.sql file of the folder "sql" in appPath in name order, each file as one command.
    ''' The files change nothing when run again.
    ''' </summary>
    Public Shared Sub ProcessAllSQLFilesStatic()
        ' appPath ends with "\", which is no separator on Linux.
        Dim dateien = Directory.GetFiles(Path.Combine(appPath.TrimEnd("\"c, "/"c), "sql"), "*.sql")
        Array.Sort(dateien, StringComparer.Ordinal)
        For Each datei In dateien
            RunSQL(File.ReadAllText(datei))
        Next
    End Sub

End Class
