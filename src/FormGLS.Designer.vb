<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormGLS
    Inherits IntraSell_Net_Base.AbstractForm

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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormGLS))
        Me.ButtonExportPaketdaten = New System.Windows.Forms.Button()
        Me.txtFilenamePaketnummern = New System.Windows.Forms.TextBox()
        Me.txtFilenamePaketdaten = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonImportPaketnummern = New System.Windows.Forms.Button()
        Me.TabControlKonten = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridViewExport = New System.Windows.Forms.DataGridView()
        Me.IDNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kundennummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnredeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name1DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name2DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Name3DataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StraßeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LänderkennzeichenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PostleitzahlDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonnummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Email = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ProduktartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MandantNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GLSExportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsGLS = New IntraSell_Net_ImpEx.dsGLS()
        Me.ButtonVorschau = New System.Windows.Forms.Button()
        Me.GLSExportTableAdapter = New IntraSell_Net_ImpEx.dsGLSTableAdapters.GLSExportTableAdapter()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControlKonten.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridViewExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.GLSExportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsGLS, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSchliessen
        '
        Me.ButtonSchliessen.Location = New System.Drawing.Point(935, 659)
        '
        'ButtonExportPaketdaten
        '
        Me.ButtonExportPaketdaten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonExportPaketdaten.Location = New System.Drawing.Point(712, 3)
        Me.ButtonExportPaketdaten.Name = "ButtonExportPaketdaten"
        Me.ButtonExportPaketdaten.Size = New System.Drawing.Size(293, 34)
        Me.ButtonExportPaketdaten.TabIndex = 0
        Me.ButtonExportPaketdaten.Text = "Export Paketdaten"
        Me.ButtonExportPaketdaten.UseVisualStyleBackColor = True
        '
        'txtFilenamePaketnummern
        '
        Me.txtFilenamePaketnummern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFilenamePaketnummern.Location = New System.Drawing.Point(183, 83)
        Me.txtFilenamePaketnummern.Name = "txtFilenamePaketnummern"
        Me.txtFilenamePaketnummern.Size = New System.Drawing.Size(523, 20)
        Me.txtFilenamePaketnummern.TabIndex = 1
        '
        'txtFilenamePaketdaten
        '
        Me.txtFilenamePaketdaten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFilenamePaketdaten.Location = New System.Drawing.Point(183, 3)
        Me.txtFilenamePaketdaten.Name = "txtFilenamePaketdaten"
        Me.txtFilenamePaketdaten.Size = New System.Drawing.Size(523, 20)
        Me.txtFilenamePaketdaten.TabIndex = 2
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(97, 13)
        Me.Label1.TabIndex = 3
        Me.Label1.Text = "Stammdaten Datei:"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 80)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(93, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Buchungen Datei:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 25.39683!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 74.60317!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 298.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonImportPaketnummern, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonExportPaketdaten, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFilenamePaketnummern, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFilenamePaketdaten, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControlKonten, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonVorschau, 2, 1)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 66)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 4
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1008, 695)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'ButtonImportPaketnummern
        '
        Me.ButtonImportPaketnummern.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonImportPaketnummern.Location = New System.Drawing.Point(712, 83)
        Me.ButtonImportPaketnummern.Name = "ButtonImportPaketnummern"
        Me.ButtonImportPaketnummern.Size = New System.Drawing.Size(293, 34)
        Me.ButtonImportPaketnummern.TabIndex = 5
        Me.ButtonImportPaketnummern.Text = "Import Paketnummern"
        Me.ButtonImportPaketnummern.UseVisualStyleBackColor = True
        '
        'TabControlKonten
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TabControlKonten, 3)
        Me.TabControlKonten.Controls.Add(Me.TabPage1)
        Me.TabControlKonten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlKonten.Location = New System.Drawing.Point(3, 123)
        Me.TabControlKonten.Name = "TabControlKonten"
        Me.TabControlKonten.SelectedIndex = 0
        Me.TabControlKonten.Size = New System.Drawing.Size(1002, 569)
        Me.TabControlKonten.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridViewExport)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(994, 543)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Paketdaten"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridViewExport
        '
        Me.DataGridViewExport.AllowUserToAddRows = False
        Me.DataGridViewExport.AutoGenerateColumns = False
        Me.DataGridViewExport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewExport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.IDNummerDataGridViewTextBoxColumn, Me.Kundennummer, Me.AnredeDataGridViewTextBoxColumn, Me.Name1DataGridViewTextBoxColumn, Me.Name2DataGridViewTextBoxColumn, Me.Name3DataGridViewTextBoxColumn, Me.StraßeDataGridViewTextBoxColumn, Me.LänderkennzeichenDataGridViewTextBoxColumn, Me.PostleitzahlDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.TelefonnummerDataGridViewTextBoxColumn, Me.Email, Me.BetragDataGridViewTextBoxColumn, Me.ProduktartDataGridViewTextBoxColumn, Me.MandantNrDataGridViewTextBoxColumn})
        Me.DataGridViewExport.DataSource = Me.GLSExportBindingSource
        Me.DataGridViewExport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewExport.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewExport.Name = "DataGridViewExport"
        Me.DataGridViewExport.Size = New System.Drawing.Size(988, 537)
        Me.DataGridViewExport.TabIndex = 6
        '
        'IDNummerDataGridViewTextBoxColumn
        '
        Me.IDNummerDataGridViewTextBoxColumn.DataPropertyName = "ID-Nummer"
        Me.IDNummerDataGridViewTextBoxColumn.HeaderText = "ID-Nummer"
        Me.IDNummerDataGridViewTextBoxColumn.Name = "IDNummerDataGridViewTextBoxColumn"
        '
        'Kundennummer
        '
        Me.Kundennummer.DataPropertyName = "Kundennummer"
        Me.Kundennummer.HeaderText = "Kundennummer"
        Me.Kundennummer.Name = "Kundennummer"
        '
        'AnredeDataGridViewTextBoxColumn
        '
        Me.AnredeDataGridViewTextBoxColumn.DataPropertyName = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.HeaderText = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.Name = "AnredeDataGridViewTextBoxColumn"
        '
        'Name1DataGridViewTextBoxColumn
        '
        Me.Name1DataGridViewTextBoxColumn.DataPropertyName = "Name1"
        Me.Name1DataGridViewTextBoxColumn.HeaderText = "Name1"
        Me.Name1DataGridViewTextBoxColumn.Name = "Name1DataGridViewTextBoxColumn"
        '
        'Name2DataGridViewTextBoxColumn
        '
        Me.Name2DataGridViewTextBoxColumn.DataPropertyName = "Name2"
        Me.Name2DataGridViewTextBoxColumn.HeaderText = "Name2"
        Me.Name2DataGridViewTextBoxColumn.Name = "Name2DataGridViewTextBoxColumn"
        '
        'Name3DataGridViewTextBoxColumn
        '
        Me.Name3DataGridViewTextBoxColumn.DataPropertyName = "Name3"
        Me.Name3DataGridViewTextBoxColumn.HeaderText = "Name3"
        Me.Name3DataGridViewTextBoxColumn.Name = "Name3DataGridViewTextBoxColumn"
        '
        'StraßeDataGridViewTextBoxColumn
        '
        Me.StraßeDataGridViewTextBoxColumn.DataPropertyName = "Straße"
        Me.StraßeDataGridViewTextBoxColumn.HeaderText = "Straße"
        Me.StraßeDataGridViewTextBoxColumn.Name = "StraßeDataGridViewTextBoxColumn"
        '
        'LänderkennzeichenDataGridViewTextBoxColumn
        '
        Me.LänderkennzeichenDataGridViewTextBoxColumn.DataPropertyName = "Länderkennzeichen"
        Me.LänderkennzeichenDataGridViewTextBoxColumn.HeaderText = "Länderkennzeichen"
        Me.LänderkennzeichenDataGridViewTextBoxColumn.Name = "LänderkennzeichenDataGridViewTextBoxColumn"
        '
        'PostleitzahlDataGridViewTextBoxColumn
        '
        Me.PostleitzahlDataGridViewTextBoxColumn.DataPropertyName = "Postleitzahl"
        Me.PostleitzahlDataGridViewTextBoxColumn.HeaderText = "Postleitzahl"
        Me.PostleitzahlDataGridViewTextBoxColumn.Name = "PostleitzahlDataGridViewTextBoxColumn"
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "Ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        '
        'TelefonnummerDataGridViewTextBoxColumn
        '
        Me.TelefonnummerDataGridViewTextBoxColumn.DataPropertyName = "Telefonnummer"
        Me.TelefonnummerDataGridViewTextBoxColumn.HeaderText = "Telefonnummer"
        Me.TelefonnummerDataGridViewTextBoxColumn.Name = "TelefonnummerDataGridViewTextBoxColumn"
        '
        'Email
        '
        Me.Email.DataPropertyName = "Email"
        Me.Email.HeaderText = "Email"
        Me.Email.Name = "Email"
        '
        'BetragDataGridViewTextBoxColumn
        '
        Me.BetragDataGridViewTextBoxColumn.DataPropertyName = "Betrag"
        Me.BetragDataGridViewTextBoxColumn.HeaderText = "Betrag"
        Me.BetragDataGridViewTextBoxColumn.Name = "BetragDataGridViewTextBoxColumn"
        '
        'ProduktartDataGridViewTextBoxColumn
        '
        Me.ProduktartDataGridViewTextBoxColumn.DataPropertyName = "Produktart"
        Me.ProduktartDataGridViewTextBoxColumn.HeaderText = "Produktart"
        Me.ProduktartDataGridViewTextBoxColumn.Name = "ProduktartDataGridViewTextBoxColumn"
        '
        'MandantNrDataGridViewTextBoxColumn
        '
        Me.MandantNrDataGridViewTextBoxColumn.DataPropertyName = "MandantNr"
        Me.MandantNrDataGridViewTextBoxColumn.HeaderText = "MandantNr"
        Me.MandantNrDataGridViewTextBoxColumn.Name = "MandantNrDataGridViewTextBoxColumn"
        '
        'GLSExportBindingSource
        '
        Me.GLSExportBindingSource.DataMember = "GLSExport"
        Me.GLSExportBindingSource.DataSource = Me.DsGLS
        '
        'DsGLS
        '
        Me.DsGLS.DataSetName = "dsGLS"
        Me.DsGLS.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonVorschau
        '
        Me.ButtonVorschau.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonVorschau.Location = New System.Drawing.Point(712, 43)
        Me.ButtonVorschau.Name = "ButtonVorschau"
        Me.ButtonVorschau.Size = New System.Drawing.Size(293, 34)
        Me.ButtonVorschau.TabIndex = 14
        Me.ButtonVorschau.Text = "Export Vorschau"
        Me.ButtonVorschau.UseVisualStyleBackColor = True
        '
        'GLSExportTableAdapter
        '
        Me.GLSExportTableAdapter.ClearBeforeFill = True
        '
        'FormGLS
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormGLS"
        Me.Text = "GLS Import Export, Vers. 07.05.2020"
        Me.Controls.SetChildIndex(Me.ButtonSchliessen, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControlKonten.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridViewExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.GLSExportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsGLS, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents ButtonExportPaketdaten As Button
    Friend WithEvents txtFilenamePaketnummern As TextBox
    Friend WithEvents txtFilenamePaketdaten As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ButtonImportPaketnummern As Button
    Friend WithEvents DataGridViewExport As DataGridView
    Friend WithEvents TabControlKonten As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents DsGLS As dsGLS
    Friend WithEvents GLSExportBindingSource As BindingSource
    Friend WithEvents GLSExportTableAdapter As dsGLSTableAdapters.GLSExportTableAdapter
    Friend WithEvents IDNummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Kundennummer As DataGridViewTextBoxColumn
    Friend WithEvents AnredeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Name1DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Name2DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Name3DataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StraßeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LänderkennzeichenDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PostleitzahlDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OrtDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TelefonnummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Email As DataGridViewTextBoxColumn
    Friend WithEvents BetragDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ProduktartDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MandantNrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ButtonVorschau As Button
End Class
