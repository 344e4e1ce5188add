' Replacement for the outside library IntraSell_Net_Base (base form and business functions), which
' can't be had: the customer import.
Imports MySql.Data.MySqlClient

Public Class ImportKunden

    ''' <summary>
    ''' Stores the customer in ofAdressen and its group and price list in `ofAdressen-Settings`. A
    ''' customer already imported from Quelle under ExterneID is updated only when KundenAktualisieren
    ''' is set.
    ''' </summary>
    Public Shared Sub ImportKunden(Quelle As String, ExterneID As String, Name As String, Vorname As String, Firma As String,
                                   Adresse As String, Land As Integer, PLZ As String, Ort As String, Tel As String,
                                   Mobil As String, Email As String, UID As String, Kundengruppe As String,
                                   Preisliste As String, KundenAktualisieren As Boolean)
        Dim idnr = Speichern("ofAdressen", "IDNR", "ExterneID", KundenAktualisieren, New Dictionary(Of String, Object) From {
                             {"Quelle", Quelle}, {"ExterneID", ExterneID}, {"Name", Name}, {"Vorname", Vorname},
                             {"Firma", Firma}, {"Adresse", Adresse}, {"Land", Land}, {"PLZ", PLZ}, {"Ort", Ort},
                             {"Tel", Tel}, {"Mobil", Mobil}, {"Email", Email}, {"UID", UID}})
        If idnr Is Nothing Then Return

        Dim cmd As New MySqlCommand("insert into `ofAdressen-Settings` (IDNR, Kundengruppe, Preisliste) values (@IDNR, @Kundengruppe, @Preisliste) " &
                                    "on duplicate key update Kundengruppe = @Kundengruppe, Preisliste = @Preisliste")
        cmd.Parameters.AddWithValue("@IDNR", idnr)
        cmd.Parameters.AddWithValue("@Kundengruppe", Kundengruppe)
        cmd.Parameters.AddWithValue("@Preisliste", Preisliste)
        ModuleCommons.RunSQL(cmd)
    End Sub

End Class
