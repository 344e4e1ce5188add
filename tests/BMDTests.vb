Imports System.IO

Namespace IntraSell_Net_ImpEx.Tests

    ''' <summary>
    ''' Each test drives FormBMD through its buttons and checks the written file, the Messages it
    ''' raised and the stored rows. Tests that call Daten remove their orders and addresses in
    ''' Finally, while the group and country account rows stay until the next Daten call resets
    ''' them.
    ''' </summary>
    Public Class BMDTests

        ''' <summary>
        ''' Opens FormBMD from the main window's button, as a user with the right "Buchhaltung".
        ''' </summary>
        Private Function OeffneBMD() As FormBMD
            ' INSERT IGNORE leaves units that already exist under these IDNRs untouched, so their
            ' Firma may differ from these names. The first test therefore reads Firma back from
            ' the table instead of expecting 'BMD Zwei'.
            Exec("INSERT IGNORE INTO mandant (IDNR, Firma) VALUES (1, 'BMD Eins'), (2, 'BMD Zwei'), (3, 'BMD Drei')")
            Return OpenFromMenu(Of FormBMD)("Buchhaltung", Function(m) m.ButtonBMD)
        End Function

        ''' <summary>Types into the boxes and picks the unit as a user does; leaving the boxes hands them to their bindings.</summary>
        Private Sub Eingabe(f As FormBMD, datei As String, von As String, bis As String, mandant As Integer)
            OnUi(Sub()
                     ' Both file boxes get the same path, so whichever export a test clicks writes
                     ' to that one file.
                     f.txtFilenameStammdaten.Text = datei
                     f.txtFilenameBuchungen.Text = datei
                     f.DatumVon.Text = von
                     f.DatumBis.Text = bis
                     ' The combo's value is the unit's IDNR and its text is the unit's Firma, as
                     ' the first test checks after choosing 2.
                     f.ComboBoxMandant.SelectedValue = mandant
                     f.ValidateChildren()
                 End Sub)
        End Sub

        ''' <summary>
        ''' Customers 97001 (group BMDTest1, country XA), 97002 (BMDTest2, XB) and 97003, their accounts and invoices:
        ''' unit 1 in March 2001 (97002 on the 31st in the afternoon), after (97003) and before it (97004, of customer
        ''' 97003, as its order 97005); unit 2 in March (97006).
        ''' </summary>
        Private Sub Daten()
            ' REPLACE overwrites rows left by an earlier run, so each test starts from these
            ' values. The IsoCode2 values are what the exports print in the land column.
            Exec("REPLACE INTO grLand (IDNR, Name, IsoCode2) VALUES (97001, 'Xaland', 'XA'), (97002, 'Xbland', 'XB')")
            Exec("REPLACE INTO ofAdressen (IDNR, Name, Vorname, Firma, Adresse, Land, PLZ, Ort, Tel, Fax, Email, UID) VALUES " &
                 "(97001, 'Muster', 'Max', NULL, 'Weg 1', 97001, '1010', 'Wien', '01 1', NULL, 'm@x.at', 'ATU1'), " &
                 "(97002, 'Koch', 'Karl', 'Koch GmbH', 'Grüngasse 2', 97002, '8010', 'Graz', NULL, '03 2', NULL, NULL), " &
                 "(97003, 'Alt', 'Anna', NULL, 'Platz 3', 97001, '4020', 'Linz', NULL, NULL, NULL, NULL)")
            ' Customers 97001 and 97003 share group BMDTest1, which the next rows map to account
            ' 4000 with tax code 1.
            Exec("REPLACE INTO `ofAdressen-Settings` (IDNR, Kundengruppe) VALUES (97001, 'BMDTest1'), (97002, 'BMDTest2'), (97003, 'BMDTest1')")
            ' Deleting every BMDTest group, not just the two inserted next, also drops BMDTest3
            ' and BMDTestWeg left by KontenWerdenGespeichert.
            Exec("DELETE FROM impexbmd_kundengruppenkonten WHERE Kundengruppe LIKE 'BMDTest%'")
            Exec("INSERT INTO impexbmd_kundengruppenkonten (Kundengruppe, Konto, Steuercode) VALUES ('BMDTest1', '4000', 1), ('BMDTest2', '4010', 2)")
            ' XC and XD are listed because KontenWerdenGespeichert renames XB to XC and adds XD.
            Exec("DELETE FROM impexbmd_landkonten WHERE LandIso2 IN ('XA', 'XB', 'XC', 'XD')")
            Exec("INSERT INTO impexbmd_landkonten (Konto, LandIso2, Steuercode, Filiale) VALUES ('4100', 'XA', 7, '1'), ('4110', 'XB', 8, '2')")
            Exec("DELETE FROM buchVorgang WHERE Nummer BETWEEN 97001 AND 97006")
            ' The sums feed the Buchungen columns. Invoice 97001 has net 100, tax 20 and gross
            ' 120, giving betrag 120,00, prozent 20 and steuer -20,00. Invoice 97002 has 50, 5 and
            ' 55, giving 55,00, 10 and -5,00, so prozent is tax over net times 100.
            Exec("INSERT INTO buchVorgang (Typ, Nummer, KundNr, Datum, SummeNetto, SummeMWST, SummeBrutto, Mandant) VALUES " &
                 "('AR', 97001, 97001, '2001-03-01 10:00', 100, 20, 120, 1), ('AR', 97002, 97001, '2001-03-31 15:00', 50, 5, 55, 1), " &
                 "('AR', 97003, 97002, '2001-04-01', 10, 2, 12, 1), ('AR', 97004, 97003, '2001-02-28', 10, 2, 12, 1), " &
                 "('AU', 97005, 97003, '2001-03-10', 10, 2, 12, 1), ('AR', 97006, 97002, '2001-03-10', 10, 2, 12, 2)")
        End Sub

        ''' <summary>Removes the orders and addresses of Daten (other jobs read them too).</summary>
        Private Sub Aufraeumen()
            ' Country rows and group accounts are not removed here; Daten deletes and re-creates
            ' them before its inserts.
            Exec("DELETE FROM buchVorgang WHERE Nummer BETWEEN 97001 AND 97006")
            Exec("DELETE FROM ofAdressen WHERE IDNR BETWEEN 97001 AND 97003")
            Exec("DELETE FROM `ofAdressen-Settings` WHERE IDNR BETWEEN 97001 AND 97003")
        End Sub

        ''' <summary>
        ''' Splitting on CRLF with empty entries removed drops the empty piece after a final line
        ''' break, so every element is a written line and the header lands at index 0.
        ''' </summary>
        Private Function Zeilen(datei As String) As String()
            Return File.ReadAllText(datei).Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries)
        End Function

        <Fact>
        Public Sub EinstellungenWerdenAngelegtUndBeimExportGespeichert()
            ' Emptying the settings table makes the form create its row when it opens, which the
            ' first assertion checks.
            Exec("DELETE FROM impexbmd_vars")
            Dim datei = Path.GetTempFileName()
            Dim f = OeffneBMD()
            Try
                ' The empty table gets the row with ID 1; the unit list is table mandant.
                Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM impexbmd_vars WHERE ID = 1"))
                Assert.Equal(CInt(Scalar("SELECT COUNT(*) FROM mandant")), OnUi(Function() f.ComboBoxMandant.Items.Count))
                Eingabe(f, datei, "01.03.2001", "31.03.2001", 2)
                OnUi(Sub() f.ButtonExportStammdaten.PerformClick())
                ' Closing and reopening shows that the values come back from the database and not
                ' from the open form.
                OnUi(Sub() f.Close())
                ' Opened again, the form shows what the export stored.
                f = OeffneBMD()
                Assert.Equal({datei, datei, "01.03.2001", "31.03.2001", CStr(Scalar("SELECT Firma FROM mandant WHERE IDNR = 2"))},
                             OnUi(Function() {f.txtFilenameStammdaten.Text, f.txtFilenameBuchungen.Text, f.DatumVon.Text, f.DatumBis.Text, f.ComboBoxMandant.Text}))
            Finally
                OnUi(Sub() f.Close())
                File.Delete(datei)
            End Try
        End Sub

        <Fact>
        Public Sub StammdatenDerKundenMitRechnungSeitStichtag()
            Daten()
            Dim datei = Path.GetTempFileName()
            Dim f = OeffneBMD()
            Try
                Messages.Clear()
                Eingabe(f, datei, "01.03.2001", "31.03.2001", 1)
                OnUi(Sub() f.ButtonExportStammdaten.PerformClick())
                ' Only the start date appears in this message, with two spaces before it.
                Assert.Equal({"Die Stammdaten mit Rechnungen seit  01.03.2001 wurden erfolgreich exportiert!"}, Messages)
                Dim z = Zeilen(datei)
                Assert.Equal("Konto;MATCHCODE;Kundenname;Strasse;Land;PLZ;Ort;Tel;Fax;Email;uidnr;Kontenart", z(0))
                ' One line a customer, however many invoices; 97003's only invoice is older.
                Assert.Equal({"97001;Muster;Max Muster;Weg 1;XA;1010;Wien;01 1;;m@x.at;ATU1;D", "97002;Koch;Koch GmbH;Grüngasse 2;XB;8010;Graz;;03 2;;;D"},
                             z.Where(Function(l) l.StartsWith("9700")))
            Finally
                OnUi(Sub() f.Close())
                Aufraeumen()
                File.Delete(datei)
            End Try
        End Sub

        <Fact>
        Public Sub BuchungenDerRechnungenImZeitraum()
            Daten()
            Dim datei = Path.GetTempFileName()
            Dim f = OeffneBMD()
            Try
                Messages.Clear()
                Eingabe(f, datei, "01.03.2001", "31.03.2001", 1)
                OnUi(Sub() f.ButtonExportBuchungen.PerformClick())
                ' Unlike the Stammdaten message, this one names both dates.
                Assert.Equal({"Die Buchungen mit Rechnungen von 01.03.2001 bis 31.03.2001 wurden erfolgreich exportiert!"}, Messages)
                Dim z = Zeilen(datei)
                Assert.Equal("satzart;konto;buchdatum;gkonto;belegdatum;belegnr;buchcode;buchsymbol;text;betrag;prozent;steuercode;steuer;land;filiale", z(0))
                ' The last day counts whole; the account is the customer group's.
                Assert.Equal({"0;97001;01.03.2001;4000;01.03.2001;97001;1;AR;Max Muster;120,00;20;1;-20,00;XA;",
                              "0;97001;31.03.2001;4000;31.03.2001;97002;1;AR;Max Muster;55,00;10;1;-5,00;XA;"},
                             z.Where(Function(l) l.Contains(";9700")))
                ' After the export the form shows its Buchungen tab.
                Assert.Same(OnUi(Function() f.tabBuchungen), OnUi(Function() f.TabControlKonten.SelectedTab))
            Finally
                OnUi(Sub() f.Close())
                Aufraeumen()
                File.Delete(datei)
            End Try
        End Sub

        <Fact>
        Public Sub Einheit2NimmtDasKontoDesLandesAndereDasDerKundengruppe()
            Daten()
            Dim datei = Path.GetTempFileName()
            Dim f = OeffneBMD()
            Try
                Eingabe(f, datei, "01.03.2001", "31.03.2001", 2)
                OnUi(Sub() f.ButtonExportBuchungen.PerformClick())
                ' In unit 2 the invoice takes country XB's row: account 4110, tax code 8 and
                ' Filiale 2. Prozent 20 comes from tax 2 over net 10.
                Assert.Equal({"0;97002;10.03.2001;4110;10.03.2001;97006;1;AR;Koch GmbH;12,00;20;8;-2,00;XB;2"}, Zeilen(datei).Where(Function(l) l.Contains(";9700")))
                ' Moving the invoice to unit 3 and exporting into the same file checks the other
                ' branch. The single expected line shows that the export replaces the file rather
                ' than appending to it.
                Exec("UPDATE buchVorgang SET Mandant = 3 WHERE Nummer = 97006")
                Eingabe(f, datei, "01.03.2001", "31.03.2001", 3)
                OnUi(Sub() f.ButtonExportBuchungen.PerformClick())
                ' Unit 3 falls back to group BMDTest2, giving account 4010, tax code 2 and an
                ' empty filiale, while land still shows XB.
                Assert.Equal({"0;97002;10.03.2001;4010;10.03.2001;97006;1;AR;Koch GmbH;12,00;20;2;-2,00;XB;"}, Zeilen(datei).Where(Function(l) l.Contains(";9700")))
            Finally
                OnUi(Sub() f.Close())
                Aufraeumen()
                File.Delete(datei)
            End Try
        End Sub

        <Fact>
        Public Sub KontenWerdenGespeichert()
            Daten()
            ' This extra group exists only to be deleted through the grid, and saving must remove
            ' its row.
            Exec("INSERT INTO impexbmd_kundengruppenkonten (Kundengruppe, Konto) VALUES ('BMDTestWeg', '4020')")
            Dim f = OeffneBMD()
            Try
                Messages.Clear()
                OnUi(Sub()
                         f.TabControlKonten.SelectedTab = f.TabPageKonten
                         Dim gruppen = f.ImpexbmdkundengruppenkontenBindingSource
                         gruppen.Position = gruppen.Find("Kundengruppe", "BMDTest1")
                         ' Find returns the row index, and setting Position to it makes that row
                         ' current so the edit goes to it.
                         CType(gruppen.Current, DataRowView)("Konto") = "4001"
                         gruppen.RemoveAt(gruppen.Find("Kundengruppe", "BMDTestWeg"))
                         Dim neu = CType(gruppen.AddNew(), DataRowView)
                         neu("Kundengruppe") = "BMDTest3"
                         neu("Konto") = "4030"
                         ' EndEdit commits the new row to the list before the save reads it.
                         neu.EndEdit()
                         f.ButtonKontenSpeichern.PerformClick()
                         ' The new row keeps the number the database gave it, so it can be changed again.
                         gruppen.Position = gruppen.Find("Kundengruppe", "BMDTest3")
                         CType(gruppen.Current, DataRowView)("Steuercode") = 3
                         f.ButtonKontenSpeichern.PerformClick()

                         f.TabControlKonten.SelectedTab = f.TabPage2
                         Dim laender = f.ImpexbmdlandkontenBindingSource
                         laender.Position = laender.Find("LandIso2", "XB")
                         ' Changing the key field from XB to XC must update that row, keeping its
                         ' account 4110, rather than add a new one.
                         CType(laender.Current, DataRowView)("LandIso2") = "XC"
                         neu = CType(laender.AddNew(), DataRowView)
                         neu("LandIso2") = "XD"
                         neu("Konto") = "4130"
                         neu.EndEdit()
                         f.ButtonKontenLandSpeichern.PerformClick()
                     End Sub)
                Assert.Empty(Messages)
                ' CONCAT_WS skips NULL columns, so each three-part string shows a stored
                ' Steuercode. BMDTestWeg is gone and BMDTest2 is unchanged.
                Assert.Equal({"BMDTest1 4001 1", "BMDTest2 4010 2", "BMDTest3 4030 3"},
                             Query("SELECT CONCAT_WS(' ', Kundengruppe, Konto, Steuercode) FROM impexbmd_kundengruppenkonten WHERE Kundengruppe LIKE 'BMDTest%' ORDER BY Kundengruppe").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
                Assert.Equal({"XA 4100", "XC 4110", "XD 4130"},
                             Query("SELECT CONCAT_WS(' ', LandIso2, Konto) FROM impexbmd_landkonten WHERE LandIso2 LIKE 'X_' ORDER BY LandIso2").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            Finally
                OnUi(Sub() f.Close())
                Aufraeumen()
            End Try
        End Sub

        <Fact>
        Public Sub DatumDasKeinesIstEndetInFehlermeldung()
            Dim datei = Path.GetTempFileName()
            ' The file GetTempFileName created is removed, so the last assertion can tell whether
            ' the failed export wrote one.
            File.Delete(datei)
            Dim f = OeffneBMD()
            Try
                Messages.Clear()
                ' There is no 32nd of March, so the end date can't be read.
                Eingabe(f, datei, "01.03.2001", "32.03.2001", 1)
                OnUi(Sub() f.ButtonExportBuchungen.PerformClick())
                Assert.Single(Messages)
                Assert.Contains("32.03.2001", Messages(0))
                Assert.False(File.Exists(datei))
            Finally
                OnUi(Sub() f.Close())
            End Try
        End Sub
    End Class
End Namespace
