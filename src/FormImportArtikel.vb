' Turns pasted semicolon-separated article lines into rows of the DsArtikelImport Artikel table,
' then writes each row to the database through ImportArtikel.ImportArtikel. Reading has to come
' first, because the import button refuses an empty table. The duplicate-barcode checkbox does two
' jobs in reading: it switches dataset constraints off and it keeps a failing line from aborting
' the read. The tab checkbox rewrites the text box in place so that tab-separated data can be
' read. The export button fills the same text box from ExportArtikel.
Imports IntraSell_Net_Base
Imports IntraSell_DLL

Public Class FormImportArtikel
    Inherits AbstractForm

    Private Sub FormImportArtikel_Load(sender As Object, e As EventArgs) Handles Me.Load

        Try
            ' Datenbankverbindung erstellen
            ' -----------------------------
            intrasell.Init(FunctionsDB.GetConnString)

            ' Setzen application path für export_start.sql
            ' ---------------------------------------------
            ModuleCommons.appPath = System.IO.Path.GetDirectoryName(Application.ExecutablePath) & "\"

            ' DB Upgrade und application path für Exporte setzen
            ' --------------------------------------------------
            ClassDBUpgrade.ProcessAllSQLFilesStatic()

            ds = DsArtikelImport

            ' Binding Navigator mit Daten verbinden
            ' -------------------------------------
            ParentBindingNavigator.BindingSource = ArtikelBindingSource

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            ' The connection is closed on success and on error; the import handler initializes and
            ' opens its own.
            intrasell.CloseConn()
        End Try

    End Sub

    Private Sub ButtonDatenLesen_Click(sender As Object, e As EventArgs) Handles ButtonDatenLesen.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            ' Vorher leeren
            ' -------------
            DsArtikelImport.Clear()

            ' Wenn doppelte Barcodes ignoriert werden
            ' ---------------------------------------
            ' With constraints off, rows that would break a dsArtikelImport constraint are added
            ' instead of throwing. Unchecked, the box switches them back on.
            DsArtikelImport.EnforceConstraints = Not CheckBoxIgnoreDoubleBC.Checked

            ' fehler collects every caught message on its own line, so all of them are shown
            ' together after the loop.
            Dim fehler As String = ""
            Dim error_count As Short = 0

            ' Daten lesen
            ' -----------
            For Each line As String In TextBoxDaten.Text.Split(ControlChars.Cr, ControlChars.Lf)

                Try
                    ' Lines end in CRLF, or in LF as Mono's text box ends typed lines; the empty
                    ' piece between CR and LF is skipped below as a short line. Tab-separated text
                    ' has to be converted with CheckBoxTabs first.
                    Dim splits As String() = line.TrimStart(ControlChars.Lf).Split(";")

                    ' Lines with fewer than seven fields are dropped without a message, including
                    ' the empty pieces from CRLF splitting. For example,
                    ' "A1;400;Name;3.50;4.20;20%;Cat" gives seven fields and is read.
                    If splits.Length > 6 Then
                        Dim n As Decimal
                        ' Only the delivery price is tested as a number, after ParseCurrency has
                        ' turned "3.50 €" into "3,50". Whether that parses depends on the current
                        ' culture's number format.
                        If Decimal.TryParse(ParseCurrency(splits(3)), n) Then
                            Dim r As dsArtikelImport.ArtikelRow = DsArtikelImport.Artikel.NewRow()
                            r.ExterneNummer = splits(0)
                            r.Barcode = splits(1)
                            r.Bezeichnung = splits(2)
                            r.Preis_Zustellung = ParseCurrency(splits(3))
                            r.Preis_Brutto = ParseCurrency(splits(4))
                            r.MWST = ParseMWST(splits(5))
                            r.Kategorie = splits(6)
                            ' The description is the optional eighth field and defaults to an
                            ' empty string.
                            r.Beschreibung = If(splits.Length > 7, splits(7), "")

                            ' Without a ninth field, splits(8) throws and the exception is
                            ' swallowed here, so Modifikationen is left unset and the line still
                            ' counts as good.
                            Try
                                r.Modifikationen = splits(8)
                            Catch ex As Exception
                            End Try

                            ' With constraints enforced, a row that breaks a table constraint
                            ' throws here and is handled by the Catch below.
                            DsArtikelImport.Artikel.AddArtikelRow(r)

                        Else
                            Debug.Print("Kein Preis " & splits(3))
                        End If
                    End If
                Catch ex As Exception
                    ' With the checkbox unchecked, the first failure shows its message and leaves
                    ' the handler. Rows added before it stay in the table, and the outer Finally
                    ' still restores the cursor.
                    error_count += 1

                    fehler &= vbCrLf & ex.Message

                    ' Wenn Barcodes nicht ignoriert werden, abbrechen
                    ' -----------------------------------------------
                    If CheckBoxIgnoreDoubleBC.Checked = False Then
                        MsgBox(Err().Description, MsgBoxStyle.Critical)
                        Exit Sub
                    End If
                End Try
            Next

            ' Meldung ausgeben wenn notwendig
            ' -------------------------------
            If error_count > 0 Then
                MsgBox(error_count & " Fehler in der Liste!", MsgBoxStyle.Critical)
            End If

            If fehler <> "" Then
                MsgBox(fehler)
            End If
        Catch ex As Exception
            MsgBox(Err().Description, MsgBoxStyle.Critical)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ButtonDatenImportieren_Click(sender As Object, e As EventArgs) Handles ButtonDatenImportieren.Click
        Try
            Me.Cursor = Cursors.WaitCursor

            Dim nok As Integer = 0
            Dim nfehler As Integer = 0

            ' Datenbankverbindung erstellen
            ' -----------------------------
            intrasell.Init(FunctionsDB.GetConnString)
            intrasell.OpenConn()

            ' The row check runs after OpenConn, so its Exit Sub still passes through the Finally
            ' that closes the connection.
            If DsArtikelImport.Artikel.Rows.Count <= 0 Then
                MsgBox("Daten zuerst lesen!")
                Exit Sub
            End If

            ' Import der Artikel
            ' ------------------
            For Each artikel As dsArtikelImport.ArtikelRow In DsArtikelImport.Artikel.Rows
                Try
                    ' The "Liste" argument, the two active checkboxes, the update checkbox and the
                    ' final True are the same for every row. Only the field values vary from row
                    ' to row.
                    ImportArtikel.ImportArtikel("Liste",
                                                artikel.ExterneNummer,
                                                artikel.Bezeichnung,
                                                artikel.Kategorie,
                                                artikel.Preis_Zustellung,
                                                artikel.Preis_Brutto,
                                                artikel.MWST,
                                                artikel.Barcode,
                                                artikel.Beschreibung,
                                                cbProduktAktiv.Checked,
                                                cbProduktAktivOnline.Checked,
                                                artikel.Modifikationen,
                                                CheckBoxArtikelUpdates.Checked,
                                                True)

                    nok += 1
                Catch ex As Exception
                    ' A failed row is only counted and its exception is not shown; the loop
                    ' carries on with the next row.
                    nfehler += 1
                End Try
            Next

            MsgBox(nok & " Artikel erfolgreich importiert." & vbCrLf &
                   nfehler & " Artikel mit Fehler.",
                   MsgBoxStyle.OkCancel)

        Catch ex As Exception
            MsgBox(Err().Description, MsgBoxStyle.Critical)
        Finally
            intrasell.CloseConn()
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ButtonExport_Click(sender As Object, e As EventArgs) Handles ButtonExport.Click
        Try
            Dim csv As String

            ' The exported CSV replaces everything in the text box, including data not yet read.
            csv = ExportArtikel.ExportArtikelCSV()

            TextBoxDaten.Text = csv

        Catch ex As Exception
            MsgBox(Err().Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub FormImportArtikel_Verlassen() Handles MyBase.Verlassen
        Me.Close()
    End Sub

    Private Function ParseCurrency(text As String)
        ' Removes the euro sign and spaces and turns dots into commas, e.g. "€ 12.90" becomes
        ' "12,90". The function has no declared return type, so it returns Object.
        Return text.Replace("€", "").Replace(" ", "").Replace(".", ",")
    End Function

    Private Function ParseMWST(text As String)
        ' Example: "20.00 %" becomes "20". "7.50%" keeps its decimals as "7,50", with the
        ' decimal comma that the prices get.
        Return text.Replace(".00", "").Replace(" ", "").Replace("%", "").Replace(".", ",").Trim
    End Function


    ''' <summary>
    ''' Only checking the box converts; unchecking leaves the semicolons. Text pasted afterwards is
    ''' converted only when the box is checked again.
    ''' </summary>
    Private Sub CheckBoxTabs_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBoxTabs.CheckedChanged
        Try
            If CheckBoxTabs.Checked Then
                TextBoxDaten.Text = TextBoxDaten.Text.Replace(vbTab, ";")
            End If
        Catch ex As Exception
            ' Errors go to the shared handler instead of a message box, unlike the other handlers.
            ModuleMessages.HandleAppError(ex, Nothing, False)
        End Try
    End Sub

End Class
