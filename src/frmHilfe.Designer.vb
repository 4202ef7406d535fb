<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmHilfe
    Inherits DevComponents.DotNetBar.Metro.MetroForm

    'Form overrides dispose to clean up the component list.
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

    'Required by the Windows Form Designer
    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.TextBox1 = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.SuspendLayout()
        '
        'TextBox1
        '
        Me.TextBox1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.TextBox1.Lines = New String() {"Lizenzomat verwaltet Ihre erworbenen Softwarelizenzen.", "", "Liste: Wählen Sie links ein Programm aus; rechts erscheinen seine Lizenzdaten und sein Bild. Das Suchfeld springt zum ersten passenden Eintrag.", "Neu, Bearbeiten, Löschen: Über das Menüband legen Sie Einträge an, ändern sie (auch per Doppelklick in der Liste) oder löschen sie.", "Kopieren: Die Kopier-Schaltflächen und Symbole neben den Feldern legen deren Inhalt in die Zwischenablage.", "Export und Druck: Ein Eintrag lässt sich als TXT- oder HTML-Datei speichern, drucken oder in der Vorschau ansehen.", "Links: Anbieterseiten, Download und Installation öffnen Sie direkt aus dem Eintrag.", "Kalender: zeigt Kauf- und Ablaufdaten aller Einträge.", "Datensicherung: sichert die Datenbank lokal oder per FTP und stellt sie wieder her; die Datenbanktools verkleinern, komprimieren und prüfen sie.", "Einstellungen: Feldbezeichnungen, Schriftgröße der Liste, Programmpasswort, Lizenzarten, Aussehen und Informationstext lassen sich anpassen.", "Freischalten: Mit einem Lizenzcode entfällt die Grenze von fünf Einträgen."}
        Me.TextBox1.Location = New System.Drawing.Point(0, 0)
        Me.TextBox1.Multiline = True
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.ReadOnly = True
        Me.TextBox1.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.TextBox1.Size = New System.Drawing.Size(484, 311)
        Me.TextBox1.TabIndex = 0
        Me.TextBox1.TabStop = False
        '
        'frmHilfe
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(484, 311)
        Me.Controls.Add(Me.TextBox1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Sizable
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmHilfe"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "Hilfe"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents TextBox1 As DevComponents.DotNetBar.Controls.TextBoxX
End Class
