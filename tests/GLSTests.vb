Imports System.Drawing
Imports System.IO
Imports System.Text

Namespace IntraSell_Net_ImpEx.Tests

    ''' <summary>
    ''' The tests use order numbers from 90001 to 90015. The import tests read package numbers back
    ''' from buchVorgaengeEigenschaften and from the log table addin_gls_email_log_ok.
    ''' </summary>
    Public Class GLSTests

        ''' <summary>Opens FormGLS from the main window's button, as a user with the right "Lager".</summary>
        Private Function OeffneGLS() As FormGLS
            Return OpenFromMenu(Of FormGLS)("Lager", Function(m) m.ButtonGLS)
        End Function

        ''' <summary>The preview's rows of this test's orders: order number and Name1.</summary>
        Private Function Vorschau(f As FormGLS) As String()
            ' Integer division by 10 keeps numbers 90000 to 90009, so only this file's orders
            ' 90001 to 90004 show and not other orders in the database.
            Return OnUi(Function() f.DataGridViewExport.Rows.Cast(Of DataGridViewRow).
                            Where(Function(r) CInt(r.Cells(0).Value) \ 10 = 9000).
                            Select(Function(r) CStr(r.Cells(0).Value & " " & r.Cells(3).Value)).ToArray())
        End Function

        Private Function Importiere(f As FormGLS, inhalt As String) As List(Of String)
            Dim log = Path.GetTempFileName()
            File.WriteAllText(log, inhalt)
            Messages.Clear()
            OnUi(Sub()
                     f.txtFilenamePaketnummern.Text = log
                     f.ButtonImportPaketnummern.PerformClick()
                 End Sub)
            File.Delete(log)
            ' ToList copies the messages, so a Clear in the next call doesn't empty the returned
            ' list.
            Return Messages.ToList()
        End Function

        Private Function Paketnummern(von As Integer, bis As Integer) As String()
            ' Ordering by ID lists the stored pairs in the order they were added.
            Return Query("SELECT CONCAT(Nummer, ' ', `Value`) FROM buchVorgaengeEigenschaften WHERE VorgangTyp = 'AR' AND Name = 'Paketnummer' AND Nummer BETWEEN @p0 AND @p1 ORDER BY ID", von, bis).
                Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        End Function

        <Fact>
        Public Sub VorschauUndExportDerOffenenAuftraege()
            Exec("DELETE FROM buchVorgang WHERE Nummer BETWEEN 90001 AND 90004")
            ' IsoCode2 AT is what the export writes as Länderkennzeichen.
            Exec("REPLACE INTO grLand (IDNR, Name, IsoCode2) VALUES (9001, 'Österreich', 'AT')")
            Exec("REPLACE INTO ofAdressen (IDNR, Anrede, Name, Vorname, Firma, Adresse, Land, PLZ, Ort, Tel, Email) VALUES " &
                 "(90001, 'Herr', 'Besteller', 'Bert', NULL, 'Hauptstraße 1', 9001, '1010', 'Wien', '01 111', 'b@x.at'), " &
                 "(90002, 'Frau', 'Empfänger', 'Eva', 'Gärtnerei', 'Gartengasse 2', 9001, '7000', 'Müllendorf', '02 222', 'e@x.at')")
            ' Open orders to a second delivery address and with kundnr2 = 0; a closed order and an open invoice.
            Exec("INSERT INTO buchVorgang (Typ, Nummer, KundNr, KundNr2, SummeBrutto, abgeschlossen, Mandant) VALUES " &
                 "('AU', 90001, 90001, 90002, 12.5, 0, 1), ('AU', 90002, 90001, 0, 20, 0, 1), " &
                 "('AU', 90003, 90001, NULL, 30, 1, 1), ('AR', 90004, 90001, NULL, 40, 0, 1)")
            Dim datei = Path.GetTempFileName(), nummern = Path.GetTempFileName()
            Dim f = OeffneGLS()
            Try
                ' kundnr2 = 0 names no address until the export turns it to NULL.
                Assert.Equal({"90001 Empfänger"}, Vorschau(f))
                OnUi(Sub()
                         f.txtFilenamePaketdaten.Text = datei
                         f.txtFilenamePaketnummern.Text = nummern
                         f.ButtonExportPaketdaten.PerformClick()
                     End Sub)
                ' Green marks a successful export; the next test expects red for a failed one.
                Assert.Equal(Color.Green, OnUi(Function() f.ButtonExportPaketdaten.ForeColor))
                Assert.Equal(datei, Scalar("SELECT Wert FROM ofVariablen WHERE Name = 'GLS_Paketdatenfile'"))
                Assert.Equal(nummern, Scalar("SELECT Wert FROM ofVariablen WHERE Name = 'GLS_Paketnummernfile'"))
                ' After the export, 90002 appears with the ordering customer Besteller as Name1,
                ' since its KundNr2 is now NULL.
                Assert.Equal({"90001 Empfänger", "90002 Besteller"}, Vorschau(f))

                ' The file is read as ISO-8859-1 so that ä, ö, ü and ß compare equal to the
                ' expected text.
                Dim text = File.ReadAllText(datei, Encoding.GetEncoding("iso-8859-1"))
                Dim zeilen = text.Split({vbCrLf}, StringSplitOptions.None)
                Assert.Equal("ID-Nummer;Kundennummer;Anrede;Name1;Name2;Name3;Straße;Länderkennzeichen;Postleitzahl;Ort;Telefonnummer;Email;Betrag;Produktart;MandantNr", zeilen(0))
                ' For 90001 the Kundennummer is the delivery address 90002, whose Firma goes to
                ' Name3. SummeBrutto 12.5 is written as 12,50 with a decimal comma, Produktart is
                ' empty and MandantNr is 1.
                Assert.Contains("90001;90002;Frau;Empfänger;Eva;Gärtnerei;Gartengasse 2;AT;7000;Müllendorf;02 222;e@x.at;12,50;;1", zeilen)
                ' Without KundNr2 the ordering customer 90001 fills the line, and its NULL Firma
                ' leaves Name3 empty.
                Assert.Contains("90002;90001;Herr;Besteller;Bert;;Hauptstraße 1;AT;1010;Wien;01 111;b@x.at;20,00;;1", zeilen)
                ' Closed order 90003 and invoice 90004 are left out.
                Assert.DoesNotContain(zeilen, Function(z) z.StartsWith("90003;") OrElse z.StartsWith("90004;"))
            Finally
                OnUi(Sub() f.Close())
                Exec("DELETE FROM buchVorgang WHERE Nummer BETWEEN 90001 AND 90004")
                Exec("DELETE FROM ofAdressen WHERE IDNR BETWEEN 90001 AND 90002")
                File.Delete(datei)
                File.Delete(nummern)
            End Try
        End Sub

        <Fact>
        Public Sub ExportFehlerFaerbtRotUndBehaeltDiePfade()
            Dim f = OeffneGLS()
            Try
                Messages.Clear()
                OnUi(Sub()
                         ' The directory doesn't exist, so writing the file must fail.
                         f.txtFilenamePaketdaten.Text = "/gibt/es/nicht/gls.csv"
                         f.ButtonExportPaketdaten.PerformClick()
                     End Sub)
                Assert.Equal(Color.Red, OnUi(Function() f.ButtonExportPaketdaten.ForeColor))
                Assert.Single(Messages)
                ' The path is stored even though the export failed.
                Assert.Equal("/gibt/es/nicht/gls.csv", Scalar("SELECT Wert FROM ofVariablen WHERE Name = 'GLS_Paketdatenfile'"))
            Finally
                OnUi(Sub() f.Close())
            End Try
        End Sub

        <Fact>
        Public Sub PaketnummernAufDieRechnungen()
            Exec("DELETE FROM buchVorgaengeEigenschaften WHERE Nummer BETWEEN 90011 AND 90012")
            ' A pair stored before is not added a second time.
            Exec("INSERT INTO buchVorgaengeEigenschaften (VorgangTyp, Nummer, Name, `Value`) VALUES ('AR', 90011, 'Paketnummer', '500011')")
            ' The first line is a header, and each data line holds date, invoice number, package
            ' number and email.
            Dim log = "Datum;Rechnung;Paketnummer;Email" & vbCrLf & "07.05.2020;90011;500011;a@x.at" & vbCrLf &
                      "07.05.2020;90012;500012;b@x.at" & vbCrLf
            Dim f = OeffneGLS()
            Try
                ' Anzahl counts the pairs stored in this run out of the two data lines. 90011's
                ' pair already existed, so the first run adds 1 and the second adds 0.
                Assert.Equal({"Fertig! Alle Paketnummern wurden zugeordnet! Anzahl = 1 von 2"}, Importiere(f, log))
                Assert.Equal({"Fertig! Alle Paketnummern wurden zugeordnet! Anzahl = 0 von 2"}, Importiere(f, log))
                Assert.Equal({"90011 500011", "90012 500012"}, Paketnummern(90011, 90012))
            Finally
                OnUi(Sub() f.Close())
            End Try
        End Sub

        <Fact>
        Public Sub ZeilenOhneNummernWerdenUebersprungenOderGemeldet()
            Exec("DELETE FROM buchVorgaengeEigenschaften WHERE Nummer BETWEEN 90013 AND 90015")
            Dim f = OeffneGLS()
            Try
                ' The first line and lines up to 8 characters are not imported; a line without three fields is
                ' reported, each one, and the rows after it are still stored.
                Dim meldungen = Importiere(f, String.Join(vbCrLf, "x;90013;500013;a", "x;90014", "ohne Felder", "auch ohne", "x;90015;500015;b"))
                ' Of the lines after the first, only those longer than 8 characters reach the log
                ' table, in file order, and the table holds nothing else afterwards.
                Assert.Equal({"ohne Felder", "auch ohne", "x;90015;500015;b"}, Query("SELECT CSV FROM addin_gls_email_log_ok ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                ' Two reports for the lines without three fields, then the final message.
                Assert.Equal(3, meldungen.Count)
                ' The 3 counts the lines that passed the length check, and only the 90015 line
                ' among them yields a stored pair.
                Assert.Equal("Fertig! Alle Paketnummern wurden zugeordnet! Anzahl = 1 von 3", meldungen.Last())
                Assert.Equal({"90015 500015"}, Paketnummern(90013, 90015))
            Finally
                OnUi(Sub() f.Close())
            End Try
        End Sub
    End Class
End Namespace
