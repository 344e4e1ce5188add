Namespace IntraSell_Net_ImpEx.Tests

    ''' <summary>
    ''' Each test seeds duplicates in its own key range, runs a cleaning form, and checks the merged
    ''' rows, the rewritten references and the one new backup table. In Finally it removes the
    ''' seeded rows and drops any new backup tables.
    ''' </summary>
    Public Class BereinigenTests

        Private Function Tabellen(muster As String) As List(Of String)
            ' In the LIKE pattern the backslash makes each underscore literal; unescaped, an
            ' underscore matches any single character.
            Return Query("SELECT table_name FROM information_schema.tables WHERE table_schema = DATABASE() AND table_name LIKE @p0", muster).
                Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToList()
        End Function

        Private Function Werte(sql As String, ParamArray p() As Object) As String()
            ' Each row's values are joined by single spaces and a NULL gives an empty part, so a
            ' NULL last column leaves a trailing space.
            Return Query(sql, p).Rows.Cast(Of DataRow).Select(Function(r) String.Join(" ", r.ItemArray)).ToArray()
        End Function

        <Fact>
        Public Sub DoppelteAdressenZusammenfuehren()
            Exec("DELETE FROM ofAdressen WHERE IDNR BETWEEN 91001 AND 91003")
            For Each id In {91001, 91002, 91003}
                ' The three addresses agree in Name, Adresse, Tel and Mobil, which the test
                ' expects to mark them as duplicates.
                Exec("INSERT INTO ofAdressen (IDNR, Name, Adresse, Tel, Mobil) VALUES (@p0, 'Doppelt', 'Gasse 1', '0111', '0664')", id)
            Next
            ' References to 91002 and 91003 in four tables must all end up pointing to 91001, the
            ' address that survives.
            Exec("REPLACE INTO buchVorgang (Typ, Nummer, KundNr) VALUES ('AU', 91001, 91003)")
            Exec("REPLACE INTO buchRechnung (Nummer, KundNr) VALUES (91001, 91002)")
            Exec("REPLACE INTO buchAuftrag (Nummer, KundNr) VALUES (91001, 91003)")
            Exec("REPLACE INTO buchAngebot (Nummer, KundNr) VALUES (91001, 91002)")
            ' Backup tables that already exist are recorded so that Except finds only the one this
            ' run creates.
            Dim vorher = Tabellen("ofadressen\_backup\_%")
            Dim f = OpenFromMenu(Of FormDatenBereinigen)("Administrator", Function(m) m.ButtonReinigen)
            Try
                OnUi(Sub() f.ButtonPruefen.PerformClick())
                ' The check is at least 2 because other duplicates in the database may add to the
                ' count.
                Assert.True(CInt(OnUi(Function() f.LabelAnzahl.Text)) >= 2)
                OnUi(Sub() f.ButtonAdressenBereinigen.PerformClick())

                ' Three copies need two passes; with no duplicates left the count says so.
                Assert.Equal("ALLES OK!", OnUi(Function() f.LabelAnzahl.Text))
                Assert.Contains("Fertig!", OnUi(Function() f.TextBoxDaten.Text))
                Assert.Equal({"91001"}, Werte("SELECT IDNR FROM ofAdressen WHERE IDNR BETWEEN 91001 AND 91003"))
                Assert.Equal({"91001", "91001", "91001", "91001"},
                             Werte("SELECT KundNr FROM buchVorgang WHERE Typ = 'AU' AND Nummer = 91001 UNION ALL SELECT KundNr FROM buchRechnung WHERE Nummer = 91001 " &
                                   "UNION ALL SELECT KundNr FROM buchAuftrag WHERE Nummer = 91001 UNION ALL SELECT KundNr FROM buchAngebot WHERE Nummer = 91001"))
                Dim neu = Tabellen("ofadressen\_backup\_%").Except(vorher).ToList()
                Assert.Single(neu)
                ' The backup holds all three addresses as they were before the merge.
                Assert.Equal(3L, Scalar("SELECT COUNT(*) FROM `" & neu(0) & "` WHERE IDNR BETWEEN 91001 AND 91003"))
            Finally
                OnUi(Sub() f.Close())
                Exec("DELETE FROM ofAdressen WHERE IDNR = 91001")
                Exec("DELETE FROM buchVorgang WHERE Typ = 'AU' AND Nummer = 91001")
                For Each t In {"buchRechnung", "buchAuftrag", "buchAngebot"}
                    Exec("DELETE FROM " & t & " WHERE Nummer = 91001")
                Next
                For Each t In Tabellen("ofadressen\_backup\_%").Except(vorher)
                    Exec("DROP TABLE `" & t & "`")
                Next
            End Try
        End Sub

        <Fact>
        Public Sub ArtikelBereinigenUndZusammenfuehren()
            Dim nichtBekannt = Scalar("SELECT ArtKatNr FROM `grArtikel-Kategorien` WHERE Name = 'nicht bekannt'")
            Dim pizza = Scalar("SELECT ArtKatNr FROM `grArtikel-Kategorien` WHERE Name = 'Pizza'")
            Dim nr As New List(Of Integer)
            ' Each insert is followed by reading MAX(ArtNr), so nr lists the three articles in
            ' insert order with nr(0) first.
            For i = 1 To 3
                Exec("INSERT INTO grArtikel (ArtKatNr, Bezeichnung) VALUES (@p0, 'Testpizza Bereinigen (groß)')", nichtBekannt)
                nr.Add(CInt(Scalar("SELECT MAX(ArtNr) FROM grArtikel")))
            Next
            ' References are spread over the copies: an invoice line and a stock movement on
            ' nr(2), and a stock level on nr(1).
            Exec("INSERT INTO `buchVorgang-Artikel` (VorgangTyp, Nummer, ArtNr, Bezeichnung) VALUES ('AR', 92001, @p0, 'Testpizza Bereinigen (groß) Wunsch: scharf')", nr(2))
            Exec("INSERT INTO `grArtikel-Lagerbestand` (ArtNr, Bestand) VALUES (@p0, 5)", nr(1))
            Exec("INSERT INTO `grArtikel-Lagerbewegung` (ArtNr, Menge) VALUES (@p0, 1)", nr(2))
            Dim vorher = Tabellen("grartikel\_backup\_%")
            Dim f = OnUi(Function()
                             ' This form is opened through its default instance, not through the
                             ' main window's menu.
                             My.MyProject.Forms.FormArtikelDatenBereinigen.Show()
                             Return My.MyProject.Forms.FormArtikelDatenBereinigen
                         End Function)
            Try
                OnUi(Sub() f.ButtonBereinigen.PerformClick())

                Dim log = OnUi(Function() f.TextBoxDaten.Text)
                Assert.Contains("Move ArtNr " & nr(2) & " to " & nr(0), log)
                ' Both later copies are merged into nr(0), the first one inserted.
                Assert.Contains("Move ArtNr " & nr(1) & " to " & nr(0), log)
                Assert.Contains("Fertig!", log)
                Assert.Equal("ALLES OK!", OnUi(Function() f.LabelAnzahl.Text))
                ' The surviving article has lost '(groß)' and moved from category 'nicht bekannt'
                ' to 'Pizza'.
                Assert.Equal({nr(0) & " " & pizza & " Testpizza Bereinigen"},
                             Werte("SELECT ArtNr, ArtKatNr, Bezeichnung FROM grArtikel WHERE ArtNr IN (@p0, @p1, @p2)", nr(0), nr(1), nr(2)))
                ' No trailing space follows, so Spezifikation is not empty: the invoice line's
                ' text is split over Bezeichnung and Spezifikation.
                Assert.Equal({nr(0) & " Testpizza Bereinigen (groß) Wunsch: scharf"},
                             Werte("SELECT ArtNr, Bezeichnung, Spezifikation FROM `buchVorgang-Artikel` WHERE Nummer = 92001"))
                Assert.Equal({nr(0).ToString(), nr(0).ToString()},
                             Werte("SELECT ArtNr FROM `grArtikel-Lagerbestand` WHERE ArtNr IN (@p0, @p1, @p2) UNION ALL " &
                                   "SELECT ArtNr FROM `grArtikel-Lagerbewegung` WHERE ArtNr IN (@p0, @p1, @p2)", nr(0), nr(1), nr(2)))
                Dim neu = Tabellen("grartikel\_backup\_%").Except(vorher).ToList()
                Assert.Single(neu)
                ' The backup keeps all three articles with the names they had before the cleaning.
                Assert.Equal({"Testpizza Bereinigen (groß)", "Testpizza Bereinigen (groß)", "Testpizza Bereinigen (groß)"},
                             Werte("SELECT Bezeichnung FROM `" & neu(0) & "` WHERE ArtNr IN (@p0, @p1, @p2)", nr(0), nr(1), nr(2)))
            Finally
                OnUi(Sub() f.Close())
                Exec("DELETE FROM `buchVorgang-Artikel` WHERE Nummer = 92001")
                For Each t In {"grArtikel", "`grArtikel-Lagerbestand`", "`grArtikel-Lagerbewegung`"}
                    Exec("DELETE FROM " & t & " WHERE ArtNr IN (@p0, @p1, @p2)", nr(0), nr(1), nr(2))
                Next
                For Each t In Tabellen("grartikel\_backup\_%").Except(vorher)
                    Exec("DROP TABLE `" & t & "`")
                Next
            End Try
        End Sub
    End Class
End Namespace
