' Replacement for the outside library IntraSell_Net_Base (base form and business functions), which
' can't be had: the article export.

Public Class ExportArtikel

    ''' <summary>
    ''' The articles as ; separated text in the layout FormImportArtikel reads back: a header line,
    ''' then one article a line, numbers in the current culture. An article that came from no import
    ''' has its ArtNr as external number.
    ''' </summary>
    Public Shared Function ExportArtikelCSV() As String
        Return ModuleCSV.QueryToCSV("select ifnull(a.ExterneNummer, a.ArtNr) as ExterneNummer, a.Barcode, a.Bezeichnung, " &
                                    "a.PreisZustellung as Preis_Zustellung, a.PreisBrutto as Preis_Brutto, a.MWST, k.Name as Kategorie, " &
                                    "a.Beschreibung, a.Modifikationen " &
                                    "from grArtikel a left join `grArtikel-Kategorien` k on k.ArtKatNr = a.ArtKatNr order by a.ArtNr")
    End Function

End Class
