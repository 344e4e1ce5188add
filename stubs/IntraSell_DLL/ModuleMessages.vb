' Replacement for the outside library IntraSell_DLL (data access), which can't be had: error messages.

Public Module ModuleMessages

    ''' <summary>
    ''' Tells the user the error in a message box. obj and flag are taken as the callers pass them; the
    ''' message is the same for all.
    ''' </summary>
    Public Sub HandleAppError(ex As Exception, Optional obj As Object = Nothing, Optional flag As Boolean = False)
        MsgBox(ex.Message, MsgBoxStyle.Critical)
    End Sub

End Module
