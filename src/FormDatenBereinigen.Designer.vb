<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormDatenBereinigen
    Inherits IntraSell_Net_Base.AbstractForm

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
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
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.LabelAnzahl = New System.Windows.Forms.Label()
        Me.ButtonAdressenBereinigen = New System.Windows.Forms.Button()
        Me.ButtonPruefen = New System.Windows.Forms.Button()
        Me.TextBoxDaten = New System.Windows.Forms.TextBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.FlowLayoutPanel1 = New System.Windows.Forms.FlowLayoutPanel()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.FlowLayoutPanel1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonSchliessen
        '
        Me.ButtonSchliessen.Location = New System.Drawing.Point(935, 659)
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(118, 13)
        Me.Label1.TabIndex = 0
        Me.Label1.Text = "Doppelte Kundensätze:"
        '
        'LabelAnzahl
        '
        Me.LabelAnzahl.AutoSize = True
        Me.LabelAnzahl.Location = New System.Drawing.Point(127, 0)
        Me.LabelAnzahl.Name = "LabelAnzahl"
        Me.LabelAnzahl.Size = New System.Drawing.Size(39, 13)
        Me.LabelAnzahl.TabIndex = 1
        Me.LabelAnzahl.Text = "Anzahl"
        '
        'ButtonAdressenBereinigen
        '
        Me.ButtonAdressenBereinigen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonAdressenBereinigen.Location = New System.Drawing.Point(674, 3)
        Me.ButtonAdressenBereinigen.Name = "ButtonAdressenBereinigen"
        Me.ButtonAdressenBereinigen.Size = New System.Drawing.Size(331, 54)
        Me.ButtonAdressenBereinigen.TabIndex = 2
        Me.ButtonAdressenBereinigen.Text = "Jetzt Adressen Bereinigen"
        Me.ButtonAdressenBereinigen.UseVisualStyleBackColor = True
        '
        'ButtonPruefen
        '
        Me.ButtonPruefen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonPruefen.Location = New System.Drawing.Point(338, 3)
        Me.ButtonPruefen.Name = "ButtonPruefen"
        Me.ButtonPruefen.Size = New System.Drawing.Size(330, 54)
        Me.ButtonPruefen.TabIndex = 3
        Me.ButtonPruefen.Text = "Prüfen"
        Me.ButtonPruefen.UseVisualStyleBackColor = True
        '
        'TextBoxDaten
        '
        Me.TableLayoutPanel2.SetColumnSpan(Me.TextBoxDaten, 3)
        Me.TextBoxDaten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxDaten.Location = New System.Drawing.Point(3, 63)
        Me.TextBoxDaten.MaxLength = 1000000
        Me.TextBoxDaten.Multiline = True
        Me.TextBoxDaten.Name = "TextBoxDaten"
        Me.TextBoxDaten.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxDaten.Size = New System.Drawing.Size(1002, 656)
        Me.TextBoxDaten.TabIndex = 4
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 3
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33334!))
        Me.TableLayoutPanel2.Controls.Add(Me.FlowLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBoxDaten, 0, 1)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonPruefen, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.ButtonAdressenBereinigen, 2, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 39)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 2
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 60.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1008, 722)
        Me.TableLayoutPanel2.TabIndex = 100
        '
        'FlowLayoutPanel1
        '
        Me.FlowLayoutPanel1.Controls.Add(Me.Label1)
        Me.FlowLayoutPanel1.Controls.Add(Me.LabelAnzahl)
        Me.FlowLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.FlowLayoutPanel1.Name = "FlowLayoutPanel1"
        Me.FlowLayoutPanel1.Size = New System.Drawing.Size(329, 44)
        Me.FlowLayoutPanel1.TabIndex = 2
        '
        'FormDatenBereinigen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.Name = "FormDatenBereinigen"
        Me.Text = "Daten Bereinigen, Vers. 07.05.2020"
        Me.Controls.SetChildIndex(Me.ButtonSchliessen, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel2, 0)
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.FlowLayoutPanel1.ResumeLayout(False)
        Me.FlowLayoutPanel1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents Label1 As Label
    Friend WithEvents LabelAnzahl As Label
    Friend WithEvents ButtonAdressenBereinigen As Button
    Friend WithEvents ButtonPruefen As Button
    Friend WithEvents TextBoxDaten As TextBox
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents FlowLayoutPanel1 As FlowLayoutPanel
End Class
