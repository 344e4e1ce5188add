<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormImportKunden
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormImportKunden))
        Me.TextBoxDaten = New System.Windows.Forms.TextBox()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ExternalID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NachnameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.VornameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnredeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TitelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FirmaDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AnschriftDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LandDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelefonDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MobilDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundengruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreislisteDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsArtikelImport = New IntraSell_Net_ImpEx.dsArtikelImport()
        Me.ButtonDatenImportieren = New System.Windows.Forms.Button()
        Me.ButtonDatenLesen = New System.Windows.Forms.Button()
        Me.ButtonExport = New System.Windows.Forms.Button()
        Me.CheckBoxIgnoreDoubleBC = New System.Windows.Forms.CheckBox()
        Me.KundenTableAdapter = New IntraSell_Net_ImpEx.dsArtikelImportTableAdapters.KundenTableAdapter()
        Me.ButtonGooglecontacts = New System.Windows.Forms.Button()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsArtikelImport, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'TextBoxDaten
        '
        Me.TextBoxDaten.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TextBoxDaten.Location = New System.Drawing.Point(12, 107)
        Me.TextBoxDaten.MaxLength = 1000000
        Me.TextBoxDaten.Multiline = True
        Me.TextBoxDaten.Name = "TextBoxDaten"
        Me.TextBoxDaten.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBoxDaten.Size = New System.Drawing.Size(983, 86)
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
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ExternalID, Me.NachnameDataGridViewTextBoxColumn, Me.VornameDataGridViewTextBoxColumn, Me.AnredeDataGridViewTextBoxColumn, Me.TitelDataGridViewTextBoxColumn, Me.FirmaDataGridViewTextBoxColumn, Me.AnschriftDataGridViewTextBoxColumn, Me.PLZDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.LandDataGridViewTextBoxColumn, Me.TelefonDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.MobilDataGridViewTextBoxColumn, Me.UID, Me.KundengruppeDataGridViewTextBoxColumn, Me.PreislisteDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ArtikelBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(13, 199)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(983, 550)
        Me.DataGridView1.TabIndex = 1
        '
        'ExternalID
        '
        Me.ExternalID.DataPropertyName = "ExternalID"
        Me.ExternalID.HeaderText = "ExternalID"
        Me.ExternalID.Name = "ExternalID"
        '
        'NachnameDataGridViewTextBoxColumn
        '
        Me.NachnameDataGridViewTextBoxColumn.DataPropertyName = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.HeaderText = "Nachname"
        Me.NachnameDataGridViewTextBoxColumn.Name = "NachnameDataGridViewTextBoxColumn"
        '
        'VornameDataGridViewTextBoxColumn
        '
        Me.VornameDataGridViewTextBoxColumn.DataPropertyName = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.HeaderText = "Vorname"
        Me.VornameDataGridViewTextBoxColumn.Name = "VornameDataGridViewTextBoxColumn"
        '
        'AnredeDataGridViewTextBoxColumn
        '
        Me.AnredeDataGridViewTextBoxColumn.DataPropertyName = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.HeaderText = "Anrede"
        Me.AnredeDataGridViewTextBoxColumn.Name = "AnredeDataGridViewTextBoxColumn"
        '
        'TitelDataGridViewTextBoxColumn
        '
        Me.TitelDataGridViewTextBoxColumn.DataPropertyName = "Titel"
        Me.TitelDataGridViewTextBoxColumn.HeaderText = "Titel"
        Me.TitelDataGridViewTextBoxColumn.Name = "TitelDataGridViewTextBoxColumn"
        '
        'FirmaDataGridViewTextBoxColumn
        '
        Me.FirmaDataGridViewTextBoxColumn.DataPropertyName = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.HeaderText = "Firma"
        Me.FirmaDataGridViewTextBoxColumn.Name = "FirmaDataGridViewTextBoxColumn"
        '
        'AnschriftDataGridViewTextBoxColumn
        '
        Me.AnschriftDataGridViewTextBoxColumn.DataPropertyName = "Anschrift"
        Me.AnschriftDataGridViewTextBoxColumn.HeaderText = "Anschrift"
        Me.AnschriftDataGridViewTextBoxColumn.Name = "AnschriftDataGridViewTextBoxColumn"
        '
        'PLZDataGridViewTextBoxColumn
        '
        Me.PLZDataGridViewTextBoxColumn.DataPropertyName = "PLZ"
        Me.PLZDataGridViewTextBoxColumn.HeaderText = "PLZ"
        Me.PLZDataGridViewTextBoxColumn.Name = "PLZDataGridViewTextBoxColumn"
        '
        'OrtDataGridViewTextBoxColumn
        '
        Me.OrtDataGridViewTextBoxColumn.DataPropertyName = "Ort"
        Me.OrtDataGridViewTextBoxColumn.HeaderText = "Ort"
        Me.OrtDataGridViewTextBoxColumn.Name = "OrtDataGridViewTextBoxColumn"
        '
        'LandDataGridViewTextBoxColumn
        '
        Me.LandDataGridViewTextBoxColumn.DataPropertyName = "Land"
        Me.LandDataGridViewTextBoxColumn.HeaderText = "Land"
        Me.LandDataGridViewTextBoxColumn.Name = "LandDataGridViewTextBoxColumn"
        '
        'TelefonDataGridViewTextBoxColumn
        '
        Me.TelefonDataGridViewTextBoxColumn.DataPropertyName = "Telefon"
        Me.TelefonDataGridViewTextBoxColumn.HeaderText = "Telefon"
        Me.TelefonDataGridViewTextBoxColumn.Name = "TelefonDataGridViewTextBoxColumn"
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "email"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        '
        'MobilDataGridViewTextBoxColumn
        '
        Me.MobilDataGridViewTextBoxColumn.DataPropertyName = "Mobil"
        Me.MobilDataGridViewTextBoxColumn.HeaderText = "Mobil"
        Me.MobilDataGridViewTextBoxColumn.Name = "MobilDataGridViewTextBoxColumn"
        '
        'UID
        '
        Me.UID.DataPropertyName = "UID"
        Me.UID.HeaderText = "UID"
        Me.UID.Name = "UID"
        '
        'KundengruppeDataGridViewTextBoxColumn
        '
        Me.KundengruppeDataGridViewTextBoxColumn.DataPropertyName = "Kundengruppe"
        Me.KundengruppeDataGridViewTextBoxColumn.HeaderText = "Kundengruppe"
        Me.KundengruppeDataGridViewTextBoxColumn.Name = "KundengruppeDataGridViewTextBoxColumn"
        '
        'PreislisteDataGridViewTextBoxColumn
        '
        Me.PreislisteDataGridViewTextBoxColumn.DataPropertyName = "Preisliste"
        Me.PreislisteDataGridViewTextBoxColumn.HeaderText = "Preisliste"
        Me.PreislisteDataGridViewTextBoxColumn.Name = "PreislisteDataGridViewTextBoxColumn"
        '
        'ArtikelBindingSource
        '
        Me.ArtikelBindingSource.DataMember = "Kunden"
        Me.ArtikelBindingSource.DataSource = Me.DsArtikelImport
        '
        'DsArtikelImport
        '
        Me.DsArtikelImport.DataSetName = "dsArtikelImport"
        Me.DsArtikelImport.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'ButtonDatenImportieren
        '
        Me.ButtonDatenImportieren.Location = New System.Drawing.Point(328, 42)
        Me.ButtonDatenImportieren.Name = "ButtonDatenImportieren"
        Me.ButtonDatenImportieren.Size = New System.Drawing.Size(126, 51)
        Me.ButtonDatenImportieren.TabIndex = 2
        Me.ButtonDatenImportieren.Text = "Daten Importieren"
        Me.ButtonDatenImportieren.UseVisualStyleBackColor = True
        '
        'ButtonDatenLesen
        '
        Me.ButtonDatenLesen.Location = New System.Drawing.Point(13, 42)
        Me.ButtonDatenLesen.Name = "ButtonDatenLesen"
        Me.ButtonDatenLesen.Size = New System.Drawing.Size(126, 51)
        Me.ButtonDatenLesen.TabIndex = 3
        Me.ButtonDatenLesen.Text = "Daten Lesen"
        Me.ButtonDatenLesen.UseVisualStyleBackColor = True
        '
        'ButtonExport
        '
        Me.ButtonExport.Location = New System.Drawing.Point(730, 42)
        Me.ButtonExport.Name = "ButtonExport"
        Me.ButtonExport.Size = New System.Drawing.Size(126, 51)
        Me.ButtonExport.TabIndex = 4
        Me.ButtonExport.Text = "Daten Exportieren"
        Me.ButtonExport.UseVisualStyleBackColor = True
        '
        'CheckBoxIgnoreDoubleBC
        '
        Me.CheckBoxIgnoreDoubleBC.AutoSize = True
        Me.CheckBoxIgnoreDoubleBC.Checked = True
        Me.CheckBoxIgnoreDoubleBC.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBoxIgnoreDoubleBC.Location = New System.Drawing.Point(145, 55)
        Me.CheckBoxIgnoreDoubleBC.Name = "CheckBoxIgnoreDoubleBC"
        Me.CheckBoxIgnoreDoubleBC.Size = New System.Drawing.Size(158, 17)
        Me.CheckBoxIgnoreDoubleBC.TabIndex = 7
        Me.CheckBoxIgnoreDoubleBC.Text = "Doppelte Kunden ignorieren"
        Me.CheckBoxIgnoreDoubleBC.UseVisualStyleBackColor = True
        '
        'KundenTableAdapter
        '
        Me.KundenTableAdapter.ClearBeforeFill = True
        '
        'ButtonGooglecontacts
        '
        Me.ButtonGooglecontacts.Location = New System.Drawing.Point(859, 42)
        Me.ButtonGooglecontacts.Name = "ButtonGooglecontacts"
        Me.ButtonGooglecontacts.Size = New System.Drawing.Size(126, 51)
        Me.ButtonGooglecontacts.TabIndex = 97
        Me.ButtonGooglecontacts.Text = "für Google Contacts exportieren"
        Me.ButtonGooglecontacts.UseVisualStyleBackColor = True
        '
        'FormImportKunden
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.Controls.Add(Me.ButtonGooglecontacts)
        Me.Controls.Add(Me.CheckBoxIgnoreDoubleBC)
        Me.Controls.Add(Me.ButtonExport)
        Me.Controls.Add(Me.ButtonDatenLesen)
        Me.Controls.Add(Me.ButtonDatenImportieren)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.TextBoxDaten)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormImportKunden"
        Me.Text = "Import Kunden, Vers. 07.05.2020"
        Me.Controls.SetChildIndex(Me.TextBoxDaten, 0)
        Me.Controls.SetChildIndex(Me.DataGridView1, 0)
        Me.Controls.SetChildIndex(Me.ButtonDatenImportieren, 0)
        Me.Controls.SetChildIndex(Me.ButtonDatenLesen, 0)
        Me.Controls.SetChildIndex(Me.ButtonExport, 0)
        Me.Controls.SetChildIndex(Me.CheckBoxIgnoreDoubleBC, 0)
        Me.Controls.SetChildIndex(Me.ButtonGooglecontacts, 0)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsArtikelImport, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBoxDaten As System.Windows.Forms.TextBox
    Friend WithEvents DataGridView1 As System.Windows.Forms.DataGridView
    Friend WithEvents ButtonDatenImportieren As System.Windows.Forms.Button
    Friend WithEvents ButtonDatenLesen As System.Windows.Forms.Button
    Friend WithEvents ArtikelBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents DsArtikelImport As IntraSell_Net_ImpEx.dsArtikelImport
    Friend WithEvents ButtonExport As System.Windows.Forms.Button
    Friend WithEvents CheckBoxIgnoreDoubleBC As System.Windows.Forms.CheckBox
    Friend WithEvents KundenTableAdapter As IntraSell_Net_ImpEx.dsArtikelImportTableAdapters.KundenTableAdapter
    Friend WithEvents UIDNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ButtonGooglecontacts As System.Windows.Forms.Button
    Friend WithEvents ExternalID As DataGridViewTextBoxColumn
    Friend WithEvents NachnameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents VornameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AnredeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TitelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FirmaDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AnschriftDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PLZDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OrtDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LandDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TelefonDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MobilDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UID As DataGridViewTextBoxColumn
    Friend WithEvents KundengruppeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PreislisteDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
