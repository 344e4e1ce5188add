' Exports master data and bookings to CSV files and maintains account mapping tables for customer
' groups and countries. On load, the table adapters are pointed at the shared database connection,
' the settings table is given a row if needed, and the settings and mapping tables are filled.
' Each export button fills a dataset table from the chosen client and date fields, writes a grid
' to the file named in a text box, then saves the settings row.
Option Explicit On

Imports IntraSell_DLL
Imports IntraSell_Net_Base

Public Class FormBMD

    Private Sub FormBMD_Load(sender As Object, e As EventArgs) Handles Me.Load
        Try
            Cursor = Cursors.Default

            Impexbmd_varsTableAdapter.Connection = FunctionsDB.CurrentDB
            StammdatenTableAdapter.Connection = FunctionsDB.CurrentDB
            BuchungenTableAdapter.Connection = FunctionsDB.CurrentDB
            Impexbmd_kundengruppenkontenTableAdapter.Connection = FunctionsDB.CurrentDB
            Impexbmd_landkontenTableAdapter.Connection = FunctionsDB.CurrentDB


            FillComboBox(ComboBoxMandant, "select * from mandant", "Firma", "IDNR")

            ' When no id comes back, a row with ID 1 is inserted so the settings fill and later
            ' updates have a row to work on.
            Dim varsId As Object = FunctionsVars.FirstRow("select id from impexbmd_vars")
            If varsId = Nothing Then RunSQL("insert into impexbmd_vars (ID) values (1) ")


            Impexbmd_varsTableAdapter.Fill(DsBMD1.impexbmd_vars)
            Impexbmd_kundengruppenkontenTableAdapter.Fill(DsBMD1.impexbmd_kundengruppenkonten)
            Impexbmd_landkontenTableAdapter.Fill(DsBMD1.impexbmd_landkonten)


        Catch ex As Exception
            HandleAppError(ex)
        Finally
            Cursor = Cursors.Default

        End Try

    End Sub


    Private Sub ButtonExportStammdaten_Click(sender As Object, e As EventArgs) Handles ButtonExportStammdaten.Click
        Try
            Cursor = Cursors.WaitCursor
            ' Disabling constraints stops Fill from throwing a ConstraintException on rows that
            ' break the dataset's keys or relations.
            DsBMD1.EnforceConstraints = False


            ' An empty client selection or unparsable date text throws here; the error goes to
            ' HandleAppError and no file is written.
            Dim _iMandant As Integer = CInt(ComboBoxMandant.SelectedValue)
            Dim _dtStichtag As Date = CDate(DatumVon.Text)

            ' Only the from-date is used here, as a cutoff. The client is narrowed to Short, so
            ' ids above 32767 overflow.
            StammdatenTableAdapter.Fill(DsBMD1.Stammdaten, CShort(_iMandant), _dtStichtag)

            FunctionsDataGrid.ExportDGToCSV(DataGridViewExport, txtFilenameStammdaten.Text, Nothing, False)
            ' The settings are saved only after a successful export, because any exception skips
            ' this call.
            SaveSettings()
            MsgBox("Die Stammdaten mit Rechnungen seit  " & _dtStichtag & " wurden erfolgreich exportiert!")

        Catch ex As Exception
            HandleAppError(ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ButtonExportBuchungen_Click(sender As Object, e As EventArgs) Handles ButtonExportBuchungen.Click
        Try
            Cursor = Cursors.WaitCursor
            DsBMD1.EnforceConstraints = False

            Dim _iMandant As Object = ComboBoxMandant.SelectedValue
            Dim _dtVon As Date = CDate(DatumVon.Text)
            Dim _dtBis As Date = CDate(DatumBis.Text)

            ' Client 2 is filled through the FillByLandKonto query, and every other client through
            ' the plain Fill.
            If _iMandant = 2 Then
                BuchungenTableAdapter.FillByLandKonto(DsBMD1.Buchungen, _iMandant, _dtVon, _dtBis)
            Else
                BuchungenTableAdapter.Fill(DsBMD1.Buchungen, _iMandant, _dtVon, _dtBis)
            End If

            FunctionsDataGrid.ExportDGToCSV(DataGridViewBuchungen, txtFilenameBuchungen.Text, Nothing, False)

            SaveSettings()
            TabControlKonten.SelectedTab = tabBuchungen
            MsgBox("Die Buchungen mit Rechnungen von " & _dtVon & " bis " & _dtBis & " wurden erfolgreich exportiert!")
        Catch ex As Exception
            HandleAppError(ex)
        Finally
            Cursor = Cursors.Default
        End Try

    End Sub

    Private Sub SaveSettings()

        Try
            ' EndEdit commits the pending edit from the bound controls into the dataset, so Update
            ' writes it too.
            Me.ImpexbmdvarsBindingSource.EndEdit()
            Me.Impexbmd_varsTableAdapter.Update(DsBMD1.impexbmd_vars)
        Catch ex As Exception
            HandleAppError(ex)
        End Try
    End Sub

    Private Sub ButtonKontenSpeichern_Click(sender As Object, e As EventArgs) Handles ButtonKontenSpeichern.Click
        Try
            Cursor = Cursors.Default
            ' Without EndEdit, the row still being edited in the grid would not be saved.
            Me.ImpexbmdkundengruppenkontenBindingSource.EndEdit()
            Me.Impexbmd_kundengruppenkontenTableAdapter.Update(DsBMD1.impexbmd_kundengruppenkonten)
        Catch ex As Exception
            HandleAppError(ex)
        Finally
            Cursor = Cursors.Default

        End Try

    End Sub


    Private Sub ButtonKontenLandSpeichern_Click(sender As Object, e As EventArgs) Handles ButtonKontenLandSpeichern.Click
        Try
            Cursor = Cursors.Default
            Me.ImpexbmdlandkontenBindingSource.EndEdit()
            Me.Impexbmd_landkontenTableAdapter.Update(DsBMD1.impexbmd_landkonten)
        Catch ex As Exception
            HandleAppError(ex)
        Finally
            Cursor = Cursors.Default

        End Try

    End Sub

End Class
