' Replacement for the outside library IntraSell_DLL (data access), which can't be had: commands to the
' host program, carried out directly on the database.
Imports MySql.Data.MySqlClient

Public Enum IntraSellCommands
    Zahlungseingang
End Enum

Public Class IntraSellZahlungseingangCommand
    Public command As IntraSellCommands
    Public Typ As String
    Public Nummer As String
    Public Info As String
    Public Betrag As Decimal
    Public Datum As Date
    Public Konto As String
    Public Zahlungsmethode As String
End Class

Public Module ModuleCommands

    ''' <summary>
    ''' A payment received is stored in buchZahlungen for its document (Typ, Nummer). It goes through
    ''' RunSQL, so it is part of a transaction the caller has open.
    ''' </summary>
    Public Sub RequestCommandDirekt(command As IntraSellZahlungseingangCommand)
        Dim cmd As New MySqlCommand("insert into buchZahlungen (Typ, Nummer, Betrag, Datum, Konto, Zahlungsmethode, Info) values (@Typ, @Nummer, @Betrag, @Datum, @Konto, @Zahlungsmethode, @Info)")
        cmd.Parameters.AddWithValue("@Typ", command.Typ)
        cmd.Parameters.AddWithValue("@Nummer", command.Nummer)
        cmd.Parameters.AddWithValue("@Betrag", command.Betrag)
        cmd.Parameters.AddWithValue("@Datum", command.Datum)
        cmd.Parameters.AddWithValue("@Konto", command.Konto)
        cmd.Parameters.AddWithValue("@Zahlungsmethode", command.Zahlungsmethode)
        cmd.Parameters.AddWithValue("@Info", command.Info)
        RunSQL(cmd)
    End Sub

End Module
