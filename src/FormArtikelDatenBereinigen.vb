' Cleans up article data. It first backs up grArtikel into a timestamped table and moves 'Wunsch'
' and '(' suffixes from booking-line names into Spezifikation. It then cuts the same suffixes from
' article names and sets the Pizza category. Cutting names can leave articles with the same
' category and name, so the clean button merges each such group into its lowest ArtNr. Pruefe
' reports the remaining duplicate groups and how many names still hold a marker, and log text
' reaches the text box through the WriteLog event wired on Load.
Imports IntraSell_DLL
Imports IntraSell_DLL.ModuleCSV
Imports IntraSell_DLL.FunctionsDB
Imports IntraSell_DLL.ModuleCommons
Imports IntraSell_DLL.ModuleMessages
Imports IntraSell_Net_Base
Public Class FormArtikelDatenBereinigen
    Inherits AbstractForm


    Dim sql_backup = "CREATE TABLE grArtikel_Backup_[DATUM] AS SELECT * FROM grArtikel;"

    Dim sql_drop = "DROP TABLE IF EXISTS grArtikel_tmp;"
    ''' <summary>
    ''' Lists groups of articles that share category and name. In each pass MinArtNr is the number
    ''' kept and MaxArtNr the one merged into it.
    ''' </summary>
    Dim sql_check = "SELECT ArtKatNr, Bezeichnung, min(ArtNr) MinArtNr, Max(ArtNr) as MaxArtNr, COUNT(*) as AnzahlDoppelt FROM grartikel 
GROUP BY ArtKatNr, Bezeichnung 
HAVING COUNT(*) > 1
ORDER BY COUNT(*) desc"

    ''' <summary>
    ''' Counts article names that still contain 'Wunsch:' or '('. Zero means the name clean-up left
    ''' nothing behind.
    ''' </summary>
    Dim sql2_check = "SELECT count(*) as cnt FROM grartikel WHERE Bezeichnung LIKE '%Wunsch:%' or Bezeichnung LIKE '%(%'"

    ''' <summary>
    ''' Widens Spezifikation to 250 characters, giving room for the text the following updates
    ''' prepend to it.
    ''' </summary>
    Dim sql_prepare =
"ALTER TABLE `buchvorgang-artikel`
	CHANGE COLUMN `Spezifikation` `Spezifikation` VARCHAR(250) NULL DEFAULT NULL COLLATE 'utf8_general_ci' ;"


    ''' <summary>
    ''' The -2 also drops the character just before the marker. For example, in "Margherita (groß)"
    ''' the '(' is at 12, so LEFT(…,10) keeps "Margherita" and Spezifikation gets "(groß)", put
    ''' before the Spezifikation that the row already has.
    ''' </summary>
    Dim sql_update1 = "UPDATE `buchvorgang-artikel`
SET 
spezifikation = CONCAT_WS(' ', SUBSTRING(bezeichnung,  POSITION('Wunsch' in bezeichnung) ), spezifikation),
bezeichnung = LEFT(bezeichnung,  POSITION('Wunsch' in bezeichnung)-2 )
WHERE POSITION('Wunsch' in bezeichnung) > 0;"

    ''' <summary>
    ''' Runs after sql_update1, and MySQL assigns left to right, so Spezifikation is built from the
    ''' name before it is cut. Example: "Margherita (groß) Wunsch: x" becomes "Margherita (groß)"
    ''' with "Wunsch: x", then "Margherita" with "(groß) Wunsch: x".
    ''' </summary>
    Dim sql_update2 = "UPDATE `buchvorgang-artikel`
SET 
spezifikation = CONCAT_WS(' ', SUBSTRING(bezeichnung,  POSITION('(' in bezeichnung) ), spezifikation),
bezeichnung = LEFT(bezeichnung,  POSITION('(' in bezeichnung)-2 )
WHERE POSITION('(' in bezeichnung) > 0;"


    ''' <summary>
    ''' Only names are cut here and article rows get no Spezifikation. Names that differed only by
    ''' their suffix become duplicates that the merge loop resolves.
    ''' </summary>
    Dim sql_update3 = "UPDATE `grArtikel`
SET  
bezeichnung = LEFT(bezeichnung,  POSITION('Wunsch' in bezeichnung)-2 )
WHERE POSITION('Wunsch' in bezeichnung) > 0;"

    Dim sql_update4 = "UPDATE `grArtikel`
SET  
bezeichnung = LEFT(bezeichnung,  POSITION('(' in bezeichnung)-2 )
WHERE POSITION('(' in bezeichnung) > 0;"

    ''' <summary>
    ''' Moves articles whose name contains "pizza" from the 'nicht bekannt' category into the
    ''' 'Pizza' category, each looked up by name.
    ''' </summary>
    Dim sql_pizza_kategorie_setzen = "update grartikel a 
SET ArtKatNr = (SELECT artkatnr FROM  `grartikel-kategorien` WHERE NAME LIKE 'Pizza')
 WHERE bezeichnung LIKE '%pizza%' and artkatnr = (SELECT artkatnr FROM  `grartikel-kategorien` WHERE NAME LIKE 'nicht bekannt')
 "

    Public Sub New()

        ' Dieser Aufruf ist für den Designer erforderlich.
        InitializeComponent()


        ' Fügen Sie Initialisierungen nach dem InitializeComponent()-Aufruf hinzu.

    End Sub

    Public Sub Pruefe()
        Dim liste = ModuleCSV.QueryToCSV(sql_check)
        Dim anz = FunctionsVars.FirstRow(sql2_check)
        ' The label shows the count of names still holding a marker, or "ALLES OK!" when none are
        ' left.
        If anz = 0 Then
            LabelAnzahl.Text = "ALLES OK!"
        Else
            LabelAnzahl.Text = anz
        End If

        TextBoxDaten.Text += vbCrLf & liste
    End Sub

    Public Function PruefeDoppelteAnzahl() As Integer
        Dim anz = FunctionsVars.FirstRow(sql2_check)
        ' A null count is reported as 0.
        If IsDBNull(anz) Then
            Return 0
        Else
            Return CInt(anz)
        End If
    End Function

    Private Sub ButtonPruefen_Click(sender As Object, e As EventArgs) Handles ButtonPruefen.Click
        Pruefe()
    End Sub

    Private Sub ButtonArtikelBereinigen_Click(sender As Object, e As EventArgs) Handles ButtonBereinigen.Click
        Me.Cursor = Cursors.WaitCursor
        If CurrentDB.State <> ConnectionState.Open Then CurrentDB.Open()

        ' The backup table name gets the current time in yyyyMMdd_HHmmss form, so each run creates
        ' its own copy.
        ModuleCommons.RunSQL(sql_backup.ToString.Replace("[DATUM]", Format(Now, "yyyyMMdd_HHmmss")))

        RunSQL(sql_prepare)

        RunSQL(sql_update1)
        RunSQL(sql_update2)

        RunSQL(sql_update3)
        RunSQL(sql_update4)

        RunSQL(sql_pizza_kategorie_setzen)

        CurrentDB.Close()
        CurrentDB.Open()

        Dim trans = CurrentDB.BeginTransaction

        Try

            Dim Daten
            RaiseEvent WriteLog("Start")


            Daten = ModuleCommons.OpenRecordsetInMemory(sql_check)


            ' Each pass merges only the highest ArtNr of every group, so a group needs several
            ' passes. Example: ArtNr 5, 7 and 9 merge 9 into 5, then 7 into 5, after which the
            ' query returns no rows.
            While Daten.Rows.Count > 0

                Dim Liste = ModuleCommons.OpenRecordsetInMemory(sql_check)

                For Each m In Liste.Rows
                    Dim minArtNr = m("MinArtNr")
                    Dim maxArtNr = m("MaxArtNr")

                    RaiseEvent WriteLog("Move ArtNr " & maxArtNr & " to " & minArtNr)
                    ModuleCommons.RunSQL(String.Format("update `buchvorgang-artikel` set ArtNr={0} where ArtNr={1}", minArtNr, maxArtNr))
                    ModuleCommons.RunSQL(String.Format("update `grArtikel-Lagerbestand` set ArtNr={0} where ArtNr={1}", minArtNr, maxArtNr))
                    ModuleCommons.RunSQL(String.Format("update `grArtikel-Lagerbewegung` set ArtNr={0} where ArtNr={1}", minArtNr, maxArtNr))
                    ' The article row is deleted only after booking lines, stock and stock
                    ' movements have been moved to minArtNr.
                    ModuleCommons.RunSQL(String.Format("delete from `grArtikel` where ArtNr={0}", maxArtNr))
                Next

                Daten = ModuleCommons.OpenRecordsetInMemory(sql_check)

            End While

            trans.Commit()

            RaiseEvent WriteLog("Fertig!")

        Catch ex As Exception
            ' After a rollback the error is handled, and the code below still closes the
            ' connection, reruns Pruefe and restores the cursor.
            trans.Rollback()
            HandleAppError(ex)
        End Try
        CurrentDB.Close()

        Pruefe()

        Me.Cursor = Cursors.Default

    End Sub

    Private Sub FormArtikelDatenBereinigen_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        ' Routes every WriteLog message to Log, which appends it as a line in TextBoxDaten.
        AddHandler WriteLog, AddressOf Log
    End Sub

    Public Sub Log(msg As String)
        TextBoxDaten.AppendText(msg & vbCrLf)
    End Sub

    Public Event WriteLog(Msgs As String)

    Private Sub LabelAnzahl_Click(sender As Object, e As EventArgs) Handles LabelAnzahl.Click

    End Sub

    ''' <summary>
    ''' Closes the form when the inherited Verlassen event is raised.
    ''' </summary>
    Private Sub FormArtikelDatenBereinigen_Verlassen() Handles Me.Verlassen
        Me.Close()
    End Sub
End Class
