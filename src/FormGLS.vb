' Sets up a form for exchanging parcel data through CSV files. On load it binds the adapter to the
' shared database connection, restores both file paths from stored settings and fills a preview.
' Export clears zero kundnr2 values on open records, refills the data and writes the grid to CSV.
' Import saves the paths, then reads the parcel number file and applies it. Both buttons store the
' current paths before working.
Imports IntraSell_Net_Base

Public Class FormGLS
#Region "Form Events"
    Private Sub FormGLS_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' The adapter shares the application-wide connection, which is opened here if needed,
            ' so every later Fill on this form runs on it.
            GLSExportTableAdapter.Connection = IntraSell_DLL.FunctionsDB.CurrentDB
            If IntraSell_DLL.FunctionsDB.CurrentDB.State <> ConnectionState.Open Then
                IntraSell_DLL.FunctionsDB.CurrentDB.Open()
            End If

            ' A stored value takes precedence over the default, and SaveSettings writes back under
            ' these same keys.
            txtFilenamePaketdaten.Text = IntraSell_DLL.FunctionsVars.VarValue_Default("GLS_Paketdatenfile", "l:\LOG-Dateien\intrasell2gls.csv")
            txtFilenamePaketnummern.Text = IntraSell_DLL.FunctionsVars.VarValue_Default("GLS_Paketnummernfile", "l:\LOG-Dateien\email_log_ok.csv")

            DatenVorschau()
        Catch ex As Exception
            IntraSell_DLL.ModuleMessages.HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Private Sub ButtonExportPaketdaten_Click(sender As Object, e As EventArgs) Handles ButtonExportPaketdaten.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            SaveSettings()

            ' Only records with abgeschlossen=0 are changed, and this runs before Fill so the
            ' exported rows reflect it.
            IntraSell_DLL.ModuleCommons.RunSQL("UPDATE buchvorgang SET kundnr2 = NULL WHERE kundnr2 = 0 and abgeschlossen=0")

            GLSExportTableAdapter.Fill(DsGLS.GLSExport)
            Dim encodingLatin1 As System.Text.Encoding = System.Text.Encoding.GetEncoding("iso-8859-1")
            ' The file is written from what the grid holds, encoded as ISO-8859-1.
            FunctionsDataGrid.ExportDGToCSV(DataGridViewExport, txtFilenamePaketdaten.Text, encodingLatin1, False)

            ' The colour shows the last result and stays until the next click.
            ButtonExportPaketdaten.ForeColor = Color.Green
        Catch ex As Exception
            IntraSell_DLL.ModuleMessages.HandleAppError(ex, Nothing, False)
            ButtonExportPaketdaten.ForeColor = Color.Red
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub ButtonImportPaketnummern_Click(sender As Object, e As EventArgs) Handles ButtonImportPaketnummern.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            SaveSettings()

            ' If the import throws, AddPaketnummern is skipped.
            GLS.ImportCSVFile(txtFilenamePaketnummern.Text)
            GLS.AddPaketnummern()
        Catch ex As Exception
            IntraSell_DLL.ModuleMessages.HandleAppError(ex, Nothing, False)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub
#End Region
    Public Sub SaveSettings()
        Try
            ' A path shorter than two characters is not saved, so the previously stored value
            ' remains.
            If txtFilenamePaketdaten.Text.Length > 1 Then
                IntraSell_DLL.FunctionsVars.SetVarValue("GLS_Paketdatenfile", txtFilenamePaketdaten.Text)
            End If
            If txtFilenamePaketnummern.Text.Length > 1 Then
                IntraSell_DLL.FunctionsVars.SetVarValue("GLS_Paketnummernfile", txtFilenamePaketnummern.Text)
            End If
        Catch ex As Exception
            IntraSell_DLL.ModuleMessages.HandleAppError(ex, Nothing, False)
        End Try
    End Sub

    Private Sub ButtonVorschau_Click(sender As Object, e As EventArgs) Handles ButtonVorschau.Click
        DatenVorschau()
    End Sub

    Public Sub DatenVorschau()
        Try
            Me.Cursor = Cursors.WaitCursor
            GLSExportTableAdapter.Fill(DsGLS.GLSExport)
        Catch ex As Exception
            IntraSell_DLL.ModuleMessages.HandleAppError(ex, Nothing, True)
        Finally
            Me.Cursor = Cursors.Default
        End Try
    End Sub

    Private Sub FormGLS_Verlassen() Handles Me.Verlassen
        Me.Close()
    End Sub
End Class
