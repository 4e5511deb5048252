<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class VorgangStat
    Inherits VorgangListe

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
        Me.DsVorgaenge = New SyveMex.dsVorgaenge()
        Me.BuchVorgangArtikelVerkaufBindingSource = New System.Windows.Forms.BindingSource(Me.components)
        Me.BuchVorgangArtikelVerkaufTableAdapter = New SyveMex.dsVorgaengeTableAdapters.buchVorgangArtikelVerkaufTableAdapter()
        Me.BuchVorgangArtikelVerkaufDataGridView = New System.Windows.Forms.DataGridView()
        Me.JahrUmsatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MonatUmsatzDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.DatumDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.TypDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.NummerDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EANDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BezeichnungDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.ArtKatNrDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KategorieDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundengruppeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.KundeDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.BezahltDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AusgedrucktDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.AbgeschlossenDataGridViewCheckBoxColumn = New System.Windows.Forms.DataGridViewCheckBoxColumn()
        Me.StkDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.EKPreisDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisNettoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.PreisBruttoDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        Me.MWSTDataGridViewTextBoxColumn = New System.Windows.Forms.DataGridViewTextBoxColumn()
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SplitContainer.Panel1.SuspendLayout()
        Me.SplitContainer.Panel2.SuspendLayout()
        Me.SplitContainer.SuspendLayout()
        CType(Me.DsVorgaenge, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchVorgangArtikelVerkaufBindingSource, System.ComponentModel.ISupportInitialize).BeginInit()
        CType(Me.BuchVorgangArtikelVerkaufDataGridView, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'SplitContainer
        '
        Me.SplitContainer.Panel2.Controls.Add(Me.BuchVorgangArtikelVerkaufDataGridView)
        Me.SplitContainer.Size = New System.Drawing.Size(1158, 643)
        '
        'FilterButton
        '
        Me.FilterButton.Location = New System.Drawing.Point(14, 540)
        '
        'DsVorgaenge
        '
        Me.DsVorgaenge.DataSetName = "dsVorgaenge"
        Me.DsVorgaenge.SchemaSerializationMode = System.Data.SchemaSerializationMode.IncludeSchema
        '
        'BuchVorgangArtikelVerkaufBindingSource
        '
        Me.BuchVorgangArtikelVerkaufBindingSource.DataMember = "buchVorgangArtikelVerkauf"
        Me.BuchVorgangArtikelVerkaufBindingSource.DataSource = Me.DsVorgaenge
        '
        'BuchVorgangArtikelVerkaufTableAdapter
        '
        Me.BuchVorgangArtikelVerkaufTableAdapter.ClearBeforeFill = True
        '
        'BuchVorgangArtikelVerkaufDataGridView
        '
        Me.BuchVorgangArtikelVerkaufDataGridView.AutoGenerateColumns = False
        Me.BuchVorgangArtikelVerkaufDataGridView.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.BuchVorgangArtikelVerkaufDataGridView.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.JahrUmsatzDataGridViewTextBoxColumn, Me.MonatUmsatzDataGridViewTextBoxColumn, Me.DatumDataGridViewTextBoxColumn, Me.TypDataGridViewTextBoxColumn, Me.NummerDataGridViewTextBoxColumn, Me.KundNrDataGridViewTextBoxColumn, Me.EANDataGridViewTextBoxColumn, Me.BezeichnungDataGridViewTextBoxColumn, Me.ArtKatNrDataGridViewTextBoxColumn, Me.KategorieDataGridViewTextBoxColumn, Me.KundengruppeDataGridViewTextBoxColumn, Me.KundeDataGridViewTextBoxColumn, Me.BezahltDataGridViewCheckBoxColumn, Me.AusgedrucktDataGridViewCheckBoxColumn, Me.AbgeschlossenDataGridViewCheckBoxColumn, Me.StkDataGridViewTextBoxColumn, Me.EKPreisDataGridViewTextBoxColumn, Me.PreisNettoDataGridViewTextBoxColumn, Me.PreisBruttoDataGridViewTextBoxColumn, Me.MWSTDataGridViewTextBoxColumn})
        Me.BuchVorgangArtikelVerkaufDataGridView.DataSource = Me.BuchVorgangArtikelVerkaufBindingSource
        Me.BuchVorgangArtikelVerkaufDataGridView.Dock = System.Windows.Forms.DockStyle.Fill
        Me.BuchVorgangArtikelVerkaufDataGridView.Location = New System.Drawing.Point(0, 0)
        Me.BuchVorgangArtikelVerkaufDataGridView.Name = "BuchVorgangArtikelVerkaufDataGridView"
        Me.BuchVorgangArtikelVerkaufDataGridView.Size = New System.Drawing.Size(916, 643)
        Me.BuchVorgangArtikelVerkaufDataGridView.TabIndex = 21
        '
        'JahrUmsatzDataGridViewTextBoxColumn
        '
        Me.JahrUmsatzDataGridViewTextBoxColumn.DataPropertyName = "JahrUmsatz"
        Me.JahrUmsatzDataGridViewTextBoxColumn.HeaderText = "JahrUmsatz"
        Me.JahrUmsatzDataGridViewTextBoxColumn.Name = "JahrUmsatzDataGridViewTextBoxColumn"
        '
        'MonatUmsatzDataGridViewTextBoxColumn
        '
        Me.MonatUmsatzDataGridViewTextBoxColumn.DataPropertyName = "MonatUmsatz"
        Me.MonatUmsatzDataGridViewTextBoxColumn.HeaderText = "MonatUmsatz"
        Me.MonatUmsatzDataGridViewTextBoxColumn.Name = "MonatUmsatzDataGridViewTextBoxColumn"
        '
        'DatumDataGridViewTextBoxColumn
        '
        Me.DatumDataGridViewTextBoxColumn.DataPropertyName = "Datum"
        Me.DatumDataGridViewTextBoxColumn.HeaderText = "Datum"
        Me.DatumDataGridViewTextBoxColumn.Name = "DatumDataGridViewTextBoxColumn"
        '
        'TypDataGridViewTextBoxColumn
        '
        Me.TypDataGridViewTextBoxColumn.DataPropertyName = "Typ"
        Me.TypDataGridViewTextBoxColumn.HeaderText = "Typ"
        Me.TypDataGridViewTextBoxColumn.Name = "TypDataGridViewTextBoxColumn"
        '
        'NummerDataGridViewTextBoxColumn
        '
        Me.NummerDataGridViewTextBoxColumn.DataPropertyName = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.HeaderText = "Nummer"
        Me.NummerDataGridViewTextBoxColumn.Name = "NummerDataGridViewTextBoxColumn"
        '
        'KundNrDataGridViewTextBoxColumn
        '
        Me.KundNrDataGridViewTextBoxColumn.DataPropertyName = "KundNr"
        Me.KundNrDataGridViewTextBoxColumn.HeaderText = "KundNr"
        Me.KundNrDataGridViewTextBoxColumn.Name = "KundNrDataGridViewTextBoxColumn"
        '
        'EANDataGridViewTextBoxColumn
        '
        Me.EANDataGridViewTextBoxColumn.DataPropertyName = "EAN"
        Me.EANDataGridViewTextBoxColumn.HeaderText = "EAN"
        Me.EANDataGridViewTextBoxColumn.Name = "EANDataGridViewTextBoxColumn"
        '
        'BezeichnungDataGridViewTextBoxColumn
        '
        Me.BezeichnungDataGridViewTextBoxColumn.DataPropertyName = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.HeaderText = "Bezeichnung"
        Me.BezeichnungDataGridViewTextBoxColumn.Name = "BezeichnungDataGridViewTextBoxColumn"
        '
        'ArtKatNrDataGridViewTextBoxColumn
        '
        Me.ArtKatNrDataGridViewTextBoxColumn.DataPropertyName = "ArtKatNr"
        Me.ArtKatNrDataGridViewTextBoxColumn.HeaderText = "ArtKatNr"
        Me.ArtKatNrDataGridViewTextBoxColumn.Name = "ArtKatNrDataGridViewTextBoxColumn"
        '
        'KategorieDataGridViewTextBoxColumn
        '
        Me.KategorieDataGridViewTextBoxColumn.DataPropertyName = "Kategorie"
        Me.KategorieDataGridViewTextBoxColumn.HeaderText = "Kategorie"
        Me.KategorieDataGridViewTextBoxColumn.Name = "KategorieDataGridViewTextBoxColumn"
        '
        'KundengruppeDataGridViewTextBoxColumn
        '
        Me.KundengruppeDataGridViewTextBoxColumn.DataPropertyName = "Kundengruppe"
        Me.KundengruppeDataGridViewTextBoxColumn.HeaderText = "Kundengruppe"
        Me.KundengruppeDataGridViewTextBoxColumn.Name = "KundengruppeDataGridViewTextBoxColumn"
        '
        'KundeDataGridViewTextBoxColumn
        '
        Me.KundeDataGridViewTextBoxColumn.DataPropertyName = "Kunde"
        Me.KundeDataGridViewTextBoxColumn.HeaderText = "Kunde"
        Me.KundeDataGridViewTextBoxColumn.Name = "KundeDataGridViewTextBoxColumn"
        '
        'BezahltDataGridViewCheckBoxColumn
        '
        Me.BezahltDataGridViewCheckBoxColumn.DataPropertyName = "Bezahlt"
        Me.BezahltDataGridViewCheckBoxColumn.HeaderText = "Bezahlt"
        Me.BezahltDataGridViewCheckBoxColumn.Name = "BezahltDataGridViewCheckBoxColumn"
        '
        'AusgedrucktDataGridViewCheckBoxColumn
        '
        Me.AusgedrucktDataGridViewCheckBoxColumn.DataPropertyName = "Ausgedruckt"
        Me.AusgedrucktDataGridViewCheckBoxColumn.HeaderText = "Ausgedruckt"
        Me.AusgedrucktDataGridViewCheckBoxColumn.Name = "AusgedrucktDataGridViewCheckBoxColumn"
        '
        'AbgeschlossenDataGridViewCheckBoxColumn
        '
        Me.AbgeschlossenDataGridViewCheckBoxColumn.DataPropertyName = "Abgeschlossen"
        Me.AbgeschlossenDataGridViewCheckBoxColumn.HeaderText = "Abgeschlossen"
        Me.AbgeschlossenDataGridViewCheckBoxColumn.Name = "AbgeschlossenDataGridViewCheckBoxColumn"
        '
        'StkDataGridViewTextBoxColumn
        '
        Me.StkDataGridViewTextBoxColumn.DataPropertyName = "Stk"
        Me.StkDataGridViewTextBoxColumn.HeaderText = "Stk"
        Me.StkDataGridViewTextBoxColumn.Name = "StkDataGridViewTextBoxColumn"
        '
        'EKPreisDataGridViewTextBoxColumn
        '
        Me.EKPreisDataGridViewTextBoxColumn.DataPropertyName = "EKPreis"
        Me.EKPreisDataGridViewTextBoxColumn.HeaderText = "EKPreis"
        Me.EKPreisDataGridViewTextBoxColumn.Name = "EKPreisDataGridViewTextBoxColumn"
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
        'VorgangStat
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(1158, 643)
        Me.Name = "VorgangStat"
        Me.Text = "VorgangStat"
        Me.SplitContainer.Panel1.ResumeLayout(False)
        Me.SplitContainer.Panel1.PerformLayout()
        Me.SplitContainer.Panel2.ResumeLayout(False)
        CType(Me.SplitContainer, System.ComponentModel.ISupportInitialize).EndInit()
        Me.SplitContainer.ResumeLayout(False)
        CType(Me.DsVorgaenge, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchVorgangArtikelVerkaufBindingSource, System.ComponentModel.ISupportInitialize).EndInit()
        CType(Me.BuchVorgangArtikelVerkaufDataGridView, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub
    Friend WithEvents DsVorgaenge As SyveMex.dsVorgaenge
    Friend WithEvents BuchVorgangArtikelVerkaufBindingSource As System.Windows.Forms.BindingSource
    Friend WithEvents BuchVorgangArtikelVerkaufTableAdapter As SyveMex.dsVorgaengeTableAdapters.buchVorgangArtikelVerkaufTableAdapter
    Friend WithEvents BuchVorgangArtikelVerkaufDataGridView As System.Windows.Forms.DataGridView
    Friend WithEvents JahrUmsatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MonatUmsatzDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents DatumDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents TypDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents NummerDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EANDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BezeichnungDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents ArtKatNrDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KategorieDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundengruppeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents KundeDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents BezahltDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AusgedrucktDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents AbgeschlossenDataGridViewCheckBoxColumn As System.Windows.Forms.DataGridViewCheckBoxColumn
    Friend WithEvents StkDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents EKPreisDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisNettoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents PreisBruttoDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
    Friend WithEvents MWSTDataGridViewTextBoxColumn As System.Windows.Forms.DataGridViewTextBoxColumn
End Class
