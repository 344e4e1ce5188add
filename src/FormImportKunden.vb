' Reads customer lines from a text box into the Kunden table of the typed dataset DsArtikelImport,
' then writes each row to the database through ImportKunden.ImportKunden. It also exports address
' records as CSV with semicolon or comma separators, shows the text in the same text box and
' writes it to a file. DsArtikelImport and TextBoxDaten are the shared state. Reading must run
' before importing, because the import refuses an empty table. Export also fills the Kunden table,
' so an import run after an export sends the exported rows.
Imports MySql.Data.MySqlClient
Imports IntraSell_DLL
Imports System.IO
Imports IntraSell_Net_Base

Public Class FormImportKunden
    ''' <summary>
    ''' Fourteen columns in the order the reader expects and Export writes. Its second column "Name"
    ''' is the text that ButtonDatenLesen_Click uses to spot and skip a header line.
    ''' </summary>
    Dim CSV_HEADER = "IDNR;Name;Vorname;Firma;Adresse;Land;PLZ;Ort;Tel;Mobil;Email;UID;Kundengruppe;Preisliste;"
    Dim CSV_HEADER_GOOGLE_CONTACTS = "ID,Name,Given Name,Company,Address,ZIP,City,Phone 1 - Value,Phone 2 - Value,E-mail 1 - Value,UID"

    Public Function GetConnString() As String
        Dim st As New ClassSettings
        Return st.Read("intrasell_daten_2_ConnectionString")
    End Function


    ''' <summary>
    ''' Opens the connection, sets appPath with a trailing backslash so file names can be appended
    ''' directly, and runs the SQL upgrade files. The Finally block closes the connection whether or
    ''' not any step failed.
    ''' </summary>
    Private Sub FormImportKunden_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            intrasell.Init(GetConnString)
            ModuleCommons.appPath = System.IO.Path.GetDirectoryName(Application.ExecutablePath) + "\"

            ClassDBUpgrade.ProcessAllSQLFilesStatic()

            ds = DsArtikelImport

            Me.ParentBindingNavigator.BindingSource = Me.ArtikelBindingSource

        Catch ex As Exception
            MsgBox(ex.Message)
        Finally
            intrasell.CloseConn()
        End Try

    End Sub


    Private Sub ButtonDatenLesen_Click(sender As Object, e As EventArgs) Handles ButtonDatenLesen.Click
        Try
            Cursor = Cursors.WaitCursor


            DsArtikelImport.Clear()
            ' With the checkbox ticked, constraints are off, so duplicate keys are accepted and
            ' row errors are only collected. Unticked, the first failing line aborts the read.
            DsArtikelImport.EnforceConstraints = Not CheckBoxIgnoreDoubleBC.Checked


            Dim errstr As String = ""
            Dim errcount As Int16 = 0


            ' CRLF separates records, or LF as Mono's text box ends typed lines.
            For Each Line In TextBoxDaten.Text.Split(New String() {vbCrLf, vbLf}, StringSplitOptions.None)
                Try
                    Dim spt() = Line.Split(";")
                    ' Lines with fewer than 7 fields, such as blank lines, are skipped silently.
                    ' Lines with 7 to 13 fields pass this test but throw when a missing index is
                    ' read, and that counts as an error. An exported line ends with a separator,
                    ' so it splits into 15 parts and reads fine.
                    If spt.Length > 6 Then
                        Dim NewRow As DsArtikelImport.KundenRow
                        NewRow = DsArtikelImport.Kunden.NewRow
                        NewRow.ExternalID = spt(0)
                        NewRow.Nachname = spt(1)
                        NewRow.Vorname = spt(2)
                        NewRow.Firma = spt(3)
                        NewRow.Anschrift = spt(4)
                        NewRow.Land = spt(5)
                        NewRow.PLZ = spt(6)
                        NewRow.Ort = spt(7)
                        NewRow.Telefon = spt(8)
                        NewRow.Mobil = spt(9)
                        NewRow.email = spt(10)
                        NewRow.UID = spt(11)
                        NewRow.Kundengruppe = spt(12)
                        NewRow.Preisliste = spt(13)
                        ' A header is recognised only by the value of the second field. A customer
                        ' whose surname is literally "Name" would be skipped too.
                        If NewRow.Nachname = "Name" Then
                            ' ist die Kopfzeile, also nicht über die Constraint cachen,
                            ' der Index nr eins wird in der folgenden Zeile eh noch nicht erzeugt
                        Else
                            DsArtikelImport.Kunden.AddKundenRow(NewRow)
                        End If
                    End If
                Catch ex2 As Exception
                    ' When the checkbox is unticked, Exit Sub still runs the outer Finally, so the
                    ' cursor is restored.
                    errcount += 1
                    errstr &= vbCrLf & ex2.Message
                    If CheckBoxIgnoreDoubleBC.Checked = False Then
                        MsgBox(Err.Description, MsgBoxStyle.Critical)
                        Exit Sub
                    End If

                End Try


            Next


            If errcount > 0 Then MsgBox(errcount & " Fehler in der Liste!", MsgBoxStyle.Critical)
            If errstr <> "" Then MsgBox(errstr)

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ButtonDatenImportieren_Click(sender As Object, e As EventArgs) Handles ButtonDatenImportieren.Click
        Try
            Cursor = Cursors.WaitCursor
            Dim counter As Integer = 0
            Dim cntrError As Integer = 0
            Dim message As String = ""

            intrasell.Init(GetConnString)
            intrasell.OpenConn()
            ' This check runs after OpenConn, so the Finally block below still closes the
            ' connection on this early exit.
            If DsArtikelImport.Kunden.Rows.Count <= 0 Then
                MsgBox("Daten zuerst lesen!")
                Exit Sub
            End If
            For Each cmp As dsArtikelImport.KundenRow In DsArtikelImport.Kunden.Rows
                Try

                    ' If Land can't be read or converted to a number, the value falls back to 43.
                    ' For example, "49" gives 49, while "AT" or an empty field gives 43.
                    Dim land_nummer As Integer = 43

                    Try
                        land_nummer = cmp.Land
                    Catch ex2 As Exception
                        land_nummer = 43
                    End Try

                    ' A failure here is caught per row. It is counted and its message appended,
                    ' and the loop carries on with the next customer.
                    IntraSell_Net_Base.ImportKunden.ImportKunden("Liste", cmp.ExternalID, cmp.Nachname, cmp.Vorname, cmp.Firma,
                                    cmp.Anschrift,
                                        land_nummer,
                                        cmp.PLZ,
                                        cmp.Ort,
                                        cmp.Telefon,
                                        cmp.Mobil,
                                        cmp.email,
                                        cmp.UID, cmp.Kundengruppe, cmp.Preisliste, False)

                    counter += 1
                Catch ex As Exception
                    cntrError += 1
                    message &= vbCrLf & ex.Message
                End Try

            Next

            If cntrError > 0 Then

                ' The OK/Cancel result is not read, so both buttons just close the message.
                MsgBox(counter & " Kunden erfolgreich importiert. Fehlerhaft :" & cntrError & vbCrLf & message, vbOKCancel)

            Else
                MsgBox(counter & " Kunden erfolgreich importiert.", vbOKCancel)

            End If

        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        Finally
            intrasell.CloseConn()
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ButtonExport_Click(sender As Object, e As EventArgs) Handles ButtonExport.Click
        Export(CSV_HEADER, ";", "Kunden.csv")
    End Sub

    Private Sub ButtonGooglecontacts_Click(sender As Object, e As EventArgs) Handles ButtonGooglecontacts.Click
        Export(CSV_HEADER_GOOGLE_CONTACTS, ",", "contacts.csv")
    End Sub

    Private Sub FormImportKunden_Verlassen() Handles Me.Verlassen
        Me.Close()
    End Sub

    Private Sub ButtonKunden_Click(sender As Object, e As EventArgs)
        Try
            Me.Close()
            FormImportArtikel.Show()
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

    Private Sub ArtikelBindingSource_CurrentChanged(sender As Object, e As EventArgs) Handles ArtikelBindingSource.CurrentChanged

    End Sub
    Private Sub Export(CSV As String, Trennzeichen As String, Filename As String)
        Try


            Dim cancel As Boolean = False

            Dim Limit As Integer = 99

            ' The left join keeps addresses that have no settings row; their Kundengruppe and
            ' Preisliste come back null. Rows with an empty Name or Vorname are excluded. The
            ' grouping collapses rows that agree on the listed contact columns, and at most Limit
            ' rows are returned.
            Dim cmd As New MySqlCommand("select distinct a.IDNR, a.Name, a.Vorname, a.Firma, a.Adresse, a.Land, a.PLZ, a.Ort, a.Tel, a.Mobil, a.Email, a.UID, `Status`, w.Kundengruppe, w.Preisliste " &
                                         " from ofAdressen a left join `ofAdressen-Settings` w " &
                                        " on a.idnr=w.idnr " &
                                        " where name != '' and vorname != ''  " &
                                        " group by Name, Vorname, Adresse, PLz, Ort, Tel, Mobil, Email " &
                                        " order by Name limit " & Limit)
            ' Uses the connection already held by FunctionsDB.CurrentDB. Export doesn't open a
            ' connection itself.
            cmd.Connection = FunctionsDB.CurrentDB
            ' The Kunden table is cleared so that it ends up holding only the exported rows.
            DsArtikelImport.Clear()


            Dim t = ModuleCommons.OpenRecordsetInMemory(cmd)

            Dim CSV_STRING As String = CSV & vbCrLf

            For Each line In t.Rows

                Try


                    Dim kd As dsArtikelImport.KundenRow
                    kd = DsArtikelImport.Kunden.NewRow

                    kd.ExternalID = line("IDNR")
                    ' The preset "-" survives when the Kundengruppe read below fails, for example
                    ' on a null from the left join.
                    kd.Kundengruppe = "-"


                    ' Nachname is not guarded. A failure here reaches the outer handler, and the
                    ' row is neither written to the CSV nor added to the table.
                    kd.Nachname = line("Name")
                    ' Each optional column gets its own Try, so a null in one column leaves only
                    ' that field unset instead of losing the row.
                    Try
                        kd.Vorname = line("Vorname")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.Firma = line("Firma")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.Anschrift = line("Adresse")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.Land = line("Land")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.PLZ = line("PLZ")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.Ort = line("Ort")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.Telefon = line("Tel")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.Mobil = line("Mobil")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.email = line("Email")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.UID = line("UID")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.Kundengruppe = line("Kundengruppe")
                    Catch ex As Exception

                    End Try
                    Try
                        kd.Preisliste = line("Preisliste")
                    Catch ex As Exception

                    End Try


                    ' A field that is still unset is written empty. A value holding the separator or a
                    ' quote is quoted, its quotes doubled.
                    Try
                        Dim toCSV As String = ""
                        For Each feld In {"ExternalID", "Nachname", "Vorname", "Firma", "Anschrift", "Land", "PLZ", "Ort", "Telefon", "Mobil", "email", "UID", "Kundengruppe", "Preisliste"}
                            Dim wert As String = kd(feld).ToString
                            ' For example, with ";" as separator, Müller; Söhne becomes "Müller;
                            ' Söhne", and A"B becomes "A""B". Every field, the last included, is
                            ' followed by the separator.
                            If wert.Contains(Trennzeichen) Or wert.Contains("""") Then wert = """" & wert.Replace("""", """""") & """"
                            toCSV &= wert & Trennzeichen
                        Next



                        CSV_STRING &= toCSV & vbCrLf
                    Catch ex As Exception

                    End Try

                    ' Switched off so that duplicate IDs coming from the query don't make
                    ' AddKundenRow throw.
                    Me.DsArtikelImport.EnforceConstraints = False


                    DsArtikelImport.Kunden.AddKundenRow(kd)


                Catch ex As Exception
                    ' Despite its name, cancel = True means continue. After one Yes, later errors
                    ' are skipped without asking. Answering No leaves the Sub before any file is
                    ' written.
                    If cancel = False Then
                        cancel = MsgBox("Ein Fehler ist aufgetretten! Weiter? Details " & Err.Description, MsgBoxStyle.YesNo) = MsgBoxResult.Yes
                    End If
                    If cancel = False Then Exit Sub
                End Try

            Next


            ' The text box receives the same text as the file, header line included.
            ' ButtonDatenLesen_Click can read it back because it skips that header.
            Me.TextBoxDaten.Text = CSV_STRING
            ' A bare file name is resolved against the current working directory, and an existing
            ' file of that name is overwritten.
            File.WriteAllText(Filename, CSV_STRING)

            MsgBox("Datei " & Filename & " wurde erfolgreich erstellt!")
        Catch ex As Exception
            MsgBox(Err.Description, MsgBoxStyle.Critical)
        End Try
    End Sub

End Class
