' Loads a semicolon-separated shipment log into a staging table, then attaches each package number
' as a property of the matching AR document. ImportCSVFile must run first: it creates the table if
' needed, empties it and stores one row per CSV line. AddPaketnummern reads those rows back and
' writes new properties through AddVorgangEigenschaft, skipping pairs already stored.
Imports MySql.Data.MySqlClient
Imports IntraSell_DLL

Module GLS

    ''' <summary>
    ''' The staging table keeps each raw line in CSV; MySQL fills ID and the timestamp.
    ''' </summary>
    Dim sql_create = <a>CREATE TABLE IF NOT EXISTS `addin_gls_email_log_ok` (
	`ID` INT(11) NOT NULL AUTO_INCREMENT,
	`CSV` LONGTEXT NOT NULL,
	`DAtum` TIMESTAMP NOT NULL DEFAULT CURRENT_TIMESTAMP ON UPDATE CURRENT_TIMESTAMP,
	PRIMARY KEY (`ID`)
)
COLLATE='utf8_general_ci'
</a>.Value




    Public Sub ImportCSVFile(ByVal fileToimport As String)


        Dim Line As String
        Dim csv As String
        csv = IO.File.ReadAllText(fileToimport)

        RunSQL(sql_create)
        ' Emptying first means only the latest file's lines are processed afterwards.
        RunSQL("delete from addin_gls_Email_log_ok")

        Dim CSVLines As Object = Split(csv, vbCrLf)

        ' The loop starts at index 1, so the file's first line is never imported.
        For i = 1 To UBound(CSVLines)

            Line = CSVLines(i)
            Line = Replace(Line, "'", "")
            ' Quotes are stripped before the length test, so only lines longer than 8 characters
            ' are stored and blank lines are dropped.
            If Len(Line) > 8 Then

                Dim c = New MySqlCommand("insert into addin_gls_Email_log_ok (CSV) values (@Line)")

                c.Parameters.AddWithValue("Line", Line)

                RunSQL(c)



            End If

        Next

    End Sub


    Public Function AddPaketnummern()
        Dim Nummer = ""
        Dim Paketnummer = ""
        Dim lines = 0
        Dim zugeordnet = 0
        Dim fehler = 0



        Dim dtGLS = OpenRecordsetInMemory("select CSV from addin_gls_Email_log_ok")
        For Each row In dtGLS.Rows

            ' Re-armed for each row; the handler resets the error, so later rows are caught too.
            On Error GoTo R1
            Nummer = ""
            Paketnummer = ""

            lines = lines + 1
            If IsNull(row(0)) = 0 Then
                ' Field 1 is the document number and field 2 the package number, e.g.
                ' "x;4711;ABC123" gives Nummer 4711 and Paketnummer ABC123.
                Dim Werte() = Split(row(0), ";")
                If Werte.Length > 0 Then
                    Nummer = Werte(1)
                    Paketnummer = Werte(2)
                End If
            End If

            If IsNull(Nummer) = 0 And IsNull(Paketnummer) = 0 AndAlso IsNumeric(Nummer) Then

                Dim c = New MySqlCommand("select * from buchVorgaengeEigenschaften e where VorgangTyp='AR'  and Name = 'Paketnummer' and Nummer = @vorgangnummer  and e.Value = @paketnummer")


                c.Parameters.AddWithValue("vorgangnummer", Nummer)
                c.Parameters.AddWithValue("paketnummer", Paketnummer)
                Dim ret = FirstRow(c)
                ' Only an absent number/package pair is added, so reruns add no duplicates, but a
                ' new package number for the same document adds another row.
                If IsNothing(ret) = True Then
                    '' Paketnummer zuordnen
                    zugeordnet = zugeordnet + 1
                    AddVorgangEigenschaft("AR", Nummer, "Paketnummer", Paketnummer)


                End If

            End If
            GoTo weiter
R1:
            ' A failed row is counted and shown, and the loop continues with the next row.
            fehler = fehler + 1
            Debug.Print(Err.Description)
            MsgBox(Err.Description)
            On Error GoTo -1
weiter:
        Next

        ' Lines counts every row read, including rows that were skipped.
        MsgBox("Fertig! Alle Paketnummern wurden zugeordnet! Anzahl = " & zugeordnet & " von " & lines, MsgBoxStyle.Information)
    End Function

    Public Sub AddVorgangEigenschaft(Vorgangtyp As String, VorgangNummer As String, Eigenschaft As String, Wert As String)

        Dim sql = "INSERT INTO buchVorgaengeEigenschaften ( VorgangTyp, Nummer, Name, `Value` ) values (@Vorgangtyp , @VorgangNummer, @Eigenschaft, @Wert)"

        Dim c = New MySqlCommand(sql)
        c.Parameters.AddWithValue("Vorgangtyp", Vorgangtyp)
        c.Parameters.AddWithValue("VorgangNummer", VorgangNummer)
        c.Parameters.AddWithValue("Eigenschaft", Eigenschaft)
        c.Parameters.AddWithValue("Wert", Wert)

        RunSQL(c)
    End Sub


End Module
