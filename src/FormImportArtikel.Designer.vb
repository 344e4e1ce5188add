<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImportArtikel
    Inherits IntraSell_Net_Base.AbstractForm

    'Diese Form überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormImportArtikel))
        Me.TextBoxDaten = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ButtonDatenImportieren = New System.Windows.Forms.Button()
        Me.ButtonDatenLesen = New System.Windows.Forms.Button()
        Me.ButtonExport = New System.Windows.Forms.Button()
        Me.cbProduktAktiv = New System.Windows.Forms.CheckBox()
        Me.cbProduktAktivOnline = New System.Windows.Forms.CheckBox()
        Me.CheckBoxIgnoreDoubleBC = New System.Windows.Forms.CheckBox()
        Me.CheckBoxArtikelUpdates = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.CheckBoxTabs = New System.Windows.Forms.CheckBox()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArtikelImport = New IntraSell_Net_ImpEx.dsArtikelImport()
        Me.ExterneNummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BarcodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BezeichnungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preis_Zustellung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisBruttoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWSTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeschreibungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Modifikationen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TableLayoutPanel2.SuspendLayout()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArtikelImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSchliessen
        '
        Me.ButtonSchliessen.Location = New System.Drawing.Point(935, 659)
        Me.ButtonSchliessen.Margin = New System.Windows.Forms.Padding(7, 7, 7, 7)
        '
        'TextBoxDaten
        '
        Me.TextBoxDaten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBoxDaten.Location = New System.Drawing.Point(3, 76)
        Me.TextBoxDaten.MaxLength = 1000000
        Me.TextBoxDaten.Multiline = True
        Me.TextBoxDaten.Name = "TextBoxDaten"
        Me.TextBoxDaten.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxDaten.Size = New System.Drawing.Size(1002, 269)
        Me.TextBoxDaten.TabIndex = 0
        Me.TextBoxDaten.Text = resources.GetString("TextBoxDaten.Text")
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ExterneNummerDataGridViewTextBoxColumn, Me.BarcodeDataGridViewTextBoxColumn, Me.BezeichnungDataGridViewTextBoxColumn, Me.Preis_Zustellung, Me.PreisBruttoDataGridViewTextBoxColumn, Me.MWSTDataGridViewTextBoxColumn, Me.KategorieDataGridViewTextBoxColumn, Me.BeschreibungDataGridViewTextBoxColumn, Me.Modifikationen})
        Me.DataGridView1.DataSource = Me.ArtikelBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(3, 351)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1002, 270)
        Me.DataGridView1.TabIndex = 1
        '
        'ButtonDatenImportieren
        '
        Me.ButtonDatenImportieren.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDatenImportieren.Location = New System.Drawing.Point(753, 3)
        Me.ButtonDatenImportieren.Name = "ButtonDatenImportieren"
        Me.TableLayoutPanel1.SetRowSpan(Me.ButtonDatenImportieren, 2)
        Me.ButtonDatenImportieren.Size = New System.Drawing.Size(119, 61)
        Me.ButtonDatenImportieren.TabIndex = 2
        Me.ButtonDatenImportieren.Text = "Daten Importieren"
        Me.ButtonDatenImportieren.UseVisualStyleBackColor = True
        '
        'ButtonDatenLesen
        '
        Me.ButtonDatenLesen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonDatenLesen.Location = New System.Drawing.Point(3, 3)
        Me.ButtonDatenLesen.Name = "ButtonDatenLesen"
        Me.TableLayoutPanel1.SetRowSpan(Me.ButtonDatenLesen, 2)
        Me.ButtonDatenLesen.Size = New System.Drawing.Size(119, 61)
        Me.ButtonDatenLesen.TabIndex = 3
        Me.ButtonDatenLesen.Text = "Daten Lesen"
        Me.ButtonDatenLesen.UseVisualStyleBackColor = True
        '
        'ButtonExport
        '
        Me.ButtonExport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonExport.Location = New System.Drawing.Point(878, 3)
        Me.ButtonExport.Name = "ButtonExport"
        Me.TableLayoutPanel1.SetRowSpan(Me.ButtonExport, 2)
        Me.ButtonExport.Size = New System.Drawing.Size(121, 61)
        Me.ButtonExport.TabIndex = 4
        Me.ButtonExport.Text = "Daten Exportieren"
        Me.ButtonExport.UseVisualStyleBackColor = True
        '
        'cbProduktAktiv
        '
        Me.cbProduktAktiv.AutoSize = True
        Me.cbProduktAktiv.Checked = True
        Me.cbProduktAktiv.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbProduktAktiv.Location = New System.Drawing.Point(253, 3)
        Me.cbProduktAktiv.Name = "cbProduktAktiv"
        Me.cbProduktAktiv.Size = New System.Drawing.Size(90, 17)
        Me.cbProduktAktiv.TabIndex = 5
        Me.cbProduktAktiv.Text = "Produkt Aktiv"
        Me.cbProduktAktiv.UseVisualStyleBackColor = True
        '
        'cbProduktAktivOnline
        '
        Me.cbProduktAktivOnline.AutoSize = True
        Me.cbProduktAktivOnline.Checked = True
        Me.cbProduktAktivOnline.CheckState = System.Windows.Forms.CheckState.Checked
        Me.cbProduktAktivOnline.Location = New System.Drawing.Point(253, 36)
        Me.cbProduktAktivOnline.Name = "cbProduktAktivOnline"
        Me.cbProduktAktivOnline.Size = New System.Drawing.Size(56, 17)
        Me.cbProduktAktivOnline.TabIndex = 6
        Me.cbProduktAktivOnline.Text = "Online"
        Me.cbProduktAktivOnline.UseVisualStyleBackColor = True
        '
        'CheckBoxIgnoreDoubleBC
        '
        Me.CheckBoxIgnoreDoubleBC.AutoSize = True
        Me.CheckBoxIgnoreDoubleBC.Checked = True
        Me.CheckBoxIgnoreDoubleBC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIgnoreDoubleBC.Location = New System.Drawing.Point(128, 3)
        Me.CheckBoxIgnoreDoubleBC.Name = "CheckBoxIgnoreDoubleBC"
        Me.CheckBoxIgnoreDoubleBC.Size = New System.Drawing.Size(119, 17)
        Me.CheckBoxIgnoreDoubleBC.TabIndex = 7
        Me.CheckBoxIgnoreDoubleBC.Text = "Doppelte Barcode ignorieren"
        Me.CheckBoxIgnoreDoubleBC.UseVisualStyleBackColor = True
        '
        'CheckBoxArtikelUpdates
        '
        Me.CheckBoxArtikelUpdates.AutoSize = True
        Me.CheckBoxArtikelUpdates.Checked = True
        Me.CheckBoxArtikelUpdates.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxArtikelUpdates.Location = New System.Drawing.Point(128, 36)
        Me.CheckBoxArtikelUpdates.Name = "CheckBoxArtikelUpdates"
        Me.CheckBoxArtikelUpdates.Size = New System.Drawing.Size(117, 17)
        Me.CheckBoxArtikelUpdates.TabIndex = 96
        Me.CheckBoxArtikelUpdates.Text = "Artikel aktualisieren"
        Me.CheckBoxArtikelUpdates.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.ColumnCount = 8
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 12.5!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDatenLesen, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonExport, 7, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxArtikelUpdates, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.cbProduktAktivOnline, 2, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxIgnoreDoubleBC, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.cbProduktAktiv, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonDatenImportieren, 6, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.CheckBoxTabs, 3, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(3, 3)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 2
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1002, 67)
        Me.TableLayoutPanel1.TabIndex = 98
        '
        'CheckBoxTabs
        '
        Me.CheckBoxTabs.AutoSize = True
        Me.CheckBoxTabs.Location = New System.Drawing.Point(378, 3)
        Me.CheckBoxTabs.Name = "CheckBoxTabs"
        Me.CheckBoxTabs.Size = New System.Drawing.Size(112, 17)
        Me.CheckBoxTabs.TabIndex = 97
        Me.CheckBoxTabs.Text = "TAB als Separator"
        Me.CheckBoxTabs.UseVisualStyleBackColor = True
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 1
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.TableLayoutPanel1, 0, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.DataGridView1, 0, 2)
        Me.TableLayoutPanel2.Controls.Add(Me.TextBoxDaten, 0, 1)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(0, 39)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 3
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle())
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(1008, 624)
        Me.TableLayoutPanel2.TabIndex = 99
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "Artikel"
        Me.ArtikelBindingSource.DataSource = Me.DsArtikelImport
        '
        'DsArtikelImport
        '
        Me.DsArtikelImport.DataSetName = "dsArtikelImport"
        Me.DsArtikelImport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ExterneNummerDataGridViewTextBoxColumn
        '
        Me.ExterneNummerDataGridViewTextBoxColumn.DataPropertyName = "ExterneNummer"
        Me.ExterneNummerDataGridViewTextBoxColumn.HeaderText = "ExterneNummer"
        Me.ExterneNummerDataGridViewTextBoxColumn.Name = "ExterneNummerDataGridViewTextBoxColumn"
        '
        'BarcodeDataGridViewTextBoxColumn
        '
        Me.BarcodeDataGridViewTextBoxColumn.DataPropertyName = "Barcode"
        Me.BarcodeDataGridViewTextBoxColumn.HeaderText = "Barcode"
        Me.BarcodeDataGridViewTextBoxColumn.Name = "BarcodeDataGridViewTextBoxColumn"
        '
        'BezeichnungDataGridViewTextBoxColumn
        '
        Me.BezeichnungDataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.HeaderText = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.Name = "BezeichnungDataGridViewTextBoxColumn"
        '
        'Preis_Zustellung
        '
        Me.Preis_Zustellung.DataPropertyName = "Preis_Zustellung"
        Me.Preis_Zustellung.HeaderText = "Preis_Zustellung"
        Me.Preis_Zustellung.Name = "Preis_Zustellung"
        '
        'PreisBruttoDataGridViewTextBoxColumn
        '
        Me.PreisBruttoDataGridViewTextBoxColumn.DataPropertyName = "Preis_Brutto"
        Me.PreisBruttoDataGridViewTextBoxColumn.HeaderText = "Preis_Brutto"
        Me.PreisBruttoDataGridViewTextBoxColumn.Name = "PreisBruttoDataGridViewTextBoxColumn"
        '
        'MWSTDataGridViewTextBoxColumn
        '
        Me.MWSTDataGridViewTextBoxColumn.DataPropertyName = "MWST"
        Me.MWSTDataGridViewTextBoxColumn.HeaderText = "MWST"
        Me.MWSTDataGridViewTextBoxColumn.Name = "MWSTDataGridViewTextBoxColumn"
        '
        'KategorieDataGridViewTextBoxColumn
        '
        Me.KategorieDataGridViewTextBoxColumn.DataPropertyName = "Kategorie"
        Me.KategorieDataGridViewTextBoxColumn.HeaderText = "Kategorie"
        Me.KategorieDataGridViewTextBoxColumn.Name = "KategorieDataGridViewTextBoxColumn"
        '
        'BeschreibungDataGridViewTextBoxColumn
        '
        Me.BeschreibungDataGridViewTextBoxColumn.DataPropertyName = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.HeaderText = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.Name = "BeschreibungDataGridViewTextBoxColumn"
        '
        'Modifikationen
        '
        Me.Modifikationen.DataPropertyName = "Modifikationen"
        Me.Modifikationen.HeaderText = "Modifikationen"
        Me.Modifikationen.Name = "Modifikationen"
        '
        'FormImportArtikel
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 663)
        Me.Controls.Add(Me.TableLayoutPanel2)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(7, 7, 7, 7)
        Me.Name = "FormImportArtikel"
        Me.Text = "Import Artikel, Vers. 07.05.2020"
        Me.Controls.SetChildIndex(Me.ButtonSchliessen, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel2, 0)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArtikelImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents TextBoxDaten As TextBox
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ButtonDatenImportieren As Button
    Friend WithEvents ButtonDatenLesen As Button
    Friend WithEvents ArtikelBindingSource As BindingSource
    Friend WithEvents DsArtikelImport As dsArtikelImport
    Friend WithEvents ButtonExport As Button
    Friend WithEvents cbProduktAktiv As CheckBox
    Friend WithEvents cbProduktAktivOnline As CheckBox
    Friend WithEvents CheckBoxIgnoreDoubleBC As CheckBox
    Friend WithEvents PreisNettoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents CheckBoxArtikelUpdates As CheckBox
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents CheckBoxTabs As CheckBox
    Friend WithEvents ExterneNummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BarcodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BezeichnungDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Preis_Zustellung As DataGridViewTextBoxColumn
    Friend WithEvents PreisBruttoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MWSTDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KategorieDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BeschreibungDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Modifikationen As DataGridViewTextBoxColumn
End Class
