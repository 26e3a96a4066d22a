<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VorgangForm
    Inherits System.Windows.Forms.Form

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
        Me.VorgangBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.TextBoxNummer = New System.Windows.Forms.TextBox()
        Me.dgvArtikeln = New System.Windows.Forms.DataGridView()
        Me.Id = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Nummer = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtNr = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Bezeichnung = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Stk = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.Preis_Brutto = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWST = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelnBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.PositionenBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.ButtonLade = New System.Windows.Forms.Button()
        Me.TextBoxDatum = New System.Windows.Forms.TextBox()
        Me.TextBoxTyp = New System.Windows.Forms.TextBox()
        Me.ButtonSave = New System.Windows.Forms.Button()
        Me.TextBoxSummeBrutto = New System.Windows.Forms.TextBox()
        Me.Button1 = New System.Windows.Forms.Button()
        Me.IdDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtikelDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.StkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisBruttoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWSTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BezeichnungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BeschreibungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWSTSatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.VorgangBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.dgvArtikeln, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.ArtikelnBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.PositionenBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'VorgangBindingSource
        '
        Me.VorgangBindingSource.DataSource = GetType(IntraSell_EF.Vorgang)
        '
        'TextBoxNummer
        '
        Me.TextBoxNummer.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangBindingSource, "Nummer", True))
        Me.TextBoxNummer.Location = New System.Drawing.Point(51, 69)
        Me.TextBoxNummer.Name = "TextBoxNummer"
        Me.TextBoxNummer.Size = New System.Drawing.Size(129, 20)
        Me.TextBoxNummer.TabIndex = 0
        '
        'dgvArtikeln
        '
        Me.dgvArtikeln.Anchor = CType((((System.Windows.Forms.AnchorStyles.Top Or System.Windows.Forms.AnchorStyles.Bottom) _
            Or System.Windows.Forms.AnchorStyles.Left) _
            Or System.Windows.Forms.AnchorStyles.Right), System.Windows.Forms.AnchorStyles)
        Me.dgvArtikeln.AutoGenerateColumns = False
        Me.dgvArtikeln.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.dgvArtikeln.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Id, Me.Nummer, Me.ArtNr, Me.Bezeichnung, Me.Stk, Me.Preis_Brutto, Me.MWST, Me.IdDataGridViewTextBoxColumn, Me.NummerDataGridViewTextBoxColumn, Me.TypDataGridViewTextBoxColumn, Me.ArtNrDataGridViewTextBoxColumn, Me.ArtikelDataGridViewTextBoxColumn, Me.StkDataGridViewTextBoxColumn, Me.PreisNettoDataGridViewTextBoxColumn, Me.PreisBruttoDataGridViewTextBoxColumn, Me.MWSTDataGridViewTextBoxColumn, Me.BezeichnungDataGridViewTextBoxColumn, Me.BeschreibungDataGridViewTextBoxColumn, Me.MWSTSatzDataGridViewTextBoxColumn})
        Me.dgvArtikeln.DataSource = Me.ArtikelnBindingSource
        Me.dgvArtikeln.Location = New System.Drawing.Point(13, 152)
        Me.dgvArtikeln.Name = "dgvArtikeln"
        Me.dgvArtikeln.Size = New System.Drawing.Size(1110, 286)
        Me.dgvArtikeln.TabIndex = 1
        '
        'Id
        '
        Me.Id.DataPropertyName = "Id"
        Me.Id.HeaderText = "Id"
        Me.Id.Name = "Id"
        '
        'Nummer
        '
        Me.Nummer.DataPropertyName = "Nummer"
        Me.Nummer.HeaderText = "Nummer"
        Me.Nummer.Name = "Nummer"
        '
        'ArtNr
        '
        Me.ArtNr.DataPropertyName = "ArtNr"
        Me.ArtNr.HeaderText = "ArtNr"
        Me.ArtNr.Name = "ArtNr"
        '
        'Bezeichnung
        '
        Me.Bezeichnung.DataPropertyName = "Bezeichnung"
        Me.Bezeichnung.HeaderText = "Bezeichnung"
        Me.Bezeichnung.Name = "Bezeichnung"
        Me.Bezeichnung.Width = 200
        '
        'Stk
        '
        Me.Stk.DataPropertyName = "Stk"
        Me.Stk.HeaderText = "Stk"
        Me.Stk.Name = "Stk"
        '
        'Preis_Brutto
        '
        Me.Preis_Brutto.DataPropertyName = "Preis_Brutto"
        Me.Preis_Brutto.HeaderText = "Preis_Brutto"
        Me.Preis_Brutto.Name = "Preis_Brutto"
        '
        'MWST
        '
        Me.MWST.DataPropertyName = "MWST"
        Me.MWST.HeaderText = "MWST"
        Me.MWST.Name = "MWST"
        '
        'ArtikelnBindingSource
        '
        Me.ArtikelnBindingSource.DataSource = Me.PositionenBindingSource
        '
        'PositionenBindingSource
        '
        Me.PositionenBindingSource.DataSource = GetType(IntraSell_EF.VorgangArtikel)
        '
        'ButtonLade
        '
        Me.ButtonLade.Location = New System.Drawing.Point(13, 13)
        Me.ButtonLade.Name = "ButtonLade"
        Me.ButtonLade.Size = New System.Drawing.Size(89, 39)
        Me.ButtonLade.TabIndex = 2
        Me.ButtonLade.Text = "Lade Daten"
        Me.ButtonLade.UseVisualStyleBackColor = True
        '
        'TextBoxDatum
        '
        Me.TextBoxDatum.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangBindingSource, "Datum", True))
        Me.TextBoxDatum.Location = New System.Drawing.Point(13, 95)
        Me.TextBoxDatum.Name = "TextBoxDatum"
        Me.TextBoxDatum.Size = New System.Drawing.Size(167, 20)
        Me.TextBoxDatum.TabIndex = 3
        '
        'TextBoxTyp
        '
        Me.TextBoxTyp.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangBindingSource, "Typ", True))
        Me.TextBoxTyp.Location = New System.Drawing.Point(13, 69)
        Me.TextBoxTyp.Name = "TextBoxTyp"
        Me.TextBoxTyp.Size = New System.Drawing.Size(32, 20)
        Me.TextBoxTyp.TabIndex = 4
        '
        'ButtonSave
        '
        Me.ButtonSave.Location = New System.Drawing.Point(110, 12)
        Me.ButtonSave.Name = "ButtonSave"
        Me.ButtonSave.Size = New System.Drawing.Size(70, 40)
        Me.ButtonSave.TabIndex = 5
        Me.ButtonSave.Text = "Speichern"
        Me.ButtonSave.UseVisualStyleBackColor = True
        '
        'TextBoxSummeBrutto
        '
        Me.TextBoxSummeBrutto.DataBindings.Add(New System.Windows.Forms.Binding("Text", Me.VorgangBindingSource, "SummeBrutto", True))
        Me.TextBoxSummeBrutto.Location = New System.Drawing.Point(12, 121)
        Me.TextBoxSummeBrutto.Name = "TextBoxSummeBrutto"
        Me.TextBoxSummeBrutto.Size = New System.Drawing.Size(167, 20)
        Me.TextBoxSummeBrutto.TabIndex = 6
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(1053, 106)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(70, 40)
        Me.Button1.TabIndex = 7
        Me.Button1.Text = "Artikel Einfügen"
        Me.Button1.UseVisualStyleBackColor = True
        '
        'IdDataGridViewTextBoxColumn
        '
        Me.IdDataGridViewTextBoxColumn.DataPropertyName = "Id"
        Me.IdDataGridViewTextBoxColumn.HeaderText = "Id"
        Me.IdDataGridViewTextBoxColumn.Name = "IdDataGridViewTextBoxColumn"
        '
        'NummerDataGridViewTextBoxColumn
        '
        Me.NummerDataGridViewTextBoxColumn.DataPropertyName = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.HeaderText = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.Name = "NummerDataGridViewTextBoxColumn"
        '
        'TypDataGridViewTextBoxColumn
        '
        Me.TypDataGridViewTextBoxColumn.DataPropertyName = "Typ"
        Me.TypDataGridViewTextBoxColumn.HeaderText = "Typ"
        Me.TypDataGridViewTextBoxColumn.Name = "TypDataGridViewTextBoxColumn"
        '
        'ArtNrDataGridViewTextBoxColumn
        '
        Me.ArtNrDataGridViewTextBoxColumn.DataPropertyName = "ArtNr"
        Me.ArtNrDataGridViewTextBoxColumn.HeaderText = "ArtNr"
        Me.ArtNrDataGridViewTextBoxColumn.Name = "ArtNrDataGridViewTextBoxColumn"
        '
        'ArtikelDataGridViewTextBoxColumn
        '
        Me.ArtikelDataGridViewTextBoxColumn.DataPropertyName = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn.HeaderText = "Artikel"
        Me.ArtikelDataGridViewTextBoxColumn.Name = "ArtikelDataGridViewTextBoxColumn"
        '
        'StkDataGridViewTextBoxColumn
        '
        Me.StkDataGridViewTextBoxColumn.DataPropertyName = "Stk"
        Me.StkDataGridViewTextBoxColumn.HeaderText = "Stk"
        Me.StkDataGridViewTextBoxColumn.Name = "StkDataGridViewTextBoxColumn"
        '
        'PreisNettoDataGridViewTextBoxColumn
        '
        Me.PreisNettoDataGridViewTextBoxColumn.DataPropertyName = "Preis_Netto"
        Me.PreisNettoDataGridViewTextBoxColumn.HeaderText = "Preis_Netto"
        Me.PreisNettoDataGridViewTextBoxColumn.Name = "PreisNettoDataGridViewTextBoxColumn"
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
        'BezeichnungDataGridViewTextBoxColumn
        '
        Me.BezeichnungDataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.HeaderText = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.Name = "BezeichnungDataGridViewTextBoxColumn"
        '
        'BeschreibungDataGridViewTextBoxColumn
        '
        Me.BeschreibungDataGridViewTextBoxColumn.DataPropertyName = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.HeaderText = "Beschreibung"
        Me.BeschreibungDataGridViewTextBoxColumn.Name = "BeschreibungDataGridViewTextBoxColumn"
        '
        'MWSTSatzDataGridViewTextBoxColumn
        '
        Me.MWSTSatzDataGridViewTextBoxColumn.DataPropertyName = "MWSTSatz"
        Me.MWSTSatzDataGridViewTextBoxColumn.HeaderText = "MWSTSatz"
        Me.MWSTSatzDataGridViewTextBoxColumn.Name = "MWSTSatzDataGridViewTextBoxColumn"
        '
        'VorgangForm
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1135, 450)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.TextBoxSummeBrutto)
        Me.Controls.Add(Me.ButtonSave)
        Me.Controls.Add(Me.TextBoxTyp)
        Me.Controls.Add(Me.TextBoxDatum)
        Me.Controls.Add(Me.ButtonLade)
        Me.Controls.Add(Me.dgvArtikeln)
        Me.Controls.Add(Me.TextBoxNummer)
        Me.Name = "VorgangForm"
        Me.Text = "Vorgang"
        CType(Me.VorgangBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.dgvArtikeln, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.ArtikelnBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.PositionenBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents VorgangBindingSource As BindingSource
    Friend WithEvents TextBoxNummer As TextBox
    Friend WithEvents dgvArtikeln As DataGridView
    Friend WithEvents ArtikelnBindingSource As BindingSource
    Friend WithEvents ButtonLade As Button
    Friend WithEvents TextBoxDatum As TextBox
    Friend WithEvents TextBoxTyp As TextBox
    Friend WithEvents ButtonSave As Button
    Friend WithEvents Id As DataGridViewTextBoxColumn
    Friend WithEvents Nummer As DataGridViewTextBoxColumn
    Friend WithEvents ArtNr As DataGridViewTextBoxColumn
    Friend WithEvents Bezeichnung As DataGridViewTextBoxColumn
    Friend WithEvents Stk As DataGridViewTextBoxColumn
    Friend WithEvents Preis_Brutto As DataGridViewTextBoxColumn
    Friend WithEvents MWST As DataGridViewTextBoxColumn
    Friend WithEvents TextBoxSummeBrutto As TextBox
    Friend WithEvents Button1 As Button
    Friend WithEvents PositionenBindingSource As BindingSource
    Friend WithEvents IdDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents NummerDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents TypDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ArtNrDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents ArtikelDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents StkDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PreisNettoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents PreisBruttoDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MWSTDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BezeichnungDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents BeschreibungDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
    Friend WithEvents MWSTSatzDataGridViewTextBoxColumn As DataGridViewTextBoxColumn
End Class
