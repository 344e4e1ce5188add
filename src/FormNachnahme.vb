' Records incoming payments against open orders and invoices, and exports the recorded entries to
' a booking file. Load points every table adapter at the shared connection, fills the group list
' and the settings row, then Requery loads the open-document list and the entries of the chosen
' group. Typing an order number runs DoFilter, which narrows the open-document list; when exactly
' one row is left, it fills the input fields that ZahlungErfassen later reads. The OK button and
' the PayPal import event both end in ZahlungErfassen. The Loading flag holds back requeries while
' the form starts.
Imports System.IO
Imports IntraSell_DLL
Imports IntraSell_DLL.ModuleMessages
Imports IntraSell_Net_Base

Public Class FormNachnahme
    Inherits AbstractForm

    ''' <summary>
    ''' Lists each entry group that has a statement date from 2019-01-01 on, sorted. It fills the
    ''' group combo on load and again after each recorded payment.
    ''' </summary>
    Dim sql_gruppe = <a>SELECT AuszugsGruppe
FROM addin_kreditkarte_NachnameErf_Eingang
WHERE auszugsdatum >= '2019-01-01' 
GROUP BY AuszugsGruppe
ORDER BY AuszugsGruppe
</a>.Value

    ''' <summary>
    ''' Marks every entry not yet exported (0 or null) as exported, across all groups and not just
    ''' the one on screen. ExportBuchungen runs it only after the file is written.
    ''' </summary>
    Dim sql_export_commit = <a>UPDATE addin_kreditkarte_NachnameErf_Eingang SET Exportiert = -1 WHERE (Exportiert=0 or Exportiert is null)</a>.Value


    Private Sub FormNachnahme_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Try
            ' While Loading is True, group-combo events fired by FillComboBox skip their requery,
            ' so the data is loaded once, by Requery(True) below.
            Loading = True
            ds = DsNachnahme

            ParentBindingNavigator.BindingSource = AddinkreditkartenachnameerfeingangBindingSource

            ' All adapters share FunctionsDB.CurrentDB, the same connection that ZahlungErfassen
            ' closes, reopens and runs its transaction on.
            Addin_kreditkarte_nachnameerf_varsTableAdapter.Connection = FunctionsDB.CurrentDB
            Addin_kreditkarte_nachnameErf_CheckTableAdapter.Connection = FunctionsDB.CurrentDB
            Addin_kreditkarte_nachnameerf_eingangTableAdapter.Connection = FunctionsDB.CurrentDB
            BMDExportTableAdapter.Connection = FunctionsDB.CurrentDB

            Call ModuleCommons.FillComboBox(AuszugsGruppe, sql_gruppe, "AuszugsGruppe")

            Addin_kreditkarte_nachnameerf_varsTableAdapter.Fill(DsNachnahme.addin_kreditkarte_nachnameerf_vars)

            ' With no settings row stored yet, an empty one is added so the bound controls have a
            ' record for SaveSettings to write.
            If AddinkreditkartenachnameerfvarsBindingSource.Current Is Nothing Then
                AddinkreditkartenachnameerfvarsBindingSource.AddNew()
            End If
            Call Requery(True)

            ' Together with the Handles clause below, this wires the save logic to both the
            ' navigator's save button and ToolStripButtonEdit.
            AddHandler BindingNavigatorSaveItem.Click, AddressOf BindingNavigatorSaveItem_Click

        Catch ex As Exception
            HandleAppError(ex)
        Finally
            Loading = False
        End Try
    End Sub

    ''' <summary>
    ''' Commits pending edits to the settings row and writes it back. Errors are shown, not
    ''' rethrown, so callers go on with their next steps.
    ''' </summary>
    Public Sub SaveSettings()
        Try


            AddinkreditkartenachnameerfvarsBindingSource.EndEdit()
            Addin_kreditkarte_nachnameerf_varsTableAdapter.Update(DsNachnahme.addin_kreditkarte_nachnameerf_vars)

        Catch ex As Exception
            HandleAppError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Settings are saved first, then grid edits are committed and written, and the total is
    ''' recomputed from the saved rows.
    ''' </summary>
    Private Sub BindingNavigatorSaveItem_Click(sender As Object, e As EventArgs) Handles ToolStripButtonEdit.Click
        Try
            Call SaveSettings()
            DataGridView_NachnameErf_Eingang.EndEdit()
            AddinkreditkartenachnameerfeingangBindingSource.EndEdit()
            Addin_kreditkarte_nachnameerf_eingangTableAdapter.Update(DsNachnahme.addin_kreditkarte_nachnameerf_eingang)
            Call DataGridView_NachnameErf_Eingang_DataBindingComplete(DataGridView_NachnameErf_Eingang, Nothing)

        Catch ex As Exception
            HandleAppError(ex)

        End Try

    End Sub


    ''' <summary>
    ''' True also reloads the open-document list, which is the slower query. False only reloads the
    ''' entries of the current group.
    ''' </summary>
    Private Sub Requery(UpdateCheckTableAdapter As Boolean)
        Try

            Cursor = Cursors.WaitCursor
            If UpdateCheckTableAdapter Then
                ' The combo text is converted implicitly, so a non-numeric value throws and is
                ' reported by the Catch below.
                Dim monate As Integer = ComboBoxMonate.Text
                ' The cutoff is today minus the chosen months. For example, "3" on 15 June loads
                ' documents from 15 March on.
                Addin_kreditkarte_nachnameErf_CheckTableAdapter.Fill(DsNachnahme.addin_kreditkarte_nachnameErf_Check, Today.AddMonths(-1 * monate))
            End If
            Addin_kreditkarte_nachnameerf_eingangTableAdapter.Fill(DsNachnahme.addin_kreditkarte_nachnameerf_eingang, AuszugsGruppe.Text)
            ' The total is recomputed here because a Fill does not always raise
            ' DataBindingComplete.
            Call DataGridView_NachnameErf_Eingang_DataBindingComplete(DataGridView_NachnameErf_Eingang, Nothing)


        Catch ex As Exception
            ModuleMessages.HandleAppError(ex)
        Finally
            Cursor = Cursors.Default
        End Try
    End Sub

    ''' <summary>
    ''' Both picking a group and leaving the combo reload, so typed group names also take effect.
    ''' </summary>
    Private Sub AuszugsGruppe_SelectedValueChanged(sender As Object, e As EventArgs) Handles AuszugsGruppe.SelectedValueChanged
        NachAuszugsgruppe()
    End Sub

    Private Sub AuszugsGruppe_Validated(sender As Object, e As EventArgs) Handles AuszugsGruppe.Validated
        NachAuszugsgruppe()
    End Sub

    Sub NachAuszugsgruppe()
        Try
            If Not Loading Then
                Call Requery(False)
            End If
            Call SaveSettings()
        Catch ex As Exception
            ModuleMessages.HandleAppError(ex)
        End Try
    End Sub

    ''' <summary>
    ''' Appends length spaces and cuts to length, so the result is always exactly length characters.
    ''' For example, fill("AB", 4) gives "AB  ", and fill("ABCDEF", 4) gives "ABCD".
    ''' </summary>
    Public Function fill(txt As String, length As Integer)
        For i As Integer = 1 To length
            txt += " "
        Next
        Return txt.Substring(0, length)
    End Function

    ''' <summary>
    ''' Works like fill, padding with fillChar instead of a space.
    ''' </summary>
    Public Function fill2(txt As String, length As Integer, fillChar As String)
        For i As Integer = 1 To length
            txt += fillChar
        Next
        Return txt.Substring(0, length)
    End Function

    Private Sub CheckSucheKundennamen_AfterUpdate()
        Call DoFilter()
    End Sub

    Private Sub CheckSucheRechnungsnummer_AfterUpdate()
        Call DoFilter()
    End Sub


    Private Sub CheckSucheRechnungsnummer_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckSucheRechnungsnummer.MouseClick
        Call DoFilter()
    End Sub

    Private Sub CheckSucheKundennamen_MouseClick(sender As Object, e As MouseEventArgs) Handles CheckSucheKundennamen.MouseClick
        Call DoFilter()
    End Sub

    Private Sub cbNacherfassung_MouseClick(sender As Object, e As MouseEventArgs) Handles cbNacherfassung.MouseClick
        Call DoFilter()
    End Sub

    Private Sub BMDExportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles BMDExportToolStripMenuItem.Click
        Try

            ' The export dialog starts with the last file name, and a confirmed name is copied
            ' back for the next export.
            FormNachnahmeExport.txtFilenameBuchungen.Text = txtFilenameBuchungen.Text
            Dim res = FormNachnahmeExport.ShowDialog()
            If res = DialogResult.OK Then
                Dim filename As String = FormNachnahmeExport.txtFilenameBuchungen.Text
                Call ExportBuchungen(filename)
                txtFilenameBuchungen.Text = filename
                Call SaveSettings()
            End If
        Catch ex As Exception
            HandleAppError(ex)
        End Try
    End Sub
    Private Sub ExportBuchungen(filename As String)
        Try

            ' Brings up the grid whose rows ExportDGToCSV writes.
            TabControlBuchungen.SelectedTab = TabPageBuchungen

            BMDExportTableAdapter.Fill(DsNachnahme.BMDExport)
            ' An existing file is never overwritten; nothing is written and no entry is marked.
            If File.Exists(filename) Then
                Call MsgBox($"Die Datei {filename} ist bereits vorhanden!", MsgBoxStyle.Exclamation)
            Else
                Call ExportDGToCSV(DataGridViewBMDBuchungen, filename)
                ' Marking comes after writing, so if the export throws, the entries stay
                ' unexported and go into the next file.
                Call ModuleCommons.RunSQL(sql_export_commit)
                Call SaveSettings()
                Call MsgBox($"Fertig! Die Datei {filename} wurde erstellt!", MsgBoxStyle.Information)
                Call Requery(False)
            End If
        Catch ex As Exception
            HandleAppError(ex)
        End Try
    End Sub
    ''' <summary>
    ''' Resets the invoice number to "0". ButtonOK_Click takes "0" to mean manual entry by customer
    ''' and sends focus back to KundeNr.
    ''' </summary>
    Private Sub KundeNr_AfterUpdate(sender As Object, e As EventArgs) Handles KundeNr.Validated
        NNBetrag.Focus()
        RechNr.Text = "0"
    End Sub

    Private Sub DataGridViewOffeneRechnungen_RowHeaderMouseClick(sender As Object, e As DataGridViewCellMouseEventArgs) Handles DataGridViewOffeneRechnungen.RowHeaderMouseClick
        ' Setting txtTeilRechNR already raises TextChanged and so runs DoFilter; the explicit call
        ' below filters a second time.
        Dim r = DirectCast(AddinkreditkartenachnameErfCheckBindingSource.Current.row, dsNachnahme.addin_kreditkarte_nachnameErf_CheckRow)
        txtTeilRechNR.Text = r.Nummer
        Call DoFilter()
    End Sub

    Private Sub lstOffeneRechnungen_Click()

    End Sub

    Private Sub NNBetrag_AfterUpdate(sender As Object, e As EventArgs) Handles NNBetrag.Validated
        ButtonOK.Enabled = True
        ButtonOK.Focus()
    End Sub

    Private Sub ButtonOK_Click(sender As Object, e As EventArgs) Handles ButtonOK.Click
        ' ZahlungErfassen reports its own errors, so the list is refreshed even after a failed
        ' payment.
        Call ZahlungErfassen()
        Try
            Call Requery(False)
            ' The group list is rebuilt because the new entry may add a group, and the typed group
            ' is reselected afterwards.
            Dim s = AuszugsGruppe.Text
            Call ModuleCommons.FillComboBox(AuszugsGruppe, sql_gruppe, "AuszugsGruppe")
            AuszugsGruppe.SelectedValue = s
            If RechNr.Text = "0" Then
                KundeNr.Focus()
            Else
                txtTeilRechNR.Focus()
            End If


        Catch ex As Exception
            HandleAppError(ex)
        End Try

    End Sub

    Sub ZahlungErfassen()
        Dim myTrans As MySql.Data.MySqlClient.MySqlTransaction = Nothing

        Try

            ' Closing first makes Open succeed whatever state the shared connection was left in,
            ' so the transaction starts on a fresh connection.
            FunctionsDB.CurrentDB.Close()

            FunctionsDB.CurrentDB.Open()

            myTrans = FunctionsDB.CurrentDB.BeginTransaction()

            AddinkreditkartenachnameerfeingangBindingSource.EndEdit()
            Addin_kreditkarte_nachnameerf_eingangTableAdapter.Insert(AuszugsGruppe.Text, Auszugsdatum.Text, KundeNr.Text, RechNr.Text, NNBetrag.Text, False, Now)
            ' CLng throws on an empty or non-numeric order number, which rolls back the whole
            ' payment. The order (AU) and the invoice (AR) are both marked paid.
            Dim sql = "update buchVorgang set bezahlt=True where typ='AU' and nummer=" & CLng(txtTeilRechNR.Text)
            Call ModuleCommons.RunSQL(sql)

            sql = "update buchVorgang set bezahlt=True where typ='AR' and nummer=" & CLng(RechNr.Text)
            Call ModuleCommons.RunSQL(sql)

            Dim ISCommand As New IntraSellZahlungseingangCommand()
            ISCommand.command = IntraSellCommands.Zahlungseingang
            ISCommand.Typ = "AR"
            ISCommand.Nummer = RechNr.Text
            ISCommand.Info = AuszugsGruppe.Text
            ISCommand.Betrag = NNBetrag.Text
            ISCommand.Datum = Auszugsdatum.Text
            ISCommand.Konto = KontoNr.Text
            ' KontoNr.Text fills both the account and the payment method of the command.
            ISCommand.Zahlungsmethode = KontoNr.Text

            Call RequestCommandDirekt(ISCommand)

            'Transaktion abschliessen
            myTrans.Commit()

            ' The button stays disabled after a commit so a second click does not book the same
            ' payment again. DoFilter or the amount field enables it again.
            ButtonOK.Enabled = False
        Catch ex As Exception
            HandleAppError(ex)
            ' myTrans is still Nothing if opening the connection failed, hence the
            ' null-conditional.
            myTrans?.Rollback()

        Finally
            ' The connection is closed on success and on failure.
            FunctionsDB.CurrentDB.Close()

        End Try


    End Sub


    Private Sub txtTeilRechNR_TextChanged(sender As Object, e As EventArgs) Handles txtTeilRechNR.TextChanged
        Call DoFilter()
    End Sub

    Sub DoFilter()
        ' Below four characters the filter is cleared, showing all rows, and the input fields are
        ' left as they are.
        If txtTeilRechNR.Text.Length < 4 Then
            AddinkreditkartenachnameErfCheckBindingSource.Filter = ""
            Exit Sub
        End If
        Dim m As String
        Dim mnummer As String
        ' Single quotes are doubled so the text stays one literal in the filter expression.
        Dim suche As String = txtTeilRechNR.Text.Replace("'", "''")
        ' Numbers starting 201 or 202 match as a prefix. Other text gets a leading wildcard. For
        ' example, "20230" gives nummer like '20230%', and "4711" gives nummer like '*4711%'.
        If txtTeilRechNR.Text.Substring(0, 3) = "201" Or txtTeilRechNR.Text.Substring(0, 3) = "202" Then
            mnummer = suche + "%"
        Else
            mnummer = "*" & suche & "%"
        End If

        m = "((nummer like '" & mnummer & "')"
        ' The customer number has no wildcards, so it matches only the full value.
        m += "or (KundNr like '" & suche & "')"
        If CheckSucheKundennamen.Checked Then
            m += "or (KundenNamen like '%" & suche & "%')"
        End If
        If CheckSucheRechnungsnummer.Checked Then
            m += "or  (Wohin like '%" & suche & "%')"
        End If

        ' Ticking the late-entry box searches documents already paid instead of unpaid ones.
        If cbNacherfassung.Checked Then
            m += $") and Bezahlt <> 0"
        Else
            m += $") and Bezahlt = 0"
        End If
        AddinkreditkartenachnameErfCheckBindingSource.Filter = m
        AddinkreditkartenachnameErfCheckBindingSource.ResetBindings(False)
        AddinkreditkartenachnameErfCheckBindingSource.EndEdit()

        Dim r As dsNachnahme.addin_kreditkarte_nachnameErf_CheckRow

        ' Detaching and reattaching the data source rebuilds the grid rows so that Rows(0) below
        ' is the filtered match.
        Dim h = DataGridViewOffeneRechnungen.DataSource
        DataGridViewOffeneRechnungen.DataSource = Nothing
        DataGridViewOffeneRechnungen.EndEdit()
        DataGridViewOffeneRechnungen.Refresh()
        DataGridViewOffeneRechnungen.DataSource = h
        ' Only a single match fills the fields and enables OK. No match or several matches clear
        ' them.
        Select Case AddinkreditkartenachnameErfCheckBindingSource.Count
            Case 1
                r = DirectCast(DataGridViewOffeneRechnungen.Rows(0).DataBoundItem.row,
                               dsNachnahme.addin_kreditkarte_nachnameErf_CheckRow)

                If Not r.IsKundenNamenNull Then
                    KundenNamen.Text = r.KundenNamen
                End If

                NNBetrag.Text = r.Total
                RechNr.Text = r.Nummer

                If Not r.IsWohinNull Then
                    ' A target containing "AR" supplies the invoice number instead. For example,
                    ' Wohin "AR12345" sets RechNr to "12345".
                    If InStr(r.Wohin, "AR") > 0 Then
                        RechNr.Text = r.Wohin.Replace("AR", "")
                    End If
                End If
                KundeNr.Text = r.KundNr

                ButtonOK.Enabled = True
            Case Else
                Call CleanInput()
        End Select
    End Sub

    ''' <summary>
    ''' Leaves txtTeilRechNR and KontoNr as they are, so the search text survives.
    ''' </summary>
    Sub CleanInput()
        KundenNamen.Text = ""
        NNBetrag.Text = ""
        RechNr.Text = ""
        KundeNr.Text = ""
        ButtonOK.Enabled = False
    End Sub


    Private Sub DataGridView_NachnameErf_Eingang_DataBindingComplete(sender As Object, e As DataGridViewBindingCompleteEventArgs) Handles DataGridView_NachnameErf_Eingang.DataBindingComplete
        Dim dgv As DataGridView = DataGridView_NachnameErf_Eingang
        If dgv.Rows.Count < 0 Then Exit Sub
        Dim t As Decimal = 0
        For Each r In dgv.Rows
            ' Non-numeric cells are skipped.
            Dim s = r.Cells(NNBetragDataGridViewTextBoxColumn.Index).Value
            If IsNumeric(s) Then
                ' Numeric cells are added with late binding into a Decimal total, shown in the
                ' current culture's currency format.
                t = t + s
            End If
        Next
        If IsNumeric(t) Then
            TextBoxTotal.Text = FormatCurrency(t)
        End If
    End Sub

    ''' <summary>
    ''' Changing the month range reloads the open-document list as well.
    ''' </summary>
    Private Sub ComboBoxMonate_SelectedValueChanged(sender As Object, e As EventArgs) Handles ComboBoxMonate.SelectedValueChanged
        Try
            Call Requery(True)
        Catch ex As Exception
            HandleAppError(ex)
        End Try


    End Sub


    Private Sub ButtonSchliessen_Click(sender As Object, e As EventArgs) Handles ButtonSchliessen.Click
        Me.Close()
    End Sub

    Private Sub PaypalImportToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles PaypalImportToolStripMenuItem.Click
        Try

            FormZahlungseingang.Show()
            ' The handler is removed before it is added, so repeated clicks never attach it twice
            ' and book each payment more than once.
            RemoveHandler FormZahlungseingang.ZahlungErfasst, AddressOf PayPalZahlungErfasst
            AddHandler FormZahlungseingang.ZahlungErfasst, AddressOf PayPalZahlungErfasst

        Catch ex As Exception
            HandleAppError(ex)
        End Try

    End Sub

    ''' <summary>
    ''' The controls are filled first because ZahlungErfassen reads all its values from them. The
    ''' order number goes first, as its filter fills or clears the other fields. An empty customer
    ''' (the order has no invoice yet) keeps the one the filter filled in from the order.
    ''' </summary>
    Private Sub PayPalZahlungErfasst(AuftragNr As Integer, RechnungNr As Integer, Betrag As Decimal, Datum As DateTime, KundenNr As String, KontoNr As String)
        Try

            txtTeilRechNR.Text = AuftragNr
            If KundenNr <> "" Then KundeNr.Text = KundenNr
            NNBetrag.Text = Betrag
            ' The invoice number and account from the import replace whatever the filter filled
            ' in.
            RechNr.Text = RechnungNr
            Me.KontoNr.Text = KontoNr

            Call ZahlungErfassen()
            ' Only the entries are reloaded; the open-document list keeps its loaded data.
            Call Requery(False)

        Catch ex As Exception
            HandleAppError(ex)
        End Try

    End Sub

    ''' <summary>
    ''' An empty handler stops the grid from showing its default dialog on cell errors.
    ''' </summary>
    Private Sub DataGridView_NachnameErf_Eingang_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridView_NachnameErf_Eingang.DataError

    End Sub
    Private Sub DataGridViewOffeneRechnungen_DataError(sender As Object, e As DataGridViewDataErrorEventArgs) Handles DataGridViewOffeneRechnungen.DataError

    End Sub
End Class
