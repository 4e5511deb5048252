<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class Main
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

	<System.Diagnostics.DebuggerStepThrough()> _
	Private Sub InitializeComponent()
		Me.components = New System.ComponentModel.Container()
		Me.MenuStrip1 = New System.Windows.Forms.MenuStrip()
		Me.ProgrammToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.LogToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.VerbindungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DatenbankdateiToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.LagerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.LagerorteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.LagerbuchungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.VerkaufToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.VerkaufsstatistikToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.BestellungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.BestellfehlerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DruckerToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DateiDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ZeilenvorschubToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.LogoDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.QRCodeDruckenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.SqlAlsTextToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.KassaToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.BelegRegistrierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.KassaVerwaltungToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DatenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ArtikelExportierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ArtikelImportierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.KundenImportierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.DokumenteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ArchivEntpackenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.ExtrasToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.FarbpaletteToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
		Me.TimerTasks = New System.Windows.Forms.Timer(Me.components)
		Me.MenuStrip1.SuspendLayout()
		Me.SuspendLayout()
		'
		'MenuStrip1
		'
		Me.MenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ProgrammToolStripMenuItem, Me.LagerToolStripMenuItem, Me.VerkaufToolStripMenuItem, Me.DruckerToolStripMenuItem, Me.KassaToolStripMenuItem, Me.DatenToolStripMenuItem, Me.ExtrasToolStripMenuItem})
		Me.MenuStrip1.Location = New System.Drawing.Point(0, 0)
		Me.MenuStrip1.Name = "MenuStrip1"
		Me.MenuStrip1.Size = New System.Drawing.Size(784, 24)
		Me.MenuStrip1.TabIndex = 0
		'
		'ProgrammToolStripMenuItem
		'
		Me.ProgrammToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LogToolStripMenuItem, Me.VerbindungToolStripMenuItem, Me.DatenbankdateiToolStripMenuItem})
		Me.ProgrammToolStripMenuItem.Name = "ProgrammToolStripMenuItem"
		Me.ProgrammToolStripMenuItem.Text = "&Programm"
		'
		'LogToolStripMenuItem
		'
		Me.LogToolStripMenuItem.Name = "LogToolStripMenuItem"
		Me.LogToolStripMenuItem.Text = "Log"
		'
		'VerbindungToolStripMenuItem
		'
		Me.VerbindungToolStripMenuItem.Name = "VerbindungToolStripMenuItem"
		Me.VerbindungToolStripMenuItem.Text = "Verbindung ändern"
		'
		'DatenbankdateiToolStripMenuItem
		'
		Me.DatenbankdateiToolStripMenuItem.Name = "DatenbankdateiToolStripMenuItem"
		Me.DatenbankdateiToolStripMenuItem.Text = "Datenbankdatei"
		'
		'LagerToolStripMenuItem
		'
		Me.LagerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.LagerorteToolStripMenuItem, Me.LagerbuchungToolStripMenuItem})
		Me.LagerToolStripMenuItem.Name = "LagerToolStripMenuItem"
		Me.LagerToolStripMenuItem.Text = "&Lager"
		'
		'LagerorteToolStripMenuItem
		'
		Me.LagerorteToolStripMenuItem.Name = "LagerorteToolStripMenuItem"
		Me.LagerorteToolStripMenuItem.Text = "Lagerorte"
		'
		'LagerbuchungToolStripMenuItem
		'
		Me.LagerbuchungToolStripMenuItem.Name = "LagerbuchungToolStripMenuItem"
		Me.LagerbuchungToolStripMenuItem.Text = "Lagerbuchung"
		'
		'VerkaufToolStripMenuItem
		'
		Me.VerkaufToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.VerkaufsstatistikToolStripMenuItem, Me.BestellungToolStripMenuItem, Me.BestellfehlerToolStripMenuItem})
		Me.VerkaufToolStripMenuItem.Name = "VerkaufToolStripMenuItem"
		Me.VerkaufToolStripMenuItem.Text = "&Verkauf"
		'
		'VerkaufsstatistikToolStripMenuItem
		'
		Me.VerkaufsstatistikToolStripMenuItem.Name = "VerkaufsstatistikToolStripMenuItem"
		Me.VerkaufsstatistikToolStripMenuItem.Text = "Verkaufsstatistik"
		'
		'BestellungToolStripMenuItem
		'
		Me.BestellungToolStripMenuItem.Name = "BestellungToolStripMenuItem"
		Me.BestellungToolStripMenuItem.Text = "Online-Bestellung anzeigen"
		'
		'BestellfehlerToolStripMenuItem
		'
		Me.BestellfehlerToolStripMenuItem.Name = "BestellfehlerToolStripMenuItem"
		Me.BestellfehlerToolStripMenuItem.Text = "Bestellfehler anzeigen"
		'
		'DruckerToolStripMenuItem
		'
		Me.DruckerToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.DateiDruckenToolStripMenuItem, Me.ZeilenvorschubToolStripMenuItem, Me.LogoDruckenToolStripMenuItem, Me.QRCodeDruckenToolStripMenuItem, Me.SqlAlsTextToolStripMenuItem})
		Me.DruckerToolStripMenuItem.Name = "DruckerToolStripMenuItem"
		Me.DruckerToolStripMenuItem.Text = "&Drucker"
		'
		'DateiDruckenToolStripMenuItem
		'
		Me.DateiDruckenToolStripMenuItem.Name = "DateiDruckenToolStripMenuItem"
		Me.DateiDruckenToolStripMenuItem.Text = "Datei drucken"
		'
		'ZeilenvorschubToolStripMenuItem
		'
		Me.ZeilenvorschubToolStripMenuItem.Name = "ZeilenvorschubToolStripMenuItem"
		Me.ZeilenvorschubToolStripMenuItem.Text = "Zeilenvorschub"
		'
		'LogoDruckenToolStripMenuItem
		'
		Me.LogoDruckenToolStripMenuItem.Name = "LogoDruckenToolStripMenuItem"
		Me.LogoDruckenToolStripMenuItem.Text = "Logo drucken"
		'
		'QRCodeDruckenToolStripMenuItem
		'
		Me.QRCodeDruckenToolStripMenuItem.Name = "QRCodeDruckenToolStripMenuItem"
		Me.QRCodeDruckenToolStripMenuItem.Text = "QR-Code eines Vorgangs drucken"
		'
		'SqlAlsTextToolStripMenuItem
		'
		Me.SqlAlsTextToolStripMenuItem.Name = "SqlAlsTextToolStripMenuItem"
		Me.SqlAlsTextToolStripMenuItem.Text = "SQL als Text"
		'
		'KassaToolStripMenuItem
		'
		Me.KassaToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.BelegRegistrierenToolStripMenuItem, Me.KassaVerwaltungToolStripMenuItem})
		Me.KassaToolStripMenuItem.Name = "KassaToolStripMenuItem"
		Me.KassaToolStripMenuItem.Text = "&Kassa"
		'
		'BelegRegistrierenToolStripMenuItem
		'
		Me.BelegRegistrierenToolStripMenuItem.Name = "BelegRegistrierenToolStripMenuItem"
		Me.BelegRegistrierenToolStripMenuItem.Text = "Vorgang registrieren"
		'
		'KassaVerwaltungToolStripMenuItem
		'
		Me.KassaVerwaltungToolStripMenuItem.Name = "KassaVerwaltungToolStripMenuItem"
		Me.KassaVerwaltungToolStripMenuItem.Text = "Kassa verwalten"
		'
		'DatenToolStripMenuItem
		'
		Me.DatenToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ArtikelExportierenToolStripMenuItem, Me.ArtikelImportierenToolStripMenuItem, Me.KundenImportierenToolStripMenuItem, Me.DokumenteToolStripMenuItem, Me.ArchivEntpackenToolStripMenuItem})
		Me.DatenToolStripMenuItem.Name = "DatenToolStripMenuItem"
		Me.DatenToolStripMenuItem.Text = "Da&ten"
		'
		'ArtikelExportierenToolStripMenuItem
		'
		Me.ArtikelExportierenToolStripMenuItem.Name = "ArtikelExportierenToolStripMenuItem"
		Me.ArtikelExportierenToolStripMenuItem.Text = "Artikel exportieren"
		'
		'ArtikelImportierenToolStripMenuItem
		'
		Me.ArtikelImportierenToolStripMenuItem.Name = "ArtikelImportierenToolStripMenuItem"
		Me.ArtikelImportierenToolStripMenuItem.Text = "Artikel importieren"
		'
		'KundenImportierenToolStripMenuItem
		'
		Me.KundenImportierenToolStripMenuItem.Name = "KundenImportierenToolStripMenuItem"
		Me.KundenImportierenToolStripMenuItem.Text = "Kunden importieren"
		'
		'DokumenteToolStripMenuItem
		'
		Me.DokumenteToolStripMenuItem.Name = "DokumenteToolStripMenuItem"
		Me.DokumenteToolStripMenuItem.Text = "Dokumente"
		'
		'ArchivEntpackenToolStripMenuItem
		'
		Me.ArchivEntpackenToolStripMenuItem.Name = "ArchivEntpackenToolStripMenuItem"
		Me.ArchivEntpackenToolStripMenuItem.Text = "Archiv entpacken"
		'
		'ExtrasToolStripMenuItem
		'
		Me.ExtrasToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FarbpaletteToolStripMenuItem})
		Me.ExtrasToolStripMenuItem.Name = "ExtrasToolStripMenuItem"
		Me.ExtrasToolStripMenuItem.Text = "&Extras"
		'
		'FarbpaletteToolStripMenuItem
		'
		Me.FarbpaletteToolStripMenuItem.Name = "FarbpaletteToolStripMenuItem"
		Me.FarbpaletteToolStripMenuItem.Text = "Farbpalette"
		'
		'TimerTasks
		'
		Me.TimerTasks.Interval = 5000
		'
		'Main
		'
		Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
		Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
		Me.ClientSize = New System.Drawing.Size(784, 461)
		Me.Controls.Add(Me.MenuStrip1)
		Me.MainMenuStrip = Me.MenuStrip1
		Me.Name = "Main"
		Me.Text = "SyveMex"
		Me.MenuStrip1.ResumeLayout(False)
		Me.MenuStrip1.PerformLayout()
		Me.ResumeLayout(False)
		Me.PerformLayout()

	End Sub

	Friend WithEvents MenuStrip1 As System.Windows.Forms.MenuStrip
	Friend WithEvents ProgrammToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents LogToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents VerbindungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DatenbankdateiToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents LagerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents LagerorteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents LagerbuchungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents VerkaufToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents VerkaufsstatistikToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents BestellungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents BestellfehlerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DruckerToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DateiDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ZeilenvorschubToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents LogoDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents QRCodeDruckenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents SqlAlsTextToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents KassaToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents BelegRegistrierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents KassaVerwaltungToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DatenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ArtikelExportierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ArtikelImportierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents KundenImportierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents DokumenteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ArchivEntpackenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents ExtrasToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents FarbpaletteToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
	Friend WithEvents TimerTasks As System.Windows.Forms.Timer
End Class
