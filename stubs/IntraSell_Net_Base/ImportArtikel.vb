' Replacement for the outside library IntraSell_Net_Base (base form and business functions), which
' can't be had: the article import.
Imports MySql.Data.MySqlClient

Public Class ImportArtikel

    ''' <summary>
    ''' Stores the article in grArtikel, in the category of that name (made when missing). An article
    ''' already imported from Quelle under ExterneNummer is updated only when ArtikelAktualisieren is
    ''' set. With FehlerWeitergeben an error goes on to the caller, which counts it; without, it is
    ''' shown here.
    ''' </summary>
    Public Shared Sub ImportArtikel(Quelle As String, ExterneNummer As String, Bezeichnung As String, Kategorie As String,
                                    PreisZustellung As Decimal, PreisBrutto As Decimal, MWST As Decimal, Barcode As String,
                                    Beschreibung As String, Aktiv As Boolean, AktivOnline As Boolean, Modifikationen As String,
                                    ArtikelAktualisieren As Boolean, FehlerWeitergeben As Boolean)
        Try
            Dim kat As New MySqlCommand("insert ignore into `grArtikel-Kategorien` (Name) values (@Name); " &
                                        "select ArtKatNr from `grArtikel-Kategorien` where Name = @Name")
            kat.Parameters.AddWithValue("@Name", Kategorie)
            Speichern("grArtikel", "ArtNr", "ExterneNummer", ArtikelAktualisieren, New Dictionary(Of String, Object) From {
                      {"Quelle", Quelle}, {"ExterneNummer", ExterneNummer}, {"ArtKatNr", FunctionsVars.FirstRow(kat)},
                      {"Bezeichnung", Bezeichnung}, {"Barcode", Barcode}, {"PreisZustellung", PreisZustellung},
                      {"PreisBrutto", PreisBrutto}, {"MWST", MWST}, {"Beschreibung", Beschreibung},
                      {"Modifikationen", Modifikationen}, {"Aktiv", Aktiv}, {"AktivOnline", AktivOnline}})
        Catch ex As Exception When Not FehlerWeitergeben
            ModuleMessages.HandleAppError(ex)
        End Try
    End Sub

End Class
