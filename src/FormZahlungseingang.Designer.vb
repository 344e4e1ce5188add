<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()>
Partial Class FormZahlungseingang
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
        Dim DataGridViewCellStyle1 As System.Windows.Forms.DataGridViewCellStyle = New System.Windows.Forms.DataGridViewCellStyle()
        Me.DataGridView1 = New System.Windows.Forms.DataGridView()
        Me.ButtonFilter = New System.Windows.Forms.Button()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.DateTimePickerAb = New System.Windows.Forms.DateTimePicker()
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ImportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.PaypalToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.KreditkarteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZuordnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ZahlungenZuordnenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.TextBox1 = New System.Windows.Forms.TextBox()
        Me.DateTimePickerBis = New System.Windows.Forms.DateTimePicker()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.AddinpaypalBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.DsNachnahme = New IntraSell_Net_ImpEx.dsNachnahme()
        Me.Addin_paypalTableAdapter = New IntraSell_Net_ImpEx.dsNachnahmeTableAdapters.addin_zahlungseingangTableAdapter()
        Me.TextBoxTotal = New System.Windows.Forms.TextBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.NrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Kontonr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundennameDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.AuftragNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BetragDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ZahlungZugeordnetDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AuszugsGruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ImportiertAmDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.MenuStrip1.SuspendLayout()
        CType(Me.AddinpaypalBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.DsNachnahme, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'ButtonSchliessen
        '
        Me.ButtonSchliessen.Location = New System.Drawing.Point(1399, 770)
        '
        'DataGridView1
        '
        Me.DataGridView1.Anchor = CType(((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right, System.Windows.Forms.AnchorStyles)
        Me.DataGridView1.AllowUserToAddRows = False
        Me.DataGridView1.AutoGenerateColumns = False
        Me.DataGridView1.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DataGridView1.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.NrDataGridViewTextBoxColumn, Me.Kontonr, Me.DatumDataGridViewTextBoxColumn, Me.KundennameDataGridViewTextBoxColumn, Me.KundNrDataGridViewTextBoxColumn, Me.AuftragNrDataGridViewTextBoxColumn, Me.BetragDataGridViewTextBoxColumn, Me.ZahlungZugeordnetDataGridViewCheckBoxColumn, Me.AuszugsGruppeDataGridViewTextBoxColumn, Me.ImportiertAmDataGridViewTextBoxColumn})
        Me.DataGridView1.DataSource = Me.AddinpaypalBindingSource
        Me.DataGridView1.Location = New System.Drawing.Point(12, 102)
        Me.DataGridView1.Name = "DataGridView1"
        Me.DataGridView1.Size = New System.Drawing.Size(1240, 426)
        Me.DataGridView1.TabIndex = 95
        '
        'ButtonFilter
        '
        Me.ButtonFilter.Location = New System.Drawing.Point(575, 63)
        Me.ButtonFilter.Name = "ButtonFilter"
        Me.ButtonFilter.Size = New System.Drawing.Size(88, 33)
        Me.ButtonFilter.TabIndex = 97
        Me.ButtonFilter.Text = "Filter"
        Me.ButtonFilter.UseVisualStyleBackColor = True
        '
        'Label1
        '
        Me.Label1.AutoSize = True
        Me.Label1.Location = New System.Drawing.Point(200, 67)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(53, 13)
        Me.Label1.TabIndex = 99
        Me.Label1.Text = "Datum ab"
        '
        'DateTimePickerAb
        '
        Me.DateTimePickerAb.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerAb.Location = New System.Drawing.Point(259, 67)
        Me.DateTimePickerAb.MinDate = New Date(2022, 1, 1, 0, 0, 0, 0)
        Me.DateTimePickerAb.Name = "DateTimePickerAb"
        Me.DateTimePickerAb.Size = New System.Drawing.Size(116, 20)
        Me.DateTimePickerAb.TabIndex = 100
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportToolStripMenuItem, Me.ZuordnenToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 39)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.Size = New System.Drawing.Size(1264, 24)
        Me.MenuStrip1.TabIndex = 101
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ImportToolStripMenuItem
        '
        Me.ImportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.PaypalToolStripMenuItem, Me.KreditkarteToolStripMenuItem})
        Me.ImportToolStripMenuItem.Name = "ImportToolStripMenuItem"
        Me.ImportToolStripMenuItem.Size = New System.Drawing.Size(55, 20)
        Me.ImportToolStripMenuItem.Text = "&Import"
        '
        'PaypalToolStripMenuItem
        '
        Me.PaypalToolStripMenuItem.Name = "PaypalToolStripMenuItem"
        Me.PaypalToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.PaypalToolStripMenuItem.Text = "&Paypal"
        '
        'KreditkarteToolStripMenuItem
        '
        Me.KreditkarteToolStripMenuItem.Name = "KreditkarteToolStripMenuItem"
        Me.KreditkarteToolStripMenuItem.Size = New System.Drawing.Size(180, 22)
        Me.KreditkarteToolStripMenuItem.Text = "&Kreditkarte"
        '
        'ZuordnenToolStripMenuItem
        '
        Me.ZuordnenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ZahlungenZuordnenToolStripMenuItem})
        Me.ZuordnenToolStripMenuItem.Name = "ZuordnenToolStripMenuItem"
        Me.ZuordnenToolStripMenuItem.Size = New System.Drawing.Size(71, 20)
        Me.ZuordnenToolStripMenuItem.Text = "&Zuordnen"
        '
        'ZahlungenZuordnenToolStripMenuItem
        '
        Me.ZahlungenZuordnenToolStripMenuItem.Name = "ZahlungenZuordnenToolStripMenuItem"
        Me.ZahlungenZuordnenToolStripMenuItem.Size = New System.Drawing.Size(184, 22)
        Me.ZahlungenZuordnenToolStripMenuItem.Text = "&Zahlungen zuordnen"
        '
        'Label2
        '
        Me.Label2.AutoSize = True
        Me.Label2.Location = New System.Drawing.Point(12, 73)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(38, 13)
        Me.Label2.TabIndex = 102
        Me.Label2.Text = "Suche"
        '
        'TextBox1
        '
        Me.TextBox1.Enabled = False
        Me.TextBox1.Location = New System.Drawing.Point(71, 65)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(116, 20)
        Me.TextBox1.TabIndex = 103
        '
        'DateTimePickerBis
        '
        Me.DateTimePickerBis.Format = System.Windows.Forms.DateTimePickerFormat.[Short]
        Me.DateTimePickerBis.Location = New System.Drawing.Point(441, 67)
        Me.DateTimePickerBis.MinDate = New Date(2022, 1, 1, 0, 0, 0, 0)
        Me.DateTimePickerBis.Name = "DateTimePickerBis"
        Me.DateTimePickerBis.Size = New System.Drawing.Size(116, 20)
        Me.DateTimePickerBis.TabIndex = 105
        '
        'Label3
        '
        Me.Label3.AutoSize = True
        Me.Label3.Location = New System.Drawing.Point(382, 67)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(54, 13)
        Me.Label3.TabIndex = 104
        Me.Label3.Text = "Datum bis"
        '
        'AddinpaypalBindingSource
        '
        Me.AddinpaypalBindingSource.DataMember = "addin_zahlungseingang"
        Me.AddinpaypalBindingSource.DataSource = Me.DsNachnahme
        '
        'DsNachnahme
        '
        Me.DsNachnahme.DataSetName = "dsNachnahme"
        Me.DsNachnahme.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'Addin_paypalTableAdapter
        '
        Me.Addin_paypalTableAdapter.ClearBeforeFill = True
        '
        'TextBoxTotal
        '
        Me.TextBoxTotal.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.TextBoxTotal.Location = New System.Drawing.Point(650, 534)
        Me.TextBoxTotal.Name = "TextBoxTotal"
        Me.TextBoxTotal.Size = New System.Drawing.Size(100, 20)
        Me.TextBoxTotal.TabIndex = 107
        Me.TextBoxTotal.TextAlign = System.Windows.Forms.HorizontalAlignment.Right
        '
        'Label9
        '
        Me.Label9.Anchor = CType((System.Windows.Forms.AnchorStyles.Bottom Or System.Windows.Forms.AnchorStyles.Left), System.Windows.Forms.AnchorStyles)
        Me.Label9.AutoSize = True
        Me.Label9.Location = New System.Drawing.Point(581, 537)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(34, 13)
        Me.Label9.TabIndex = 106
        Me.Label9.Text = "Total:"
        '
        'NrDataGridViewTextBoxColumn
        '
        Me.NrDataGridViewTextBoxColumn.DataPropertyName = "Nr"
        Me.NrDataGridViewTextBoxColumn.HeaderText = "Nr"
        Me.NrDataGridViewTextBoxColumn.Name = "NrDataGridViewTextBoxColumn"
        '
        'Kontonr
        '
        Me.Kontonr.DataPropertyName = "Kontonr"
        Me.Kontonr.HeaderText = "Kontonr"
        Me.Kontonr.Name = "Kontonr"
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        '
        'KundennameDataGridViewTextBoxColumn
        '
        Me.KundennameDataGridViewTextBoxColumn.DataPropertyName = "Kundenname"
        Me.KundennameDataGridViewTextBoxColumn.HeaderText = "Kundenname"
        Me.KundennameDataGridViewTextBoxColumn.Name = "KundennameDataGridViewTextBoxColumn"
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
        'BetragDataGridViewTextBoxColumn
        '
        Me.BetragDataGridViewTextBoxColumn.DataPropertyName = "Betrag"
        DataGridViewCellStyle1.Alignment = System.Windows.Forms.DataGridViewContentAlignment.MiddleRight
        DataGridViewCellStyle1.Format = "N2"
        DataGridViewCellStyle1.NullValue = Nothing
        Me.BetragDataGridViewTextBoxColumn.DefaultCellStyle = DataGridViewCellStyle1
        Me.BetragDataGridViewTextBoxColumn.HeaderText = "Betrag"
        Me.BetragDataGridViewTextBoxColumn.Name = "BetragDataGridViewTextBoxColumn"
        '
        'ZahlungZugeordnetDataGridViewCheckBoxColumn
        '
        Me.ZahlungZugeordnetDataGridViewCheckBoxColumn.DataPropertyName = "ZahlungZugeordnet"
        Me.ZahlungZugeordnetDataGridViewCheckBoxColumn.HeaderText = "Zugeordnet"
        Me.ZahlungZugeordnetDataGridViewCheckBoxColumn.Name = "ZahlungZugeordnetDataGridViewCheckBoxColumn"
        '
        'AuszugsGruppeDataGridViewTextBoxColumn
        '
        Me.AuszugsGruppeDataGridViewTextBoxColumn.DataPropertyName = "AuszugsGruppe"
        Me.AuszugsGruppeDataGridViewTextBoxColumn.HeaderText = "Auszugs Gruppe"
        Me.AuszugsGruppeDataGridViewTextBoxColumn.Name = "AuszugsGruppeDataGridViewTextBoxColumn"
        '
        'ImportiertAmDataGridViewTextBoxColumn
        '
        Me.ImportiertAmDataGridViewTextBoxColumn.DataPropertyName = "ImportiertAm"
        Me.ImportiertAmDataGridViewTextBoxColumn.HeaderText = "ImportiertAm"
        Me.ImportiertAmDataGridViewTextBoxColumn.Name = "ImportiertAmDataGridViewTextBoxColumn"
        '
        'FormZahlungseingang
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1264, 561)
        Me.Controls.Add(Me.TextBoxTotal)
        Me.Controls.Add(Me.Label9)
        Me.Controls.Add(Me.DateTimePickerBis)
        Me.Controls.Add(Me.Label3)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.Label2)
        Me.Controls.Add(Me.DateTimePickerAb)
        Me.Controls.Add(Me.Label1)
        Me.Controls.Add(Me.ButtonFilter)
        Me.Controls.Add(Me.DataGridView1)
        Me.Controls.Add(Me.MenuStrip1)
        Me.ForeColor = System.Drawing.Color.FromArgb(CType(CType(45, Byte), Integer), CType(CType(43, Byte), Integer), CType(CType(44, Byte), Integer))
        Me.MainMenuStrip = Me.MenuStrip1
        Me.Name = "FormZahlungseingang"
        Me.Text = "Zahlungseingang Import & Zuordnung"
        Me.Controls.SetChildIndex(Me.MenuStrip1, 0)
        Me.Controls.SetChildIndex(Me.ButtonSchliessen, 0)
        Me.Controls.SetChildIndex(Me.DataGridView1, 0)
        Me.Controls.SetChildIndex(Me.ButtonFilter, 0)
        Me.Controls.SetChildIndex(Me.Label1, 0)
        Me.Controls.SetChildIndex(Me.DateTimePickerAb, 0)
        Me.Controls.SetChildIndex(Me.Label2, 0)
        Me.Controls.SetChildIndex(Me.TextBox1, 0)
        Me.Controls.SetChildIndex(Me.Label3, 0)
        Me.Controls.SetChildIndex(Me.DateTimePickerBis, 0)
        Me.Controls.SetChildIndex(Me.Label9, 0)
        Me.Controls.SetChildIndex(Me.TextBoxTotal, 0)
        CType(Me.DataGridView1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        CType(Me.AddinpaypalBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.DsNachnahme, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Friend WithEvents DataGridView1 As DataGridView
    Friend WithEvents DsNachnahme As dsNachnahme
    Friend WithEvents AddinpaypalBindingSource As BindingSource
    Friend WithEvents Addin_paypalTableAdapter As dsNachnahmeTableAdapters.addin_zahlungseingangTableAdapter
    Friend WithEvents ButtonFilter As Button
    Friend WithEvents Label1 As Label
    Friend WithEvents DateTimePickerAb As DateTimePicker
    Friend WithEvents MenuStrip1 As MenuStrip
    Friend WithEvents ImportToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents PaypalToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents KreditkarteToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZuordnenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents ZahlungenZuordnenToolStripMenuItem As ToolStripMenuItem
    Friend WithEvents Label2 As Label
    Friend WithEvents TextBox1 As TextBox
    Friend WithEvents DateTimePickerBis As DateTimePicker
    Friend WithEvents Label3 As Label
    Friend WithEvents TextBoxTotal As TextBox
    Friend WithEvents Label9 As Label
    Friend WithEvents NrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents Kontonr As DataGridViewTextBoxColumn
    Friend WithEvents DatumDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KundennameDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents KundNrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents AuftragNrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BetragDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ZahlungZugeordnetDataGridViewCheckBoxColumn As DataGridViewCheckBoxColumn
    Friend WithEvents AuszugsGruppeDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ImportiertAmDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
