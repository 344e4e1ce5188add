<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class AbstractMenuForm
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
        Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
        Me.ImportExpotToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ArtikelToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.KundenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.BMDToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemGLS = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripMenuItemNN = New System.Windows.Forms.ToolStripMenuItem()
        Me.BereinigenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.TableLayoutPanelMain = New System.Windows.Forms.TableLayoutPanel()
        Me.ButtonBMD = New System.Windows.Forms.Button()
        Me.ButtonGLS = New System.Windows.Forms.Button()
        Me.ButtonNN = New System.Windows.Forms.Button()
        Me.ButtonReinigen = New System.Windows.Forms.Button()
        Me.ButtonKunden = New System.Windows.Forms.Button()
        Me.ButtonArtikel = New System.Windows.Forms.Button()
        Me.MenuStrip1.SuspendLayout()
        Me.TableLayoutPanelMain.SuspendLayout()
        Me.SuspendLayout()
        '
        'ButtonSchliessen
        '
        Me.ButtonSchliessen.Location = New System.Drawing.Point(935, 659)
        '
        'MenuStrip1
        '
        Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImportExpotToolStripMenuItem})
        Me.MenuStrip1.Location = New System.Drawing.Point(0, 39)
        Me.MenuStrip1.Name = "MenuStrip1"
        Me.MenuStrip1.RenderMode = System.Windows.Forms.ToolStripRenderMode.Professional
        Me.MenuStrip1.Size = New System.Drawing.Size(1008, 24)
        Me.MenuStrip1.TabIndex = 98
        Me.MenuStrip1.Text = "MenuStrip1"
        '
        'ImportExpotToolStripMenuItem
        '
        Me.ImportExpotToolStripMenuItem.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ImportExpotToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArtikelToolStripMenuItem1, Me.KundenToolStripMenuItem1, Me.BMDToolStripMenuItem, Me.ToolStripMenuItemGLS, Me.ToolStripMenuItemNN, Me.BereinigenToolStripMenuItem1})
        Me.ImportExpotToolStripMenuItem.MergeAction = System.Windows.Forms.MergeAction.Insert
        Me.ImportExpotToolStripMenuItem.MergeIndex = 2
        Me.ImportExpotToolStripMenuItem.Name = "ImportExpotToolStripMenuItem"
        Me.ImportExpotToolStripMenuItem.Size = New System.Drawing.Size(99, 20)
        Me.ImportExpotToolStripMenuItem.Text = "Import&&Export"
        '
        'ArtikelToolStripMenuItem1
        '
        Me.ArtikelToolStripMenuItem1.Name = "ArtikelToolStripMenuItem1"
        Me.ArtikelToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.ArtikelToolStripMenuItem1.Text = "&Artikel"
        '
        'KundenToolStripMenuItem1
        '
        Me.KundenToolStripMenuItem1.Name = "KundenToolStripMenuItem1"
        Me.KundenToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.KundenToolStripMenuItem1.Text = "&Kunden"
        '
        'BMDToolStripMenuItem
        '
        Me.BMDToolStripMenuItem.Name = "BMDToolStripMenuItem"
        Me.BMDToolStripMenuItem.Size = New System.Drawing.Size(193, 22)
        Me.BMDToolStripMenuItem.Text = "&BMD"
        '
        'ToolStripMenuItemGLS
        '
        Me.ToolStripMenuItemGLS.Name = "ToolStripMenuItemGLS"
        Me.ToolStripMenuItemGLS.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItemGLS.Text = "&GLS"
        '
        'ToolStripMenuItemNN
        '
        Me.ToolStripMenuItemNN.Name = "ToolStripMenuItemNN"
        Me.ToolStripMenuItemNN.Size = New System.Drawing.Size(193, 22)
        Me.ToolStripMenuItemNN.Text = "&Nachnahme Erfassung"
        '
        'BereinigenToolStripMenuItem1
        '
        Me.BereinigenToolStripMenuItem1.Name = "BereinigenToolStripMenuItem1"
        Me.BereinigenToolStripMenuItem1.Size = New System.Drawing.Size(193, 22)
        Me.BereinigenToolStripMenuItem1.Text = "&Bereinigen"
        '
        'TableLayoutPanelMain
        '
        Me.TableLayoutPanelMain.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.TableLayoutPanelMain.BackColor = System.Drawing.Color.Transparent
        Me.TableLayoutPanelMain.ColumnCount = 3
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelMain.ColumnStyles.Add(New System.Windows.Forms.ColumnStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelMain.Controls.Add(Me.ButtonBMD, 2, 1)
        Me.TableLayoutPanelMain.Controls.Add(Me.ButtonGLS, 1, 1)
        Me.TableLayoutPanelMain.Controls.Add(Me.ButtonNN, 0, 1)
        Me.TableLayoutPanelMain.Controls.Add(Me.ButtonReinigen, 2, 0)
        Me.TableLayoutPanelMain.Controls.Add(Me.ButtonKunden, 1, 0)
        Me.TableLayoutPanelMain.Controls.Add(Me.ButtonArtikel, 0, 0)
        Me.TableLayoutPanelMain.Location = New System.Drawing.Point(12, 66)
        Me.TableLayoutPanelMain.Name = "TableLayoutPanelMain"
        Me.TableLayoutPanelMain.RowCount = 3
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelMain.RowStyles.Add(New System.Windows.Forms.RowStyle(System.Windows.Forms.SizeType.Percent, 33.33333!))
        Me.TableLayoutPanelMain.Size = New System.Drawing.Size(987, 587)
        Me.TableLayoutPanelMain.TabIndex = 99
        '
        'ButtonBMD
        '
        Me.ButtonBMD.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ButtonBMD.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonBMD.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonBMD.Location = New System.Drawing.Point(661, 198)
        Me.ButtonBMD.Name = "ButtonBMD"
        Me.ButtonBMD.Size = New System.Drawing.Size(323, 189)
        Me.ButtonBMD.TabIndex = 5
        Me.ButtonBMD.Text = "BMD Buchhaltung"
        Me.ButtonBMD.UseVisualStyleBackColor = False
        '
        'ButtonGLS
        '
        Me.ButtonGLS.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ButtonGLS.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonGLS.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonGLS.Location = New System.Drawing.Point(332, 198)
        Me.ButtonGLS.Name = "ButtonGLS"
        Me.ButtonGLS.Size = New System.Drawing.Size(323, 189)
        Me.ButtonGLS.TabIndex = 4
        Me.ButtonGLS.Text = "GLS Paketdaten"
        Me.ButtonGLS.UseVisualStyleBackColor = False
        '
        'ButtonNN
        '
        Me.ButtonNN.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ButtonNN.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonNN.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonNN.Location = New System.Drawing.Point(3, 198)
        Me.ButtonNN.Name = "ButtonNN"
        Me.ButtonNN.Size = New System.Drawing.Size(323, 189)
        Me.ButtonNN.TabIndex = 3
        Me.ButtonNN.Text = "Nachnahme Erfassung"
        Me.ButtonNN.UseVisualStyleBackColor = False
        '
        'ButtonReinigen
        '
        Me.ButtonReinigen.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ButtonReinigen.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonReinigen.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonReinigen.Location = New System.Drawing.Point(661, 3)
        Me.ButtonReinigen.Name = "ButtonReinigen"
        Me.ButtonReinigen.Size = New System.Drawing.Size(323, 189)
        Me.ButtonReinigen.TabIndex = 2
        Me.ButtonReinigen.Text = "Daten Bereinigen"
        Me.ButtonReinigen.UseVisualStyleBackColor = False
        '
        'ButtonKunden
        '
        Me.ButtonKunden.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ButtonKunden.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonKunden.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonKunden.Location = New System.Drawing.Point(332, 3)
        Me.ButtonKunden.Name = "ButtonKunden"
        Me.ButtonKunden.Size = New System.Drawing.Size(323, 189)
        Me.ButtonKunden.TabIndex = 1
        Me.ButtonKunden.Text = "Kunden"
        Me.ButtonKunden.UseVisualStyleBackColor = False
        '
        'ButtonArtikel
        '
        Me.ButtonArtikel.BackColor = System.Drawing.Color.DeepSkyBlue
        Me.ButtonArtikel.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ButtonArtikel.Font = New System.Drawing.Font("Microsoft Sans Serif", 12.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.ButtonArtikel.Location = New System.Drawing.Point(3, 3)
        Me.ButtonArtikel.Name = "ButtonArtikel"
        Me.ButtonArtikel.Size = New System.Drawing.Size(323, 189)
        Me.ButtonArtikel.TabIndex = 0
        Me.ButtonArtikel.Text = "Artikel"
        Me.ButtonArtikel.UseVisualStyleBackColor = False
        '
        'AbstractMenuForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.BackColor = System.Drawing.Color.White
        Me.BackgroundImage = My.Resources.Resources.company
        Me.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Zoom
        Me.ClientSize = New System.Drawing.Size(1008, 761)
        Me.Controls.Add(Me.TableLayoutPanelMain)
        Me.Controls.Add(Me.MenuStrip1)
        Me.Name = "AbstractMenuForm"
        Me.Text = "Daten Import & Export, Vers. 30.04.2020"
        Me.Controls.SetChildIndex(Me.ButtonSchliessen, 0)
        Me.Controls.SetChildIndex(Me.MenuStrip1, 0)
        Me.Controls.SetChildIndex(Me.TableLayoutPanelMain, 0)
        Me.MenuStrip1.ResumeLayout(False)
        Me.MenuStrip1.PerformLayout()
        Me.TableLayoutPanelMain.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
    Friend WithEvents ImportExpotToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ArtikelToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents KundenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BMDToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents BereinigenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemGLS As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripMenuItemNN As ToolStripMenuItem
    Friend WithEvents TableLayoutPanelMain As TableLayoutPanel
    Friend WithEvents ButtonBMD As Button
    Friend WithEvents ButtonGLS As Button
    Friend WithEvents ButtonNN As Button
    Friend WithEvents ButtonReinigen As Button
    Friend WithEvents ButtonKunden As Button
    Friend WithEvents ButtonArtikel As Button
End Class
