<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmEinlesen
    Inherits DevComponents.DotNetBar.Metro.MetroForm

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
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(frmEinlesen))
        Me.OpenFileDialog1 = New System.Windows.Forms.OpenFileDialog()
        Me.MetroStatusBar1 = New DevComponents.DotNetBar.Metro.MetroStatusBar()
        Me.SliderItem1 = New DevComponents.DotNetBar.SliderItem()
        Me.ContextMenuBar1 = New DevComponents.DotNetBar.ContextMenuBar()
        Me.ButtonItem1 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem2 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem3 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem4 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem5 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem7 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem6 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem10 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem11 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem12 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem13 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem14 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem15 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem16 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem17 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem8 = New DevComponents.DotNetBar.ButtonItem()
        Me.ButtonItem9 = New DevComponents.DotNetBar.ButtonItem()
        Me.RichTextBoxEx2 = New DevComponents.DotNetBar.Controls.RichTextBoxEx()
        CType(Me.ContextMenuBar1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'OpenFileDialog1
        '
        Me.OpenFileDialog1.RestoreDirectory = True
        Me.OpenFileDialog1.Title = "Datei öffnen"
        '
        'MetroStatusBar1
        '
        Me.MetroStatusBar1.BackColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer), CType(CType(255, Byte), Integer))
        '
        '
        '
        Me.MetroStatusBar1.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.MetroStatusBar1.ContainerControlProcessDialogKey = True
        Me.MetroStatusBar1.Dock = System.Windows.Forms.DockStyle.Bottom
        Me.MetroStatusBar1.DragDropSupport = True
        Me.MetroStatusBar1.Font = New System.Drawing.Font("Segoe UI", 10.25!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.MetroStatusBar1.ForeColor = System.Drawing.Color.Black
        Me.MetroStatusBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.SliderItem1})
        Me.MetroStatusBar1.LicenseKey = "F962CEC7-CD8F-4911-A9E9-CAB39962FC1F"
        Me.MetroStatusBar1.Location = New System.Drawing.Point(0, 437)
        Me.MetroStatusBar1.Name = "MetroStatusBar1"
        Me.MetroStatusBar1.Size = New System.Drawing.Size(653, 28)
        Me.MetroStatusBar1.TabIndex = 2
        Me.MetroStatusBar1.Text = "MetroStatusBar1"
        '
        'SliderItem1
        '
        Me.SliderItem1.ItemAlignment = DevComponents.DotNetBar.eItemAlignment.Far
        Me.SliderItem1.LabelWidth = 50
        Me.SliderItem1.Maximum = 200
        Me.SliderItem1.Minimum = 1
        Me.SliderItem1.Name = "SliderItem1"
        Me.SliderItem1.Step = 5
        Me.SliderItem1.Text = "Zoom"
        Me.SliderItem1.Value = 100
        '
        'ContextMenuBar1
        '
        Me.ContextMenuBar1.AntiAlias = True
        Me.ContextMenuBar1.Font = New System.Drawing.Font("Segoe UI", 9.0!)
        Me.ContextMenuBar1.IsMaximized = False
        Me.ContextMenuBar1.Items.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem1})
        Me.ContextMenuBar1.Location = New System.Drawing.Point(253, 31)
        Me.ContextMenuBar1.Name = "ContextMenuBar1"
        Me.ContextMenuBar1.Size = New System.Drawing.Size(114, 27)
        Me.ContextMenuBar1.Stretch = True
        Me.ContextMenuBar1.Style = DevComponents.DotNetBar.eDotNetBarStyle.Office2010
        Me.ContextMenuBar1.TabIndex = 3
        Me.ContextMenuBar1.TabStop = False
        Me.ContextMenuBar1.Text = "ContextMenuBar1"
        '
        'ButtonItem1
        '
        Me.ButtonItem1.AutoExpandOnClick = True
        Me.ButtonItem1.BeginGroup = True
        Me.ButtonItem1.Name = "ButtonItem1"
        Me.ButtonItem1.SubItems.AddRange(New DevComponents.DotNetBar.BaseItem() {Me.ButtonItem2, Me.ButtonItem3, Me.ButtonItem4, Me.ButtonItem5, Me.ButtonItem7, Me.ButtonItem6, Me.ButtonItem10, Me.ButtonItem11, Me.ButtonItem12, Me.ButtonItem13, Me.ButtonItem14, Me.ButtonItem15, Me.ButtonItem16, Me.ButtonItem17, Me.ButtonItem8, Me.ButtonItem9})
        Me.ButtonItem1.Text = "ButtonItem1"
        '
        'ButtonItem2
        '
        Me.ButtonItem2.Name = "ButtonItem2"
        Me.ButtonItem2.Symbol = "59539"
        Me.ButtonItem2.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem2.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem2.SymbolSize = 20.0!
        Me.ButtonItem2.Text = "FELD 1 einfügen"
        '
        'ButtonItem3
        '
        Me.ButtonItem3.Name = "ButtonItem3"
        Me.ButtonItem3.Symbol = "59389"
        Me.ButtonItem3.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem3.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem3.SymbolSize = 20.0!
        Me.ButtonItem3.Text = "FELD 2 einfügen"
        '
        'ButtonItem4
        '
        Me.ButtonItem4.Name = "ButtonItem4"
        Me.ButtonItem4.Symbol = "59545"
        Me.ButtonItem4.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem4.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem4.SymbolSize = 20.0!
        Me.ButtonItem4.Text = "FELD 3 einfügen"
        '
        'ButtonItem5
        '
        Me.ButtonItem5.Name = "ButtonItem5"
        Me.ButtonItem5.Symbol = "59650"
        Me.ButtonItem5.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem5.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem5.SymbolSize = 20.0!
        Me.ButtonItem5.Text = "FELD 4 einfügen"
        '
        'ButtonItem7
        '
        Me.ButtonItem7.Name = "ButtonItem7"
        Me.ButtonItem7.Symbol = "59602"
        Me.ButtonItem7.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem7.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem7.SymbolSize = 20.0!
        Me.ButtonItem7.Text = "FELD 6 einfügen"
        '
        'ButtonItem6
        '
        Me.ButtonItem6.Name = "ButtonItem6"
        Me.ButtonItem6.Symbol = "58052"
        Me.ButtonItem6.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem6.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem6.SymbolSize = 20.0!
        Me.ButtonItem6.Text = "FELD 5 einfügen"
        '
        'ButtonItem10
        '
        Me.ButtonItem10.Name = "ButtonItem10"
        Me.ButtonItem10.Symbol = Global.Microsoft.VisualBasic.ChrW(61600)
        Me.ButtonItem10.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem10.SymbolSize = 20.0!
        Me.ButtonItem10.Text = "FELD 7 einfügen"
        '
        'ButtonItem11
        '
        Me.ButtonItem11.Name = "ButtonItem11"
        Me.ButtonItem11.Symbol = "59512"
        Me.ButtonItem11.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem11.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem11.SymbolSize = 20.0!
        Me.ButtonItem11.Text = "FELD 8 einfügen"
        '
        'ButtonItem12
        '
        Me.ButtonItem12.Name = "ButtonItem12"
        Me.ButtonItem12.Symbol = "59512"
        Me.ButtonItem12.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem12.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem12.SymbolSize = 20.0!
        Me.ButtonItem12.Text = "FELD 9 einfügen"
        '
        'ButtonItem13
        '
        Me.ButtonItem13.Name = "ButtonItem13"
        Me.ButtonItem13.Symbol = "58678"
        Me.ButtonItem13.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem13.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem13.SymbolSize = 20.0!
        Me.ButtonItem13.Text = "FELD 10 einfügen"
        '
        'ButtonItem14
        '
        Me.ButtonItem14.Name = "ButtonItem14"
        Me.ButtonItem14.Symbol = "58686"
        Me.ButtonItem14.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem14.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem14.SymbolSize = 20.0!
        Me.ButtonItem14.Text = "FELD 11 einfügen"
        '
        'ButtonItem15
        '
        Me.ButtonItem15.Name = "ButtonItem15"
        Me.ButtonItem15.Symbol = "59624"
        Me.ButtonItem15.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem15.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem15.SymbolSize = 20.0!
        Me.ButtonItem15.Text = "FELD 12 einfügen"
        '
        'ButtonItem16
        '
        Me.ButtonItem16.Name = "ButtonItem16"
        Me.ButtonItem16.Symbol = "58320"
        Me.ButtonItem16.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem16.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem16.SymbolSize = 20.0!
        Me.ButtonItem16.Text = "FELD 14 einfügen"
        '
        'ButtonItem17
        '
        Me.ButtonItem17.Name = "ButtonItem17"
        Me.ButtonItem17.Symbol = "58686"
        Me.ButtonItem17.SymbolColor = System.Drawing.Color.Gray
        Me.ButtonItem17.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem17.SymbolSize = 20.0!
        Me.ButtonItem17.Text = "FELD 15 einfügen"
        '
        'ButtonItem8
        '
        Me.ButtonItem8.BeginGroup = True
        Me.ButtonItem8.Name = "ButtonItem8"
        Me.ButtonItem8.Symbol = "58055"
        Me.ButtonItem8.SymbolColor = System.Drawing.Color.FromArgb(CType(CType(255, Byte), Integer), CType(CType(192, Byte), Integer), CType(CType(128, Byte), Integer))
        Me.ButtonItem8.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem8.SymbolSize = 20.0!
        Me.ButtonItem8.Text = "&Datei öffnen"
        '
        'ButtonItem9
        '
        Me.ButtonItem9.BeginGroup = True
        Me.ButtonItem9.KeyTips = "ALT + F4"
        Me.ButtonItem9.Name = "ButtonItem9"
        Me.ButtonItem9.Shortcuts.Add(DevComponents.DotNetBar.eShortcut.AltF4)
        Me.ButtonItem9.Symbol = "58829"
        Me.ButtonItem9.SymbolColor = System.Drawing.Color.Red
        Me.ButtonItem9.SymbolSet = DevComponents.DotNetBar.eSymbolSet.Material
        Me.ButtonItem9.SymbolSize = 20.0!
        Me.ButtonItem9.Text = "Fenster &schließen"
        '
        'RichTextBoxEx2
        '
        Me.RichTextBoxEx2.BackColor = System.Drawing.Color.White
        '
        '
        '
        Me.RichTextBoxEx2.BackgroundStyle.Class = "RichTextBoxBorder"
        Me.RichTextBoxEx2.BackgroundStyle.CornerType = DevComponents.DotNetBar.eCornerType.Square
        Me.ContextMenuBar1.SetContextMenuEx(Me.RichTextBoxEx2, Me.ButtonItem1)
        Me.RichTextBoxEx2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.RichTextBoxEx2.ForeColor = System.Drawing.Color.Black
        Me.RichTextBoxEx2.Location = New System.Drawing.Point(0, 0)
        Me.RichTextBoxEx2.Name = "RichTextBoxEx2"
        Me.RichTextBoxEx2.Rtf = "{\rtf1\ansi\deff0\nouicompat{\fonttbl{\f0\fnil\fcharset0 Segoe UI;}}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "{\*\generator Riched20 10.0.18362}\viewkind4\uc1 " & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "\pard\f0\fs17" & _
    "\lang1031 n/v\par" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10) & "}" & Global.Microsoft.VisualBasic.ChrW(13) & Global.Microsoft.VisualBasic.ChrW(10)
        Me.RichTextBoxEx2.ScrollBarAppearance = DevComponents.DotNetBar.eScrollBarAppearance.ApplicationScroll
        Me.RichTextBoxEx2.Size = New System.Drawing.Size(653, 465)
        Me.RichTextBoxEx2.TabIndex = 4
        Me.RichTextBoxEx2.Text = "n/v"
        '
        'frmEinlesen
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(653, 465)
        Me.Controls.Add(Me.ContextMenuBar1)
        Me.Controls.Add(Me.MetroStatusBar1)
        Me.Controls.Add(Me.RichTextBoxEx2)
        Me.DoubleBuffered = True
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MinimizeBox = False
        Me.Name = "frmEinlesen"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Daten aus Text einlesen"
        CType(Me.ContextMenuBar1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)

    End Sub

    Friend WithEvents OpenFileDialog1 As OpenFileDialog
    Friend WithEvents MetroStatusBar1 As DevComponents.DotNetBar.Metro.MetroStatusBar
    Friend WithEvents SliderItem1 As DevComponents.DotNetBar.SliderItem
    Friend WithEvents ContextMenuBar1 As DevComponents.DotNetBar.ContextMenuBar
    Friend WithEvents ButtonItem1 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem2 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem3 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem4 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem5 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem7 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem6 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem8 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem9 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents RichTextBoxEx2 As DevComponents.DotNetBar.Controls.RichTextBoxEx
    Friend WithEvents ButtonItem10 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem11 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem12 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem13 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem14 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem15 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem16 As DevComponents.DotNetBar.ButtonItem
    Friend WithEvents ButtonItem17 As DevComponents.DotNetBar.ButtonItem
End Class
