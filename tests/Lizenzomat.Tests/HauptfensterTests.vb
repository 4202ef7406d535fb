Imports System.Reflection
Imports DevComponents.DotNetBar.Metro.ColorTables
Imports Lizenzomat.My.MyProject

Public Class HauptfensterTests
    ''' <summary>
    ''' Shared default settings; Starte resets the values these tests read or change.
    ''' </summary>
    Private ReadOnly Einstellungen As Lizenzomat.My.MySettings = Global.Lizenzomat.My.MySettings.Default

    ''' <summary>Alpha with every field, a picture, both paths and Privat; Beta with Geschäftlich
    ''' only; captions FeldA … FeldO; then Form1 starts.</summary>
    Private Function Starte() As Lizenzomat.Form1
        ' Resets style, colours, title and window settings as well, so that choices saved by
        ' AussehenBleibtNachNeustart do not carry over into another test.
        With Einstellungen
            .AutoUpdate = False : .PrgPasswort = "" : .PrgPasswort256 = "" : .PrgExit = False : .Upgraded = True
            .LizLizenzcode = "" : .Tab_Fontsize = 10 : .KeinBild = False : .Aussehen = 9 : .Akzentfarbe = 0
            .RibbonHG = False : .RibbonHGnr = 0 : .ARGB_Hintergrund = Color.White.ToArgb().ToString()
            .Titel_Label_Text = "Lizenzomat" : .PrgVordergrund = False
            For i = 1 To 15 : .Item("Bezeichner" & i) = "Feld" & Chr(64 + i) : Next
        End With
        NeueDatenbank("Alpha", "Beta")
        ' A 4 by 3 PNG, stored base64-encoded in Alpha's Bild column.
        Dim m As New MemoryStream
        Dim b As New Bitmap(4, 3)
        b.Save(m, Imaging.ImageFormat.Png)
        Sql("UPDATE Lizenzen SET Benutzername = 'Nutzer', Lizenzcode = 'ABC-123', Download = '/tmp/a.zip', Kaufdatum = '01.02.2020', Erneuerungsdatum = '01.02.2021', PfadInstall = '/tmp/setup.exe', Privat = '1', Geschaeftlich = '0', Lizenzart = 'Einzelplatz', Lizenzanzahl = '3', Lizenzkosten = '49,90', Bild = @p WHERE Programmname = 'Alpha'", Convert.ToBase64String(m.ToArray()))
        Sql("UPDATE Lizenzen SET Privat = '0', Geschaeftlich = '1' WHERE Programmname = 'Beta'")
        Return StarteForm1()
    End Function

    Private Sub Klicke(c As Control)
        ' OnClick is protected, so Click is raised through reflection for controls that have no
        ' PerformClick.
        GetType(Control).GetMethod("OnClick", BindingFlags.NonPublic Or BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Function Toast(f As Form) As String
        ' Single throws unless exactly one direct child has that name.
        Return f.Controls.Find("ToastNotification", False).Single().Text
    End Function

    ''' <summary>
    ''' Images compare by reference, so both are encoded as BMP and their bytes are compared.
    ''' </summary>
    Private Function Bytes(bild As Image) As Byte()
        Dim m As New MemoryStream
        bild.Save(m, Imaging.ImageFormat.Bmp)
        Return m.ToArray()
    End Function

    ''' <summary>Answers the next save dialog: file type (0-based), file name, Save.</summary>
    Private Function SpeichereUnter(datei As String, Optional typ As Integer = 0) As Timer
        ' Waits for the modal form whose type name is "DialogForm". The first combo box found is
        ' the file type and the second the file name. The timer is returned so a caller can
        ' dispose it if no dialog appears.
        Dim t As New Timer With {.Interval = 100}
        AddHandler t.Tick, Sub()
                               Dim d = Application.OpenForms.Cast(Of Form).FirstOrDefault(Function(x) x.Modal AndAlso x.GetType().Name = "DialogForm")
                               If d Is Nothing Then Return
                               t.Stop()
                               Dim boxen = Alle(d).OfType(Of ComboBox).ToList()
                               boxen(0).SelectedIndex = typ
                               boxen(1).Text = datei
                               Alle(d).OfType(Of Button).First(Function(x) x.Text = "Save").PerformClick()
                           End Sub
        t.Start()
        Return t
    End Function

    Private Function Exportiere(knopf As Button, datei As String) As String
        ' Queued first because the confirmation message, which must name the full path, blocks
        ' once the file is written.
        Dim meldung = Antworte("OK")
        SpeichereUnter(Path.GetFullPath(datei))
        knopf.PerformClick()
        Assert.Contains(Path.GetFullPath(datei), meldung.Single())
        Return File.ReadAllText(datei)
    End Function

    <Fact>
    Public Sub AuswahlZeigtAlleFelder()
        Dim f = Starte()
        Assert.Equal({"Alpha", "Nutzer", "ABC-123", "01.02.2020", "01.02.2021", "Einzelplatz", "3", "49,90"},
                     {f.txtProgrammname.Text, f.txtBenutzername.Text, f.txtLizenzcode.Text, f.txtKaufdatum.Text, f.txtErneuerungsdatum.Text, f.txtLizenzart.Text, f.txtLizenzanzahl.Text, f.txtLizenzkosten.Text})
        Assert.Equal(New Size(4, 3), f.PictureBox4.Image.Size)
        ' Lime marks the chosen option (Privat for Alpha) and WhiteSmoke the other; both path
        ' buttons are enabled because Alpha has Download and PfadInstall.
        Assert.Equal({Color.Lime, Color.WhiteSmoke}, {f.txtPrivat.BackColor, f.txtGeschaeftlich.BackColor})
        Assert.True(f.btnDownload.Enabled AndAlso f.btnInstall.Enabled)

        f.ListBox1.SelectedIndex = 1
        Assert.Equal({"Beta", "Beta", ""}, {f.txtProgrammname.Text, f.txtLizenzcode.Text, f.txtKaufdatum.Text})
        Assert.Equal({Color.WhiteSmoke, Color.Lime}, {f.txtPrivat.BackColor, f.txtGeschaeftlich.BackColor})
        ' Beta has no paths, so both buttons are disabled, and its missing picture shows the
        ' KeinBild resource.
        Assert.False(f.btnDownload.Enabled OrElse f.btnInstall.Enabled)
        Assert.Equal(Bytes(Global.Lizenzomat.My.Resources.KeinBild), Bytes(f.PictureBox4.Image))

        f.chkKeinBild.PerformClick()
        ' Selecting away and back makes Form1 pick the placeholder again, now with chkKeinBild
        ' changed.
        f.ListBox1.SelectedIndex = 0
        f.ListBox1.SelectedIndex = 1
        Assert.Equal(Bytes(Global.Lizenzomat.My.Resources.KeinBild2), Bytes(f.PictureBox4.Image))
    End Sub

    <Fact>
    Public Sub SucheWaehltDenErstenTreffer()
        Dim f = Starte()
        f.txtSuche.Text = "be"
        Assert.Equal("Beta", f.txtProgrammname.Text)
        ' Case does not matter: "AL" selects Alpha at index 0. A search with no match clears the
        ' selection.
        f.txtSuche.Text = "AL"
        Assert.Equal(0, f.ListBox1.SelectedIndex)
        f.txtSuche.Text = "x"
        Assert.Equal(-1, f.ListBox1.SelectedIndex)
    End Sub

    <Fact>
    Public Sub LoeschenFragtUndLaedtNeu()
        Dim f = Starte()
        Dim meldung = Antworte("Nein")
        f.ButtonItem52.PerformClick()
        ' The question names the selected entry, and answering Nein leaves both rows.
        Assert.Contains("Alpha", meldung.Single())
        Assert.Equal(2, Sql("SELECT * FROM Lizenzen").Rows.Count)

        Antworte("Ja")
        f.ButtonItem52.PerformClick()
        Assert.Equal({"Beta"}, f.ListBox1.Items.Cast(Of String))
        Assert.Equal("1 Einträge", f.GroupBox1.Text)
        Assert.Equal("Beta", f.txtProgrammname.Text)

        ' Two answers are queued in order: Ja for the delete question, then OK for the
        ' empty-database message that follows deleting the last entry.
        Antworte("Ja")
        meldung = Antworte("OK")
        f.ButtonItem52.PerformClick()
        Assert.Contains("Datenbank leer", meldung.Single())
        Assert.Equal(0, Sql("SELECT * FROM Lizenzen").Rows.Count)
    End Sub

    <Fact>
    Public Sub KopierenLegtDasFeldInDieZwischenablage()
        Dim f = Starte()
        f.ButtonItem57.PerformClick()
        Assert.Equal("ABC-123", Clipboard.GetText())
        ' ButtonItem57 copies Lizenzcode, the third field, and the toast names it by the caption
        ' FeldC.
        Assert.Equal("FeldC kopiert", Toast(f))
        f.FeldKopierenToolStripMenuItem1.PerformClick()
        Assert.Equal("Nutzer", Clipboard.GetText())
        Assert.Equal("FeldB kopiert", Toast(f))
        Klicke(f.SymbolBox6)
        ' SymbolBox6 and ToolStripMenuItem2 leave a toast without "kopiert".
        Assert.DoesNotContain("kopiert", Toast(f))
        f.ToolStripMenuItem2.PerformClick()
        Assert.DoesNotContain("kopiert", Toast(f))

        f.ButtonItem19.PerformClick()
        Dim text = Clipboard.GetText()
        Assert.StartsWith("Folgendes wurde kopiert", Toast(f))
        Assert.StartsWith("FeldA" & vbCrLf & "=====" & vbCrLf & "Alpha" & vbCrLf, text)
        ' Captions 14 and 15 are joined into one heading over Lizenzkosten: "FeldN (FeldO)" has 13
        ' characters, so 13 '='.
        Assert.Contains("FeldN (FeldO)" & vbCrLf & "=============" & vbCrLf & "49,90", text)
        f.ButtonItem19.PerformClick()
        Assert.Equal(text, Clipboard.GetText())
    End Sub

    <Fact>
    Public Sub ExportSchreibtJedesFeldUnterSeineBezeichnung()
        Dim f = Starte()
        f.SuperTabItem2.PerformClick()
        Dim txt = Exportiere(f.ButtonX1, "a.txt")
        For Each teil In {"FeldA" & vbCrLf & "=====" & vbCrLf & "Alpha", "FeldC" & vbCrLf & "=====" & vbCrLf & "ABC-123", "FeldF" & vbCrLf & "=====" & vbCrLf & "/tmp/a.zip",
                          "Einsatz der Lizenz" & vbCrLf & "==================" & vbCrLf & "FeldJ", "FeldN (FeldO)" & vbCrLf & "=============" & vbCrLf & "49,90"}
            Assert.Contains(teil, txt)
        Next
        Assert.DoesNotContain("FeldK", txt)
        Dim html = Exportiere(f.ButtonX2, "a.html")
        For Each teil In {"<title>Export von: Alpha</title>", "FeldC<br>", "<td>ABC-123</td>", "<td>FeldJ</td>", "FeldN (FeldO)<br>", "<td>49,90</td>"}
            Assert.Contains(teil, html)
        Next
        Assert.DoesNotContain("<td>FeldK</td>", html)

        f.ListBox1.SelectedIndex = 1
        txt = Exportiere(f.ButtonX1, "b.txt")
        html = Exportiere(f.ButtonX2, "b.html")
        ' Beta is Geschäftlich, so FeldK appears instead, and nothing from Alpha leaks into its
        ' exports.
        Assert.Contains("=" & vbCrLf & "FeldK", txt)
        Assert.Contains("<td>FeldK</td>", html)
        Assert.DoesNotContain("Alpha", txt & html)
        Assert.DoesNotContain("FeldJ", txt & html)
    End Sub

    <Fact>
    Public Sub BildWirdImGewaehltenFormatGespeichert()
        Dim f = Starte()
        ' The expected first two bytes for each file-type index 0 to 3 chosen in the dialog.
        Dim kopf = {"FF-D8", "89-50", "42-4D", "47-49"}
        For i = 0 To 3
            SpeichereUnter(Path.GetFullPath("bild" & i), i)
            f.ScreenshotSpeichernUnterToolStripMenuItem.PerformClick()
            ' The wildcard lets the check find the file whatever extension is added to the name.
            Assert.Equal(kopf(i), BitConverter.ToString(File.ReadAllBytes(Directory.GetFiles(".", "bild" & i & "*").Single()), 0, 2))
        Next
        f.PictureBox4.Image = Nothing
        Dim dialog = SpeichereUnter(Path.GetFullPath("ohne"))
        f.ScreenshotSpeichernUnterToolStripMenuItem.PerformClick()
        ' Disposed so the unused timer cannot answer a dialog in a later step; with no picture, no
        ' file may be written.
        dialog.Dispose()
        Assert.Empty(Directory.GetFiles(".", "ohne*"))
    End Sub

    <Fact>
    Public Sub AussehenBleibtNachNeustart()
        Dim f = Starte()
        f.ButtonItem26.PerformClick()
        f.ButtonItem70.PerformClick()
        f.CheckBoxItem1.PerformClick()
        f.ButtonItem45.PerformClick()
        f.ColorPickerDropDown1.SelectedColor = Color.SteelBlue
        Klicke(f.Label7)
        Forms.frmTitelText.TextBox1.Text = "Meine Lizenzen"
        Forms.frmTitelText.ButtonX1.PerformClick()
        f.CheckBoxItem4.PerformClick()

        ' Reload discards in-memory values and re-reads the saved settings, so only choices that
        ' were actually saved reach the new start.
        Einstellungen.Reload()
        ' Assigning Nothing to the My.Forms entry releases the old instance, so StarteForm1 builds
        ' a new Form1.
        Forms.Form1 = Nothing
        f = StarteForm1()
        Assert.True(f.ButtonItem26.Checked AndAlso f.ButtonItem70.Checked AndAlso f.CheckBoxItem1.Checked AndAlso f.ButtonItem45.Checked)
        ' The style and colour parameters read back are those the clicks above chose.
        Assert.Equal(12, CInt(f.StyleManager1.ManagerStyle))
        Assert.Same(MetroColorGeneratorParameters.Office2016Orange, f.StyleManager1.MetroColorParameters)
        Assert.NotNull(f.RibbonControl1.BackgroundImage)
        Assert.Equal(Color.SteelBlue.ToArgb(), f.BackColor.ToArgb())
        Assert.Equal("Meine Lizenzen", f.Label7.Text)
        Assert.True(f.TopMost)
    End Sub

    <Fact>
    Public Sub BeendenFragtNach()
        Dim f = Starte()
        Dim meldung = Antworte("Nein")
        f.ButtonItem61.PerformClick()
        Assert.Contains("wirklich beenden", meldung.Single())
        ' After Nein, Form1 is still among the open forms.
        Assert.Contains(f, Application.OpenForms.Cast(Of Form))
    End Sub
End Class
