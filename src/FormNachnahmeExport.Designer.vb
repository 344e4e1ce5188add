<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormNachnahmeExport
    Inherits System.Windows.Forms.Form

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()>
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            MyBase.Dispose(disposing)
        End Try
    End Sub

    'Wird vom Windows Form-Designer benötigt.
    Private components As System.ComponentModel.IContainer

    'Hinweis: Die folgende Prozedur ist für den Windows Form-Designer erforderlich.
    'Das Bearbeiten ist mit dem Windows Form-Designer möglich.  
    'Das Bearbeiten mit dem Code-Editor ist nicht möglich.
    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFilenameBuchungen = New System.Windows.Forms.TextBox()
        Me.ButtonExportBuchungen = New System.Windows.Forms.Button()
        Me.ButtonAbbrechen = New System.Windows.Forms.Button()
        Me.ButtonDateiWaehlen = New System.Windows.Forms.Button()
        Me.SuspendLayout()
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(12, 44)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(93, 13)
        Me.Label1.TabIndex = 6
        Me.Label1.Text = "Buchungen Datei:"
        '
        'txtFilenameBuchungen
        '
        Me.txtFilenameBuchungen.Location = New System.Drawing.Point(111, 41)
        Me.txtFilenameBuchungen.Name = "txtFilenameBuchungen"
        Me.txtFilenameBuchungen.Size = New System.Drawing.Size(373, 20)
        Me.txtFilenameBuchungen.TabIndex = 4
        '
        'ButtonExportBuchungen
        '
        Me.ButtonExportBuchungen.Location = New System.Drawing.Point(342, 120)
        Me.ButtonExportBuchungen.Name = "ButtonExportBuchungen"
        Me.ButtonExportBuchungen.Size = New System.Drawing.Size(142, 60)
        Me.ButtonExportBuchungen.TabIndex = 5
        Me.ButtonExportBuchungen.Text = "Export Buchungen"
        Me.ButtonExportBuchungen.UseVisualStyleBackColor = True
        '
        'ButtonAbbrechen
        '
        Me.ButtonAbbrechen.Location = New System.Drawing.Point(194, 120)
        Me.ButtonAbbrechen.Name = "ButtonAbbrechen"
        Me.ButtonAbbrechen.Size = New System.Drawing.Size(142, 60)
        Me.ButtonAbbrechen.TabIndex = 7
        Me.ButtonAbbrechen.Text = "Abbrechen"
        Me.ButtonAbbrechen.UseVisualStyleBackColor = True
        '
        'ButtonDateiWaehlen
        '
        Me.ButtonDateiWaehlen.Location = New System.Drawing.Point(342, 68)
        Me.ButtonDateiWaehlen.Name = "ButtonDateiWaehlen"
        Me.ButtonDateiWaehlen.Size = New System.Drawing.Size(141, 23)
        Me.ButtonDateiWaehlen.TabIndex = 8
        Me.ButtonDateiWaehlen.Text = "Datei wählen"
        Me.ButtonDateiWaehlen.UseVisualStyleBackColor = True
        '
        'FormNachnahmeExport
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(502, 192)
        Me.Controls.Add(Me.ButtonDateiWaehlen)
        Me.Controls.Add(Me.ButtonAbbrechen)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.txtFilenameBuchungen)
        Me.Controls.Add(Me.ButtonExportBuchungen)
        Me.Name = "FormNachnahmeExport"
        Me.Text = "Buchungen Export"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents Label1 As Label
    Friend WithEvents txtFilenameBuchungen As TextBox
    Friend WithEvents ButtonExportBuchungen As Button
    Friend WithEvents ButtonAbbrechen As Button
    Friend WithEvents ButtonDateiWaehlen As Button
End Class
