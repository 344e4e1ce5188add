Imports System.IO

Namespace IntraSell_Net_ImpEx.Tests

    ''' <summary>
    ''' Article and customer import and export through FormImportArtikel and
    ''' FormImportKunden, opened from the main window.
    ''' </summary>
    Public Class ArtikelKundenTests

        ''' <summary>
        ''' Opens the form with the main window's button, runs the steps on it and closes it again.
        ''' </summary>
        Private Shared Sub ImFenster(Of T As Form)(recht As String, knopf As Func(Of AbstractMenuForm, Button), schritte As Action(Of T))
            ' Opens the form through the main window's button for the given right, then clears
            ' Messages, so the assertions see only the messages raised by the steps and by closing
            ' the form.
            Dim f = OpenFromMenu(Of T)(recht, knopf)
            Messages.Clear()
            OnUi(Sub()
                     Try
                         ' The Finally closes the form even when an assertion inside the steps
                         ' fails, so a failing test leaves no form open.
                         schritte(f)
                     Finally
                         f.Close()
                     End Try
                 End Sub)
        End Sub

        ''' <summary>The lines as typed into the text box under Mono, each ended by LF.</summary>
        Private Shared Function Liste(ParamArray zeilen() As String) As String
            ' No line ending is added after the last line. Passing "" as the last line makes the
            ' text end with LF; for example, Liste("a", "") gives "a" & vbLf.
            Return String.Join(vbLf, zeilen)
        End Function

        ''' <summary>The grid's rows, each as its cells' values joined by ";".</summary>
        Private Shared Function Zeilen(grid As DataGridView) As String()
            ' The cells are joined in grid column order, and an empty cell value joins as empty
            ' text. That is why a row whose last field is empty ends with ";", as in "…;gefüllt;".
            Return grid.Rows.Cast(Of DataGridViewRow).Select(Function(r) String.Join(";", r.Cells.Cast(Of DataGridViewCell).Select(Function(c) c.Value))).ToArray()
        End Function

        Private Shared Function Nummern(grid As DataGridView) As String()
            ' Takes the first cell of each row, which holds the article or customer number in
            ' these tests.
            Return Zeilen(grid).Select(Function(z) z.Split(";"c)(0)).ToArray()
        End Function

        Private Shared Function Spalte(sql As String) As String()
            ' Gives the first column of each result row as a string. The queries build that column
            ' with CONCAT_WS, so each test compares one joined string per row.
            Return Query(sql).Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))).ToArray()
        End Function

        <Fact>
        Public Sub ArtikelTextMitTabsWirdInsGridGelesen()
            ImFenster(Of FormImportArtikel)("Artikel", Function(m) m.ButtonArtikel,
                Sub(f)
                    ' The nine fields are separated by tabs. "€ 12.50" comes out as 12,50 and
                    ' "20.00 %" as 20, so the grid shows prices with a decimal comma and MWST
                    ' without decimals. The trailing "" gives no row.
                    f.TextBoxDaten.Text = Liste(String.Join(vbTab, "A1", "9001", "Margherita", "€ 12.50", "13,90", "20.00 %", "Pizza", "Tomate", "groß"), "")
                    f.CheckBoxTabs.Checked = True
                    f.ButtonDatenLesen.PerformClick()
                    Assert.Equal({"A1;9001;Margherita;12,50;13,90;20;Pizza;Tomate;groß"}, Zeilen(f.DataGridView1))
                End Sub)
            Assert.Empty(Messages)
        End Sub

        <Fact>
        Public Sub ArtikelLesenUeberspringtKopfKurzeUndPreisloseZeilen()
            ImFenster(Of FormImportArtikel)("Artikel", Function(m) m.ButtonArtikel,
                Sub(f)
                    ' The header line, the empty line, the six-field line and the line whose
                    ' Preis_Zustellung is "auf Anfrage" are all passed over without any message.
                    ' Only A7 becomes a row, and its missing ninth field shows as an empty last
                    ' cell.
                    f.TextBoxDaten.Text = Liste("ExterneNummer;Barcode;Bezeichnung;Preis_Zustellung;Preis_Brutto;MWST;Kategorie;Beschreibung;Modifikationen",
                                                "", "A9;9;kurz;1;2;20", "A8;8;ohne Preis;auf Anfrage;2;20;Pizza;", "A7;7;Calzone;9.90;11.90;10;Pizza;gefüllt")
                    f.ButtonDatenLesen.PerformClick()
                    Assert.Equal({"A7;7;Calzone;9,90;11,90;10;Pizza;gefüllt;"}, Zeilen(f.DataGridView1))
                End Sub)
            Assert.Empty(Messages)
        End Sub

        <Fact>
        Public Sub DoppelterBarcodeBeendetDasLesenNurOhneHakenIgnorieren()
            ImFenster(Of FormImportArtikel)("Artikel", Function(m) m.ButtonArtikel,
                Sub(f)
                    ' B1 and B2 share the barcode 7000; B3 has its own barcode.
                    f.TextBoxDaten.Text = Liste("B1;7000;Cola;2;2,4;20;Getränke;;", "B2;7000;Cola light;2;2,4;20;Getränke;;", "B3;7001;Fanta;2;2,4;20;Getränke;;")
                    f.CheckBoxIgnoreDoubleBC.Checked = False
                    ' With the ignore box cleared, reading stops at the duplicate barcode: only B1
                    ' reaches the grid and one message is raised.
                    f.ButtonDatenLesen.PerformClick()
                    Assert.Equal({"B1"}, Nummern(f.DataGridView1))
                    Assert.Single(Messages)
                    f.CheckBoxIgnoreDoubleBC.Checked = True
                    ' With the box ticked, all three rows are read and no further message is
                    ' raised, so the count at the end is still one.
                    f.ButtonDatenLesen.PerformClick()
                    Assert.Equal({"B1", "B2", "B3"}, Nummern(f.DataGridView1))
                End Sub)
            Assert.Single(Messages)
        End Sub

        <Fact>
        Public Sub ArtikelImportSpeichertJedeZeileUndZaehltFehler()
            ' Removes the AKT- rows of earlier runs, so the database check below sees only what
            ' this run stores.
            Exec("DELETE FROM grArtikel WHERE ExterneNummer LIKE 'AKT-%'")
            ImFenster(Of FormImportArtikel)("Artikel", Function(m) m.ButtonArtikel,
                Sub(f)
                    ' Importing before anything has been read gives "Daten zuerst lesen!" as the
                    ' first message.
                    f.ButtonDatenImportieren.PerformClick()
                    ' The 300-character Bezeichnung of AKT-2 is expected to fail when stored. The
                    ' summary then reports two articles imported and one error, and only AKT-1 and
                    ' AKT-3 are in the table.
                    f.TextBoxDaten.Text = Liste("AKT-1;4001;Salami;9,50;11,40;10;Pizza Test;scharf;",
                                                "AKT-2;4002;" & New String("x"c, 300) & ";1;2;20;Getränke;;",
                                                "AKT-3;4003;Cola;2,00;2,40;20;Getränke;0,5 l;Dose")
                    ' With this box cleared, the stored articles get AktivOnline 0, while Aktiv is
                    ' 1, as the check below shows.
                    f.cbProduktAktivOnline.Checked = False
                    f.ButtonDatenLesen.PerformClick()
                    f.ButtonDatenImportieren.PerformClick()
                End Sub)
            Assert.Equal({"Daten zuerst lesen!", "2 Artikel erfolgreich importiert." & vbCrLf & "1 Artikel mit Fehler."}, Messages)
            ' Values read with a decimal comma are stored as decimals: "9,50" comes back as 9.50
            ' and MWST 10 as 10.00. The category "Pizza Test" is made by the import.
            Assert.Equal({"AKT-1|4001|Salami|9.50|11.40|10.00|1|0|Pizza Test|scharf|", "AKT-3|4003|Cola|2.00|2.40|20.00|1|0|Getränke|0,5 l|Dose"},
                         Spalte("SELECT CONCAT_WS('|', a.ExterneNummer, a.Barcode, a.Bezeichnung, a.PreisZustellung, a.PreisBrutto, a.MWST, a.Aktiv, a.AktivOnline, k.Name, a.Beschreibung, a.Modifikationen) " &
                                "FROM grArtikel a JOIN `grArtikel-Kategorien` k USING (ArtKatNr) WHERE a.Quelle = 'Liste' AND a.ExterneNummer LIKE 'AKT-%' ORDER BY a.ExterneNummer"))
        End Sub

        <Fact>
        Public Sub ArtikelImportAendertVorhandenenArtikelNurMitAktualisieren()
            Exec("DELETE FROM grArtikel WHERE ExterneNummer = 'AKU-1'")
            ' The row is given Quelle 'Liste', so the import finds AKU-1 as already imported under
            ' that source and number.
            Exec("INSERT INTO grArtikel (Quelle, ExterneNummer, Bezeichnung, PreisBrutto) VALUES ('Liste', 'AKU-1', 'Alt', 5)")
            Dim artikel = "SELECT CONCAT_WS('|', Bezeichnung, PreisBrutto) FROM grArtikel WHERE ExterneNummer = 'AKU-1'"
            ImFenster(Of FormImportArtikel)("Artikel", Function(m) m.ButtonArtikel,
                Sub(f)
                    f.TextBoxDaten.Text = "AKU-1;6001;Neu;6;7;20;Pizza;;"
                    f.ButtonDatenLesen.PerformClick()
                    f.CheckBoxArtikelUpdates.Checked = False
                    ' Without updates the existing row is left as it is, so Bezeichnung and price
                    ' stay Alt and 5.00.
                    f.ButtonDatenImportieren.PerformClick()
                    Assert.Equal({"Alt|5.00"}, Spalte(artikel))
                    f.CheckBoxArtikelUpdates.Checked = True
                    ' With updates the row takes the new values. PreisBrutto becomes 7 from the
                    ' fifth field, Preis_Brutto, not 6 from Preis_Zustellung.
                    f.ButtonDatenImportieren.PerformClick()
                End Sub)
            Assert.Equal({"Neu|7.00"}, Spalte(artikel))
        End Sub

        <Fact>
        Public Sub ArtikelExportGibtDenTextDenDasLesenWiederEinliest()
            ' Empties grArtikel, so the export has exactly the two articles inserted below.
            Exec("DELETE FROM grArtikel")
            ' Funghi is inserted only if a category named Pizza exists. It carries its own
            ' external number, AKE-1.
            Exec("INSERT INTO grArtikel (ArtKatNr, Bezeichnung, Barcode, PreisZustellung, PreisBrutto, MWST, Beschreibung, Quelle, ExterneNummer) " &
                 "SELECT ArtKatNr, 'Funghi', '5001', 8.5, 10.2, 10, 'mit Pilzen', 'Liste', 'AKE-1' FROM `grArtikel-Kategorien` WHERE Name = 'Pizza'")
            ' Wasser has no external number, so the export writes its ArtNr in that field; the
            ' test reads ArtNr back to build the expected line.
            Exec("INSERT INTO grArtikel (Bezeichnung, Barcode, PreisZustellung, PreisBrutto, MWST) VALUES ('Wasser', '5002', 1, 1.2, 20)")
            Dim artNr = Scalar("SELECT ArtNr FROM grArtikel WHERE Bezeichnung = 'Wasser'")
            ImFenster(Of FormImportArtikel)("Artikel", Function(m) m.ButtonArtikel,
                Sub(f)
                    ' The export fills the text box with a decimal comma and two places, for
                    ' example MWST 10,00. A missing category or description gives an empty field,
                    ' and every line ends with CRLF.
                    f.ButtonExport.PerformClick()
                    Assert.Equal(String.Join(vbCrLf, "ExterneNummer;Barcode;Bezeichnung;Preis_Zustellung;Preis_Brutto;MWST;Kategorie;Beschreibung;Modifikationen",
                                       "AKE-1;5001;Funghi;8,50;10,20;10,00;Pizza;mit Pilzen;", $"{artNr};5002;Wasser;1,00;1,20;20,00;;;", ""), f.TextBoxDaten.Text)
                    ' Reading the exported text back turns 10,00 into 10 for MWST and keeps the
                    ' prices. The trailing empty line gives no row.
                    f.ButtonDatenLesen.PerformClick()
                    Assert.Equal({"AKE-1;5001;Funghi;8,50;10,20;10;Pizza;mit Pilzen;", $"{artNr};5002;Wasser;1,00;1,20;20;;;"}, Zeilen(f.DataGridView1))
                End Sub)
            Assert.Empty(Messages)
        End Sub

        <Fact>
        Public Sub KundenTextWirdInsGridGelesen()
            ImFenster(Of FormImportKunden)("Kunden", Function(m) m.ButtonKunden,
                Sub(f)
                    ' The header line ending in ";", the two-field line "x;y" and the empty end
                    ' produce no row and no message.
                    f.TextBoxDaten.Text = Liste("IDNR;Name;Vorname;Firma;Adresse;Land;PLZ;Ort;Tel;Mobil;Email;UID;Kundengruppe;Preisliste;",
                                                "K1;Muster;Max;Muster GmbH;Hauptstr. 1;40;1010;Wien;01 234;0664 1;max@muster.at;ATU1;Händler;VK2;", "x;y", "")
                    f.ButtonDatenLesen.PerformClick()
                    ' The grid lays out its columns in its own order, not the order of the text.
                    ' Two empty columns follow Vorname, Land comes after Ort, and Mobil after
                    ' Email.
                    Assert.Equal({"K1;Muster;Max;;;Muster GmbH;Hauptstr. 1;1010;Wien;40;01 234;;max@muster.at;0664 1;ATU1;Händler;VK2"}, Zeilen(f.DataGridView1))
                End Sub)
            Assert.Empty(Messages)
        End Sub

        <Fact>
        Public Sub KundenZeileMitZuWenigFeldernIstEinFehler()
            ImFenster(Of FormImportKunden)("Kunden", Function(m) m.ButtonKunden,
                Sub(f)
                    ' KF-2 has only eight fields, fewer than a customer line needs.
                    f.TextBoxDaten.Text = Liste("KF-1;Adam;Udo;;Gasse 1;40;1010;Wien;;;;;Privat;VK1;", "KF-2;Bad;Zeile;;Gasse 2;40;1010;Wien",
                                                "KF-3;Chef;Ida;;Gasse 3;40;1010;Wien;;;;;Privat;VK1;")
                    f.CheckBoxIgnoreDoubleBC.Checked = False
                    ' With the box cleared, reading stops at KF-2: only KF-1 is in the grid and
                    ' one message is raised.
                    f.ButtonDatenLesen.PerformClick()
                    Assert.Equal({"KF-1"}, Nummern(f.DataGridView1))
                    Assert.Single(Messages)
                    ' Clears the first run's message, so the counts below refer only to the run
                    ' with the box ticked and to closing the form.
                    Messages.Clear()
                    f.CheckBoxIgnoreDoubleBC.Checked = True
                    ' With the box ticked, KF-2 is passed over and KF-3 is read.
                    f.ButtonDatenLesen.PerformClick()
                    Assert.Equal({"KF-1", "KF-3"}, Nummern(f.DataGridView1))
                End Sub)
            Assert.Equal(2, Messages.Count)
            ' Two messages remain, and the first one reports the number of bad lines.
            Assert.Equal("1 Fehler in der Liste!", Messages(0))
        End Sub

        <Fact>
        Public Sub KundenImportSpeichertAdresseUndEinstellungen_LandSonst43()
            ' The multi-table delete removes the KIT- addresses together with their settings rows.
            ' The LEFT JOIN also removes addresses that have no settings row.
            Exec("DELETE s, a FROM ofAdressen a LEFT JOIN `ofAdressen-Settings` s USING (IDNR) WHERE a.ExterneID LIKE 'KIT-%'")
            ImFenster(Of FormImportKunden)("Kunden", Function(m) m.ButtonKunden,
                Sub(f)
                    f.ButtonDatenImportieren.PerformClick()
                    ' Land "49" is a number and is stored as 49. "AT" is not a number and is
                    ' stored as 43, as the test name says.
                    f.TextBoxDaten.Text = Liste("KIT-1;Berger;Anna;;Ring 2;49;80331;München;089 1;;anna@berger.de;;Privat;VK1;",
                                                "KIT-2;Huber;Sepp;Huber KG;Weg 3;AT;5020;Salzburg;;0676 2;;ATU2;Händler;VK2;")
                    f.ButtonDatenLesen.PerformClick()
                    f.ButtonDatenImportieren.PerformClick()
                End Sub)
            Assert.Equal({"Daten zuerst lesen!", "2 Kunden erfolgreich importiert."}, Messages)
            ' Empty fields are stored as empty text, so they appear between two separators, as in
            ' "||".
            Assert.Equal({"KIT-1|Berger|Anna||Ring 2|49|80331|München|089 1||anna@berger.de||Privat|VK1",
                          "KIT-2|Huber|Sepp|Huber KG|Weg 3|43|5020|Salzburg||0676 2||ATU2|Händler|VK2"},
                         Spalte("SELECT CONCAT_WS('|', a.ExterneID, a.Name, a.Vorname, a.Firma, a.Adresse, a.Land, a.PLZ, a.Ort, a.Tel, a.Mobil, a.Email, a.UID, s.Kundengruppe, s.Preisliste) " &
                                "FROM ofAdressen a JOIN `ofAdressen-Settings` s USING (IDNR) WHERE a.Quelle = 'Liste' AND a.ExterneID LIKE 'KIT-%' ORDER BY a.ExterneID"))
        End Sub

        ''' <summary>
        ''' Kunden.csv and contacts.csv: a customer without settings row gets the group "-",
        ''' one without address an empty field; a value with the separator is quoted.
        ''' </summary>
        <Theory>
        <InlineData(False)>
        <InlineData(True)>
        Public Sub KundenExportSchreibtDatei(google As Boolean)
            ' Settings are deleted before addresses, leaving exactly the three customers inserted
            ' below.
            Exec("DELETE FROM `ofAdressen-Settings`")
            Exec("DELETE FROM ofAdressen")
            ' Moser's address holds both "," and ";", so it must be quoted in either format. Zott
            ' has no address at all, which gives an empty field.
            Exec("INSERT INTO ofAdressen (Name, Vorname, Adresse, Land, PLZ, Ort, Tel, Mobil, Email) VALUES " &
                 "('Adler', 'Eva', 'Gasse 1', 40, '1010', 'Wien', '01 1', '0660 1', 'eva@adler.at'), ('Moser', 'Franz', 'Platz 5, Stiege 2; Tür 3', 43, '4020', 'Linz', '', '', ''), " &
                 "('Zott', 'Karl', NULL, 43, '8010', 'Graz', '', '', '')")
            ' Only Adler gets a settings row; the export gives the other two customers the group
            ' "-" and an empty price list.
            Exec("INSERT INTO `ofAdressen-Settings` (IDNR, Kundengruppe, Preisliste) SELECT IDNR, 'Händler', 'VK2' FROM ofAdressen WHERE Name = 'Adler'")
            ' Looks up a customer's IDNR by name, using the @p0 parameter.
            Dim id = Function(name As String) Scalar("SELECT IDNR FROM ofAdressen WHERE Name = @p0", name)
            Dim datei = If(google, "contacts.csv", "Kunden.csv")
            ' The Google contacts file uses commas as separators, and Kunden.csv uses semicolons.
            Dim t = If(google, ",", ";")
            ' Deletes the file first, so the comparison at the end proves this run wrote it.
            File.Delete(datei)
            Dim text As String = Nothing
            ImFenster(Of FormImportKunden)("Kunden", Function(m) m.ButtonKunden,
                Sub(f)
                    ' Either button fills the text box, fills the grid with the three customers
                    ' and writes the file.
                    If google Then f.ButtonGooglecontacts.PerformClick() Else f.ButtonExport.PerformClick()
                    text = f.TextBoxDaten.Text
                    Assert.Equal(3, Zeilen(f.DataGridView1).Length)
                End Sub)
            ' Both formats have the same fifteen data fields; only the header and the separator
            ' differ. The final "" makes the text end with CRLF.
            Assert.Equal(String.Join(vbCrLf, If(google, "ID,Name,Given Name,Company,Address,ZIP,City,Phone 1 - Value,Phone 2 - Value,E-mail 1 - Value,UID",
                                  "IDNR;Name;Vorname;Firma;Adresse;Land;PLZ;Ort;Tel;Mobil;Email;UID;Kundengruppe;Preisliste;"),
                               String.Join(t, id("Adler"), "Adler", "Eva", "", "Gasse 1", 40, "1010", "Wien", "01 1", "0660 1", "eva@adler.at", "", "Händler", "VK2", ""),
                               String.Join(t, id("Moser"), "Moser", "Franz", "", """Platz 5, Stiege 2; Tür 3""", 43, "4020", "Linz", "", "", "", "", "-", "", ""),
                               String.Join(t, id("Zott"), "Zott", "Karl", "", "", 43, "8010", "Graz", "", "", "", "", "-", "", ""), ""), text)
            ' The file holds exactly the text shown in the text box.
            Assert.Equal(text, File.ReadAllText(datei))
            ' The only message is the one confirming that the file was written, naming that file.
            Assert.Equal({$"Datei {datei} wurde erfolgreich erstellt!"}, Messages)
        End Sub
    End Class
End Namespace
