<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormBMD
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
        Me.components = New System.ComponentModel.Container()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormBMD))
        Me.ButtonExportStammdaten = New System.Windows.Forms.Button()
        Me.txtFilenameBuchungen = New System.Windows.Forms.TextBox()
        Me.DsBMD1 = New IntraSell_Net_ImpEx.DsBMD()
        Me.txtFilenameStammdaten = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonExportBuchungen = New System.Windows.Forms.Button()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.DatumVon = New System.Windows.Forms.TextBox()
        Me.ImpexbmdvarsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DatumBis = New System.Windows.Forms.TextBox()
        Me.ComboBoxMandant = New System.Windows.Forms.ComboBox()
        Me.TabControlKonten = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.DataGridViewExport = New System.Windows.Forms.DataGridView()
        Me.KontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MATCHCODEDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundennameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StrasseDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Land = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PLZDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OrtDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FaxDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EmailDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UidnrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontenartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StammdatenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabBuchungen = New System.Windows.Forms.TabPage()
        Me.DataGridViewBuchungen = New System.Windows.Forms.DataGridView()
        Me.Satzart = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.buchdatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.gkonto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.belegdatum = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BelegnrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.buchcode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me._text = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.betrag = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.prozent = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.OpbetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.steuer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn6 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.filiale = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BuchungenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.tabZahlungen = New System.Windows.Forms.TabPage()
        Me.DataGridViewZahlungen = New System.Windows.Forms.DataGridView()
        Me.DataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn5 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.buchsymbol_zahlungen = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TabPageKonten = New System.Windows.Forms.TabPage()
        Me.ButtonKontenSpeichern = New System.Windows.Forms.Button()
        Me.DataGridViewKondetzuordnung = New System.Windows.Forms.DataGridView()
        Me.ID = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kundengruppe = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Konto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Steuercode = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.IDDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundengruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoDataGridViewTextBoxColumn2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SteuercodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImpexbmdkundengruppenkontenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPage2 = New System.Windows.Forms.TabPage()
        Me.ButtonKontenLandSpeichern = New System.Windows.Forms.Button()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.KontoDataGridViewTextBoxColumn3 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BezeichnungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LandIso2 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DataGridViewTextBoxColumn7 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.UstSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.FilialeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.LandNameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImpexbmdlandkontenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtFilenameZahlungen = New System.Windows.Forms.TextBox()
        Me.PictureBox2 = New System.Windows.Forms.PictureBox()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.Impexbmd_varsTableAdapter = New IntraSell_Net_ImpEx.DsBMDTableAdapters.impexbmd_varsTableAdapter()
        Me.StammdatenTableAdapter = New IntraSell_Net_ImpEx.DsBMDTableAdapters.StammdatenTableAdapter()
        Me.BuchungenTableAdapter = New IntraSell_Net_ImpEx.DsBMDTableAdapters.BuchungenTableAdapter()
        Me.Impexbmd_kundengruppenkontenTableAdapter = New IntraSell_Net_ImpEx.DsBMDTableAdapters.impexbmd_kundengruppenkontenTableAdapter()
        Me.Impexbmd_landkontenTableAdapter = New IntraSell_Net_ImpEx.DsBMDTableAdapters.impexbmd_landkontenTableAdapter()
        CType(Me.DsBMD1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        CType(Me.ImpexbmdvarsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabControlKonten.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridViewExport, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.StammdatenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabBuchungen.SuspendLayout()
        CType(Me.DataGridViewBuchungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.tabZahlungen.SuspendLayout()
        CType(Me.DataGridViewZahlungen, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageKonten.SuspendLayout()
        CType(Me.DataGridViewKondetzuordnung, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpexbmdkundengruppenkontenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPage2.SuspendLayout()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ImpexbmdlandkontenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonExportStammdaten
        '
        Me.ButtonExportStammdaten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonExportStammdaten.Location = New System.Drawing.Point(944, 3)
        Me.ButtonExportStammdaten.Name = "ButtonExportStammdaten"
        Me.ButtonExportStammdaten.Size = New System.Drawing.Size(317, 34)
        Me.ButtonExportStammdaten.TabIndex = 0
        Me.ButtonExportStammdaten.Text = "Export &Stammdaten"
        Me.ButtonExportStammdaten.UseVisualStyleBackColor = True
        '
        'txtFilenameBuchungen
        '
        Me.txtFilenameBuchungen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsBMD1, "impexbmd_vars.Buchungenfile", True))
        Me.txtFilenameBuchungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFilenameBuchungen.Location = New System.Drawing.Point(242, 103)
        Me.txtFilenameBuchungen.Name = "txtFilenameBuchungen"
        Me.txtFilenameBuchungen.Size = New System.Drawing.Size(696, 20)
        Me.txtFilenameBuchungen.TabIndex = 1
        '
        'DsBMD1
        '
        Me.DsBMD1.DataSetName = "DsBMD"
        Me.DsBMD1.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'txtFilenameStammdaten
        '
        Me.txtFilenameStammdaten.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.DsBMD1, "impexbmd_vars.Stammdatenfile", True))
        Me.txtFilenameStammdaten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFilenameStammdaten.Location = New System.Drawing.Point(242, 3)
        Me.txtFilenameStammdaten.Name = "txtFilenameStammdaten"
        Me.txtFilenameStammdaten.Size = New System.Drawing.Size(696, 20)
        Me.txtFilenameStammdaten.TabIndex = 2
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
        Me.Label2.Location = New System.Drawing.Point(3, 100)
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
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Absolute, 322.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonExportBuchungen, 2, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonExportStammdaten, 2, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFilenameBuchungen, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFilenameStammdaten, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.DatumVon, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.DatumBis, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.ComboBoxMandant, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControlKonten, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFilenameZahlungen, 1, 5)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 66)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 7
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 20.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1264, 695)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'ButtonExportBuchungen
        '
        Me.ButtonExportBuchungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonExportBuchungen.Location = New System.Drawing.Point(944, 103)
        Me.ButtonExportBuchungen.Name = "ButtonExportBuchungen"
        Me.ButtonExportBuchungen.Size = New System.Drawing.Size(317, 34)
        Me.ButtonExportBuchungen.TabIndex = 5
        Me.ButtonExportBuchungen.Text = "Export &Buchungen"
        Me.ButtonExportBuchungen.UseVisualStyleBackColor = True
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 40)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(52, 13)
        Me.Label3.TabIndex = 7
        Me.Label3.Text = "Mandant:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 60)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(62, 13)
        Me.Label4.TabIndex = 8
        Me.Label4.Text = "Datum von:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 80)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(57, 13)
        Me.Label5.TabIndex = 9
        Me.Label5.Text = "Datum bis:"
        '
        'DatumVon
        '
        Me.DatumVon.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpexbmdvarsBindingSource, "BuchDatumVon", True))
        Me.DatumVon.Location = New System.Drawing.Point(242, 63)
        Me.DatumVon.Name = "DatumVon"
        Me.DatumVon.Size = New System.Drawing.Size(100, 20)
        Me.DatumVon.TabIndex = 10
        '
        'ImpexbmdvarsBindingSource
        '
        Me.ImpexbmdvarsBindingSource.DataMember = "impexbmd_vars"
        Me.ImpexbmdvarsBindingSource.DataSource = Me.DsBMD1
        '
        'DatumBis
        '
        Me.DatumBis.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.ImpexbmdvarsBindingSource, "BuchDatumBis", True))
        Me.DatumBis.Location = New System.Drawing.Point(242, 83)
        Me.DatumBis.Name = "DatumBis"
        Me.DatumBis.Size = New System.Drawing.Size(100, 20)
        Me.DatumBis.TabIndex = 11
        '
        'ComboBoxMandant
        '
        Me.ComboBoxMandant.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.ImpexbmdvarsBindingSource, "Mandant", True))
        Me.ComboBoxMandant.FormattingEnabled = True
        Me.ComboBoxMandant.Location = New System.Drawing.Point(242, 43)
        Me.ComboBoxMandant.Name = "ComboBoxMandant"
        Me.ComboBoxMandant.Size = New System.Drawing.Size(100, 21)
        Me.ComboBoxMandant.TabIndex = 12
        '
        'TabControlKonten
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TabControlKonten, 3)
        Me.TabControlKonten.Controls.Add(Me.TabPage1)
        Me.TabControlKonten.Controls.Add(Me.tabBuchungen)
        Me.TabControlKonten.Controls.Add(Me.tabZahlungen)
        Me.TabControlKonten.Controls.Add(Me.TabPageKonten)
        Me.TabControlKonten.Controls.Add(Me.TabPage2)
        Me.TabControlKonten.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlKonten.Location = New System.Drawing.Point(3, 163)
        Me.TabControlKonten.Name = "TabControlKonten"
        Me.TabControlKonten.SelectedIndex = 0
        Me.TabControlKonten.Size = New System.Drawing.Size(1258, 529)
        Me.TabControlKonten.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.DataGridViewExport)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1250, 503)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Stammdaten"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'DataGridViewExport
        '
        Me.DataGridViewExport.AllowUserToAddRows = False
        Me.DataGridViewExport.AutoGenerateColumns = False
        Me.DataGridViewExport.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewExport.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KontoDataGridViewTextBoxColumn, Me.MATCHCODEDataGridViewTextBoxColumn, Me.KundennameDataGridViewTextBoxColumn, Me.StrasseDataGridViewTextBoxColumn, Me.Land, Me.PLZDataGridViewTextBoxColumn, Me.OrtDataGridViewTextBoxColumn, Me.TelDataGridViewTextBoxColumn, Me.FaxDataGridViewTextBoxColumn, Me.EmailDataGridViewTextBoxColumn, Me.UidnrDataGridViewTextBoxColumn, Me.KontenartDataGridViewTextBoxColumn})
        Me.DataGridViewExport.DataSource = Me.StammdatenBindingSource
        Me.DataGridViewExport.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewExport.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewExport.Name = "DataGridViewExport"
        Me.DataGridViewExport.Size = New System.Drawing.Size(1244, 497)
        Me.DataGridViewExport.TabIndex = 6
        '
        'KontoDataGridViewTextBoxColumn
        '
        Me.KontoDataGridViewTextBoxColumn.DataPropertyName = "Konto"
        Me.KontoDataGridViewTextBoxColumn.HeaderText = "Konto"
        Me.KontoDataGridViewTextBoxColumn.Name = "KontoDataGridViewTextBoxColumn"
        '
        'MATCHCODEDataGridViewTextBoxColumn
        '
        Me.MATCHCODEDataGridViewTextBoxColumn.DataPropertyName = "MATCHCODE"
        Me.MATCHCODEDataGridViewTextBoxColumn.HeaderText = "MATCHCODE"
        Me.MATCHCODEDataGridViewTextBoxColumn.Name = "MATCHCODEDataGridViewTextBoxColumn"
        '
        'KundennameDataGridViewTextBoxColumn
        '
        Me.KundennameDataGridViewTextBoxColumn.DataPropertyName = "Kundenname"
        Me.KundennameDataGridViewTextBoxColumn.HeaderText = "Kundenname"
        Me.KundennameDataGridViewTextBoxColumn.Name = "KundennameDataGridViewTextBoxColumn"
        '
        'StrasseDataGridViewTextBoxColumn
        '
        Me.StrasseDataGridViewTextBoxColumn.DataPropertyName = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.HeaderText = "Strasse"
        Me.StrasseDataGridViewTextBoxColumn.Name = "StrasseDataGridViewTextBoxColumn"
        '
        'Land
        '
        Me.Land.DataPropertyName = "Land"
        Me.Land.HeaderText = "Land"
        Me.Land.Name = "Land"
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
        'TelDataGridViewTextBoxColumn
        '
        Me.TelDataGridViewTextBoxColumn.DataPropertyName = "Tel"
        Me.TelDataGridViewTextBoxColumn.HeaderText = "Tel"
        Me.TelDataGridViewTextBoxColumn.Name = "TelDataGridViewTextBoxColumn"
        '
        'FaxDataGridViewTextBoxColumn
        '
        Me.FaxDataGridViewTextBoxColumn.DataPropertyName = "Fax"
        Me.FaxDataGridViewTextBoxColumn.HeaderText = "Fax"
        Me.FaxDataGridViewTextBoxColumn.Name = "FaxDataGridViewTextBoxColumn"
        '
        'EmailDataGridViewTextBoxColumn
        '
        Me.EmailDataGridViewTextBoxColumn.DataPropertyName = "Email"
        Me.EmailDataGridViewTextBoxColumn.HeaderText = "Email"
        Me.EmailDataGridViewTextBoxColumn.Name = "EmailDataGridViewTextBoxColumn"
        '
        'UidnrDataGridViewTextBoxColumn
        '
        Me.UidnrDataGridViewTextBoxColumn.DataPropertyName = "uidnr"
        Me.UidnrDataGridViewTextBoxColumn.HeaderText = "uidnr"
        Me.UidnrDataGridViewTextBoxColumn.Name = "UidnrDataGridViewTextBoxColumn"
        '
        'KontenartDataGridViewTextBoxColumn
        '
        Me.KontenartDataGridViewTextBoxColumn.DataPropertyName = "Kontenart"
        Me.KontenartDataGridViewTextBoxColumn.HeaderText = "Kontenart"
        Me.KontenartDataGridViewTextBoxColumn.Name = "KontenartDataGridViewTextBoxColumn"
        '
        'StammdatenBindingSource
        '
        Me.StammdatenBindingSource.DataMember = "Stammdaten"
        Me.StammdatenBindingSource.DataSource = Me.DsBMD1
        '
        'tabBuchungen
        '
        Me.tabBuchungen.Controls.Add(Me.DataGridViewBuchungen)
        Me.tabBuchungen.Location = New System.Drawing.Point(4, 22)
        Me.tabBuchungen.Name = "tabBuchungen"
        Me.tabBuchungen.Padding = New System.Windows.Forms.Padding(3)
        Me.tabBuchungen.Size = New System.Drawing.Size(1250, 503)
        Me.tabBuchungen.TabIndex = 1
        Me.tabBuchungen.Text = "Buchungen"
        Me.tabBuchungen.UseVisualStyleBackColor = True
        '
        'DataGridViewBuchungen
        '
        Me.DataGridViewBuchungen.AllowUserToAddRows = False
        Me.DataGridViewBuchungen.AutoGenerateColumns = False
        Me.DataGridViewBuchungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBuchungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Satzart, Me.KontoDataGridViewTextBoxColumn1, Me.buchdatum, Me.gkonto, Me.belegdatum, Me.BelegnrDataGridViewTextBoxColumn, Me.buchcode, Me.DataGridViewTextBoxColumn3, Me._text, Me.betrag, Me.prozent, Me.OpbetragDataGridViewTextBoxColumn, Me.steuer, Me.DataGridViewTextBoxColumn6, Me.filiale})
        Me.DataGridViewBuchungen.DataSource = Me.BuchungenBindingSource
        Me.DataGridViewBuchungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewBuchungen.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewBuchungen.Name = "DataGridViewBuchungen"
        Me.DataGridViewBuchungen.Size = New System.Drawing.Size(1244, 497)
        Me.DataGridViewBuchungen.TabIndex = 0
        '
        'Satzart
        '
        Me.Satzart.DataPropertyName = "satzart"
        Me.Satzart.HeaderText = "satzart"
        Me.Satzart.Name = "Satzart"
        Me.Satzart.Width = 75
        '
        'KontoDataGridViewTextBoxColumn1
        '
        Me.KontoDataGridViewTextBoxColumn1.DataPropertyName = "konto"
        Me.KontoDataGridViewTextBoxColumn1.HeaderText = "konto"
        Me.KontoDataGridViewTextBoxColumn1.Name = "KontoDataGridViewTextBoxColumn1"
        Me.KontoDataGridViewTextBoxColumn1.Width = 75
        '
        'buchdatum
        '
        Me.buchdatum.DataPropertyName = "buchdatum"
        Me.buchdatum.HeaderText = "buchdatum"
        Me.buchdatum.Name = "buchdatum"
        '
        'gkonto
        '
        Me.gkonto.DataPropertyName = "gkonto"
        Me.gkonto.HeaderText = "gkonto"
        Me.gkonto.Name = "gkonto"
        '
        'belegdatum
        '
        Me.belegdatum.DataPropertyName = "belegdatum"
        Me.belegdatum.HeaderText = "belegdatum"
        Me.belegdatum.Name = "belegdatum"
        '
        'BelegnrDataGridViewTextBoxColumn
        '
        Me.BelegnrDataGridViewTextBoxColumn.DataPropertyName = "belegnr"
        Me.BelegnrDataGridViewTextBoxColumn.HeaderText = "belegnr"
        Me.BelegnrDataGridViewTextBoxColumn.Name = "BelegnrDataGridViewTextBoxColumn"
        Me.BelegnrDataGridViewTextBoxColumn.Width = 75
        '
        'buchcode
        '
        Me.buchcode.DataPropertyName = "buchcode"
        Me.buchcode.HeaderText = "buchcode"
        Me.buchcode.Name = "buchcode"
        Me.buchcode.Width = 75
        '
        'DataGridViewTextBoxColumn3
        '
        Me.DataGridViewTextBoxColumn3.DataPropertyName = "buchsymbol"
        Me.DataGridViewTextBoxColumn3.HeaderText = "buchsymbol"
        Me.DataGridViewTextBoxColumn3.Name = "DataGridViewTextBoxColumn3"
        Me.DataGridViewTextBoxColumn3.Width = 75
        '
        '_text
        '
        Me._text.DataPropertyName = "text"
        Me._text.HeaderText = "text"
        Me._text.Name = "_text"
        '
        'betrag
        '
        Me.betrag.DataPropertyName = "betrag"
        Me.betrag.HeaderText = "betrag"
        Me.betrag.Name = "betrag"
        '
        'prozent
        '
        Me.prozent.DataPropertyName = "prozent"
        Me.prozent.HeaderText = "prozent"
        Me.prozent.Name = "prozent"
        Me.prozent.Width = 75
        '
        'OpbetragDataGridViewTextBoxColumn
        '
        Me.OpbetragDataGridViewTextBoxColumn.DataPropertyName = "Steuercode"
        Me.OpbetragDataGridViewTextBoxColumn.HeaderText = "steuercode"
        Me.OpbetragDataGridViewTextBoxColumn.Name = "OpbetragDataGridViewTextBoxColumn"
        Me.OpbetragDataGridViewTextBoxColumn.Width = 75
        '
        'steuer
        '
        Me.steuer.DataPropertyName = "steuer"
        Me.steuer.HeaderText = "steuer"
        Me.steuer.Name = "steuer"
        Me.steuer.Width = 75
        '
        'DataGridViewTextBoxColumn6
        '
        Me.DataGridViewTextBoxColumn6.DataPropertyName = "Land"
        Me.DataGridViewTextBoxColumn6.HeaderText = "land"
        Me.DataGridViewTextBoxColumn6.Name = "DataGridViewTextBoxColumn6"
        '
        'filiale
        '
        Me.filiale.DataPropertyName = "filiale"
        Me.filiale.HeaderText = "filiale"
        Me.filiale.Name = "filiale"
        '
        'BuchungenBindingSource
        '
        Me.BuchungenBindingSource.DataMember = "Buchungen"
        Me.BuchungenBindingSource.DataSource = Me.DsBMD1
        '
        'tabZahlungen
        '
        Me.tabZahlungen.Controls.Add(Me.DataGridViewZahlungen)
        Me.tabZahlungen.Location = New System.Drawing.Point(4, 22)
        Me.tabZahlungen.Name = "tabZahlungen"
        Me.tabZahlungen.Padding = New System.Windows.Forms.Padding(3)
        Me.tabZahlungen.Size = New System.Drawing.Size(1250, 503)
        Me.tabZahlungen.TabIndex = 3
        Me.tabZahlungen.Text = "Zahlungen"
        Me.tabZahlungen.UseVisualStyleBackColor = True
        '
        'DataGridViewZahlungen
        '
        Me.DataGridViewZahlungen.AllowUserToAddRows = False
        Me.DataGridViewZahlungen.AutoGenerateColumns = False
        Me.DataGridViewZahlungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewZahlungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn1, Me.DataGridViewTextBoxColumn2, Me.DataGridViewTextBoxColumn5, Me.buchsymbol_zahlungen})
        Me.DataGridViewZahlungen.DataSource = Me.BuchungenBindingSource
        Me.DataGridViewZahlungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewZahlungen.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewZahlungen.Name = "DataGridViewZahlungen"
        Me.DataGridViewZahlungen.Size = New System.Drawing.Size(1244, 497)
        Me.DataGridViewZahlungen.TabIndex = 1
        '
        'DataGridViewTextBoxColumn1
        '
        Me.DataGridViewTextBoxColumn1.DataPropertyName = "Satzart"
        Me.DataGridViewTextBoxColumn1.HeaderText = "Satzart"
        Me.DataGridViewTextBoxColumn1.Name = "DataGridViewTextBoxColumn1"
        '
        'DataGridViewTextBoxColumn2
        '
        Me.DataGridViewTextBoxColumn2.DataPropertyName = "konto"
        Me.DataGridViewTextBoxColumn2.HeaderText = "konto"
        Me.DataGridViewTextBoxColumn2.Name = "DataGridViewTextBoxColumn2"
        '
        'DataGridViewTextBoxColumn5
        '
        Me.DataGridViewTextBoxColumn5.DataPropertyName = "belegnr"
        Me.DataGridViewTextBoxColumn5.HeaderText = "belegnr"
        Me.DataGridViewTextBoxColumn5.Name = "DataGridViewTextBoxColumn5"
        '
        'buchsymbol_zahlungen
        '
        Me.buchsymbol_zahlungen.DataPropertyName = "buchsymbol_zahlungen"
        Me.buchsymbol_zahlungen.HeaderText = "buchsymbol"
        Me.buchsymbol_zahlungen.Name = "buchsymbol_zahlungen"
        '
        'TabPageKonten
        '
        Me.TabPageKonten.Controls.Add(Me.ButtonKontenSpeichern)
        Me.TabPageKonten.Controls.Add(Me.DataGridViewKondetzuordnung)
        Me.TabPageKonten.Location = New System.Drawing.Point(4, 22)
        Me.TabPageKonten.Name = "TabPageKonten"
        Me.TabPageKonten.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageKonten.Size = New System.Drawing.Size(1250, 503)
        Me.TabPageKonten.TabIndex = 2
        Me.TabPageKonten.Text = "Kontenzuordnung"
        Me.TabPageKonten.UseVisualStyleBackColor = True
        '
        'ButtonKontenSpeichern
        '
        Me.ButtonKontenSpeichern.Location = New System.Drawing.Point(44, 6)
        Me.ButtonKontenSpeichern.Name = "ButtonKontenSpeichern"
        Me.ButtonKontenSpeichern.Size = New System.Drawing.Size(75, 23)
        Me.ButtonKontenSpeichern.TabIndex = 1
        Me.ButtonKontenSpeichern.Text = "Speichern"
        Me.ButtonKontenSpeichern.UseVisualStyleBackColor = True
        '
        'DataGridViewKondetzuordnung
        '
        Me.DataGridViewKondetzuordnung.AllowUserToAddRows = False
        Me.DataGridViewKondetzuordnung.AutoGenerateColumns = False
        Me.DataGridViewKondetzuordnung.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewKondetzuordnung.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.ID, Me.Kundengruppe, Me.Konto, Me.Steuercode, Me.IDDataGridViewTextBoxColumn, Me.KundengruppeDataGridViewTextBoxColumn, Me.KontoDataGridViewTextBoxColumn2, Me.SteuercodeDataGridViewTextBoxColumn})
        Me.DataGridViewKondetzuordnung.DataSource = Me.ImpexbmdkundengruppenkontenBindingSource
        Me.DataGridViewKondetzuordnung.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.DataGridViewKondetzuordnung.Location = New System.Drawing.Point(3, 35)
        Me.DataGridViewKondetzuordnung.Name = "DataGridViewKondetzuordnung"
        Me.DataGridViewKondetzuordnung.Size = New System.Drawing.Size(1244, 465)
        Me.DataGridViewKondetzuordnung.TabIndex = 0
        '
        'ID
        '
        Me.ID.DataPropertyName = "ID"
        Me.ID.HeaderText = "ID"
        Me.ID.Name = "ID"
        '
        'Kundengruppe
        '
        Me.Kundengruppe.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.Kundengruppe.DataPropertyName = "Kundengruppe"
        Me.Kundengruppe.HeaderText = "Kundengruppe"
        Me.Kundengruppe.Name = "Kundengruppe"
        Me.Kundengruppe.Width = 102
        '
        'Konto
        '
        Me.Konto.DataPropertyName = "Konto"
        Me.Konto.HeaderText = "Konto"
        Me.Konto.Name = "Konto"
        '
        'Steuercode
        '
        Me.Steuercode.DataPropertyName = "Steuercode"
        Me.Steuercode.HeaderText = "Steuercode"
        Me.Steuercode.Name = "Steuercode"
        '
        'IDDataGridViewTextBoxColumn
        '
        Me.IDDataGridViewTextBoxColumn.DataPropertyName = "ID"
        Me.IDDataGridViewTextBoxColumn.HeaderText = "ID"
        Me.IDDataGridViewTextBoxColumn.Name = "IDDataGridViewTextBoxColumn"
        '
        'KundengruppeDataGridViewTextBoxColumn
        '
        Me.KundengruppeDataGridViewTextBoxColumn.DataPropertyName = "Kundengruppe"
        Me.KundengruppeDataGridViewTextBoxColumn.HeaderText = "Kundengruppe"
        Me.KundengruppeDataGridViewTextBoxColumn.Name = "KundengruppeDataGridViewTextBoxColumn"
        '
        'KontoDataGridViewTextBoxColumn2
        '
        Me.KontoDataGridViewTextBoxColumn2.DataPropertyName = "Konto"
        Me.KontoDataGridViewTextBoxColumn2.HeaderText = "Konto"
        Me.KontoDataGridViewTextBoxColumn2.Name = "KontoDataGridViewTextBoxColumn2"
        '
        'SteuercodeDataGridViewTextBoxColumn
        '
        Me.SteuercodeDataGridViewTextBoxColumn.DataPropertyName = "Steuercode"
        Me.SteuercodeDataGridViewTextBoxColumn.HeaderText = "Steuercode"
        Me.SteuercodeDataGridViewTextBoxColumn.Name = "SteuercodeDataGridViewTextBoxColumn"
        '
        'ImpexbmdkundengruppenkontenBindingSource
        '
        Me.ImpexbmdkundengruppenkontenBindingSource.DataMember = "impexbmd_kundengruppenkonten"
        Me.ImpexbmdkundengruppenkontenBindingSource.DataSource = Me.DsBMD1
        '
        'TabPage2
        '
        Me.TabPage2.Controls.Add(Me.ButtonKontenLandSpeichern)
        Me.TabPage2.Controls.Add(Me.DataGridView1)
        Me.TabPage2.Location = New System.Drawing.Point(4, 22)
        Me.TabPage2.Name = "TabPage2"
        Me.TabPage2.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage2.Size = New System.Drawing.Size(1250, 503)
        Me.TabPage2.TabIndex = 4
        Me.TabPage2.Text = "Kontenzuordnung nach Land"
        Me.TabPage2.UseVisualStyleBackColor = True
        '
        'ButtonKontenLandSpeichern
        '
        Me.ButtonKontenLandSpeichern.Location = New System.Drawing.Point(40, 14)
        Me.ButtonKontenLandSpeichern.Name = "ButtonKontenLandSpeichern"
        Me.ButtonKontenLandSpeichern.Size = New System.Drawing.Size(75, 23)
        Me.ButtonKontenLandSpeichern.TabIndex = 1
        Me.ButtonKontenLandSpeichern.Text = "Speichern"
        Me.ButtonKontenLandSpeichern.UseVisualStyleBackColor = True
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.KontoDataGridViewTextBoxColumn3, Me.BezeichnungDataGridViewTextBoxColumn, Me.LandIso2, Me.DataGridViewTextBoxColumn7, Me.UstSatzDataGridViewTextBoxColumn, Me.FilialeDataGridViewTextBoxColumn, Me.LandNameDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.ImpexbmdlandkontenBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(6, 43)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1241, 454)
        Me.DataGridView1.TabIndex = 0
        '
        'KontoDataGridViewTextBoxColumn3
        '
        Me.KontoDataGridViewTextBoxColumn3.DataPropertyName = "Konto"
        Me.KontoDataGridViewTextBoxColumn3.HeaderText = "Konto"
        Me.KontoDataGridViewTextBoxColumn3.Name = "KontoDataGridViewTextBoxColumn3"
        '
        'BezeichnungDataGridViewTextBoxColumn
        '
        Me.BezeichnungDataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.HeaderText = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.Name = "BezeichnungDataGridViewTextBoxColumn"
        '
        'LandIso2
        '
        Me.LandIso2.DataPropertyName = "LandIso2"
        Me.LandIso2.HeaderText = "LandIso2"
        Me.LandIso2.Name = "LandIso2"
        '
        'DataGridViewTextBoxColumn7
        '
        Me.DataGridViewTextBoxColumn7.DataPropertyName = "Steuercode"
        Me.DataGridViewTextBoxColumn7.HeaderText = "Steuercode"
        Me.DataGridViewTextBoxColumn7.Name = "DataGridViewTextBoxColumn7"
        '
        'UstSatzDataGridViewTextBoxColumn
        '
        Me.UstSatzDataGridViewTextBoxColumn.DataPropertyName = "UstSatz"
        Me.UstSatzDataGridViewTextBoxColumn.HeaderText = "UstSatz"
        Me.UstSatzDataGridViewTextBoxColumn.Name = "UstSatzDataGridViewTextBoxColumn"
        '
        'FilialeDataGridViewTextBoxColumn
        '
        Me.FilialeDataGridViewTextBoxColumn.DataPropertyName = "Filiale"
        Me.FilialeDataGridViewTextBoxColumn.HeaderText = "Filiale"
        Me.FilialeDataGridViewTextBoxColumn.Name = "FilialeDataGridViewTextBoxColumn"
        '
        'LandNameDataGridViewTextBoxColumn
        '
        Me.LandNameDataGridViewTextBoxColumn.DataPropertyName = "LandName"
        Me.LandNameDataGridViewTextBoxColumn.HeaderText = "LandName"
        Me.LandNameDataGridViewTextBoxColumn.Name = "LandNameDataGridViewTextBoxColumn"
        '
        'ImpexbmdlandkontenBindingSource
        '
        Me.ImpexbmdlandkontenBindingSource.DataMember = "impexbmd_landkonten"
        Me.ImpexbmdlandkontenBindingSource.DataSource = Me.DsBMD1
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 140)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(89, 13)
        Me.Label6.TabIndex = 14
        Me.Label6.Text = "Zahlungen Datei:"
        Me.Label6.Visible = False
        '
        'txtFilenameZahlungen
        '
        Me.txtFilenameZahlungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtFilenameZahlungen.Location = New System.Drawing.Point(242, 143)
        Me.txtFilenameZahlungen.Name = "txtFilenameZahlungen"
        Me.txtFilenameZahlungen.Size = New System.Drawing.Size(696, 20)
        Me.txtFilenameZahlungen.TabIndex = 15
        Me.txtFilenameZahlungen.Visible = False
        '
        'PictureBox2
        '
        Me.PictureBox2.BackgroundImage = My.Resources.Resources.company
        Me.PictureBox2.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox2.Location = New System.Drawing.Point(222, 0)
        Me.PictureBox2.Name = "PictureBox2"
        Me.PictureBox2.Size = New System.Drawing.Size(100, 63)
        Me.PictureBox2.TabIndex = 7
        Me.PictureBox2.TabStop = False
        '
        'PictureBox1
        '
        Me.PictureBox1.BackgroundImage = My.Resources.Resources.bmd
        Me.PictureBox1.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.PictureBox1.Location = New System.Drawing.Point(406, 10)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(100, 50)
        Me.PictureBox1.TabIndex = 6
        Me.PictureBox1.TabStop = False
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Label7.Location = New System.Drawing.Point(342, 23)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(46, 24)
        Me.Label7.TabIndex = 8
        Me.Label7.Text = ">>>"
        '
        'Impexbmd_varsTableAdapter
        '
        Me.Impexbmd_varsTableAdapter.ClearBeforeFill = True
        '
        'StammdatenTableAdapter
        '
        Me.StammdatenTableAdapter.ClearBeforeFill = True
        '
        'BuchungenTableAdapter
        '
        Me.BuchungenTableAdapter.ClearBeforeFill = True
        '
        'Impexbmd_kundengruppenkontenTableAdapter
        '
        Me.Impexbmd_kundengruppenkontenTableAdapter.ClearBeforeFill = True
        '
        'Impexbmd_landkontenTableAdapter
        '
        Me.Impexbmd_landkontenTableAdapter.ClearBeforeFill = True
        '
        'FormBMD
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ClientSize = New System.Drawing.Size(1264, 761)
        Me.Controls.Add(Me.Label7)
        Me.Controls.Add(Me.PictureBox2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Name = "FormBMD"
        Me.Text = "BMD Export, Vers. 21.11.2021"
        CType(Me.DsBMD1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        CType(Me.ImpexbmdvarsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabControlKonten.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        CType(Me.DataGridViewExport, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.StammdatenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabBuchungen.ResumeLayout(False)
        CType(Me.DataGridViewBuchungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchungenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.tabZahlungen.ResumeLayout(False)
        CType(Me.DataGridViewZahlungen, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageKonten.ResumeLayout(False)
        CType(Me.DataGridViewKondetzuordnung, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpexbmdkundengruppenkontenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPage2.ResumeLayout(False)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ImpexbmdlandkontenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents ButtonExportStammdaten As Button
    Friend WithEvents txtFilenameBuchungen As TextBox
    Friend WithEvents txtFilenameStammdaten As TextBox
    Friend WithEvents DsBMD1 As DsBMD
    Friend WithEvents Label1 As Label
    Friend WithEvents Label2 As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ButtonExportBuchungen As Button
    Friend WithEvents DataGridViewExport As DataGridView
    Friend WithEvents ImpexbmdvarsBindingSource As BindingSource
    Friend WithEvents Impexbmd_varsTableAdapter As DsBMDTableAdapters.impexbmd_varsTableAdapter
    Friend WithEvents StammdatenBindingSource As BindingSource
    Friend WithEvents StammdatenTableAdapter As DsBMDTableAdapters.StammdatenTableAdapter
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents DatumVon As TextBox
    Friend WithEvents DatumBis As TextBox
    Friend WithEvents ComboBoxMandant As ComboBox
    Friend WithEvents TabControlKonten As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents tabBuchungen As TabPage
    Friend WithEvents DataGridViewBuchungen As DataGridView
    Friend WithEvents BuchungenBindingSource As BindingSource
    Friend WithEvents BuchungenTableAdapter As DsBMDTableAdapters.BuchungenTableAdapter
    Friend WithEvents TabPageKonten As TabPage
    Friend WithEvents DataGridViewKondetzuordnung As DataGridView
    Friend WithEvents ImpexbmdkundengruppenkontenBindingSource As BindingSource
    Friend WithEvents Impexbmd_kundengruppenkontenTableAdapter As DsBMDTableAdapters.impexbmd_kundengruppenkontenTableAdapter
    Friend WithEvents ButtonKontenSpeichern As Button
    Friend WithEvents KontoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MATCHCODEDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KundennameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StrasseDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Land As DataGridViewTextBoxColumn
    Friend WithEvents PLZDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents OrtDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FaxDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents EmailDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents UidnrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KontenartDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents WaehrungDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents tabZahlungen As TabPage
    Friend WithEvents DataGridViewZahlungen As DataGridView
    Friend WithEvents BetragDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TextDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MwstDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SteuerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn5 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn8 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn10 As DataGridViewTextBoxColumn
    Friend WithEvents buchsymbol_zahlungen As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn4 As DataGridViewTextBoxColumn
    Friend WithEvents Label6 As Label
    Friend WithEvents txtFilenameZahlungen As TextBox
    Friend WithEvents PictureBox1 As PictureBox
    Friend WithEvents PictureBox2 As PictureBox
    Friend WithEvents Label7 As Label
    Friend WithEvents BuchdatDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ID As DataGridViewTextBoxColumn
    Friend WithEvents Kundengruppe As DataGridViewTextBoxColumn
    Friend WithEvents Konto As DataGridViewTextBoxColumn
    Friend WithEvents Steuercode As DataGridViewTextBoxColumn
    Friend WithEvents IDDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KundengruppeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KontoDataGridViewTextBoxColumn2 As DataGridViewTextBoxColumn
    Friend WithEvents SteuercodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TabPage2 As TabPage
    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents ButtonKontenLandSpeichern As Button
    Friend WithEvents ImpexbmdlandkontenBindingSource As BindingSource
    Friend WithEvents Impexbmd_landkontenTableAdapter As DsBMDTableAdapters.impexbmd_landkontenTableAdapter
    Friend WithEvents LandNrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KontoDataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents BezeichnungDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LandIso2 As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn7 As DataGridViewTextBoxColumn
    Friend WithEvents UstSatzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents FilialeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents LandNameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Satzart As DataGridViewTextBoxColumn
    Friend WithEvents KontoDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents buchdatum As DataGridViewTextBoxColumn
    Friend WithEvents gkonto As DataGridViewTextBoxColumn
    Friend WithEvents belegdatum As DataGridViewTextBoxColumn
    Friend WithEvents BelegnrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents buchcode As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn3 As DataGridViewTextBoxColumn
    Friend WithEvents _text As DataGridViewTextBoxColumn
    Friend WithEvents betrag As DataGridViewTextBoxColumn
    Friend WithEvents prozent As DataGridViewTextBoxColumn
    Friend WithEvents OpbetragDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents steuer As DataGridViewTextBoxColumn
    Friend WithEvents DataGridViewTextBoxColumn6 As DataGridViewTextBoxColumn
    Friend WithEvents filiale As DataGridViewTextBoxColumn
End Class
