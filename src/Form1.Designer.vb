Partial Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.components = New System.ComponentModel.Container()
        Me.ToolTip1 = New System.Windows.Forms.ToolTip(Me.components)
        Me.StyleManager1 = New DevComponents.DotNetBar.StyleManager(Me.components)
        Me.SaveFileDialog1 = New System.Windows.Forms.SaveFileDialog()
        Me.PrintDocument1 = New System.Drawing.Printing.PrintDocument()
        Me.PrintDialog1 = New System.Windows.Forms.PrintDialog()
        Me.PrintPreviewDialog1 = New System.Windows.Forms.PrintPreviewDialog()
        Me.conProgrammname = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FeldKopierenToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.conBenutzername = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FeldKopierenToolStripMenuItem1 = New System.Windows.Forms.ToolStripMenuItem()
        Me.conLizenzcode = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.FeldKopierenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.conSonstiges = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem3 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator3 = New System.Windows.Forms.ToolStripSeparator()
        Me.ToolStripMenuItem4 = New System.Windows.Forms.ToolStripMenuItem()
        Me.InternToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.conBemerkung = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ToolStripMenuItem2 = New System.Windows.Forms.ToolStripMenuItem()
        Me.ConMenu_Liste = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.EintraglöschenToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ExportToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.ToolStripSeparator10 = New System.Windows.Forms.ToolStripSeparator()
        Me.SchriftgrößeDerListeÄndernToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsTXTToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.AlsHTMLToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.cm_Lupe = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ImStandardbrowserToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.conBild = New System.Windows.Forms.ContextMenuStrip(Me.components)
        Me.ScreenshotSpeichernUnterToolStripMenuItem = New System.Windows.Forms.ToolStripMenuItem()
        Me.RibbonControl1 = New DevComponents.DotNetBar.RibbonControl()
        Me.ApplicationButton1 = New DevComponents.DotNetBar.ApplicationButton()
        Me.ButtonItem61 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonTabItem1 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonPanel1 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar1 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem52 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar2 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem53 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar4 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem19 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem18 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem55 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem56 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem57 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem58 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem59 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem60 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem20 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem63 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem64 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem65 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem73 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem74 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar13 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem62 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem25 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonTabItem2 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonPanel2 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar5 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem23 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem22 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar3 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem27 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem28 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem29 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem30 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem21 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar6 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.CheckBoxItem2 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItem3 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.CheckBoxItem4 = New DevComponents.DotNetBar.SwitchButtonItem()
        Me.chkKeinBild = New DevComponents.DotNetBar.CheckBoxItem()
        Me.RibbonTabItem3 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonPanel3 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar11 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem54 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem26 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar12 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem66 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem67 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem68 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem69 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem70 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem71 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem72 = New DevComponents.DotNetBar.ButtonItem()
        Me.ColorPickerDropDown1 = New DevComponents.DotNetBar.ColorPickerDropDown()
        Me.RibbonBar7 = New DevComponents.DotNetBar.RibbonBar()
        Me.CheckBoxItem1 = New DevComponents.DotNetBar.CheckBoxItem()
        Me.ButtonItem36 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem37 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem38 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem39 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem40 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem41 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem42 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem43 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem44 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem45 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem46 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem47 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem48 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem49 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem50 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem51 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonTabItem4 = New DevComponents.DotNetBar.RibbonTabItem()
        Me.RibbonPanel4 = New DevComponents.DotNetBar.RibbonPanel()
        Me.RibbonBar8 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem31 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem32 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem24 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem35 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar9 = New DevComponents.DotNetBar.RibbonBar()
        Me.ButtonItem33 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem34 = New DevComponents.DotNetBar.ButtonItem()
        Me.RibbonBar10 = New DevComponents.DotNetBar.RibbonBar()
        Me.RatingItem1 = New DevComponents.DotNetBar.RatingItem()
        Me.WarningBox1 = New DevComponents.DotNetBar.Controls.WarningBox()
        Me.PanelEx2 = New DevComponents.DotNetBar.PanelEx()
        Me.Label7 = New System.Windows.Forms.Label()
        Me.lblLizenzOben = New System.Windows.Forms.Label()
        Me.PanelEx1 = New DevComponents.DotNetBar.PanelEx()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtSuche = New DevComponents.DotNetBar.Controls.MaskedTextBoxAdv()
        Me.ListBox1 = New System.Windows.Forms.ListBox()
        Me.SuperTabControl1 = New DevComponents.DotNetBar.SuperTabControl()
        Me.SuperTabControlPanel1 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabItem1 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel2 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabItem2 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel3 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabItem3 = New DevComponents.DotNetBar.SuperTabItem()
        Me.SuperTabControlPanel4 = New DevComponents.DotNetBar.SuperTabControlPanel()
        Me.SuperTabItem4 = New DevComponents.DotNetBar.SuperTabItem()
        Me.Label1 = New System.Windows.Forms.Label()
        Me.txtProgrammname = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox2 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.Label2 = New System.Windows.Forms.Label()
        Me.txtBenutzername = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox3 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.Label3 = New System.Windows.Forms.Label()
        Me.txtLizenzcode = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox4 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.Label4 = New System.Windows.Forms.Label()
        Me.txtSonstiges = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox5 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.Label6 = New System.Windows.Forms.Label()
        Me.txtKaufdatum = New DevComponents.DotNetBar.LabelX()
        Me.Label8 = New System.Windows.Forms.Label()
        Me.txtErneuerungsdatum = New DevComponents.DotNetBar.LabelX()
        Me.Label10 = New System.Windows.Forms.Label()
        Me.txtLizenzart = New DevComponents.DotNetBar.LabelX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtLizenzanzahl = New DevComponents.DotNetBar.LabelX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtLizenzkosten = New DevComponents.DotNetBar.LabelX()
        Me.SymbolBox1 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.Label9 = New System.Windows.Forms.Label()
        Me.txtPrivat = New DevComponents.DotNetBar.LabelX()
        Me.btnPrivatanbieter = New DevComponents.DotNetBar.ButtonX()
        Me.txtGeschaeftlich = New DevComponents.DotNetBar.LabelX()
        Me.btnKommerziell = New DevComponents.DotNetBar.ButtonX()
        Me.Label5 = New System.Windows.Forms.Label()
        Me.txtBemerkung = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        Me.SymbolBox6 = New DevComponents.DotNetBar.Controls.SymbolBox()
        Me.btnDownload = New DevComponents.DotNetBar.ButtonX()
        Me.btnInstall = New DevComponents.DotNetBar.ButtonX()
        Me.PictureBox4 = New System.Windows.Forms.PictureBox()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX4 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX5 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX6 = New DevComponents.DotNetBar.ButtonX()
        Me.MetroStatusBar1 = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        Me.GroupBox1 = New DevComponents.DotNetBar.LabelItem()
        Me.SuspendLayout()
        'SaveFileDialog1
        Me.SaveFileDialog1.RestoreDirectory = True
        'PrintDialog1
        Me.PrintDialog1.Document = Me.PrintDocument1
        'PrintPreviewDialog1
        Me.PrintPreviewDialog1.Document = Me.PrintDocument1
        Me.PrintPreviewDialog1.Name = "PrintPreviewDialog1"
        'conProgrammname
        Me.conProgrammname.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeldKopierenToolStripMenuItem2})
        Me.conProgrammname.Name = "conProgrammname"
        'FeldKopierenToolStripMenuItem2
        Me.FeldKopierenToolStripMenuItem2.Text = "Feld kopieren"
        'conBenutzername
        Me.conBenutzername.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeldKopierenToolStripMenuItem1})
        Me.conBenutzername.Name = "conBenutzername"
        'FeldKopierenToolStripMenuItem1
        Me.FeldKopierenToolStripMenuItem1.Text = "Feld kopieren"
        'conLizenzcode
        Me.conLizenzcode.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.FeldKopierenToolStripMenuItem})
        Me.conLizenzcode.Name = "conLizenzcode"
        'FeldKopierenToolStripMenuItem
        Me.FeldKopierenToolStripMenuItem.Text = "Feld kopieren"
        'conSonstiges
        Me.conSonstiges.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem3, Me.ToolStripSeparator3, Me.ToolStripMenuItem4, Me.InternToolStripMenuItem})
        Me.conSonstiges.Name = "conSonstiges"
        'ToolStripMenuItem3
        Me.ToolStripMenuItem3.Text = "Feld kopieren"
        'ToolStripMenuItem4
        Me.ToolStripMenuItem4.Text = "Im Standardbrowser öffnen"
        'InternToolStripMenuItem
        Me.InternToolStripMenuItem.Text = "Im internen Browser öffnen"
        'conBemerkung
        Me.conBemerkung.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripMenuItem2})
        Me.conBemerkung.Name = "conBemerkung"
        'ToolStripMenuItem2
        Me.ToolStripMenuItem2.Text = "Feld kopieren"
        'ConMenu_Liste
        Me.ConMenu_Liste.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.EintraglöschenToolStripMenuItem, Me.ExportToolStripMenuItem, Me.ToolStripSeparator10, Me.SchriftgrößeDerListeÄndernToolStripMenuItem})
        Me.ConMenu_Liste.Name = "ConMenu_Liste"
        'EintraglöschenToolStripMenuItem
        Me.EintraglöschenToolStripMenuItem.Text = "Eintrag löschen"
        'ExportToolStripMenuItem
        Me.ExportToolStripMenuItem.DropDownItems.AddRange(New System.Windows.Forms.ToolStripItem() {Me.AlsTXTToolStripMenuItem, Me.AlsHTMLToolStripMenuItem})
        Me.ExportToolStripMenuItem.Text = "Export"
        'AlsTXTToolStripMenuItem
        Me.AlsTXTToolStripMenuItem.Text = "Als TXT"
        'AlsHTMLToolStripMenuItem
        Me.AlsHTMLToolStripMenuItem.Text = "Als HTML"
        'SchriftgrößeDerListeÄndernToolStripMenuItem
        Me.SchriftgrößeDerListeÄndernToolStripMenuItem.Text = "Schriftgröße der Liste ändern"
        'cm_Lupe
        Me.cm_Lupe.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ImStandardbrowserToolStripMenuItem})
        Me.cm_Lupe.Name = "cm_Lupe"
        'ImStandardbrowserToolStripMenuItem
        Me.ImStandardbrowserToolStripMenuItem.Text = "Im Standardbrowser suchen"
        'conBild
        Me.conBild.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ScreenshotSpeichernUnterToolStripMenuItem})
        Me.conBild.Name = "conBild"
        'ScreenshotSpeichernUnterToolStripMenuItem
        Me.ScreenshotSpeichernUnterToolStripMenuItem.Text = "Bild speichern unter ..."
        'ButtonItem61
        Me.ButtonItem61.Text = "Beenden"
        'ApplicationButton1
        Me.ApplicationButton1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem61})
        Me.ApplicationButton1.Text = "Datei"
        'RibbonPanel1
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar13)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar4)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar2)
        Me.RibbonPanel1.Controls.Add(Me.RibbonBar1)
        Me.RibbonPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel1.Name = "RibbonPanel1"
        'RibbonTabItem1
        Me.RibbonTabItem1.Checked = True
        Me.RibbonTabItem1.Panel = Me.RibbonPanel1
        Me.RibbonTabItem1.Text = "Start"
        'RibbonBar1
        Me.RibbonBar1.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem14, Me.ButtonItem15, Me.ButtonItem52})
        Me.RibbonBar1.Name = "RibbonBar1"
        Me.RibbonBar1.Size = New System.Drawing.Size(222, 75)
        Me.RibbonBar1.Text = "Einträge"
        'ButtonItem14
        Me.ButtonItem14.Text = "Neu"
        'ButtonItem15
        Me.ButtonItem15.Text = "Bearbeiten"
        'ButtonItem52
        Me.ButtonItem52.Text = "Löschen"
        'RibbonBar2
        Me.RibbonBar2.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar2.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem16, Me.ButtonItem53})
        Me.RibbonBar2.Name = "RibbonBar2"
        Me.RibbonBar2.Size = New System.Drawing.Size(206, 75)
        Me.RibbonBar2.Text = "Drucken"
        'ButtonItem16
        Me.ButtonItem16.Text = "Drucken"
        'ButtonItem53
        Me.ButtonItem53.Text = "Druckvorschau"
        'RibbonBar4
        Me.RibbonBar4.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar4.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem19, Me.ButtonItem18})
        Me.RibbonBar4.Name = "RibbonBar4"
        Me.RibbonBar4.Size = New System.Drawing.Size(285, 75)
        Me.RibbonBar4.Text = "Kopieren"
        'ButtonItem19
        Me.ButtonItem19.Text = "Eintrag kopieren"
        'ButtonItem18
        Me.ButtonItem18.Text = "Feld kopieren"
        Me.ButtonItem18.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem55, Me.ButtonItem56, Me.ButtonItem57, Me.ButtonItem58, Me.ButtonItem59, Me.ButtonItem60, Me.ButtonItem20, Me.ButtonItem63, Me.ButtonItem64, Me.ButtonItem65, Me.ButtonItem73, Me.ButtonItem74})
        'ButtonItem55
        Me.ButtonItem55.Text = "Programmname kopieren"
        'ButtonItem56
        Me.ButtonItem56.Text = "Benutzername kopieren"
        'ButtonItem57
        Me.ButtonItem57.Text = "Lizenzcode kopieren"
        'ButtonItem58
        Me.ButtonItem58.Text = "Sonstiges/URL kopieren"
        'ButtonItem59
        Me.ButtonItem59.Text = "Bemerkung kopieren"
        'ButtonItem60
        Me.ButtonItem60.Text = "Download-Pfad kopieren"
        'ButtonItem20
        Me.ButtonItem20.Text = "Setup-Datei kopieren"
        'ButtonItem63
        Me.ButtonItem63.Text = "Erworben am kopieren"
        'ButtonItem64
        Me.ButtonItem64.Text = "Gültig bis kopieren"
        'ButtonItem65
        Me.ButtonItem65.Text = "Lizenzart kopieren"
        'ButtonItem73
        Me.ButtonItem73.Text = "Anzahl Lizenzen kopieren"
        'ButtonItem74
        Me.ButtonItem74.Text = "Kosten in (EUR) kopieren"
        'RibbonBar13
        Me.RibbonBar13.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar13.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem62, Me.ButtonItem25})
        Me.RibbonBar13.Name = "RibbonBar13"
        Me.RibbonBar13.Size = New System.Drawing.Size(168, 75)
        Me.RibbonBar13.Text = "Werkzeuge"
        'ButtonItem62
        Me.ButtonItem62.Text = "Kalender"
        'ButtonItem25
        Me.ButtonItem25.Text = "Browser"
        'RibbonPanel2
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar6)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar3)
        Me.RibbonPanel2.Controls.Add(Me.RibbonBar5)
        Me.RibbonPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel2.Name = "RibbonPanel2"
        Me.RibbonPanel2.Visible = False
        'RibbonTabItem2
        Me.RibbonTabItem2.Panel = Me.RibbonPanel2
        Me.RibbonTabItem2.Text = "Extras"
        'RibbonBar5
        Me.RibbonBar5.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar5.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1, Me.ButtonItem23, Me.ButtonItem22})
        Me.RibbonBar5.Name = "RibbonBar5"
        Me.RibbonBar5.Size = New System.Drawing.Size(417, 75)
        Me.RibbonBar5.Text = "Datensicherung"
        'ButtonItem1
        Me.ButtonItem1.Text = "Datensicherung"
        'ButtonItem23
        Me.ButtonItem23.Text = "FTP-Datensicherung"
        'ButtonItem22
        Me.ButtonItem22.Text = "Datenbanktools"
        'RibbonBar3
        Me.RibbonBar3.DialogLauncherVisible = True
        Me.RibbonBar3.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar3.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem27, Me.ButtonItem28, Me.ButtonItem29, Me.ButtonItem30, Me.ButtonItem21})
        Me.RibbonBar3.Name = "RibbonBar3"
        Me.RibbonBar3.Size = New System.Drawing.Size(579, 75)
        Me.RibbonBar3.Text = "Einstellungen"
        'ButtonItem27
        Me.ButtonItem27.Text = "Benutzerdaten"
        'ButtonItem28
        Me.ButtonItem28.Text = "Feldbezeichnungen"
        'ButtonItem29
        Me.ButtonItem29.Text = "Schriftgröße"
        'ButtonItem30
        Me.ButtonItem30.Text = "Passwort"
        'ButtonItem21
        Me.ButtonItem21.Text = "Lizenzarten"
        'RibbonBar6
        Me.RibbonBar6.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar6.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem7})
        Me.RibbonBar6.Name = "RibbonBar6"
        Me.RibbonBar6.Size = New System.Drawing.Size(112, 75)
        Me.RibbonBar6.Text = "Optionen"
        'ButtonItem7
        Me.ButtonItem7.Text = "Optionen"
        Me.ButtonItem7.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBoxItem2, Me.CheckBoxItem3, Me.CheckBoxItem4, Me.chkKeinBild})
        'CheckBoxItem2
        Me.CheckBoxItem2.Text = "Automatisch nach Updates suchen"
        'CheckBoxItem3
        Me.CheckBoxItem3.Text = "Interner Browser"
        'CheckBoxItem4
        Me.CheckBoxItem4.Text = "Immer im Vordergrund"
        'chkKeinBild
        Me.chkKeinBild.Text = "Anderes Platzhalterbild"
        'RibbonPanel3
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar7)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar12)
        Me.RibbonPanel3.Controls.Add(Me.RibbonBar11)
        Me.RibbonPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel3.Name = "RibbonPanel3"
        Me.RibbonPanel3.Visible = False
        'RibbonTabItem3
        Me.RibbonTabItem3.Panel = Me.RibbonPanel3
        Me.RibbonTabItem3.Text = "Ansicht"
        'RibbonBar11
        Me.RibbonBar11.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar11.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem54, Me.ButtonItem2, Me.ButtonItem9, Me.ButtonItem10, Me.ButtonItem26})
        Me.RibbonBar11.Name = "RibbonBar11"
        Me.RibbonBar11.Size = New System.Drawing.Size(426, 75)
        Me.RibbonBar11.Text = "Stil"
        'ButtonItem54
        Me.ButtonItem54.Text = "Mobile 2014"
        Me.ButtonItem54.OptionGroup = "Stil"
        'ButtonItem2
        Me.ButtonItem2.Text = "Metro"
        Me.ButtonItem2.OptionGroup = "Stil"
        'ButtonItem9
        Me.ButtonItem9.Text = "Office 2013"
        Me.ButtonItem9.OptionGroup = "Stil"
        'ButtonItem10
        Me.ButtonItem10.Text = "VS hell"
        Me.ButtonItem10.OptionGroup = "Stil"
        'ButtonItem26
        Me.ButtonItem26.Text = "VS dunkel"
        Me.ButtonItem26.OptionGroup = "Stil"
        'RibbonBar12
        Me.RibbonBar12.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar12.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem66, Me.ColorPickerDropDown1})
        Me.RibbonBar12.Name = "RibbonBar12"
        Me.RibbonBar12.Size = New System.Drawing.Size(252, 75)
        Me.RibbonBar12.Text = "Farben"
        'ButtonItem66
        Me.ButtonItem66.Text = "Akzentfarbe"
        Me.ButtonItem66.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem67, Me.ButtonItem68, Me.ButtonItem69, Me.ButtonItem70, Me.ButtonItem71, Me.ButtonItem72})
        'ButtonItem67
        Me.ButtonItem67.Text = "Blau"
        Me.ButtonItem67.OptionGroup = "Akzent"
        'ButtonItem68
        Me.ButtonItem68.Text = "Dunkelblau"
        Me.ButtonItem68.OptionGroup = "Akzent"
        'ButtonItem69
        Me.ButtonItem69.Text = "Grün"
        Me.ButtonItem69.OptionGroup = "Akzent"
        'ButtonItem70
        Me.ButtonItem70.Text = "Orange"
        Me.ButtonItem70.OptionGroup = "Akzent"
        'ButtonItem71
        Me.ButtonItem71.Text = "Rot"
        Me.ButtonItem71.OptionGroup = "Akzent"
        'ButtonItem72
        Me.ButtonItem72.Text = "Lila"
        Me.ButtonItem72.OptionGroup = "Akzent"
        'ColorPickerDropDown1
        Me.ColorPickerDropDown1.Text = "Fensterfarbe"
        'RibbonBar7
        Me.RibbonBar7.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar7.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.CheckBoxItem1, Me.ButtonItem36})
        Me.RibbonBar7.Name = "RibbonBar7"
        Me.RibbonBar7.Size = New System.Drawing.Size(253, 75)
        Me.RibbonBar7.Text = "Ribbon-Hintergrund"
        'CheckBoxItem1
        Me.CheckBoxItem1.Text = "Ribbon-Bild"
        'ButtonItem36
        Me.ButtonItem36.Text = "Bild wählen"
        Me.ButtonItem36.Enabled = False
        Me.ButtonItem36.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem37, Me.ButtonItem38, Me.ButtonItem39, Me.ButtonItem40, Me.ButtonItem41, Me.ButtonItem42, Me.ButtonItem43, Me.ButtonItem44, Me.ButtonItem45, Me.ButtonItem46, Me.ButtonItem47, Me.ButtonItem48, Me.ButtonItem49, Me.ButtonItem50, Me.ButtonItem51})
        'ButtonItem37
        Me.ButtonItem37.Text = "Hintergrund 1"
        Me.ButtonItem37.OptionGroup = "Hintergrund"
        'ButtonItem38
        Me.ButtonItem38.Text = "Hintergrund 2"
        Me.ButtonItem38.OptionGroup = "Hintergrund"
        'ButtonItem39
        Me.ButtonItem39.Text = "Hintergrund 3"
        Me.ButtonItem39.OptionGroup = "Hintergrund"
        'ButtonItem40
        Me.ButtonItem40.Text = "Hintergrund 4"
        Me.ButtonItem40.OptionGroup = "Hintergrund"
        'ButtonItem41
        Me.ButtonItem41.Text = "Hintergrund 5"
        Me.ButtonItem41.OptionGroup = "Hintergrund"
        'ButtonItem42
        Me.ButtonItem42.Text = "Hintergrund 6"
        Me.ButtonItem42.OptionGroup = "Hintergrund"
        'ButtonItem43
        Me.ButtonItem43.Text = "Hintergrund 7"
        Me.ButtonItem43.OptionGroup = "Hintergrund"
        'ButtonItem44
        Me.ButtonItem44.Text = "Hintergrund 8"
        Me.ButtonItem44.OptionGroup = "Hintergrund"
        'ButtonItem45
        Me.ButtonItem45.Text = "Hintergrund 9"
        Me.ButtonItem45.OptionGroup = "Hintergrund"
        'ButtonItem46
        Me.ButtonItem46.Text = "Hintergrund 10"
        Me.ButtonItem46.OptionGroup = "Hintergrund"
        'ButtonItem47
        Me.ButtonItem47.Text = "Hintergrund 11"
        Me.ButtonItem47.OptionGroup = "Hintergrund"
        'ButtonItem48
        Me.ButtonItem48.Text = "Hintergrund 12"
        Me.ButtonItem48.OptionGroup = "Hintergrund"
        'ButtonItem49
        Me.ButtonItem49.Text = "Hintergrund 13"
        Me.ButtonItem49.OptionGroup = "Hintergrund"
        'ButtonItem50
        Me.ButtonItem50.Text = "Hintergrund 14"
        Me.ButtonItem50.OptionGroup = "Hintergrund"
        'ButtonItem51
        Me.ButtonItem51.Text = "Hintergrund 15"
        Me.ButtonItem51.OptionGroup = "Hintergrund"
        'RibbonPanel4
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar10)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar9)
        Me.RibbonPanel4.Controls.Add(Me.RibbonBar8)
        Me.RibbonPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RibbonPanel4.Name = "RibbonPanel4"
        Me.RibbonPanel4.Visible = False
        'RibbonTabItem4
        Me.RibbonTabItem4.Panel = Me.RibbonPanel4
        Me.RibbonTabItem4.Text = "Hilfe"
        'RibbonBar8
        Me.RibbonBar8.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar8.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem31, Me.ButtonItem32, Me.ButtonItem24, Me.ButtonItem35})
        Me.RibbonBar8.Name = "RibbonBar8"
        Me.RibbonBar8.Size = New System.Drawing.Size(433, 75)
        Me.RibbonBar8.Text = "Hilfe"
        'ButtonItem31
        Me.ButtonItem31.Text = "Hilfe"
        'ButtonItem32
        Me.ButtonItem32.Text = "Support-Forum"
        'ButtonItem24
        Me.ButtonItem24.Text = "Nach Updates suchen"
        'ButtonItem35
        Me.ButtonItem35.Text = "Copyright"
        'RibbonBar9
        Me.RibbonBar9.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar9.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem33, Me.ButtonItem34})
        Me.RibbonBar9.Name = "RibbonBar9"
        Me.RibbonBar9.Size = New System.Drawing.Size(213, 75)
        Me.RibbonBar9.Text = "Lizenz"
        'ButtonItem33
        Me.ButtonItem33.Text = "Bestellen"
        'ButtonItem34
        Me.ButtonItem34.Text = "Freischalten"
        'RibbonBar10
        Me.RibbonBar10.Dock = System.Windows.Forms.DockStyle.Left
        Me.RibbonBar10.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.RatingItem1})
        Me.RibbonBar10.Name = "RibbonBar10"
        Me.RibbonBar10.Size = New System.Drawing.Size(232, 75)
        Me.RibbonBar10.Text = "Bewertung"
        'RatingItem1
        Me.RatingItem1.Text = "Bewerten:"
        'RibbonControl1
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel1)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel2)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel3)
        Me.RibbonControl1.Controls.Add(Me.RibbonPanel4)
        Me.RibbonControl1.Dock = System.Windows.Forms.DockStyle.Top
        Me.RibbonControl1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ApplicationButton1, Me.RibbonTabItem1, Me.RibbonTabItem2, Me.RibbonTabItem3, Me.RibbonTabItem4})
        Me.RibbonControl1.Name = "RibbonControl1"
        Me.RibbonControl1.Size = New System.Drawing.Size(1120, 104)
        Me.RibbonControl1.TabIndex = 0
        'WarningBox1
        Me.WarningBox1.Dock = System.Windows.Forms.DockStyle.Top
        Me.WarningBox1.Name = "WarningBox1"
        Me.WarningBox1.Size = New System.Drawing.Size(1120, 36)
        Me.WarningBox1.TabIndex = 1
        Me.WarningBox1.Text = "Es ist eine neue Version von <b>Lizenzomat</b> verfügbar."
        Me.WarningBox1.Visible = False
        'PanelEx2
        Me.PanelEx2.Controls.Add(Me.Label7)
        Me.PanelEx2.Controls.Add(Me.lblLizenzOben)
        Me.PanelEx2.Dock = System.Windows.Forms.DockStyle.Top
        Me.PanelEx2.Name = "PanelEx2"
        Me.PanelEx2.Size = New System.Drawing.Size(1120, 36)
        'Label7
        Me.Label7.Cursor = System.Windows.Forms.Cursors.Hand
        Me.Label7.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Label7.Font = New System.Drawing.Font("Microsoft Sans Serif", 14.25!, System.Drawing.FontStyle.Bold)
        Me.Label7.Name = "Label7"
        Me.Label7.Text = "Lizenzomat"
        Me.ToolTip1.SetToolTip(Me.Label7, "Titeltext ändern")
        Me.Label7.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'lblLizenzOben
        Me.lblLizenzOben.Dock = System.Windows.Forms.DockStyle.Right
        Me.lblLizenzOben.Font = New System.Drawing.Font("Microsoft Sans Serif", 9.75!, System.Drawing.FontStyle.Bold)
        Me.lblLizenzOben.Name = "lblLizenzOben"
        Me.lblLizenzOben.Size = New System.Drawing.Size(200, 36)
        Me.lblLizenzOben.Text = "SHAREWARE"
        Me.lblLizenzOben.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        'PanelEx1
        Me.PanelEx1.Controls.Add(Me.ListBox1)
        Me.PanelEx1.Controls.Add(Me.txtSuche)
        Me.PanelEx1.Controls.Add(Me.LabelX3)
        Me.PanelEx1.Dock = System.Windows.Forms.DockStyle.Left
        Me.PanelEx1.Name = "PanelEx1"
        Me.PanelEx1.Size = New System.Drawing.Size(280, 520)
        Me.PanelEx1.TabIndex = 3
        'LabelX3
        Me.LabelX3.Dock = System.Windows.Forms.DockStyle.Top
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(280, 20)
        Me.LabelX3.Text = "Suchen:"
        'txtSuche
        Me.txtSuche.Dock = System.Windows.Forms.DockStyle.Top
        Me.txtSuche.Name = "txtSuche"
        Me.txtSuche.Size = New System.Drawing.Size(280, 20)
        Me.txtSuche.TabIndex = 0
        'ListBox1
        Me.ListBox1.ContextMenuStrip = Me.ConMenu_Liste
        Me.ListBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.ListBox1.IntegralHeight = False
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.TabIndex = 1
        'SuperTabControl1
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel1)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel2)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel3)
        Me.SuperTabControl1.Controls.Add(Me.SuperTabControlPanel4)
        Me.SuperTabControl1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControl1.Name = "SuperTabControl1"
        Me.SuperTabControl1.SelectedTabIndex = 0
        Me.SuperTabControl1.TabIndex = 4
        Me.SuperTabControl1.Tabs.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SuperTabItem1, Me.SuperTabItem2, Me.SuperTabItem3, Me.SuperTabItem4})
        'Label1
        Me.Label1.Location = New System.Drawing.Point(12, 12)
        Me.Label1.Name = "Label1"
        Me.Label1.Size = New System.Drawing.Size(150, 22)
        Me.Label1.Text = "Programmname:"
        Me.Label1.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtProgrammname
        Me.txtProgrammname.BackColor = System.Drawing.Color.White
        Me.txtProgrammname.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtProgrammname.ContextMenuStrip = Me.conProgrammname
        Me.txtProgrammname.Location = New System.Drawing.Point(170, 12)
        Me.txtProgrammname.Name = "txtProgrammname"
        Me.txtProgrammname.Size = New System.Drawing.Size(360, 22)
        'SymbolBox2
        Me.SymbolBox2.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SymbolBox2.Location = New System.Drawing.Point(536, 13)
        Me.SymbolBox2.Name = "SymbolBox2"
        Me.SymbolBox2.Size = New System.Drawing.Size(20, 20)
        Me.ToolTip1.SetToolTip(Me.SymbolBox2, "Kopieren")
        'Label2
        Me.Label2.Location = New System.Drawing.Point(12, 42)
        Me.Label2.Name = "Label2"
        Me.Label2.Size = New System.Drawing.Size(150, 22)
        Me.Label2.Text = "Benutzername:"
        Me.Label2.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtBenutzername
        Me.txtBenutzername.BackColor = System.Drawing.Color.White
        Me.txtBenutzername.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtBenutzername.ContextMenuStrip = Me.conBenutzername
        Me.txtBenutzername.Location = New System.Drawing.Point(170, 42)
        Me.txtBenutzername.Name = "txtBenutzername"
        Me.txtBenutzername.Size = New System.Drawing.Size(360, 22)
        'SymbolBox3
        Me.SymbolBox3.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SymbolBox3.Location = New System.Drawing.Point(536, 43)
        Me.SymbolBox3.Name = "SymbolBox3"
        Me.SymbolBox3.Size = New System.Drawing.Size(20, 20)
        Me.ToolTip1.SetToolTip(Me.SymbolBox3, "Kopieren")
        'Label3
        Me.Label3.Location = New System.Drawing.Point(12, 72)
        Me.Label3.Name = "Label3"
        Me.Label3.Size = New System.Drawing.Size(150, 22)
        Me.Label3.Text = "Lizenzcode:"
        Me.Label3.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtLizenzcode
        Me.txtLizenzcode.BackColor = System.Drawing.Color.White
        Me.txtLizenzcode.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLizenzcode.ContextMenuStrip = Me.conLizenzcode
        Me.txtLizenzcode.Location = New System.Drawing.Point(170, 72)
        Me.txtLizenzcode.Name = "txtLizenzcode"
        Me.txtLizenzcode.Size = New System.Drawing.Size(360, 22)
        'SymbolBox4
        Me.SymbolBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SymbolBox4.Location = New System.Drawing.Point(536, 73)
        Me.SymbolBox4.Name = "SymbolBox4"
        Me.SymbolBox4.Size = New System.Drawing.Size(20, 20)
        Me.ToolTip1.SetToolTip(Me.SymbolBox4, "Kopieren")
        'Label4
        Me.Label4.Location = New System.Drawing.Point(12, 102)
        Me.Label4.Name = "Label4"
        Me.Label4.Size = New System.Drawing.Size(150, 22)
        Me.Label4.Text = "Sonstiges/URL:"
        Me.Label4.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtSonstiges
        Me.txtSonstiges.BackColor = System.Drawing.Color.White
        Me.txtSonstiges.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtSonstiges.ContextMenuStrip = Me.conSonstiges
        Me.txtSonstiges.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtSonstiges.Location = New System.Drawing.Point(170, 102)
        Me.txtSonstiges.Name = "txtSonstiges"
        Me.txtSonstiges.Size = New System.Drawing.Size(360, 22)
        'SymbolBox5
        Me.SymbolBox5.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SymbolBox5.Location = New System.Drawing.Point(536, 103)
        Me.SymbolBox5.Name = "SymbolBox5"
        Me.SymbolBox5.Size = New System.Drawing.Size(20, 20)
        Me.ToolTip1.SetToolTip(Me.SymbolBox5, "Kopieren")
        'Label6
        Me.Label6.Location = New System.Drawing.Point(12, 132)
        Me.Label6.Name = "Label6"
        Me.Label6.Size = New System.Drawing.Size(150, 22)
        Me.Label6.Text = "Erworben am:"
        Me.Label6.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtKaufdatum
        Me.txtKaufdatum.BackColor = System.Drawing.Color.White
        Me.txtKaufdatum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtKaufdatum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtKaufdatum.Location = New System.Drawing.Point(170, 132)
        Me.txtKaufdatum.Name = "txtKaufdatum"
        Me.txtKaufdatum.Size = New System.Drawing.Size(360, 22)
        'Label8
        Me.Label8.Location = New System.Drawing.Point(12, 162)
        Me.Label8.Name = "Label8"
        Me.Label8.Size = New System.Drawing.Size(150, 22)
        Me.Label8.Text = "Gültig bis:"
        Me.Label8.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtErneuerungsdatum
        Me.txtErneuerungsdatum.BackColor = System.Drawing.Color.White
        Me.txtErneuerungsdatum.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtErneuerungsdatum.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtErneuerungsdatum.Location = New System.Drawing.Point(170, 162)
        Me.txtErneuerungsdatum.Name = "txtErneuerungsdatum"
        Me.txtErneuerungsdatum.Size = New System.Drawing.Size(360, 22)
        'Label10
        Me.Label10.Location = New System.Drawing.Point(12, 192)
        Me.Label10.Name = "Label10"
        Me.Label10.Size = New System.Drawing.Size(150, 22)
        Me.Label10.Text = "Lizenzart:"
        Me.Label10.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        'txtLizenzart
        Me.txtLizenzart.BackColor = System.Drawing.Color.White
        Me.txtLizenzart.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLizenzart.Location = New System.Drawing.Point(170, 192)
        Me.txtLizenzart.Name = "txtLizenzart"
        Me.txtLizenzart.Size = New System.Drawing.Size(360, 22)
        'LabelX4
        Me.LabelX4.Location = New System.Drawing.Point(12, 222)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(150, 22)
        Me.LabelX4.Text = "Anzahl Lizenzen:"
        'txtLizenzanzahl
        Me.txtLizenzanzahl.BackColor = System.Drawing.Color.White
        Me.txtLizenzanzahl.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLizenzanzahl.Location = New System.Drawing.Point(170, 222)
        Me.txtLizenzanzahl.Name = "txtLizenzanzahl"
        Me.txtLizenzanzahl.Size = New System.Drawing.Size(360, 22)
        'LabelX5
        Me.LabelX5.Location = New System.Drawing.Point(12, 252)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(150, 22)
        Me.LabelX5.Text = "Kosten in (EUR):"
        'txtLizenzkosten
        Me.txtLizenzkosten.BackColor = System.Drawing.Color.White
        Me.txtLizenzkosten.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtLizenzkosten.Location = New System.Drawing.Point(170, 252)
        Me.txtLizenzkosten.Name = "txtLizenzkosten"
        Me.txtLizenzkosten.Size = New System.Drawing.Size(360, 22)
        'SymbolBox1
        Me.SymbolBox1.ContextMenuStrip = Me.cm_Lupe
        Me.SymbolBox1.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SymbolBox1.Location = New System.Drawing.Point(560, 13)
        Me.SymbolBox1.Name = "SymbolBox1"
        Me.SymbolBox1.Size = New System.Drawing.Size(20, 20)
        Me.ToolTip1.SetToolTip(Me.SymbolBox1, "Im Internet suchen")
        'Label9
        Me.Label9.Location = New System.Drawing.Point(12, 282)
        Me.Label9.Name = "Label9"
        Me.Label9.Size = New System.Drawing.Size(150, 22)
        Me.Label9.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label9.Text = "Einsatz der Lizenz:"
        'txtPrivat
        Me.txtPrivat.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtPrivat.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtPrivat.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtPrivat.Location = New System.Drawing.Point(170, 282)
        Me.txtPrivat.Name = "txtPrivat"
        Me.txtPrivat.Size = New System.Drawing.Size(110, 22)
        Me.txtPrivat.Text = "privat"
        'btnPrivatanbieter
        Me.btnPrivatanbieter.Enabled = False
        Me.btnPrivatanbieter.Location = New System.Drawing.Point(284, 282)
        Me.btnPrivatanbieter.Name = "btnPrivatanbieter"
        Me.btnPrivatanbieter.Size = New System.Drawing.Size(76, 22)
        Me.btnPrivatanbieter.Text = "Anbieter"
        Me.ToolTip1.SetToolTip(Me.btnPrivatanbieter, "Anbieter-Seite öffnen")
        'txtGeschaeftlich
        Me.txtGeschaeftlich.BackColor = System.Drawing.Color.WhiteSmoke
        Me.txtGeschaeftlich.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.txtGeschaeftlich.Cursor = System.Windows.Forms.Cursors.Hand
        Me.txtGeschaeftlich.Location = New System.Drawing.Point(364, 282)
        Me.txtGeschaeftlich.Name = "txtGeschaeftlich"
        Me.txtGeschaeftlich.Size = New System.Drawing.Size(110, 22)
        Me.txtGeschaeftlich.Text = "geschäftlich"
        'btnKommerziell
        Me.btnKommerziell.Enabled = False
        Me.btnKommerziell.Location = New System.Drawing.Point(478, 282)
        Me.btnKommerziell.Name = "btnKommerziell"
        Me.btnKommerziell.Size = New System.Drawing.Size(76, 22)
        Me.btnKommerziell.Text = "Anbieter"
        Me.ToolTip1.SetToolTip(Me.btnKommerziell, "Anbieter-Seite öffnen")
        'Label5
        Me.Label5.Location = New System.Drawing.Point(12, 312)
        Me.Label5.Name = "Label5"
        Me.Label5.Size = New System.Drawing.Size(150, 22)
        Me.Label5.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.Label5.Text = "Bemerkung:"
        'txtBemerkung
        Me.txtBemerkung.BackColor = System.Drawing.Color.White
        Me.txtBemerkung.ContextMenuStrip = Me.conBemerkung
        Me.txtBemerkung.Location = New System.Drawing.Point(170, 312)
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.ReadOnly = True
        Me.txtBemerkung.Size = New System.Drawing.Size(360, 110)
        Me.txtBemerkung.TabIndex = 0
        Me.txtBemerkung.Text = ""
        'SymbolBox6
        Me.SymbolBox6.Cursor = System.Windows.Forms.Cursors.Hand
        Me.SymbolBox6.Location = New System.Drawing.Point(536, 313)
        Me.SymbolBox6.Name = "SymbolBox6"
        Me.SymbolBox6.Size = New System.Drawing.Size(20, 20)
        Me.ToolTip1.SetToolTip(Me.SymbolBox6, "Kopieren")
        'btnDownload
        Me.btnDownload.Enabled = False
        Me.btnDownload.Location = New System.Drawing.Point(170, 432)
        Me.btnDownload.Name = "btnDownload"
        Me.btnDownload.Size = New System.Drawing.Size(175, 28)
        Me.btnDownload.TabIndex = 1
        Me.btnDownload.Text = "Download"
        'btnInstall
        Me.btnInstall.Enabled = False
        Me.btnInstall.Location = New System.Drawing.Point(355, 432)
        Me.btnInstall.Name = "btnInstall"
        Me.btnInstall.Size = New System.Drawing.Size(175, 28)
        Me.btnInstall.TabIndex = 2
        Me.btnInstall.Text = "Setup starten"
        'PictureBox4
        Me.PictureBox4.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox4.ContextMenuStrip = Me.conBild
        Me.PictureBox4.Cursor = System.Windows.Forms.Cursors.Hand
        Me.PictureBox4.Location = New System.Drawing.Point(590, 12)
        Me.PictureBox4.Name = "PictureBox4"
        Me.PictureBox4.Size = New System.Drawing.Size(210, 170)
        Me.PictureBox4.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox4.TabStop = False
        'ButtonX1
        Me.ButtonX1.Location = New System.Drawing.Point(40, 40)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(240, 40)
        Me.ButtonX1.TabIndex = 0
        Me.ButtonX1.Text = "Als TXT exportieren"
        'ButtonX2
        Me.ButtonX2.Location = New System.Drawing.Point(40, 100)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(240, 40)
        Me.ButtonX2.TabIndex = 1
        Me.ButtonX2.Text = "Als HTML exportieren"
        'ButtonX3
        Me.ButtonX3.Location = New System.Drawing.Point(40, 40)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(240, 40)
        Me.ButtonX3.TabIndex = 0
        Me.ButtonX3.Text = "Drucken"
        'ButtonX4
        Me.ButtonX4.Location = New System.Drawing.Point(40, 100)
        Me.ButtonX4.Name = "ButtonX4"
        Me.ButtonX4.Size = New System.Drawing.Size(240, 40)
        Me.ButtonX4.TabIndex = 1
        Me.ButtonX4.Text = "Druckvorschau"
        'ButtonX5
        Me.ButtonX5.Location = New System.Drawing.Point(40, 40)
        Me.ButtonX5.Name = "ButtonX5"
        Me.ButtonX5.Size = New System.Drawing.Size(240, 40)
        Me.ButtonX5.TabIndex = 0
        Me.ButtonX5.Text = "FTP-Datensicherung"
        'ButtonX6
        Me.ButtonX6.Location = New System.Drawing.Point(40, 100)
        Me.ButtonX6.Name = "ButtonX6"
        Me.ButtonX6.Size = New System.Drawing.Size(240, 40)
        Me.ButtonX6.TabIndex = 1
        Me.ButtonX6.Text = "Lokale Datensicherung"
        'SuperTabControlPanel1
        Me.SuperTabControlPanel1.Controls.Add(Me.Label1)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtProgrammname)
        Me.SuperTabControlPanel1.Controls.Add(Me.SymbolBox2)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label2)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtBenutzername)
        Me.SuperTabControlPanel1.Controls.Add(Me.SymbolBox3)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label3)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtLizenzcode)
        Me.SuperTabControlPanel1.Controls.Add(Me.SymbolBox4)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label4)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtSonstiges)
        Me.SuperTabControlPanel1.Controls.Add(Me.SymbolBox5)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label6)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtKaufdatum)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label8)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtErneuerungsdatum)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label10)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtLizenzart)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX4)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtLizenzanzahl)
        Me.SuperTabControlPanel1.Controls.Add(Me.LabelX5)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtLizenzkosten)
        Me.SuperTabControlPanel1.Controls.Add(Me.SymbolBox1)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label9)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtPrivat)
        Me.SuperTabControlPanel1.Controls.Add(Me.btnPrivatanbieter)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtGeschaeftlich)
        Me.SuperTabControlPanel1.Controls.Add(Me.btnKommerziell)
        Me.SuperTabControlPanel1.Controls.Add(Me.Label5)
        Me.SuperTabControlPanel1.Controls.Add(Me.txtBemerkung)
        Me.SuperTabControlPanel1.Controls.Add(Me.SymbolBox6)
        Me.SuperTabControlPanel1.Controls.Add(Me.btnDownload)
        Me.SuperTabControlPanel1.Controls.Add(Me.btnInstall)
        Me.SuperTabControlPanel1.Controls.Add(Me.PictureBox4)
        Me.SuperTabControlPanel1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel1.Name = "SuperTabControlPanel1"
        Me.SuperTabControlPanel1.TabItem = Me.SuperTabItem1
        'SuperTabItem1
        Me.SuperTabItem1.AttachedControl = Me.SuperTabControlPanel1
        Me.SuperTabItem1.Text = "Details"
        'SuperTabControlPanel2
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX1)
        Me.SuperTabControlPanel2.Controls.Add(Me.ButtonX2)
        Me.SuperTabControlPanel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel2.Name = "SuperTabControlPanel2"
        Me.SuperTabControlPanel2.TabItem = Me.SuperTabItem2
        'SuperTabItem2
        Me.SuperTabItem2.AttachedControl = Me.SuperTabControlPanel2
        Me.SuperTabItem2.Text = "Export"
        'SuperTabControlPanel3
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonX3)
        Me.SuperTabControlPanel3.Controls.Add(Me.ButtonX4)
        Me.SuperTabControlPanel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel3.Name = "SuperTabControlPanel3"
        Me.SuperTabControlPanel3.TabItem = Me.SuperTabItem3
        'SuperTabItem3
        Me.SuperTabItem3.AttachedControl = Me.SuperTabControlPanel3
        Me.SuperTabItem3.Text = "Drucken"
        'SuperTabControlPanel4
        Me.SuperTabControlPanel4.Controls.Add(Me.ButtonX5)
        Me.SuperTabControlPanel4.Controls.Add(Me.ButtonX6)
        Me.SuperTabControlPanel4.Dock = System.Windows.Forms.DockStyle.Fill
        Me.SuperTabControlPanel4.Name = "SuperTabControlPanel4"
        Me.SuperTabControlPanel4.TabItem = Me.SuperTabItem4
        'SuperTabItem4
        Me.SuperTabItem4.AttachedControl = Me.SuperTabControlPanel4
        Me.SuperTabItem4.Text = "Datensicherung"
        'MetroStatusBar1
        Me.MetroStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MetroStatusBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.GroupBox1})
        Me.MetroStatusBar1.Name = "MetroStatusBar1"
        Me.MetroStatusBar1.Size = New System.Drawing.Size(1120, 24)
        Me.MetroStatusBar1.TabIndex = 5
        'GroupBox1
        Me.GroupBox1.Text = "0 Einträge"
        'Form1
        Me.ClientSize = New System.Drawing.Size(1120, 720)
        Me.Controls.Add(Me.SuperTabControl1)
        Me.Controls.Add(Me.PanelEx1)
        Me.Controls.Add(Me.PanelEx2)
        Me.Controls.Add(Me.WarningBox1)
        Me.Controls.Add(Me.MetroStatusBar1)
        Me.Controls.Add(Me.RibbonControl1)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Lizenzomat"
        Me.ResumeLayout(False)
    End Sub

    Friend WithEvents ToolTip1 As System.Windows.Forms.ToolTip
    Friend WithEvents Label5 As System.Windows.Forms.Label
    Friend WithEvents Label4 As System.Windows.Forms.Label
    Friend WithEvents Label3 As System.Windows.Forms.Label
    Friend WithEvents Label2 As System.Windows.Forms.Label
    Friend WithEvents Label1 As System.Windows.Forms.Label
    Friend WithEvents PictureBox14 As System.Windows.Forms.PictureBox
    Friend WithEvents conBemerkung As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents conSonstiges As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ToolStripMenuItem3 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator3 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents ToolStripMenuItem4 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents conBenutzername As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FeldKopierenToolStripMenuItem1 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents conLizenzcode As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FeldKopierenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents conProgrammname As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents FeldKopierenToolStripMenuItem2 As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents Label7 As System.Windows.Forms.Label
    Friend WithEvents lblLizenzOben As System.Windows.Forms.Label
    Friend WithEvents InternToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ConMenu_Liste As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents SchriftgrößeDerListeÄndernToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents EintraglöschenToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ToolStripSeparator10 As System.Windows.Forms.ToolStripSeparator
    Friend WithEvents LizenzomatDataSet1 As Lizenzomat.LizenzomatDataSet
    Friend WithEvents LizenzomatDataSet2 As Lizenzomat.LizenzomatDataSet
    Friend WithEvents SaveFileDialog1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ToolTip2 As System.Windows.Forms.ToolTip

    Friend WithEvents StyleManager1 As DevComponents.DotNetBar.StyleManager
    Friend WithEvents RibbonControl1 As DevComponents.DotNetBar.RibbonControl
    Friend WithEvents RibbonPanel2 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents ApplicationButton1 As DevComponents.DotNetBar.ApplicationButton
    Friend WithEvents ItemContainer1 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer2 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ItemContainer3 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GalleryContainer1 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents labelItem8 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ItemContainer4 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonTabItem1 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonTabItem2 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents QatCustomizeItem1 As DevComponents.DotNetBar.QatCustomizeItem


    Friend WithEvents RibbonPanel3 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonTabItem3 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents RibbonPanel1 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonBar2 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar1 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem18 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar3 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem19 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents MetroStatusBar1 As DevComponents.DotNetBar.Metro.MetroStatusBar
    Friend WithEvents RibbonBar5 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents RibbonBar4 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem27 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar7 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem34 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar6 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ItemContainer7 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents ButtonItem28 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem29 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem30 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxItem2 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents CheckBoxItem3 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents RibbonBar10 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem35 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar9 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem32 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem33 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonBar8 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem31 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents WarningBox1 As DevComponents.DotNetBar.Controls.WarningBox
    Friend WithEvents btnDownload As DevComponents.DotNetBar.ButtonX
    Friend WithEvents GroupBox1 As DevComponents.DotNetBar.LabelItem
    Friend WithEvents RibbonPanel4 As DevComponents.DotNetBar.RibbonPanel
    Friend WithEvents RibbonBar11 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RibbonTabItem4 As DevComponents.DotNetBar.RibbonTabItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SuperTooltip1 As DevComponents.DotNetBar.SuperTooltip
    Friend WithEvents RibbonBar12 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ComboItem1 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem2 As DevComponents.Editors.ComboItem
    Friend WithEvents ItemContainer8 As DevComponents.DotNetBar.ItemContainer
    Friend WithEvents CheckBoxItem1 As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ComboItem3 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem4 As DevComponents.Editors.ComboItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem26 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RatingItem1 As DevComponents.DotNetBar.RatingItem
    Friend WithEvents ComboItem5 As DevComponents.Editors.ComboItem
    Friend WithEvents ComboItem6 As DevComponents.Editors.ComboItem
    Friend WithEvents ButtonItem36 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem37 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem38 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem39 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem40 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem41 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem42 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem43 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem44 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem45 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem46 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem47 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem48 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem49 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem50 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem51 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents PrintPreviewDialog1 As System.Windows.Forms.PrintPreviewDialog
    Friend WithEvents PrintDocument1 As System.Drawing.Printing.PrintDocument
    Friend WithEvents PrintDialog1 As System.Windows.Forms.PrintDialog
    Friend WithEvents ButtonItem53 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem52 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents CheckBoxItem4 As DevComponents.DotNetBar.SwitchButtonItem
    Friend WithEvents txtSuche As DevComponents.DotNetBar.Controls.MaskedTextBoxAdv
    Friend WithEvents SymbolBox1 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents cm_Lupe As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ImStandardbrowserToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Private WithEvents ButtonItem54 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents GalleryContainer2 As DevComponents.DotNetBar.GalleryContainer
    Friend WithEvents ButtonItem55 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem56 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem57 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem58 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem59 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem60 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem21 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents SuperTabControl1 As DevComponents.DotNetBar.SuperTabControl
    Friend WithEvents SuperTabControlPanel4 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem4 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel3 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem3 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents SuperTabControlPanel2 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem2 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents ButtonItem22 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem24 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem25 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem61 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ReflectionLabel4 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ButtonX4 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ReflectionLabel1 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SuperTabControlPanel1 As DevComponents.DotNetBar.SuperTabControlPanel
    Friend WithEvents SuperTabItem1 As DevComponents.DotNetBar.SuperTabItem
    Friend WithEvents ReflectionLabel2 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents ButtonX5 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX6 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonItem23 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnInstall As DevComponents.DotNetBar.ButtonX
    Friend WithEvents SymbolBox2 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents SymbolBox3 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents SymbolBox4 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents SymbolBox5 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents SymbolBox6 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents txtBenutzername As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtLizenzcode As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtSonstiges As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBemerkung As DevComponents.DotNetBar.Controls.RichTextBoxEx
    Friend WithEvents Highlighter1 As DevComponents.DotNetBar.Validator.Highlighter
    Friend WithEvents Label6 As System.Windows.Forms.Label
    Friend WithEvents txtErneuerungsdatum As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtKaufdatum As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label8 As System.Windows.Forms.Label
    Friend WithEvents txtGeschaeftlich As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtPrivat As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label9 As System.Windows.Forms.Label
    Friend WithEvents txtLizenzart As DevComponents.DotNetBar.LabelX
    Friend WithEvents Label10 As System.Windows.Forms.Label
    Friend WithEvents Line1 As DevComponents.DotNetBar.Controls.Line
    Friend WithEvents Flyout1 As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents Flyout2 As DevComponents.DotNetBar.Controls.Flyout
    Friend WithEvents PanelEx1 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SymbolBox7 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents PanelEx2 As DevComponents.DotNetBar.PanelEx
    Friend WithEvents SymbolBox8 As DevComponents.DotNetBar.Controls.SymbolBox
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents btnPrivatanbieter As DevComponents.DotNetBar.ButtonX
    Friend WithEvents PictureBox3 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox2 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox5 As System.Windows.Forms.PictureBox
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ReflectionLabel3 As DevComponents.DotNetBar.Controls.ReflectionLabel
    Friend WithEvents RibbonBar13 As DevComponents.DotNetBar.RibbonBar
    Friend WithEvents ButtonItem62 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents btnKommerziell As DevComponents.DotNetBar.ButtonX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem20 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem63 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem64 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem65 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents txtProgrammname As DevComponents.DotNetBar.LabelX
    Friend WithEvents BalloonTip1 As DevComponents.DotNetBar.BalloonTip
    Friend WithEvents RibbonTabItemGroup1 As DevComponents.DotNetBar.RibbonTabItemGroup
    Friend WithEvents PictureBox4 As System.Windows.Forms.PictureBox
    Friend WithEvents chkKeinBild As DevComponents.DotNetBar.CheckBoxItem
    Friend WithEvents ExportToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsTXTToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents AlsHTMLToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ButtonItem66 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem67 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem68 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem69 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem70 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem71 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem72 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents conBild As System.Windows.Forms.ContextMenuStrip
    Friend WithEvents ScreenshotSpeichernUnterToolStripMenuItem As System.Windows.Forms.ToolStripMenuItem
    Friend WithEvents ColorPickerDropDown1 As DevComponents.DotNetBar.ColorPickerDropDown
    Friend WithEvents txtLizenzkosten As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtLizenzanzahl As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents ButtonItem73 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem74 As DevComponents.DotNetBar.ButtonItem
End Class
