<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class FormNachnahme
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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(FormNachnahme))
        Me.NNBetrag = New System.Windows.Forms.TextBox()
        Me.AddinkreditkartenachnameerfvarsBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNachnahme = New IntraSell_Net_ImpEx.dsNachnahme()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel1 = New System.Windows.Forms.TableLayoutPanel()
        Me.RechNr = New System.Windows.Forms.TextBox()
        Me.TabControlBuchungen = New System.Windows.Forms.TabControl()
        Me.TabPage1 = New System.Windows.Forms.TabPage()
        Me.TextBoxTotal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.DataGridView_NachnameErf_Eingang = New System.Windows.Forms.DataGridView()
        Me.AuszugsGruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuszugsdatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuftragNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NNBetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ExportiertDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.ErfDatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddinkreditkartenachnameerfeingangBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TabPageBuchungen = New System.Windows.Forms.TabPage()
        Me.DataGridViewBMDBuchungen = New System.Windows.Forms.DataGridView()
        Me.SatzartDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.GkontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KontoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BelegnrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TextDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BuchsymbolDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BelegdatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BuchcodeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BuchdatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MwstDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.SkontopzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BMDExportBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.Label3 = New System.Windows.Forms.Label()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.ButtonOK = New System.Windows.Forms.Button()
        Me.Auszugsdatum = New System.Windows.Forms.TextBox()
        Me.FlowLayoutPanel2 = New System.Windows.Forms.FlowLayoutPanel()
        Me.CheckSucheRechnungsnummer = New System.Windows.Forms.CheckBox()
        Me.CheckSucheKundennamen = New System.Windows.Forms.CheckBox()
        Me.cbNacherfassung = New System.Windows.Forms.CheckBox()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.ComboBoxMonate = New System.Windows.Forms.ComboBox()
        Me.DataGridViewOffeneRechnungen = New System.Windows.Forms.DataGridView()
        Me.NummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundNrDataGridViewTextBoxColumn1 = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundenNamenDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TotalDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BezahltDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.WohinDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AddinkreditkartenachnameErfCheckBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.txtTeilRechNR = New System.Windows.Forms.TextBox()
        Me.AuszugsGruppe = New System.Windows.Forms.ComboBox()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.TableLayoutPanel2 = New System.Windows.Forms.TableLayoutPanel()
        Me.KundenNamen = New System.Windows.Forms.TextBox()
        Me.KundeNr = New System.Windows.Forms.TextBox()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.KontoNr = New System.Windows.Forms.TextBox()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtFilenameBuchungen = New System.Windows.Forms.TextBox()
        Me.Addin_kreditkarte_nachnameerf_eingangTableAdapter = New IntraSell_Net_ImpEx.dsNachnahmeTableAdapters.addin_kreditkarte_nachnameerf_eingangTableAdapter()
        Me.Addin_kreditkarte_nachnameErf_CheckTableAdapter = New IntraSell_Net_ImpEx.dsNachnahmeTableAdapters.addin_kreditkarte_nachnameErf_CheckTableAdapter()
        Me.Addin_kreditkarte_nachnameerf_varsTableAdapter = New IntraSell_Net_ImpEx.dsNachnahmeTableAdapters.addin_kreditkarte_nachnameerf_varsTableAdapter()
        Me.BMDExportTableAdapter = New IntraSell_Net_ImpEx.dsNachnahmeTableAdapters.BMDExportTableAdapter()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ZahlungenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaypalImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.BMDExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        CType(Me.AddinkreditkartenachnameerfvarsBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNachnahme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel1.SuspendLayout()
        Me.TabControlBuchungen.SuspendLayout()
        Me.TabPage1.SuspendLayout()
        CType(Me.DataGridView_NachnameErf_Eingang, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddinkreditkartenachnameerfeingangBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TabPageBuchungen.SuspendLayout()
        CType(Me.DataGridViewBMDBuchungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BMDExportBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.FlowLayoutPanel2.SuspendLayout()
        CType(Me.DataGridViewOffeneRechnungen, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.AddinkreditkartenachnameErfCheckBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.TableLayoutPanel2.SuspendLayout()
        Me.MenuStrip1.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonSchliessen
        '
        Me.ButtonSchliessen.Location = New System.Drawing.Point(935, 659)
        '
        'NNBetrag
        '
        Me.NNBetrag.Dock = System.Windows.Forms.DockStyle.Fill
        Me.NNBetrag.Location = New System.Drawing.Point(129, 283)
        Me.NNBetrag.Name = "NNBetrag"
        Me.NNBetrag.Size = New System.Drawing.Size(373, 20)
        Me.NNBetrag.TabIndex = 9
        '
        'AddinkreditkartenachnameerfvarsBindingSource
        '
        Me.AddinkreditkartenachnameerfvarsBindingSource.DataMember = "addin_kreditkarte_nachnameerf_vars"
        Me.AddinkreditkartenachnameerfvarsBindingSource.DataSource = Me.DsNachnahme
        '
        'DsNachnahme
        '
        Me.DsNachnahme.DataSetName = "dsNachnahme"
        Me.DsNachnahme.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(3, 280)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(41, 13)
        Me.Label2.TabIndex = 4
        Me.Label2.Text = "Betrag:"
        '
        'TableLayoutPanel1
        '
        Me.TableLayoutPanel1.BackColor = System.Drawing.Color.PowderBlue
        Me.TableLayoutPanel1.ColumnCount = 3
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 10.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 30.0!))
        Me.TableLayoutPanel1.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 60.0!))
        Me.TableLayoutPanel1.Controls.Add(Me.RechNr, 1, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TabControlBuchungen, 0, 9)
        Me.TableLayoutPanel1.Controls.Add(Me.Label3, 0, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label4, 0, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.Label5, 0, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.Label6, 0, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label2, 0, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.NNBetrag, 1, 7)
        Me.TableLayoutPanel1.Controls.Add(Me.ButtonOK, 1, 8)
        Me.TableLayoutPanel1.Controls.Add(Me.Auszugsdatum, 1, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.FlowLayoutPanel2, 1, 1)
        Me.TableLayoutPanel1.Controls.Add(Me.DataGridViewOffeneRechnungen, 2, 3)
        Me.TableLayoutPanel1.Controls.Add(Me.txtTeilRechNR, 1, 4)
        Me.TableLayoutPanel1.Controls.Add(Me.AuszugsGruppe, 1, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.Label8, 0, 5)
        Me.TableLayoutPanel1.Controls.Add(Me.TableLayoutPanel2, 1, 6)
        Me.TableLayoutPanel1.Controls.Add(Me.Label7, 2, 2)
        Me.TableLayoutPanel1.Controls.Add(Me.KontoNr, 1, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.Label1, 0, 0)
        Me.TableLayoutPanel1.Controls.Add(Me.txtFilenameBuchungen, 2, 0)
        Me.TableLayoutPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel1.Location = New System.Drawing.Point(0, 63)
        Me.TableLayoutPanel1.Name = "TableLayoutPanel1"
        Me.TableLayoutPanel1.RowCount = 10
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Absolute, 40.0!))
        Me.TableLayoutPanel1.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 100.0!))
        Me.TableLayoutPanel1.Size = New System.Drawing.Size(1264, 698)
        Me.TableLayoutPanel1.TabIndex = 5
        '
        'RechNr
        '
        Me.RechNr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RechNr.Location = New System.Drawing.Point(129, 203)
        Me.RechNr.Name = "RechNr"
        Me.RechNr.Size = New System.Drawing.Size(373, 20)
        Me.RechNr.TabIndex = 5
        '
        'TabControlBuchungen
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.TabControlBuchungen, 3)
        Me.TabControlBuchungen.Controls.Add(Me.TabPage1)
        Me.TabControlBuchungen.Controls.Add(Me.TabPageBuchungen)
        Me.TabControlBuchungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TabControlBuchungen.Location = New System.Drawing.Point(3, 363)
        Me.TabControlBuchungen.Name = "TabControlBuchungen"
        Me.TabControlBuchungen.SelectedIndex = 0
        Me.TabControlBuchungen.Size = New System.Drawing.Size(1258, 332)
        Me.TabControlBuchungen.TabIndex = 13
        '
        'TabPage1
        '
        Me.TabPage1.Controls.Add(Me.TextBoxTotal)
        Me.TabPage1.Controls.Add(Me.Label9)
        Me.TabPage1.Controls.Add(Me.DataGridView_NachnameErf_Eingang)
        Me.TabPage1.Location = New System.Drawing.Point(4, 22)
        Me.TabPage1.Name = "TabPage1"
        Me.TabPage1.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage1.Size = New System.Drawing.Size(1250, 306)
        Me.TabPage1.TabIndex = 0
        Me.TabPage1.Text = "Nachnahme Eingang"
        Me.TabPage1.UseVisualStyleBackColor = True
        '
        'TextBoxTotal
        '
        Me.TextBoxTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTotal.Location = New System.Drawing.Point(543, 281)
        Me.TextBoxTotal.Name = "TextBoxTotal"
        Me.TextBoxTotal.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTotal.TabIndex = 2
        Me.TextBoxTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(474, 284)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 1
        Me.Label9.Text = "Total:"
        '
        'DataGridView_NachnameErf_Eingang
        '
        Me.DataGridView_NachnameErf_Eingang.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView_NachnameErf_Eingang.AllowUserToAddRows = False
        Me.DataGridView_NachnameErf_Eingang.AutoGenerateColumns = False
        Me.DataGridView_NachnameErf_Eingang.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView_NachnameErf_Eingang.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.AuszugsGruppeDataGridViewTextBoxColumn, Me.NrDataGridViewTextBoxColumn, Me.AuszugsdatumDataGridViewTextBoxColumn, Me.KundNrDataGridViewTextBoxColumn, Me.AuftragNrDataGridViewTextBoxColumn, Me.NNBetragDataGridViewTextBoxColumn, Me.ExportiertDataGridViewCheckBoxColumn, Me.ErfDatumDataGridViewTextBoxColumn})
        Me.DataGridView_NachnameErf_Eingang.DataSource = Me.AddinkreditkartenachnameerfeingangBindingSource
        Me.DataGridView_NachnameErf_Eingang.Location = New System.Drawing.Point(3, 3)
        Me.DataGridView_NachnameErf_Eingang.Name = "DataGridView_NachnameErf_Eingang"
        Me.DataGridView_NachnameErf_Eingang.Size = New System.Drawing.Size(1244, 273)
        Me.DataGridView_NachnameErf_Eingang.TabIndex = 0
        '
        'AuszugsGruppeDataGridViewTextBoxColumn
        '
        Me.AuszugsGruppeDataGridViewTextBoxColumn.DataPropertyName = "AuszugsGruppe"
        Me.AuszugsGruppeDataGridViewTextBoxColumn.HeaderText = "AuszugsGruppe"
        Me.AuszugsGruppeDataGridViewTextBoxColumn.Name = "AuszugsGruppeDataGridViewTextBoxColumn"
        '
        'NrDataGridViewTextBoxColumn
        '
        Me.NrDataGridViewTextBoxColumn.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn.Name = "NrDataGridViewTextBoxColumn"
        '
        'AuszugsdatumDataGridViewTextBoxColumn
        '
        Me.AuszugsdatumDataGridViewTextBoxColumn.DataPropertyName = "Auszugsdatum"
        Me.AuszugsdatumDataGridViewTextBoxColumn.HeaderText = "Auszugsdatum"
        Me.AuszugsdatumDataGridViewTextBoxColumn.Name = "AuszugsdatumDataGridViewTextBoxColumn"
        '
        'KundNrDataGridViewTextBoxColumn
        '
        Me.KundNrDataGridViewTextBoxColumn.DataPropertyName = "KundNr"
        Me.KundNrDataGridViewTextBoxColumn.HeaderText = "KundNr"
        Me.KundNrDataGridViewTextBoxColumn.Name = "KundNrDataGridViewTextBoxColumn"
        '
        'AuftragNrDataGridViewTextBoxColumn
        '
        Me.AuftragNrDataGridViewTextBoxColumn.DataPropertyName = "AuftragNr"
        Me.AuftragNrDataGridViewTextBoxColumn.HeaderText = "AuftragNr"
        Me.AuftragNrDataGridViewTextBoxColumn.Name = "AuftragNrDataGridViewTextBoxColumn"
        '
        'NNBetragDataGridViewTextBoxColumn
        '
        Me.NNBetragDataGridViewTextBoxColumn.DataPropertyName = "NNBetrag"
        Me.NNBetragDataGridViewTextBoxColumn.HeaderText = "NNBetrag"
        Me.NNBetragDataGridViewTextBoxColumn.Name = "NNBetragDataGridViewTextBoxColumn"
        '
        'ExportiertDataGridViewCheckBoxColumn
        '
        Me.ExportiertDataGridViewCheckBoxColumn.DataPropertyName = "Exportiert"
        Me.ExportiertDataGridViewCheckBoxColumn.HeaderText = "Exportiert"
        Me.ExportiertDataGridViewCheckBoxColumn.Name = "ExportiertDataGridViewCheckBoxColumn"
        '
        'ErfDatumDataGridViewTextBoxColumn
        '
        Me.ErfDatumDataGridViewTextBoxColumn.DataPropertyName = "ErfDatum"
        Me.ErfDatumDataGridViewTextBoxColumn.HeaderText = "ErfDatum"
        Me.ErfDatumDataGridViewTextBoxColumn.Name = "ErfDatumDataGridViewTextBoxColumn"
        '
        'AddinkreditkartenachnameerfeingangBindingSource
        '
        Me.AddinkreditkartenachnameerfeingangBindingSource.DataMember = "addin_kreditkarte_nachnameerf_eingang"
        Me.AddinkreditkartenachnameerfeingangBindingSource.DataSource = Me.DsNachnahme
        '
        'TabPageBuchungen
        '
        Me.TabPageBuchungen.Controls.Add(Me.DataGridViewBMDBuchungen)
        Me.TabPageBuchungen.Location = New System.Drawing.Point(4, 22)
        Me.TabPageBuchungen.Name = "TabPageBuchungen"
        Me.TabPageBuchungen.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPageBuchungen.Size = New System.Drawing.Size(1250, 306)
        Me.TabPageBuchungen.TabIndex = 1
        Me.TabPageBuchungen.Text = "BMD Export"
        Me.TabPageBuchungen.UseVisualStyleBackColor = True
        '
        'DataGridViewBMDBuchungen
        '
        Me.DataGridViewBMDBuchungen.AllowUserToAddRows = False
        Me.DataGridViewBMDBuchungen.AutoGenerateColumns = False
        Me.DataGridViewBMDBuchungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewBMDBuchungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.SatzartDataGridViewTextBoxColumn, Me.GkontoDataGridViewTextBoxColumn, Me.KontoDataGridViewTextBoxColumn, Me.BelegnrDataGridViewTextBoxColumn, Me.BetragDataGridViewTextBoxColumn, Me.TextDataGridViewTextBoxColumn, Me.BuchsymbolDataGridViewTextBoxColumn, Me.BelegdatumDataGridViewTextBoxColumn, Me.BuchcodeDataGridViewTextBoxColumn, Me.BuchdatumDataGridViewTextBoxColumn, Me.MwstDataGridViewTextBoxColumn, Me.SkontopzDataGridViewTextBoxColumn})
        Me.DataGridViewBMDBuchungen.DataSource = Me.BMDExportBindingSource
        Me.DataGridViewBMDBuchungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewBMDBuchungen.Location = New System.Drawing.Point(3, 3)
        Me.DataGridViewBMDBuchungen.Name = "DataGridViewBMDBuchungen"
        Me.DataGridViewBMDBuchungen.Size = New System.Drawing.Size(1244, 300)
        Me.DataGridViewBMDBuchungen.TabIndex = 0
        '
        'SatzartDataGridViewTextBoxColumn
        '
        Me.SatzartDataGridViewTextBoxColumn.DataPropertyName = "satzart"
        Me.SatzartDataGridViewTextBoxColumn.HeaderText = "satzart"
        Me.SatzartDataGridViewTextBoxColumn.Name = "SatzartDataGridViewTextBoxColumn"
        '
        'GkontoDataGridViewTextBoxColumn
        '
        Me.GkontoDataGridViewTextBoxColumn.DataPropertyName = "gkonto"
        Me.GkontoDataGridViewTextBoxColumn.HeaderText = "gkonto"
        Me.GkontoDataGridViewTextBoxColumn.Name = "GkontoDataGridViewTextBoxColumn"
        '
        'KontoDataGridViewTextBoxColumn
        '
        Me.KontoDataGridViewTextBoxColumn.DataPropertyName = "konto"
        Me.KontoDataGridViewTextBoxColumn.HeaderText = "konto"
        Me.KontoDataGridViewTextBoxColumn.Name = "KontoDataGridViewTextBoxColumn"
        '
        'BelegnrDataGridViewTextBoxColumn
        '
        Me.BelegnrDataGridViewTextBoxColumn.DataPropertyName = "belegnr"
        Me.BelegnrDataGridViewTextBoxColumn.HeaderText = "belegnr"
        Me.BelegnrDataGridViewTextBoxColumn.Name = "BelegnrDataGridViewTextBoxColumn"
        '
        'BetragDataGridViewTextBoxColumn
        '
        Me.BetragDataGridViewTextBoxColumn.DataPropertyName = "betrag"
        Me.BetragDataGridViewTextBoxColumn.HeaderText = "betrag"
        Me.BetragDataGridViewTextBoxColumn.Name = "BetragDataGridViewTextBoxColumn"
        '
        'TextDataGridViewTextBoxColumn
        '
        Me.TextDataGridViewTextBoxColumn.DataPropertyName = "text"
        Me.TextDataGridViewTextBoxColumn.HeaderText = "text"
        Me.TextDataGridViewTextBoxColumn.Name = "TextDataGridViewTextBoxColumn"
        '
        'BuchsymbolDataGridViewTextBoxColumn
        '
        Me.BuchsymbolDataGridViewTextBoxColumn.DataPropertyName = "buchsymbol"
        Me.BuchsymbolDataGridViewTextBoxColumn.HeaderText = "buchsymbol"
        Me.BuchsymbolDataGridViewTextBoxColumn.Name = "BuchsymbolDataGridViewTextBoxColumn"
        '
        'BelegdatumDataGridViewTextBoxColumn
        '
        Me.BelegdatumDataGridViewTextBoxColumn.DataPropertyName = "belegdatum"
        Me.BelegdatumDataGridViewTextBoxColumn.HeaderText = "belegdatum"
        Me.BelegdatumDataGridViewTextBoxColumn.Name = "BelegdatumDataGridViewTextBoxColumn"
        '
        'BuchcodeDataGridViewTextBoxColumn
        '
        Me.BuchcodeDataGridViewTextBoxColumn.DataPropertyName = "buchcode"
        Me.BuchcodeDataGridViewTextBoxColumn.HeaderText = "buchcode"
        Me.BuchcodeDataGridViewTextBoxColumn.Name = "BuchcodeDataGridViewTextBoxColumn"
        '
        'BuchdatumDataGridViewTextBoxColumn
        '
        Me.BuchdatumDataGridViewTextBoxColumn.DataPropertyName = "buchdatum"
        Me.BuchdatumDataGridViewTextBoxColumn.HeaderText = "buchdatum"
        Me.BuchdatumDataGridViewTextBoxColumn.Name = "BuchdatumDataGridViewTextBoxColumn"
        '
        'MwstDataGridViewTextBoxColumn
        '
        Me.MwstDataGridViewTextBoxColumn.DataPropertyName = "mwst"
        Me.MwstDataGridViewTextBoxColumn.HeaderText = "mwst"
        Me.MwstDataGridViewTextBoxColumn.Name = "MwstDataGridViewTextBoxColumn"
        Me.MwstDataGridViewTextBoxColumn.Visible = False
        '
        'SkontopzDataGridViewTextBoxColumn
        '
        Me.SkontopzDataGridViewTextBoxColumn.DataPropertyName = "skontopz"
        Me.SkontopzDataGridViewTextBoxColumn.HeaderText = "skontopz"
        Me.SkontopzDataGridViewTextBoxColumn.Name = "SkontopzDataGridViewTextBoxColumn"
        Me.SkontopzDataGridViewTextBoxColumn.Visible = False
        '
        'BMDExportBindingSource
        '
        Me.BMDExportBindingSource.DataMember = "BMDExport"
        Me.BMDExportBindingSource.DataSource = Me.DsNachnahme
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(3, 80)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(77, 13)
        Me.Label3.TabIndex = 14
        Me.Label3.Text = "Gruppe / PSK:"
        '
        'Label4
        '
        Me.Label4.AutoSize = True
        Me.Label4.Location = New System.Drawing.Point(3, 120)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(41, 13)
        Me.Label4.TabIndex = 15
        Me.Label4.Text = "Datum:"
        '
        'Label5
        '
        Me.Label5.AutoSize = True
        Me.Label5.Location = New System.Drawing.Point(3, 160)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(89, 40)
        Me.Label5.TabIndex = 16
        Me.Label5.Text = "Auftragsnummer. KundenNr od. Kundennamen eingeben"
        '
        'Label6
        '
        Me.Label6.AutoSize = True
        Me.Label6.Location = New System.Drawing.Point(3, 240)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(100, 13)
        Me.Label6.TabIndex = 17
        Me.Label6.Text = "Kunden Nr/Namen:"
        '
        'ButtonOK
        '
        Me.ButtonOK.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonOK.Enabled = False
        Me.ButtonOK.Location = New System.Drawing.Point(129, 323)
        Me.ButtonOK.Name = "ButtonOK"
        Me.ButtonOK.Size = New System.Drawing.Size(373, 34)
        Me.ButtonOK.TabIndex = 10
        Me.ButtonOK.Text = "Nachnahme OK"
        Me.ButtonOK.UseVisualStyleBackColor = True
        '
        'Auszugsdatum
        '
        Me.Auszugsdatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddinkreditkartenachnameerfvarsBindingSource, "AuszugsDatum", True))
        Me.Auszugsdatum.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Auszugsdatum.Location = New System.Drawing.Point(129, 123)
        Me.Auszugsdatum.Name = "Auszugsdatum"
        Me.Auszugsdatum.Size = New System.Drawing.Size(373, 20)
        Me.Auszugsdatum.TabIndex = 3
        '
        'FlowLayoutPanel2
        '
        Me.TableLayoutPanel1.SetColumnSpan(Me.FlowLayoutPanel2, 2)
        Me.FlowLayoutPanel2.Controls.Add(Me.CheckSucheRechnungsnummer)
        Me.FlowLayoutPanel2.Controls.Add(Me.CheckSucheKundennamen)
        Me.FlowLayoutPanel2.Controls.Add(Me.cbNacherfassung)
        Me.FlowLayoutPanel2.Controls.Add(Me.Label10)
        Me.FlowLayoutPanel2.Controls.Add(Me.ComboBoxMonate)
        Me.FlowLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.FlowLayoutPanel2.Location = New System.Drawing.Point(129, 43)
        Me.FlowLayoutPanel2.Name = "FlowLayoutPanel2"
        Me.FlowLayoutPanel2.Size = New System.Drawing.Size(1132, 34)
        Me.FlowLayoutPanel2.TabIndex = 10
        '
        'CheckSucheRechnungsnummer
        '
        Me.CheckSucheRechnungsnummer.AutoSize = True
        Me.CheckSucheRechnungsnummer.Location = New System.Drawing.Point(3, 3)
        Me.CheckSucheRechnungsnummer.Name = "CheckSucheRechnungsnummer"
        Me.CheckSucheRechnungsnummer.Size = New System.Drawing.Size(150, 17)
        Me.CheckSucheRechnungsnummer.TabIndex = 0
        Me.CheckSucheRechnungsnummer.Text = "suche Rechnungsnummer"
        Me.CheckSucheRechnungsnummer.UseVisualStyleBackColor = True
        '
        'CheckSucheKundennamen
        '
        Me.CheckSucheKundennamen.AutoSize = True
        Me.CheckSucheKundennamen.Location = New System.Drawing.Point(159, 3)
        Me.CheckSucheKundennamen.Name = "CheckSucheKundennamen"
        Me.CheckSucheKundennamen.Size = New System.Drawing.Size(127, 17)
        Me.CheckSucheKundennamen.TabIndex = 1
        Me.CheckSucheKundennamen.Text = "suche Kundennamen"
        Me.CheckSucheKundennamen.UseVisualStyleBackColor = True
        '
        'cbNacherfassung
        '
        Me.cbNacherfassung.AutoSize = True
        Me.cbNacherfassung.Location = New System.Drawing.Point(292, 3)
        Me.cbNacherfassung.Name = "cbNacherfassung"
        Me.cbNacherfassung.Size = New System.Drawing.Size(337, 17)
        Me.cbNacherfassung.TabIndex = 2
        Me.cbNacherfassung.Text = "Nacherfassung (nur bezahlte Rechnungen werden berücksichtigt)"
        Me.cbNacherfassung.UseVisualStyleBackColor = True
        '
        'Label10
        '
        Me.Label10.AutoSize = True
        Me.Label10.Location = New System.Drawing.Point(635, 0)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(71, 13)
        Me.Label10.TabIndex = 31
        Me.Label10.Text = "Prüfe Monate"
        '
        'ComboBoxMonate
        '
        Me.ComboBoxMonate.FormattingEnabled = True
        Me.ComboBoxMonate.Items.AddRange(New Object() {"1", "3", "6", "9", "12", "24"})
        Me.ComboBoxMonate.Location = New System.Drawing.Point(712, 3)
        Me.ComboBoxMonate.Name = "ComboBoxMonate"
        Me.ComboBoxMonate.Size = New System.Drawing.Size(40, 21)
        Me.ComboBoxMonate.TabIndex = 3
        Me.ComboBoxMonate.Text = "3"
        '
        'DataGridViewOffeneRechnungen
        '
        Me.DataGridViewOffeneRechnungen.AllowUserToAddRows = False
        Me.DataGridViewOffeneRechnungen.AutoGenerateColumns = False
        Me.DataGridViewOffeneRechnungen.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridViewOffeneRechnungen.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NummerDataGridViewTextBoxColumn, Me.KundNrDataGridViewTextBoxColumn1, Me.KundenNamenDataGridViewTextBoxColumn, Me.TotalDataGridViewTextBoxColumn, Me.DatumDataGridViewTextBoxColumn, Me.BezahltDataGridViewCheckBoxColumn, Me.WohinDataGridViewTextBoxColumn, Me.TypDataGridViewTextBoxColumn})
        Me.DataGridViewOffeneRechnungen.DataSource = Me.AddinkreditkartenachnameErfCheckBindingSource
        Me.DataGridViewOffeneRechnungen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.DataGridViewOffeneRechnungen.Location = New System.Drawing.Point(508, 123)
        Me.DataGridViewOffeneRechnungen.Name = "DataGridViewOffeneRechnungen"
        Me.TableLayoutPanel1.SetRowSpan(Me.DataGridViewOffeneRechnungen, 6)
        Me.DataGridViewOffeneRechnungen.Size = New System.Drawing.Size(753, 234)
        Me.DataGridViewOffeneRechnungen.TabIndex = 28
        '
        'NummerDataGridViewTextBoxColumn
        '
        Me.NummerDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.NummerDataGridViewTextBoxColumn.DataPropertyName = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.HeaderText = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.Name = "NummerDataGridViewTextBoxColumn"
        Me.NummerDataGridViewTextBoxColumn.Width = 71
        '
        'KundNrDataGridViewTextBoxColumn1
        '
        Me.KundNrDataGridViewTextBoxColumn1.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.KundNrDataGridViewTextBoxColumn1.DataPropertyName = "KundNr"
        Me.KundNrDataGridViewTextBoxColumn1.HeaderText = "KundNr"
        Me.KundNrDataGridViewTextBoxColumn1.Name = "KundNrDataGridViewTextBoxColumn1"
        Me.KundNrDataGridViewTextBoxColumn1.Width = 68
        '
        'KundenNamenDataGridViewTextBoxColumn
        '
        Me.KundenNamenDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.Fill
        Me.KundenNamenDataGridViewTextBoxColumn.DataPropertyName = "KundenNamen"
        Me.KundenNamenDataGridViewTextBoxColumn.HeaderText = "KundenNamen"
        Me.KundenNamenDataGridViewTextBoxColumn.Name = "KundenNamenDataGridViewTextBoxColumn"
        '
        'TotalDataGridViewTextBoxColumn
        '
        Me.TotalDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.TotalDataGridViewTextBoxColumn.DataPropertyName = "Total"
        Me.TotalDataGridViewTextBoxColumn.HeaderText = "Total"
        Me.TotalDataGridViewTextBoxColumn.Name = "TotalDataGridViewTextBoxColumn"
        Me.TotalDataGridViewTextBoxColumn.Width = 56
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        Me.DatumDataGridViewTextBoxColumn.Width = 63
        '
        'BezahltDataGridViewCheckBoxColumn
        '
        Me.BezahltDataGridViewCheckBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.BezahltDataGridViewCheckBoxColumn.DataPropertyName = "Bezahlt"
        Me.BezahltDataGridViewCheckBoxColumn.HeaderText = "Bezahlt"
        Me.BezahltDataGridViewCheckBoxColumn.Name = "BezahltDataGridViewCheckBoxColumn"
        Me.BezahltDataGridViewCheckBoxColumn.Width = 48
        '
        'WohinDataGridViewTextBoxColumn
        '
        Me.WohinDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.AllCells
        Me.WohinDataGridViewTextBoxColumn.DataPropertyName = "Wohin"
        Me.WohinDataGridViewTextBoxColumn.HeaderText = "Wohin"
        Me.WohinDataGridViewTextBoxColumn.Name = "WohinDataGridViewTextBoxColumn"
        Me.WohinDataGridViewTextBoxColumn.Width = 63
        '
        'TypDataGridViewTextBoxColumn
        '
        Me.TypDataGridViewTextBoxColumn.AutoSizeMode = System.Windows.Forms.DataGridViewAutoSizeColumnMode.DisplayedCells
        Me.TypDataGridViewTextBoxColumn.DataPropertyName = "Typ"
        Me.TypDataGridViewTextBoxColumn.HeaderText = "Typ"
        Me.TypDataGridViewTextBoxColumn.Name = "TypDataGridViewTextBoxColumn"
        Me.TypDataGridViewTextBoxColumn.Width = 50
        '
        'AddinkreditkartenachnameErfCheckBindingSource
        '
        Me.AddinkreditkartenachnameErfCheckBindingSource.DataMember = "addin_kreditkarte_nachnameErf_Check"
        Me.AddinkreditkartenachnameErfCheckBindingSource.DataSource = Me.DsNachnahme
        '
        'txtTeilRechNR
        '
        Me.txtTeilRechNR.BackColor = System.Drawing.SystemColors.Info
        Me.txtTeilRechNR.Dock = System.Windows.Forms.DockStyle.Fill
        Me.txtTeilRechNR.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.txtTeilRechNR.Location = New System.Drawing.Point(129, 163)
        Me.txtTeilRechNR.Name = "txtTeilRechNR"
        Me.txtTeilRechNR.Size = New System.Drawing.Size(373, 29)
        Me.txtTeilRechNR.TabIndex = 4
        '
        'AuszugsGruppe
        '
        Me.AuszugsGruppe.DataBindings.Add(New System.Windows.Forms.Binding("SelectedValue", Me.AddinkreditkartenachnameerfvarsBindingSource, "AuszugsGruppe", True))
        Me.AuszugsGruppe.Dock = System.Windows.Forms.DockStyle.Fill
        Me.AuszugsGruppe.FormattingEnabled = True
        Me.AuszugsGruppe.Location = New System.Drawing.Point(129, 83)
        Me.AuszugsGruppe.Name = "AuszugsGruppe"
        Me.AuszugsGruppe.Size = New System.Drawing.Size(373, 21)
        Me.AuszugsGruppe.TabIndex = 2
        '
        'Label8
        '
        Me.Label8.AutoSize = True
        Me.Label8.Location = New System.Drawing.Point(3, 200)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(67, 13)
        Me.Label8.TabIndex = 30
        Me.Label8.Tag = ""
        Me.Label8.Text = "Rechnung#:"
        '
        'TableLayoutPanel2
        '
        Me.TableLayoutPanel2.ColumnCount = 2
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Controls.Add(Me.KundenNamen, 1, 0)
        Me.TableLayoutPanel2.Controls.Add(Me.KundeNr, 0, 0)
        Me.TableLayoutPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TableLayoutPanel2.Location = New System.Drawing.Point(127, 241)
        Me.TableLayoutPanel2.Margin = New System.Windows.Forms.Padding(1)
        Me.TableLayoutPanel2.Name = "TableLayoutPanel2"
        Me.TableLayoutPanel2.RowCount = 1
        Me.TableLayoutPanel2.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 50.0!))
        Me.TableLayoutPanel2.Size = New System.Drawing.Size(377, 38)
        Me.TableLayoutPanel2.TabIndex = 6
        '
        'KundenNamen
        '
        Me.KundenNamen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KundenNamen.Location = New System.Drawing.Point(191, 3)
        Me.KundenNamen.Name = "KundenNamen"
        Me.KundenNamen.Size = New System.Drawing.Size(183, 20)
        Me.KundenNamen.TabIndex = 8
        '
        'KundeNr
        '
        Me.KundeNr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KundeNr.Location = New System.Drawing.Point(3, 3)
        Me.KundeNr.Name = "KundeNr"
        Me.KundeNr.Size = New System.Drawing.Size(182, 20)
        Me.KundeNr.TabIndex = 7
        '
        'Label7
        '
        Me.Label7.AutoSize = True
        Me.Label7.Location = New System.Drawing.Point(508, 80)
        Me.Label7.Name = "Label7"
        Me.Label7.Size = New System.Drawing.Size(291, 13)
        Me.Label7.TabIndex = 25
        Me.Label7.Text = "verfügbare offene Rechnungen / selektieren für Übernahme"
        '
        'KontoNr
        '
        Me.KontoNr.Dock = System.Windows.Forms.DockStyle.Fill
        Me.KontoNr.Location = New System.Drawing.Point(129, 3)
        Me.KontoNr.Name = "KontoNr"
        Me.KontoNr.Size = New System.Drawing.Size(373, 20)
        Me.KontoNr.TabIndex = 31
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(3, 0)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(46, 13)
        Me.Label1.TabIndex = 32
        Me.Label1.Text = "KontoNr"
        '
        'txtFilenameBuchungen
        '
        Me.txtFilenameBuchungen.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.AddinkreditkartenachnameerfvarsBindingSource, "Buchungenfile", True))
        Me.txtFilenameBuchungen.Location = New System.Drawing.Point(508, 3)
        Me.txtFilenameBuchungen.Name = "txtFilenameBuchungen"
        Me.txtFilenameBuchungen.Size = New System.Drawing.Size(512, 20)
        Me.txtFilenameBuchungen.TabIndex = 33
        '
        'Addin_kreditkarte_nachnameerf_eingangTableAdapter
        '
        Me.Addin_kreditkarte_nachnameerf_eingangTableAdapter.ClearBeforeFill = True
        '
        'Addin_kreditkarte_nachnameErf_CheckTableAdapter
        '
        Me.Addin_kreditkarte_nachnameErf_CheckTableAdapter.ClearBeforeFill = True
        '
        'Addin_kreditkarte_nachnameerf_varsTableAdapter
        '
        Me.Addin_kreditkarte_nachnameerf_varsTableAdapter.ClearBeforeFill = True
        '
        'BMDExportTableAdapter
        '
        Me.BMDExportTableAdapter.ClearBeforeFill = True
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZahlungenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 39)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 95
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ZahlungenToolStripMenuItem
        '
        Me.ZahlungenToolStripMenuItem.BackColor = System.Drawing.Color.LightSkyBlue
        Me.ZahlungenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaypalImportToolStripMenuItem, Me.BMDExportToolStripMenuItem})
        Me.ZahlungenToolStripMenuItem.Name = "ZahlungenToolStripMenuItem"
        Me.ZahlungenToolStripMenuItem.Size = New System.Drawing.Size(76, 20)
        Me.ZahlungenToolStripMenuItem.Text = "&Zahlungen"
        '
        'PaypalImportToolStripMenuItem
        '
        Me.PaypalImportToolStripMenuItem.Name = "PaypalImportToolStripMenuItem"
        Me.PaypalImportToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.PaypalImportToolStripMenuItem.Text = "&Zahlungen CSV Import"
        '
        'BMDExportToolStripMenuItem
        '
        Me.BMDExportToolStripMenuItem.Name = "BMDExportToolStripMenuItem"
        Me.BMDExportToolStripMenuItem.Size = New System.Drawing.Size(194, 22)
        Me.BMDExportToolStripMenuItem.Text = "&BMD Export"
        '
        'FormNachnahme
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 761)
        Me.Controls.Add(Me.TableLayoutPanel1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormNachnahme"
        Me.Text = "Erfassung Zahlungen, Vers. 30.04.2021"
        Me.Controls.SetChildIndex(Me.MenuStrip1, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanel1, 0)
        Me.Controls.SetChildIndex(Me.ButtonSchliessen, 0)
        CType(Me.AddinkreditkartenachnameerfvarsBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNachnahme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel1.ResumeLayout(False)
        Me.TableLayoutPanel1.PerformLayout()
        Me.TabControlBuchungen.ResumeLayout(False)
        Me.TabPage1.ResumeLayout(False)
        Me.TabPage1.PerformLayout()
        CType(Me.DataGridView_NachnameErf_Eingang, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddinkreditkartenachnameerfeingangBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TabPageBuchungen.ResumeLayout(False)
        CType(Me.DataGridViewBMDBuchungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BMDExportBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.FlowLayoutPanel2.ResumeLayout(False)
        Me.FlowLayoutPanel2.PerformLayout()
        CType(Me.DataGridViewOffeneRechnungen, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.AddinkreditkartenachnameErfCheckBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.TableLayoutPanel2.ResumeLayout(False)
        Me.TableLayoutPanel2.PerformLayout()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents NNBetrag As TextBox
    Friend WithEvents Label2 As Label
    Friend WithEvents TableLayoutPanel1 As TableLayoutPanel
    Friend WithEvents ButtonOK As Button
    Friend WithEvents TabControlBuchungen As TabControl
    Friend WithEvents TabPage1 As TabPage
    Friend WithEvents Label3 As Label
    Friend WithEvents Label4 As Label
    Friend WithEvents Label5 As Label
    Friend WithEvents Label6 As Label
    Friend WithEvents txtTeilRechNR As TextBox
    Friend WithEvents Auszugsdatum As TextBox
    Friend WithEvents RechNr As TextBox
    Friend WithEvents KundenNamen As TextBox
    Friend WithEvents cbNacherfassung As CheckBox
    Friend WithEvents CheckSucheKundennamen As CheckBox
    Friend WithEvents CheckSucheRechnungsnummer As CheckBox
    Friend WithEvents Label7 As Label
    Friend WithEvents KundeNr As TextBox
    Friend WithEvents FlowLayoutPanel2 As FlowLayoutPanel
    Friend WithEvents DataGridViewOffeneRechnungen As DataGridView
    Friend WithEvents AuszugsGruppe As ComboBox
    Friend WithEvents DataGridView_NachnameErf_Eingang As DataGridView
    Friend WithEvents DsNachnahme As dsNachnahme
    Friend WithEvents AddinkreditkartenachnameerfeingangBindingSource As BindingSource
    Friend WithEvents Addin_kreditkarte_nachnameerf_eingangTableAdapter As dsNachnahmeTableAdapters.addin_kreditkarte_nachnameerf_eingangTableAdapter
    Friend WithEvents AuszugsGruppeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AddinkreditkartenachnameErfCheckBindingSource As BindingSource
    Friend WithEvents Addin_kreditkarte_nachnameErf_CheckTableAdapter As dsNachnahmeTableAdapters.addin_kreditkarte_nachnameErf_CheckTableAdapter
    Friend WithEvents AddinkreditkartenachnameerfvarsBindingSource As BindingSource
    Friend WithEvents Addin_kreditkarte_nachnameerf_varsTableAdapter As dsNachnahmeTableAdapters.addin_kreditkarte_nachnameerf_varsTableAdapter
    Friend WithEvents TabPageBuchungen As TabPage
    Friend WithEvents DataGridViewBMDBuchungen As DataGridView
    Friend WithEvents BMDExportBindingSource As BindingSource
    Friend WithEvents BMDExportTableAdapter As dsNachnahmeTableAdapters.BMDExportTableAdapter
    Friend WithEvents GKtoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BelegDatDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AuszugsdatumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KundNrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AuftragNrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NNBetragDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ExportiertDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents ErfDatumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Label8 As Label
    Friend WithEvents TextBoxTotal As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents TableLayoutPanel2 As TableLayoutPanel
    Friend WithEvents NummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KundNrDataGridViewTextBoxColumn1 As DataGridViewTextBoxColumn
    Friend WithEvents KundenNamenDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TotalDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents DatumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BezahltDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents WohinDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ComboBoxMonate As ComboBox
    Friend WithEvents Label10 As Label
    Friend WithEvents KostDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SatzartDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents GkontoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KontoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BelegnrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BetragDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TextDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BuchsymbolDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BelegdatumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BuchcodeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BuchdatumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MwstDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents SkontopzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ZahlungenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaypalImportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents BMDExportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KontoNr As TextBox
    Friend WithEvents Label1 As Label
    Friend WithEvents txtFilenameBuchungen As TextBox
End Class
