' Replacement for the outside library IntraSell_DLL (data access), which can't be had: the settings.
Imports System.Configuration

Public Class ClassSettings

    ''' <summary>
    ''' The value of a setting (appSettings) in the program's config file, Nothing when it is missing.
    ''' </summary>
    Public Function Read(key As String) As String
        Return ConfigurationManager.AppSettings(key)
    End Function

End Class
