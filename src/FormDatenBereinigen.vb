' Finds and merges duplicate address rows, meaning rows with the same name, address, phone and
' mobile. Pruefe shows the number of surplus rows. The cleanup button first copies the address
' table into a backup table. Inside one transaction it then repeats the drop, create and move
' scripts until no duplicates are left. Progress messages go through the WriteLog event to the
' text box.
Imports System.Runtime.CompilerServices
Imports IntraSell_DLL

Public Class FormDatenBereinigen
    Inherits IntraSell_Net_Base.AbstractForm

    ''' <summary>
    ''' The click handler replaces [DATUM] with the current time formatted yyyyMMdd_HHmmss, so each
    ''' run creates a new backup table.
    ''' </summary>
    Dim sql_backup = _
    <a>CREATE TABLE ofAdressen_Backup_[DATUM] AS SELECT * FROM ofadressen; </a>.Value

    Dim sql_drop = _
    <a>
DROP TEMPORARY TABLE IF EXISTS ofadressentmp;
               </a>.Value

    ''' <summary>
    ''' Each duplicate group adds COUNT-1 surplus rows, so three identical rows count as 2. With no
    ''' groups the SUM is NULL.
    ''' </summary>
    Dim sql2_check = _
    <a>
SELECT sum(cnt) from (
SELECT MIN(IDNR) AS IDNR, MAX(IDNR) AS IDNR_DUPL, `NAME`, Adresse, Tel, Mobil, COUNT(*)-1 as Cnt
FROM ofadressen 
GROUP BY `NAME`, Adresse, tel, mobil
HAVING COUNT(*) > 1) t;
               </a>.Value

    ''' <summary>
    ''' Per group, IDNR keeps the lowest id and IDNR_DUPL the highest, so each pass removes only one
    ''' row per group.
    ''' </summary>
    Dim sql_create = _
    <a>
CREATE TEMPORARY TABLE ofadressentmp AS 
SELECT MIN(IDNR) AS IDNR, MAX(IDNR) AS IDNR_DUPL, `NAME`, Adresse, Tel, Mobil , COUNT(*)-1 as Cnt
FROM ofadressen 
GROUP BY `NAME`, adresse, tel, mobil
HAVING COUNT(*) > 1;
               </a>.Value


    ''' <summary>
    ''' Moves KundNr in the four booking tables to the kept id before deleting, so bookings never
    ''' point at a deleted address.
    ''' </summary>
    Dim sql_movedata = _
    <a>
UPDATE buchvorgang v, ofadressentmp t 
SET v.KundNr = t.IDNR
WHERE v.KundNr = t.IDNR_DUPL;

UPDATE buchrechnung v, ofadressentmp t 
SET v.KundNr = t.IDNR
WHERE v.KundNr = t.IDNR_DUPL;

UPDATE buchauftrag v, ofadressentmp t 
SET v.KundNr = t.IDNR
WHERE v.KundNr = t.IDNR_DUPL;

UPDATE buchangebot v, ofadressentmp t 
SET v.KundNr = t.IDNR
WHERE v.KundNr = t.IDNR_DUPL;

DELETE FROM ofadressen WHERE idnr IN (SELECT IDNR_DUPL FROM ofadressentmp);
               </a>.Value

    Sub Pruefe()
        Dim Val As Object = FunctionsVars.FirstRow(sql2_check)
        If IsDBNull(Val) Then
            LabelAnzahl.Text = "ALLES OK!"
        Else
            LabelAnzahl.Text = Val
        End If
    End Sub

    ''' <summary>
    ''' Returns 0 when the sum is NULL and serves as the loop condition.
    ''' </summary>
    Function PruefeDoppelteAnzahl() As Integer
        Dim Val As Object = FunctionsVars.FirstRow(sql2_check)
        If IsDBNull(Val) Then
            Return 0
        Else
            Return Val
        End If
    End Function

    Private Sub ButtonPruefen_Click(sender As Object, e As EventArgs) Handles ButtonPruefen.Click
        Pruefe()
    End Sub

    Private Sub ButtonAdressenBereinigen_Click(sender As Object, e As EventArgs) Handles ButtonAdressenBereinigen.Click
        Me.Cursor = Cursors.WaitCursor
        If FunctionsDB.CurrentDB.State <> ConnectionState.Open Then FunctionsDB.CurrentDB.Open()
        ' MySQL commits CREATE TABLE implicitly, so the backup is made outside the transaction and
        ' survives a rollback.
        RunSQL(sql_backup.ToString.Replace("[DATUM]", Format(Now, "yyyyMMdd_HHmmss")))
        FunctionsDB.CurrentDB.Close()
        FunctionsDB.CurrentDB.Open()
        Dim transaction As MySql.Data.MySqlClient.MySqlTransaction = FunctionsDB.CurrentDB.BeginTransaction
        Try
            RaiseEvent WriteLog("Start")
            ' With ids 5, 9 and 12 identical, the first pass merges 12 into 5 and the second
            ' merges 9 into 5.
            Do While PruefeDoppelteAnzahl() > 0
                RaiseEvent WriteLog("PruefeDoppelteAnzahl() - " & PruefeDoppelteAnzahl())
                RunSQL(sql_drop)
                RunSQL(sql_create)
                RunSQL(sql_movedata)
            Loop
            transaction.Commit()
            RaiseEvent WriteLog("Fertig!")
        Catch ex As Exception
            ' Undoes the reassignments and deletions from every pass.
            transaction.Rollback()
            HandleAppError(ex)
        End Try
        FunctionsDB.CurrentDB.Close()
        Pruefe()
        Me.Cursor = Cursors.Default
    End Sub

    Public Delegate Sub WriteLogEventHandler(ByVal Msgs As String)
    Public Event WriteLog As WriteLogEventHandler

    Private Sub FormDatenBereinigen_Load(sender As Object, e As EventArgs) Handles Me.Load
        ' WriteLog has no other handler here, so messages raised before Load are not shown.
        AddHandler Me.WriteLog, AddressOf Log
    End Sub

    Sub Log(msg As String)
        Me.TextBoxDaten.AppendText(msg & vbCrLf)
    End Sub
    Private Sub LabelAnzahl_Click(sender As Object, e As EventArgs) Handles LabelAnzahl.Click

    End Sub

    Private Sub FormDatenBereinigen_Verlassen() Handles MyBase.Verlassen
        Me.Close()
    End Sub
End Class
