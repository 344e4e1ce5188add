' Imports PayPal and credit-card payment exports from semicolon-separated files into the
' addin_zahlungseingang table, shows the payments of a date range with their total, and matches
' unassigned payments to bookings. LoadData fills the dataset from the two date pickers and
' recomputes the total, and both imports and the matching step call it afterwards so the grid
' shows the new state. Matching reads each unassigned payment in the picked range and checks it
' against buchVorgang by order number and gross amount. For each hit it raises ZahlungErfasst for
' listeners, then flags the payment as assigned so a later run skips it. All database work goes
' through the connection returned by intrasell.MySQLConn.
Imports MySql.Data.MySqlClient
Imports System.Globalization

Public Class FormZahlungseingang
      ''' <summary>
      ''' Raised once per matched payment in ButtonZuordnen_Click, before the payment row is
      ''' flagged, so a handler runs while ZahlungZugeordnet is still false in the database.
      ''' </summary>
      Public Event ZahlungErfasst(AuftragNr As Integer, RechnungNr As Integer, Betrag As Decimal, Datum As DateTime, KundenNr As String, KontoNr As String)


      Private Sub ButtonSchliessen_Click(sender As Object, e As EventArgs) Handles ButtonSchliessen.Click
        Me.Close()

      End Sub

      Private Sub FormZahlungseingang_Load(sender As Object, e As EventArgs) Handles MyBase.Load
            Try
                ' The default window runs from 30 days back to tomorrow, so entries stamped later
                ' today still fall inside it.
                DateTimePickerAb.Value = Now.AddDays(-30)
                DateTimePickerBis.Value = Now.AddDays(1)
                ParentBindingNavigator.Visible = False
                LoadData()


            Catch ex As Exception
                HandleAppError(ex)

            End Try

        End Sub

        Private Sub LoadData()
            ' The connection must be set before Fill, which filters by the two picker values and
            ' replaces the grid's data.
            Addin_paypalTableAdapter.Connection = intrasell.MySQLConn
            Addin_paypalTableAdapter.Fill(Me.DsNachnahme.addin_zahlungseingang, Me.DateTimePickerAb.Value, Me.DateTimePickerBis.Value)

            UpdateDataGridViewTotal(DataGridView1)


        End Sub

        Private Function UpdateDataGridViewTotal(dgv As DataGridView)
      Dim dt As Decimal, table As DataTable

            table = DsNachnahme.Tables("addin_zahlungseingang")


            ' Sums Betrag over every row of the filled table. An empty table gives 0.
            dt = (From r In table.Rows
                  Select CDec(r("Betrag"))).Sum()


            ' The Decimal is turned into text with the current culture, so under a German culture
            ' 12.5 shows as "12,5".
            Me.TextBoxTotal.Text = dt

    End Function



    Private Sub UpdateDataGridViewTotal1(dgv As DataGridView)
            Dim GrandTotal() As Integer

            Dim table As DataTable = DsNachnahme.Tables("addin_zahlungseingang")


            Dim lastrow As Integer = dgv.Rows.Count - 1
            Dim s As String
            ' A trailing row whose first column reads "Total" is removed before the new sums are
            ' built, so repeated calls do not stack summary rows.
            If table.Rows.Count() > lastrow Then
                s = table.Rows(lastrow)(0).ToString()
                If s = "Total" Then
                    table.Rows.RemoveAt(lastrow)
                End If
            End If
            ReDim GrandTotal(table.Columns.Count())

            Array.Clear(GrandTotal, 0, GrandTotal.Length)
            Dim total As Decimal
            Try
                For Each dr As Object In table.Rows

                    total = 0
                    For i As Integer = 0 To table.Columns.Count() - 1 - 1

                        If IsNumeric(dr(i)) Then
                            GrandTotal(i) += Convert.ToDecimal(dr(i))
                            total = total + Convert.ToDecimal(dr(i))


                        End If
                    Next
                Next
            Catch ex As Exception
            End Try
        Dim TotalRow As DataRow = table.NewRow()
        Dim j As Integer = 1
        While j < GrandTotal.Length

            Try
                j += 1
                TotalRow(j) = GrandTotal(j)
            Catch ex As Exception

            End Try
        End While
        table.Rows.Add(TotalRow)
        dgv.DataSource = table

    End Sub


        ''' <summary>
        ''' Expects PayPal lines as date;name;amount;order number.
        ''' </summary>
        Private Sub ButtonImport_Click(sender As Object, e As EventArgs)
            Try


                Dim Anzahl As Integer = 0
                Dim OFD As New OpenFileDialog

                OFD.ShowDialog()
                ' If the dialog is cancelled, FileName is empty, nothing is read, and the message
                ' reports 0.
                If System.IO.File.Exists(OFD.FileName) Then
                    Dim alleZeilen() As String = System.IO.File.ReadAllLines(OFD.FileName)

                    For Each s As String In alleZeilen
                        Dim tokens As String() = s.Split(New Char() {";"c})
                        ' Lines whose fourth field is not numeric, such as a header line, are
                        ' skipped. A line with fewer than four fields throws, which ends the
                        ' import in HandleAppError, while rows inserted before it stay in the
                        ' table.
                        If IsNumeric(tokens(3)) Then

                            ' With Insert Ignore, MySQL skips rows that collide with an existing
                            ' key without an error. Anzahl counts only the rows inserted.
                            Dim sql As String = "Insert Ignore into addin_zahlungseingang (Datum, Kundenname, AuftragNr, Betrag, KontoNr) values (@Datum, @Kundenname, @AuftragNr, @Betrag, @KontoNr ) "
                            Dim sqlCommand As New MySqlCommand(sql)
                            sqlCommand.Connection = intrasell.MySQLConn()
                            ' The date must be exactly two-digit day, month and four-digit year
                            ' separated by dots. Any other form throws and ends the import the
                            ' same way.
                            Dim GcDate As DateTime = DateTime.ParseExact(tokens(0), "dd.MM.yyyy", CultureInfo.InvariantCulture)
                            sqlCommand.Parameters.AddWithValue("Datum", GcDate)
                            sqlCommand.Parameters.AddWithValue("Kundenname", tokens(1))
                            ' The comma decimal separator becomes a dot, so "12,50" is sent as
                            ' "12.50".
                            sqlCommand.Parameters.AddWithValue("Betrag", tokens(2).Replace(",", "."))
                            sqlCommand.Parameters.AddWithValue("AuftragNr", CleanAuNummer(tokens(3)))
                            sqlCommand.Parameters.AddWithValue("KontoNr", "Paypal")
                            Anzahl += RunSQL(sqlCommand)


                        End If

                    Next


                End If
                MessageBox.Show($"Es wurden {Anzahl} Datensätze importiert!", "Import", MessageBoxButtons.OK, MessageBoxIcon.Information) 'Meldung Fertig

                LoadData()
            Catch ex As Exception
                HandleAppError(ex)
            End Try


        End Sub
        ''' <summary>
        ''' Expects credit-card lines as date;amount;order number. No customer name is available, so
        ''' "-" is stored.
        ''' </summary>
        Private Sub ButtonImportKK_Click(sender As Object, e As EventArgs)
            Try


                Dim Anzahl As Integer = 0
                Dim OFD As New OpenFileDialog

                OFD.ShowDialog()
                If System.IO.File.Exists(OFD.FileName) Then
                    Dim alleZeilen() As String = System.IO.File.ReadAllLines(OFD.FileName)

                    For Each s As String In alleZeilen
                        Dim tokens As String() = s.Split(New Char() {";"c})
                        If IsNumeric(tokens(2)) Then

                            Dim sql As String = "Insert Ignore into addin_zahlungseingang (Datum, Kundenname, AuftragNr, Betrag, KontoNr) values (@Datum, @Kundenname, @AuftragNr, @Betrag, @KontoNr ) "
                            Dim sqlCommand As New MySqlCommand(sql)
                            sqlCommand.Connection = intrasell.MySQLConn()
                            Dim GcDate As DateTime = DateTime.ParseExact(tokens(0), "dd.MM.yyyy", CultureInfo.InvariantCulture)
                            sqlCommand.Parameters.AddWithValue("Datum", GcDate)
                            sqlCommand.Parameters.AddWithValue("Kundenname", "-")
                            sqlCommand.Parameters.AddWithValue("Betrag", tokens(1).Replace(",", "."))
                            sqlCommand.Parameters.AddWithValue("AuftragNr", CleanAuNummer(tokens(2)))
                            sqlCommand.Parameters.AddWithValue("KontoNr", "Kreditkarten")
                            Anzahl += RunSQL(sqlCommand)


                        End If

                    Next


                End If
                MessageBox.Show($"Es wurden {Anzahl} Datensätze importiert!", "Import", MessageBoxButtons.OK, MessageBoxIcon.Information) 'Meldung Fertig

                LoadData()
            Catch ex As Exception
                HandleAppError(ex)
            End Try


        End Sub
    ''' <summary>
    ''' Relies on Visual Basic's implicit String-to-Integer conversion. A value that cannot be read
    ''' as a number raises an exception.
    ''' </summary>
    Public Function CleanAuNummer(str As String) As Integer
      Return str
    End Function

    Private Sub ButtonZuordnen_Click(sender As Object, e As EventArgs)
            Try
                If MessageBox.Show("Wollen sie die Zahlungen automatisch zuordnen? Ist die Auszugsgruppe in Maske Nachnahme korrekt?", "Auszugsgruppe korrekt?", MessageBoxButtons.YesNo) = DialogResult.No Then Exit Sub


                Dim counter As Integer = 0


            ' Only payments not yet assigned and dated within the picker range are read, oldest
            ' first.
            Dim sql As String = "select * from addin_zahlungseingang where not ZahlungZugeordnet and Datum>=@DatumAb and Datum<=@DatumBis order by Datum"
            Dim cmd As New MySqlCommand(sql)
            cmd.Parameters.AddWithValue("DatumAb", DateTimePickerAb.Value)
            cmd.Parameters.AddWithValue("DatumBis", DateTimePickerBis.Value)
            cmd.Connection = intrasell.MySQLConn
            Dim tblUmsaetze As DataRowCollection = OpenRecordsetInMemory(cmd).Rows
            For Each r As Object In tblUmsaetze
                Dim unr As Object = r("Nr")
                Dim aunr As Object = r("AuftragNr")
                Dim Betrag As Object = r("Betrag")
                Dim KontoNr As Object = r("KontoNr")
                ' A payment matches only when a booking has the payment's order number as Nummer
                ' and exactly the same gross amount. A different amount leaves the payment
                ' unassigned.
                Dim cmd2 As New MySqlCommand("select 1 from buchVorgang where Nummer=@Nummer and SummeBrutto=@Betrag")
                cmd2.Connection = intrasell.MySQLConn
                cmd2.Parameters.AddWithValue("Nummer", aunr)
                cmd2.Parameters.AddWithValue("Betrag", Betrag)
                Dim b As Object = FirstRow(cmd2)
                ' When no row matches, FirstRow's result compares unequal to 1, so the payment is
                ' skipped.
                If b = 1 Then
                    Dim KundNr As Object, nummer As Object
                    ' Customer and booking number are looked up by woher, built as "AU" plus the
                    ' order number, so order 4711 gives "AU4711".
                    Dim cmdKundNr As New MySqlCommand("select KundNr from buchVorgang where woher = @woher")
                    cmdKundNr.Connection = intrasell.MySQLConn
                    cmdKundNr.Parameters.AddWithValue("woher", $"AU{aunr}")
                    KundNr = FirstRow(cmdKundNr)
                    Dim cmdNummer As New MySqlCommand("select nummer from buchVorgang where woher = @woher")
                    cmdNummer.Connection = intrasell.MySQLConn
                    cmdNummer.Parameters.AddWithValue("woher", $"AU{aunr}")
                    nummer = FirstRow(cmdNummer)

                    RaiseEvent ZahlungErfasst(CInt(aunr), CInt(nummer), CDec(Betrag), CDate(r("Datum")), CStr(KundNr), CStr(KontoNr)) 'für paypal-Gebühr

                    ' Setting the flag keeps this payment out of the selection on later runs.
                    Dim cmdUpdate As New MySqlCommand("Update addin_zahlungseingang set ZahlungZugeordnet=true where Nr=@Nr")
                    cmdUpdate.Connection = intrasell.MySQLConn
                    cmdUpdate.Parameters.AddWithValue("Nr", unr)
                    RunSQL(cmdUpdate)
                    ' The grid is reloaded after each match. The loop keeps walking tblUmsaetze,
                    ' which was read before the loop started.
                    LoadData()
                    counter = counter + 1
                End If
            Next

            MessageBox.Show($"Es wurden {counter} Datensätze zugeordnet!", "Erfolg", MessageBoxButtons.OK, MessageBoxIcon.Information) 'Meldung Fertig

        Catch ex As Exception
            HandleAppError(ex)
        End Try
    End Sub

    Private Sub PaypalToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaypalToolStripMenuItem.Click
        ' Nothing is passed for sender and e because the called handler reads neither.
        ButtonImport_Click(Nothing, Nothing)
    End Sub

    Private Sub KreditkarteToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles KreditkarteToolStripMenuItem.Click
        ButtonImportKK_Click(Nothing, Nothing)


    End Sub

    Private Sub ZahlungenZuordnenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZahlungenZuordnenToolStripMenuItem.Click
        ButtonZuordnen_Click(Nothing, Nothing)


    End Sub

    Private Sub ButtonFilter_Click(sender As Object, e As EventArgs) Handles ButtonFilter.Click
        Try
            LoadData()


        Catch ex As Exception
            HandleAppError(ex)


        End Try
    End Sub

    Private Sub ZuordnenToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ZuordnenToolStripMenuItem.Click
        ButtonZuordnen_Click(Nothing, Nothing)


    End Sub
End Class
