''' <summary>
''' Modal dialog that lets the user pick a save path for the export and closes with OK or Cancel as
''' its result.
''' </summary>
Public Class FormNachnahmeExport
    Private Sub ButtonExportBuchungen_Click(sender As Object, e As EventArgs) Handles ButtonExportBuchungen.Click

        ' The caller of ShowDialog receives OK here, even if no file path was chosen.
        DialogResult = DialogResult.OK
        Close()
    End Sub
    Private Sub ButtonAbbrechen_Click(sender As Object, e As EventArgs) Handles ButtonAbbrechen.Click
        DialogResult = DialogResult.Cancel
        Close()
    End Sub

    Private Sub FormNachnahmeExport_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonDateiWaehlen_Click(sender As Object, e As EventArgs) Handles ButtonDateiWaehlen.Click
        Dim d = New SaveFileDialog
        ' On Cancel the text box keeps its previous path.
        If d.ShowDialog() = DialogResult.OK Then
            txtFilenameBuchungen.Text = d.FileName
        End If
    End Sub
End Class
