' Replacement for the outside library IntraSell_DLL (data access), which can't be had: the signed-in
' employee. Signing in is a service of the host program; this stand-in takes the id from the setting.

Public Module ModuleGlobals

    Public ReadOnly Property MitarbeiterID As Integer
        Get
            Return CInt(New ClassSettings().Read("MitarbeiterID"))
        End Get
    End Property

End Module
