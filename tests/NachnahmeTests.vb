Imports System.IO

Namespace IntraSell_Net_ImpEx.Tests

    ''' <summary>
    ''' Payment entry (FormNachnahme), its BMD export and the payment import (FormZahlungseingang).
    ''' Test rows: customer 990001, orders 20299xxx with their invoices (order + 500), and the jobs' own tables.
    ''' </summary>
    Public Class NachnahmeTests

        ''' <summary>
        ''' Read once when the class is first used, so the rows the tests insert and the dates they
        ''' expect in results all use the same day.
        ''' </summary>
        Private Shared ReadOnly Heute As Date = Date.Today

        ''' <summary>
        ''' Deletes only what the tests create: orders and invoices numbered 20299000 to 20299999,
        ''' the test customer, and payments in that range or numbered 0, since
        ''' ZuordnenErfasstPassendeZahlungen books an order without an invoice under number 0. The
        ''' job's three addin tables are emptied completely.
        ''' </summary>
        Private Shared Sub Aufraeumen()
            Exec("DELETE FROM buchVorgang WHERE Nummer BETWEEN 20299000 AND 20299999")
            Exec("DELETE FROM buchZahlungen WHERE Nummer BETWEEN 20299000 AND 20299999 OR Nummer = 0")
            Exec("DELETE FROM ofAdressen WHERE IDNR = 990001")
            Exec("DELETE FROM addin_kreditkarte_nachnameerf_eingang")
            Exec("DELETE FROM addin_kreditkarte_nachnameerf_vars")
            Exec("DELETE FROM addin_zahlungseingang")
        End Sub

        ''' <summary>Clears the test rows and makes the customer and, for a group, the settings row.</summary>
        Private Shared Sub Vorbereiten(gruppe As String)
            ' Cleans up first, so rows left by an earlier test that stopped before its Finally
            ' block don't change this test's counts.
            Aufraeumen()
            Exec("INSERT INTO ofAdressen (IDNR, Vorname, Name) VALUES (990001, 'Eva', 'Zahler')")
            ' With a group, adds one settings row holding the group, today's date and NULL.
            ' LaedtGruppenEinstellungenUndAuftraegeUndFiltert passes Nothing, yet it still expects
            ' the form to show one settings row.
            If gruppe IsNot Nothing Then Exec("INSERT INTO addin_kreditkarte_nachnameerf_vars VALUES (@p0, @p1, NULL)", gruppe, Heute)
            ' Messages and Answer are shared module state, so each test starts with no recorded
            ' box texts and with boxes answered Yes (or by their first button if there is no Yes).
            Messages.Clear()
            Answer = DialogResult.Yes
        End Sub

        ''' <summary>An order of the customer and the invoice made from it (wohin / woher point at each other).</summary>
        Private Shared Sub Auftrag(nummer As Integer, betrag As Decimal, Optional bezahlt As Integer = 0, Optional tageAlt As Integer = 10)
            ' The order is dated tageAlt days before today and points at its invoice. For
            ' 20299001, wohin is "AR20299501".
            Exec("INSERT INTO buchVorgang (Typ, Nummer, KundNr, Datum, SummeBrutto, bezahlt, wohin) VALUES ('AU', @p0, 990001, @p1, @p2, @p3, @p4)",
                 nummer, Heute.AddDays(-tageAlt), betrag, bezahlt, "AR" & (nummer + 500))
            ' The invoice is dated today, has the same amount and points back at the order. For
            ' 20299001, it is invoice 20299501 with woher "AU20299001".
            Exec("INSERT INTO buchVorgang (Typ, Nummer, KundNr, Datum, SummeBrutto, woher) VALUES ('AR', @p0, 990001, @p1, @p2, @p3)",
                 nummer + 500, Heute, betrag, "AU" & nummer)
        End Sub

        ''' <summary>
        ''' Opens the payment entry from the main window's button, as a user with the right does.
        ''' </summary>
        Private Shared Function Oeffnen() As FormNachnahme
            ' OpenFromMenu grants the Buchhaltung right, raises Activated again, clicks ButtonNN
            ' and returns the one open FormNachnahme. Single() fails if a form from an earlier
            ' test is still open, which is why every test calls Schliessen.
            Return OpenFromMenu(Of FormNachnahme)("Buchhaltung", Function(m) m.ButtonNN)
        End Function

        ''' <summary>The single row of the query, its values joined by "|".</summary>
        Private Shared Function Zeile(sql As String) As String
            ' Single() throws on zero rows or on more than one. The values are turned into text by
            ' ToString in the current culture, so the expected strings such as "50,00" and
            ' $"{Heute}" assume the same culture.
            Return String.Join("|", Query(sql).Rows.Cast(Of DataRow).Single().ItemArray)
        End Function

        ''' <summary>Closes the two forms and removes the test rows (other jobs read orders and addresses too).</summary>
        Private Shared Sub Schliessen()
            OnUi(Sub()
                     ' ToList takes a copy first, because closing a form removes it from OpenForms
                     ' while the loop runs.
                     For Each f In Application.OpenForms.Cast(Of Form)().Where(Function(x) TypeOf x Is FormNachnahme OrElse TypeOf x Is FormZahlungseingang).ToList()
                         f.Close()
                     Next
                 End Sub)
            ' Cleans up after the forms have closed, so that no form still open can write rows
            ' after the cleanup.
            Aufraeumen()
        End Sub

        Private Shared Function Datei(ParamArray zeilen() As String) As String
            ' A new Guid in the name keeps tests from sharing a file in the temp folder.
            Dim pfad = Path.Combine(Path.GetTempPath(), "nn_" & Guid.NewGuid().ToString("N") & ".csv")
            ' With no lines, no file is created. The export test needs a path that doesn't exist
            ' yet, while BMDExportInVorhandeneDateiWirdAbgelehnt needs one that does.
            If zeilen.Length > 0 Then File.WriteAllLines(pfad, zeilen)
            Return pfad
        End Function

        <Fact>
        Public Sub LaedtGruppenEinstellungenUndAuftraegeUndFiltert()
            Vorbereiten(Nothing)
            ' The only source of group T15 is this payment row, since no settings row is inserted.
            ' The group list must still offer it.
            Exec("INSERT INTO addin_kreditkarte_nachnameerf_eingang (AuszugsGruppe, Auszugsdatum, NNBetrag) VALUES ('T15', @p0, 1)", Heute)
            ' Three orders: an open one, a paid one, and an open one dated 150 days back.
            Auftrag(20299001, 123.45D)
            Auftrag(20299002, 99D, bezahlt:=1)
            Auftrag(20299003, 50D, tageAlt:=150)
            Dim f = Oeffnen()
            Try
                OnUi(Sub()
                         Dim offen = f.DsNachnahme.Tables("addin_kreditkarte_nachnameErf_Check")
                         Assert.Contains("T15", Enumerable.Range(0, f.AuszugsGruppe.Items.Count).Select(Function(i) f.AuszugsGruppe.GetItemText(f.AuszugsGruppe.Items(i))))
                         Assert.Equal(1, f.DsNachnahme.addin_kreditkarte_nachnameerf_vars.Rows.Count)
                         ' The LIKE matches only the three orders, because the invoices are
                         ' numbered 202995xx.
                         Assert.Equal(2, offen.Select("Nummer LIKE '2029900%'").Length)
                         f.ComboBoxMonate.SelectedItem = "6"
                         ' Choosing six months adds a third order. The one dated 150 days back
                         ' lies within six months.
                         Assert.Equal(3, offen.Select("Nummer LIKE '2029900%'").Length)

                         ' "2029900" matches all three orders, so no single order is chosen and OK
                         ' stays disabled. The full number selects one order, and the form fills
                         ' in the customer, the amount and the invoice number (order + 500).
                         f.txtTeilRechNR.Text = "2029900"
                         Assert.False(f.ButtonOK.Enabled)
                         f.txtTeilRechNR.Text = "20299001"
                         Assert.True(f.ButtonOK.Enabled)
                         Assert.Equal("Eva Zahler", f.KundenNamen.Text)
                         Assert.Equal("990001", f.KundeNr.Text)
                         Assert.Equal(123.45D, CDec(f.NNBetrag.Text))
                         Assert.Equal("20299501", f.RechNr.Text)
                     End Sub)
            Finally
                Schliessen()
            End Try
        End Sub

        <Fact>
        Public Sub BezahlterAuftragNurBeiNacherfassung()
            Vorbereiten("T15")
            Auftrag(20299002, 99D, bezahlt:=1)
            Dim f = Oeffnen()
            Try
                OnUi(Sub()
                         ' A paid order can't be booked at first.
                         f.txtTeilRechNR.Text = "20299002"
                         Assert.False(f.ButtonOK.Enabled)
                         ' Ticking Nacherfassung needs DoFilter to run again before the paid order
                         ' can be chosen.
                         f.cbNacherfassung.Checked = True
                         f.DoFilter()
                         Assert.True(f.ButtonOK.Enabled)
                     End Sub)
            Finally
                Schliessen()
            End Try
        End Sub

        <Fact>
        Public Sub ZahlungBuchtEingangAuftragRechnungUndZahlung()
            Vorbereiten("T16")
            Auftrag(20299011, 50D)
            Dim f = Oeffnen()
            Try
                OnUi(Sub()
                         ' The group and the account typed here come back in the stored rows: the
                         ' group as AuszugsGruppe and as the payment's Info, and the account as
                         ' Konto.
                         f.AuszugsGruppe.Text = "T16"
                         f.KontoNr.Text = "Bank"
                         f.txtTeilRechNR.Text = "20299011"
                         f.ButtonOK.PerformClick()
                         ' After booking, OK is disabled again and the grid lists the new payment
                         ' with a total of 50.
                         Assert.False(f.ButtonOK.Enabled)
                         Assert.Equal(1, f.DsNachnahme.Tables("addin_kreditkarte_nachnameerf_eingang").Rows.Count)
                         Assert.Equal("€ 50,00", f.TextBoxTotal.Text)
                     End Sub)
                ' A booking that succeeds shows no message box.
                Assert.Empty(Messages)
                ' The payment row stores the invoice number 20299511 (order 20299011 + 500), not
                ' the order number, and it is not yet exported.
                Assert.Equal($"T16|{Heute}|990001|20299511|50,00|False", Zeile("SELECT AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert FROM addin_kreditkarte_nachnameerf_eingang"))
                ' Both the order and its invoice are marked paid.
                Assert.Equal(2L, Scalar("SELECT COUNT(*) FROM buchVorgang WHERE Nummer IN (20299011, 20299511) AND bezahlt"))
                Assert.Equal($"AR|20299511|50,00|{Heute}|Bank|T16", Zeile("SELECT Typ, Nummer, Betrag, Datum, Konto, Info FROM buchZahlungen WHERE Nummer BETWEEN 20299000 AND 20299999"))
            Finally
                Schliessen()
            End Try
        End Sub

        <Fact>
        Public Sub ZahlungMitFehlerImLetztenSchrittWirdGanzZurueckgenommen()
            Vorbereiten("T16")
            Auftrag(20299012, 20D)
            Dim f = Oeffnen()
            Try
                OnUi(Sub()
                         f.AuszugsGruppe.Text = "T16"
                         ' A 60-character account name makes the last step fail. The test expects
                         ' one message, OK still enabled, and none of the three tables changed.
                         f.KontoNr.Text = New String("x"c, 60)
                         f.txtTeilRechNR.Text = "20299012"
                         f.ButtonOK.PerformClick()
                         Assert.True(f.ButtonOK.Enabled)
                     End Sub)
                Assert.Single(Messages)
                Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM addin_kreditkarte_nachnameerf_eingang"))
                Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM buchVorgang WHERE Nummer BETWEEN 20299000 AND 20299999 AND bezahlt"))
                Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM buchZahlungen WHERE Nummer BETWEEN 20299000 AND 20299999"))
            Finally
                Schliessen()
            End Try
        End Sub

        <Fact>
        Public Sub SpeichernSchreibtGeaenderteEingaenge()
            Vorbereiten("T17")
            Exec("INSERT INTO addin_kreditkarte_nachnameerf_eingang (AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert) VALUES " &
                 "('T17', @p0, 990001, 20299521, 10, 0), ('T17', @p0, 990001, 20299522, 20, 0)", Heute)
            Dim f = Oeffnen()
            Try
                OnUi(Sub()
                         Dim grid = f.DataGridView_NachnameErf_Eingang
                         ' Column 5 of the grid holds NNBetrag.
                         grid.CurrentCell = grid.Rows(0).Cells(5)
                         grid.BeginEdit(True)
                         grid.EditingControl.Text = "12,50"
                         ' Moving to row 1 ends the edit in row 0.
                         grid.CurrentCell = grid.Rows(1).Cells(5)
                         ' The cell still being edited is saved too.
                         grid.BeginEdit(True)
                         grid.EditingControl.Text = "25,00"
                         f.BindingNavigatorSaveItem.PerformClick()
                         ' The total is 12,50 + 25,00 = 37,50.
                         Assert.Equal("€ 37,50", f.TextBoxTotal.Text)
                     End Sub)
                ' ORDER BY Nr returns the rows in the order they were inserted, matching grid rows
                ' 0 and 1.
                Assert.Equal({"12,50", "25,00"}, Query("SELECT NNBetrag FROM addin_kreditkarte_nachnameerf_eingang ORDER BY Nr").Rows.Cast(Of DataRow).Select(Function(r) CStr(r(0))))
            Finally
                Schliessen()
            End Try
        End Sub

        ''' <summary>BMD Export, with the file name typed into the export dialog.</summary>
        Private Shared Sub Exportieren(f As FormNachnahme, pfad As String)
            OnUi(Sub()
                     ' The export dialog is the form's default instance, so the handler is
                     ' attached to the same object the menu shows.
                     Dim dialog = My.MyProject.Forms.FormNachnahmeExport
                     Dim gezeigt As EventHandler = Sub(s, e)
                                                       ' BeginInvoke runs the typing and the click after
                                                       ' the dialog has finished appearing. Checking
                                                       ' Visible skips the change that happens when the
                                                       ' dialog is hidden.
                                                       If dialog.Visible Then dialog.BeginInvoke(Sub()
                                                                                                     dialog.txtFilenameBuchungen.Text = pfad
                                                                                                     dialog.ButtonExportBuchungen.PerformClick()
                                                                                                 End Sub)
                                                   End Sub
                     ' The handler is attached before the menu click, because the click opens the
                     ' dialog and only returns once the dialog has closed.
                     AddHandler dialog.VisibleChanged, gezeigt
                     Try
                         f.BMDExportToolStripMenuItem.PerformClick()
                     Finally
                         ' Removing the handler keeps a later export from typing this test's path
                         ' into the dialog.
                         RemoveHandler dialog.VisibleChanged, gezeigt
                     End Try
                 End Sub)
        End Sub

        <Fact>
        Public Sub BMDExportSchreibtNeueEingaengeUndMarktSie()
            Vorbereiten("T18 Österreich")
            ' Exportiert is 0, NULL and -1. NULL counts as not yet exported, while -1 is treated
            ' as done and must not be written.
            Exec("INSERT INTO addin_kreditkarte_nachnameerf_eingang (AuszugsGruppe, Auszugsdatum, KundNr, AuftragNr, NNBetrag, Exportiert) VALUES " &
                 "('T18 Österreich', '2021-05-03', 990001, 20299531, 10.5, 0), ('T18', '2021-05-03', 990001, 20299532, 4, NULL), ('T18', '2021-05-03', 990001, 20299533, 7, -1)")
            Dim pfad = Datei()
            Dim f = Oeffnen()
            Try
                Exportieren(f, pfad)
                Dim zeilen = File.ReadAllLines(pfad)
                ' Three lines: a header and the two rows not yet exported.
                Assert.Equal(3, zeilen.Length)
                Assert.Contains("20299531", zeilen(1))
                Assert.Contains("10,50", zeilen(1))
                ' The date is written as dd.MM.yyyy, so 2021-05-03 becomes 03.05.2021. The amount
                ' 10.5 is written as 10,50.
                Assert.Contains("03.05.2021", zeilen(1))
                Assert.Contains("T18 Österreich", zeilen(1))
                Assert.Contains("20299532", zeilen(2))
                ' Every row that was exported is then marked, so no row remains with 0 or NULL.
                Assert.Equal(0L, Scalar("SELECT COUNT(*) FROM addin_kreditkarte_nachnameerf_eingang WHERE Exportiert = 0 OR Exportiert IS NULL"))
                Assert.Equal($"Fertig! Die Datei {pfad} wurde erstellt!", Messages.Single())
            Finally
                Schliessen()
                File.Delete(pfad)
            End Try
        End Sub

        <Fact>
        Public Sub BMDExportInVorhandeneDateiWirdAbgelehnt()
            Vorbereiten("T18")
            Exec("INSERT INTO addin_kreditkarte_nachnameerf_eingang (AuszugsGruppe, Auszugsdatum, NNBetrag, Exportiert) VALUES ('T18', '2021-05-03', 10.5, 0)")
            Dim pfad = Datei("alt")
            Dim f = Oeffnen()
            Try
                Exportieren(f, pfad)
                ' The file already there is left as it was, and its row stays unexported.
                Assert.Equal({"alt"}, File.ReadAllLines(pfad))
                Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM addin_kreditkarte_nachnameerf_eingang WHERE Exportiert = 0"))
                Assert.Equal($"Die Datei {pfad} ist bereits vorhanden!", Messages.Single())
            Finally
                Schliessen()
                File.Delete(pfad)
            End Try
        End Sub

        ''' <summary>Opens the payment import from the payment entry's menu.</summary>
        Private Shared Function OeffnenImport(gruppe As String) As FormZahlungseingang
            Dim f = Oeffnen()
            Return OnUi(Function()
                            ' The group typed in the payment entry is the one the import form then
                            ' works with.
                            f.AuszugsGruppe.Text = gruppe
                            f.PaypalImportToolStripMenuItem.PerformClick()
                            ' The import is the default instance of FormZahlungseingang, so later
                            ' clicks and checks reach the same form.
                            Return My.MyProject.Forms.FormZahlungseingang
                        End Function)
        End Function

        <Fact>
        Public Sub ImportiertPaypalUndKreditkarteUndListetNachDatum()
            Vorbereiten("T19")
            ' The files write dates as dd.MM.yyyy. The date lies two days back so that the filter
            ' from yesterday hides both rows.
            Dim tag = Heute.AddDays(-2).ToString("dd.MM.yyyy")
            Dim paypal = Datei("Datum;Name;Betrag;Auftrag", $"{tag};Max Muster;12,50;20299041")
            ' The card file has no name column, and the stored row gets "-" as the name.
            Dim karte = Datei("Datum;Betrag;Auftrag", $"{tag};30,00;20299042")
            Try
                Dim z = OeffnenImport("T19")
                OnUi(Sub()
                         ' FileToOpen is the path that TestSupport types into the next file
                         ' dialog.
                         FileToOpen = paypal
                         z.PaypalToolStripMenuItem.PerformClick()
                         FileToOpen = karte
                         z.KreditkarteToolStripMenuItem.PerformClick()
                         Assert.Equal(2, z.DsNachnahme.addin_zahlungseingang.Rows.Count)
                         ' The total is 12,50 + 30,00 = 42,50.
                         Assert.Equal("42,50", z.TextBoxTotal.Text)
                         z.DateTimePickerAb.Value = Heute.AddDays(-1)
                         z.ButtonFilter.PerformClick()
                         Assert.Equal(0, z.DsNachnahme.addin_zahlungseingang.Rows.Count)
                     End Sub)
                Assert.Equal({"Es wurden 1 Datensätze importiert!", "Es wurden 1 Datensätze importiert!"}, Messages)
                ' KontoNr tells the two sources apart ("Paypal" and "Kreditkarten"). ORDER BY
                ' Betrag puts the PayPal row first.
                Assert.Equal({$"Paypal|{Heute.AddDays(-2)}|Max Muster|20299041|12,50|False", $"Kreditkarten|{Heute.AddDays(-2)}|-|20299042|30,00|False"},
                             Query("SELECT KontoNr, Datum, Kundenname, AuftragNr, Betrag, ZahlungZugeordnet FROM addin_zahlungseingang ORDER BY Betrag").Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)))
            Finally
                Schliessen()
                File.Delete(paypal)
                File.Delete(karte)
            End Try
        End Sub

        <Fact>
        Public Sub ZweimalGeleseneZahlungWirdUebersprungen()
            Vorbereiten("T19")
            Dim paypal = Datei($"{Heute:dd.MM.yyyy};Max Muster;12,50;20299041")
            Try
                Dim z = OeffnenImport("T19")
                OnUi(Sub()
                         FileToOpen = paypal
                         z.PaypalToolStripMenuItem.PerformClick()
                         ' Reading the same file again must not add the payment a second time,
                         ' neither in the form nor in the table.
                         z.PaypalToolStripMenuItem.PerformClick()
                         Assert.Equal(1, z.DsNachnahme.addin_zahlungseingang.Rows.Count)
                     End Sub)
                Assert.Equal(1L, Scalar("SELECT COUNT(*) FROM addin_zahlungseingang"))
            Finally
                Schliessen()
                File.Delete(paypal)
            End Try
        End Sub

        <Fact>
        Public Sub ZuordnenErfasstPassendeZahlungen()
            Vorbereiten("T20")
            Auftrag(20299051, 77D)
            ' An order older than the listed months is paid with the payment's own values.
            Auftrag(20299052, 40D, tageAlt:=200)
            ' An order without an invoice is paid for its own customer, with invoice 0.
            Exec("INSERT INTO buchVorgang (Typ, Nummer, KundNr, Datum, SummeBrutto) VALUES ('AU', 20299053, 990001, @p0, 45)", Heute.AddDays(-10))
            ' Four payments: 77 for order 20299051 (matching its amount), 5 more for the same
            ' order, 40 for the old order, and 45 for the order without an invoice.
            Exec("INSERT INTO addin_zahlungseingang (KontoNr, Datum, Kundenname, AuftragNr, Betrag) VALUES ('Paypal', @p0, 'Eva', 20299051, 77), ('Paypal', @p0, 'Eva', 20299051, 5), ('Paypal', @p0, 'Eva', 20299052, 40), ('Paypal', @p0, 'Eva', 20299053, 45)", Heute.AddDays(-1))
            Try
                Dim z = OeffnenImport("T20")
                ' Opened a second time from the menu, the import still records each payment once.
                OnUi(Sub() My.MyProject.Forms.FormNachnahme.PaypalImportToolStripMenuItem.PerformClick())
                ' The test expects the 5 to stay unmatched, as the order is already covered by the
                ' 77.
                OnUi(Sub() z.ZahlungenZuordnenToolStripMenuItem.PerformClick())
                ' Returns each row of a query as its values joined by "|".
                Dim zeilen = Function(sql As String) Query(sql).Rows.Cast(Of DataRow).Select(Function(r) String.Join("|", r.ItemArray)).ToArray()
                Assert.Equal("Es wurden 3 Datensätze zugeordnet!", Messages.Last())
                Assert.Equal("5,00", Zeile("SELECT Betrag FROM addin_zahlungseingang WHERE NOT ZahlungZugeordnet"))
                ' The payment entry's total is 77 + 40 + 45 = 162.
                Assert.Equal("€ 162,00", OnUi(Function() My.MyProject.Forms.FormNachnahme.TextBoxTotal.Text))
                ' The rows take the import's group and the invoice numbers (order + 500), and 0
                ' for the order without an invoice.
                Assert.Equal({"T20|990001|20299551|77,00", "T20|990001|20299552|40,00", "T20|990001|0|45,00"}, zeilen("SELECT AuszugsGruppe, KundNr, AuftragNr, NNBetrag FROM addin_kreditkarte_nachnameerf_eingang ORDER BY Nr"))
                ' Five rows marked paid: the three orders and the two invoices.
                Assert.Equal(5L, Scalar("SELECT COUNT(*) FROM buchVorgang WHERE Nummer IN (20299051, 20299551, 20299052, 20299552, 20299053) AND bezahlt"))
                ' ORDER BY Nummer puts the payment under number 0 first.
                Assert.Equal({"0|45,00|Paypal", "20299551|77,00|Paypal", "20299552|40,00|Paypal"}, zeilen("SELECT Nummer, Betrag, Konto FROM buchZahlungen WHERE Nummer BETWEEN 20299000 AND 20299999 OR Nummer = 0 ORDER BY Nummer"))
            Finally
                Schliessen()
            End Try
        End Sub
    End Class
End Namespace
