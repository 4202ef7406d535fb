<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class frmNeu
    Inherits DevComponents.DotNetBar.Metro.MetroForm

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.LabelX1 = New DevComponents.DotNetBar.LabelX()
        Me.txtProgrammname = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX2 = New DevComponents.DotNetBar.LabelX()
        Me.txtBenutzername = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX3 = New DevComponents.DotNetBar.LabelX()
        Me.txtLizenzcode = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX4 = New DevComponents.DotNetBar.LabelX()
        Me.txtSonstiges = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX6 = New DevComponents.DotNetBar.LabelX()
        Me.txtDownload = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX7 = New DevComponents.DotNetBar.LabelX()
        Me.txtPfadInstall = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX8 = New DevComponents.DotNetBar.LabelX()
        Me.txtKaufdatum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX9 = New DevComponents.DotNetBar.LabelX()
        Me.txtErneuerungsdatum = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX10 = New DevComponents.DotNetBar.LabelX()
        Me.comLizenzart = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX11 = New DevComponents.DotNetBar.LabelX()
        Me.comLizenzanzahl = New DevComponents.DotNetBar.Controls.ComboBoxEx()
        Me.LabelX12 = New DevComponents.DotNetBar.LabelX()
        Me.txtLizenzkosten = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.LabelX5 = New DevComponents.DotNetBar.LabelX()
        Me.txtBemerkung = New DevComponents.DotNetBar.Controls.TextBoxX()
        Me.optPrivat = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.optGeschaeftlich = New DevComponents.DotNetBar.Controls.CheckBoxX()
        Me.PictureBox1 = New System.Windows.Forms.PictureBox()
        Me.ButtonX2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX1 = New DevComponents.DotNetBar.ButtonX()
        Me.Button1 = New DevComponents.DotNetBar.ButtonX()
        Me.Button2 = New DevComponents.DotNetBar.ButtonX()
        Me.ButtonX3 = New DevComponents.DotNetBar.ButtonX()
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).BeginInit()
        Me.SuspendLayout()
        '
        'LabelX1
        '
        Me.LabelX1.Location = New System.Drawing.Point(12, 12)
        Me.LabelX1.Name = "LabelX1"
        Me.LabelX1.Size = New System.Drawing.Size(130, 22)
        Me.LabelX1.TabIndex = 0
        Me.LabelX1.Text = "Programmname:"
        '
        'txtProgrammname
        '
        Me.txtProgrammname.Location = New System.Drawing.Point(150, 12)
        Me.txtProgrammname.Name = "txtProgrammname"
        Me.txtProgrammname.Size = New System.Drawing.Size(300, 22)
        Me.txtProgrammname.TabIndex = 1
        '
        'LabelX2
        '
        Me.LabelX2.Location = New System.Drawing.Point(12, 40)
        Me.LabelX2.Name = "LabelX2"
        Me.LabelX2.Size = New System.Drawing.Size(130, 22)
        Me.LabelX2.TabIndex = 2
        Me.LabelX2.Text = "Benutzername:"
        '
        'txtBenutzername
        '
        Me.txtBenutzername.Location = New System.Drawing.Point(150, 40)
        Me.txtBenutzername.Name = "txtBenutzername"
        Me.txtBenutzername.Size = New System.Drawing.Size(300, 22)
        Me.txtBenutzername.TabIndex = 3
        '
        'LabelX3
        '
        Me.LabelX3.Location = New System.Drawing.Point(12, 68)
        Me.LabelX3.Name = "LabelX3"
        Me.LabelX3.Size = New System.Drawing.Size(130, 22)
        Me.LabelX3.TabIndex = 4
        Me.LabelX3.Text = "Lizenzcode:"
        '
        'txtLizenzcode
        '
        Me.txtLizenzcode.Location = New System.Drawing.Point(150, 68)
        Me.txtLizenzcode.Name = "txtLizenzcode"
        Me.txtLizenzcode.Size = New System.Drawing.Size(300, 22)
        Me.txtLizenzcode.TabIndex = 5
        '
        'LabelX4
        '
        Me.LabelX4.Location = New System.Drawing.Point(12, 96)
        Me.LabelX4.Name = "LabelX4"
        Me.LabelX4.Size = New System.Drawing.Size(130, 22)
        Me.LabelX4.TabIndex = 6
        Me.LabelX4.Text = "Sonstiges/URL:"
        '
        'txtSonstiges
        '
        Me.txtSonstiges.Location = New System.Drawing.Point(150, 96)
        Me.txtSonstiges.Name = "txtSonstiges"
        Me.txtSonstiges.Size = New System.Drawing.Size(300, 22)
        Me.txtSonstiges.TabIndex = 7
        '
        'LabelX6
        '
        Me.LabelX6.Location = New System.Drawing.Point(12, 124)
        Me.LabelX6.Name = "LabelX6"
        Me.LabelX6.Size = New System.Drawing.Size(130, 22)
        Me.LabelX6.TabIndex = 8
        Me.LabelX6.Text = "Download-Pfad:"
        '
        'txtDownload
        '
        Me.txtDownload.Location = New System.Drawing.Point(150, 124)
        Me.txtDownload.Name = "txtDownload"
        Me.txtDownload.Size = New System.Drawing.Size(300, 22)
        Me.txtDownload.TabIndex = 9
        '
        'LabelX7
        '
        Me.LabelX7.Location = New System.Drawing.Point(12, 152)
        Me.LabelX7.Name = "LabelX7"
        Me.LabelX7.Size = New System.Drawing.Size(130, 22)
        Me.LabelX7.TabIndex = 10
        Me.LabelX7.Text = "Setup-Datei:"
        '
        'txtPfadInstall
        '
        Me.txtPfadInstall.Location = New System.Drawing.Point(150, 152)
        Me.txtPfadInstall.Name = "txtPfadInstall"
        Me.txtPfadInstall.Size = New System.Drawing.Size(300, 22)
        Me.txtPfadInstall.TabIndex = 11
        '
        'LabelX8
        '
        Me.LabelX8.Location = New System.Drawing.Point(12, 180)
        Me.LabelX8.Name = "LabelX8"
        Me.LabelX8.Size = New System.Drawing.Size(130, 22)
        Me.LabelX8.TabIndex = 12
        Me.LabelX8.Text = "Erworben am:"
        '
        'txtKaufdatum
        '
        Me.txtKaufdatum.Location = New System.Drawing.Point(150, 180)
        Me.txtKaufdatum.Name = "txtKaufdatum"
        Me.txtKaufdatum.Size = New System.Drawing.Size(120, 22)
        Me.txtKaufdatum.TabIndex = 13
        '
        'LabelX9
        '
        Me.LabelX9.Location = New System.Drawing.Point(12, 208)
        Me.LabelX9.Name = "LabelX9"
        Me.LabelX9.Size = New System.Drawing.Size(130, 22)
        Me.LabelX9.TabIndex = 14
        Me.LabelX9.Text = "Gültig bis:"
        '
        'txtErneuerungsdatum
        '
        Me.txtErneuerungsdatum.Location = New System.Drawing.Point(150, 208)
        Me.txtErneuerungsdatum.Name = "txtErneuerungsdatum"
        Me.txtErneuerungsdatum.Size = New System.Drawing.Size(120, 22)
        Me.txtErneuerungsdatum.TabIndex = 15
        '
        'LabelX10
        '
        Me.LabelX10.Location = New System.Drawing.Point(12, 264)
        Me.LabelX10.Name = "LabelX10"
        Me.LabelX10.Size = New System.Drawing.Size(130, 22)
        Me.LabelX10.TabIndex = 16
        Me.LabelX10.Text = "Lizenzart:"
        '
        'comLizenzart
        '
        Me.comLizenzart.Location = New System.Drawing.Point(150, 264)
        Me.comLizenzart.Name = "comLizenzart"
        Me.comLizenzart.Size = New System.Drawing.Size(200, 22)
        Me.comLizenzart.TabIndex = 17
        '
        'LabelX11
        '
        Me.LabelX11.Location = New System.Drawing.Point(12, 292)
        Me.LabelX11.Name = "LabelX11"
        Me.LabelX11.Size = New System.Drawing.Size(130, 22)
        Me.LabelX11.TabIndex = 18
        Me.LabelX11.Text = "Anzahl Lizenzen:"
        '
        'comLizenzanzahl
        '
        Me.comLizenzanzahl.Items.AddRange(New Object() {"1", "2", "3", "4", "5", "10", "unbegrenzt"})
        Me.comLizenzanzahl.Location = New System.Drawing.Point(150, 292)
        Me.comLizenzanzahl.Name = "comLizenzanzahl"
        Me.comLizenzanzahl.Size = New System.Drawing.Size(120, 22)
        Me.comLizenzanzahl.TabIndex = 19
        '
        'LabelX12
        '
        Me.LabelX12.Location = New System.Drawing.Point(12, 320)
        Me.LabelX12.Name = "LabelX12"
        Me.LabelX12.Size = New System.Drawing.Size(130, 22)
        Me.LabelX12.TabIndex = 20
        Me.LabelX12.Text = "Kosten in (EUR):"
        '
        'txtLizenzkosten
        '
        Me.txtLizenzkosten.Location = New System.Drawing.Point(150, 320)
        Me.txtLizenzkosten.Name = "txtLizenzkosten"
        Me.txtLizenzkosten.Size = New System.Drawing.Size(120, 22)
        Me.txtLizenzkosten.TabIndex = 21
        '
        'LabelX5
        '
        Me.LabelX5.Location = New System.Drawing.Point(12, 348)
        Me.LabelX5.Name = "LabelX5"
        Me.LabelX5.Size = New System.Drawing.Size(130, 22)
        Me.LabelX5.TabIndex = 22
        Me.LabelX5.Text = "Bemerkung:"
        '
        'txtBemerkung
        '
        Me.txtBemerkung.Multiline = True
        Me.txtBemerkung.ScrollBars = System.Windows.Forms.ScrollBars.Vertical
        Me.txtBemerkung.Location = New System.Drawing.Point(150, 348)
        Me.txtBemerkung.Name = "txtBemerkung"
        Me.txtBemerkung.Size = New System.Drawing.Size(300, 70)
        Me.txtBemerkung.TabIndex = 23
        '
        'optPrivat
        '
        Me.optPrivat.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optPrivat.Location = New System.Drawing.Point(150, 236)
        Me.optPrivat.Name = "optPrivat"
        Me.optPrivat.Size = New System.Drawing.Size(140, 22)
        Me.optPrivat.TabIndex = 24
        Me.optPrivat.Text = "privat"
        '
        'optGeschaeftlich
        '
        Me.optGeschaeftlich.CheckBoxStyle = DevComponents.DotNetBar.eCheckBoxStyle.RadioButton
        Me.optGeschaeftlich.Location = New System.Drawing.Point(300, 236)
        Me.optGeschaeftlich.Name = "optGeschaeftlich"
        Me.optGeschaeftlich.Size = New System.Drawing.Size(140, 22)
        Me.optGeschaeftlich.TabIndex = 25
        Me.optGeschaeftlich.Text = "geschäftlich"
        '
        'PictureBox1
        '
        Me.PictureBox1.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.PictureBox1.SizeMode = System.Windows.Forms.PictureBoxSizeMode.Zoom
        Me.PictureBox1.TabStop = False
        Me.PictureBox1.Location = New System.Drawing.Point(470, 12)
        Me.PictureBox1.Name = "PictureBox1"
        Me.PictureBox1.Size = New System.Drawing.Size(170, 130)
        Me.PictureBox1.TabIndex = 26
        '
        'ButtonX2
        '
        Me.ButtonX2.Location = New System.Drawing.Point(470, 148)
        Me.ButtonX2.Name = "ButtonX2"
        Me.ButtonX2.Size = New System.Drawing.Size(170, 28)
        Me.ButtonX2.TabIndex = 27
        Me.ButtonX2.Text = "Bild / Foto..."
        '
        'ButtonX1
        '
        Me.ButtonX1.Location = New System.Drawing.Point(470, 182)
        Me.ButtonX1.Name = "ButtonX1"
        Me.ButtonX1.Size = New System.Drawing.Size(170, 28)
        Me.ButtonX1.TabIndex = 28
        Me.ButtonX1.Text = "Text einlesen..."
        '
        'Button1
        '
        Me.Button1.Location = New System.Drawing.Point(350, 432)
        Me.Button1.Name = "Button1"
        Me.Button1.Size = New System.Drawing.Size(150, 30)
        Me.Button1.TabIndex = 29
        Me.Button1.Text = "Speichern"
        '
        'Button2
        '
        Me.Button2.Location = New System.Drawing.Point(350, 432)
        Me.Button2.Name = "Button2"
        Me.Button2.Size = New System.Drawing.Size(150, 30)
        Me.Button2.TabIndex = 30
        Me.Button2.Text = "Änderungen speichern"
        '
        'ButtonX3
        '
        Me.ButtonX3.Location = New System.Drawing.Point(510, 432)
        Me.ButtonX3.Name = "ButtonX3"
        Me.ButtonX3.Size = New System.Drawing.Size(130, 30)
        Me.ButtonX3.TabIndex = 31
        Me.ButtonX3.Text = "Abbrechen"
        '
        'frmNeu
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(6.0!, 13.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(652, 474)
        Me.Controls.Add(Me.ButtonX3)
        Me.Controls.Add(Me.Button2)
        Me.Controls.Add(Me.Button1)
        Me.Controls.Add(Me.ButtonX1)
        Me.Controls.Add(Me.ButtonX2)
        Me.Controls.Add(Me.PictureBox1)
        Me.Controls.Add(Me.optGeschaeftlich)
        Me.Controls.Add(Me.optPrivat)
        Me.Controls.Add(Me.txtBemerkung)
        Me.Controls.Add(Me.LabelX5)
        Me.Controls.Add(Me.txtLizenzkosten)
        Me.Controls.Add(Me.LabelX12)
        Me.Controls.Add(Me.comLizenzanzahl)
        Me.Controls.Add(Me.LabelX11)
        Me.Controls.Add(Me.comLizenzart)
        Me.Controls.Add(Me.LabelX10)
        Me.Controls.Add(Me.txtErneuerungsdatum)
        Me.Controls.Add(Me.LabelX9)
        Me.Controls.Add(Me.txtKaufdatum)
        Me.Controls.Add(Me.LabelX8)
        Me.Controls.Add(Me.txtPfadInstall)
        Me.Controls.Add(Me.LabelX7)
        Me.Controls.Add(Me.txtDownload)
        Me.Controls.Add(Me.LabelX6)
        Me.Controls.Add(Me.txtSonstiges)
        Me.Controls.Add(Me.LabelX4)
        Me.Controls.Add(Me.txtLizenzcode)
        Me.Controls.Add(Me.LabelX3)
        Me.Controls.Add(Me.txtBenutzername)
        Me.Controls.Add(Me.LabelX2)
        Me.Controls.Add(Me.txtProgrammname)
        Me.Controls.Add(Me.LabelX1)
        Me.Font = New System.Drawing.Font("Segoe UI", 8.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedDialog
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "frmNeu"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterParent
        Me.Text = "Neues Programm"
        CType(Me.PictureBox1, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
    Friend WithEvents LabelX1 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtProgrammname As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX2 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBenutzername As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX3 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtLizenzcode As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX4 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtSonstiges As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX6 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtDownload As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX7 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtPfadInstall As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX8 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtKaufdatum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX9 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtErneuerungsdatum As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX10 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comLizenzart As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX11 As DevComponents.DotNetBar.LabelX
    Friend WithEvents comLizenzanzahl As DevComponents.DotNetBar.Controls.ComboBoxEx
    Friend WithEvents LabelX12 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtLizenzkosten As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents LabelX5 As DevComponents.DotNetBar.LabelX
    Friend WithEvents txtBemerkung As DevComponents.DotNetBar.Controls.TextBoxX
    Friend WithEvents optPrivat As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents optGeschaeftlich As DevComponents.DotNetBar.Controls.CheckBoxX
    Friend WithEvents PictureBox1 As System.Windows.Forms.PictureBox
    Friend WithEvents ButtonX2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button1 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents Button2 As DevComponents.DotNetBar.ButtonX
    Friend WithEvents ButtonX3 As DevComponents.DotNetBar.ButtonX
End Class
