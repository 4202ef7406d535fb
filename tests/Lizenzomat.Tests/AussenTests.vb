Imports System.Net
Imports Lizenzomat.My.MyProject

''' <summary>Jobs that reach outside: update check, rating mail, FTP backup, download, printer,
''' links and paths. Needs the services of .ci/run (FTP, SMTP, CUPS) and the variables LIZ_FTP,
''' LIZ_FTP_DIR and LIZ_MAILBOX; HTTP is served by the test itself.</summary>
Public Class AussenTests
    Implements IDisposable

    ''' <summary>
    ''' This is the shared default settings instance, so values written by one test stay set for the
    ''' next. Start resets the ones these tests depend on before each test sets what it needs.
    ''' </summary>
    Private ReadOnly Einst As Lizenzomat.My.MySettings = Global.Lizenzomat.My.MySettings.Default
    ''' <summary>
    ''' It is concurrent because the listener thread of HttpAdresse reads it while the test method
    ''' adds entries. Keys are URL paths with their leading slash, such as "/datei.bin", and values
    ''' are the bytes served.
    ''' </summary>
    Private ReadOnly Dateien As New Concurrent.ConcurrentDictionary(Of String, Byte())
    ''' <summary>
    ''' Set by HttpAdresse and closed in Dispose; closing it also ends the loop of the serving
    ''' thread.
    ''' </summary>
    Private Http As HttpListener

    ''' <summary>
    ''' Passes the program names on to NeueDatenbank and returns its result, the folder. It then
    ''' switches off auto update, both program passwords, the exit flag, the license code and the
    ''' internal browser, so a test that needs one of them turns it on after calling Start.
    ''' </summary>
    Private Function Start(ParamArray programme As String()) As String
        Dim ordner = NeueDatenbank(programme)
        Einst.AutoUpdate = False : Einst.PrgPasswort = "" : Einst.PrgPasswort256 = "" : Einst.PrgExit = False
        Einst.LizLizenzcode = "" : Einst.Interner_Browser = False
        Return ordner
    End Function

    ''' <summary>Serves Dateien (path → content) on a free local port; returns the base address.</summary>
    Private Function HttpAdresse() As String
        ' Binding to port 0 makes the system assign a free port. The listener is stopped at once
        ' so that HttpListener can take that same port; with port 54321 the base address ends in
        ' ":54321/".
        Dim l As New Sockets.TcpListener(IPAddress.Loopback, 0)
        l.Start()
        Dim adresse = "http://127.0.0.1:" & DirectCast(l.LocalEndpoint, IPEndPoint).Port & "/"
        l.Stop()
        Http = New HttpListener
        ' HttpListener only accepts prefixes that end with a slash, which this address does.
        Http.Prefixes.Add(adresse)
        Http.Start()
        ' A background thread does not keep the test process alive. After Http.Close, GetContext
        ' throws and the empty Catch ends the loop quietly.
        Dim t As New Threading.Thread(Sub()
                                          Try
                                              Do
                                                  Dim c = Http.GetContext()
                                                  Dim inhalt As Byte() = Nothing
                                                  ' Only the path part of the URL is looked up, so a
                                                  ' query string is ignored. An unknown path answers
                                                  ' 404, which DownloadFehlendeDateiMeldetFehler
                                                  ' relies on.
                                                  If Dateien.TryGetValue(c.Request.Url.AbsolutePath, inhalt) Then
                                                      c.Response.ContentLength64 = inhalt.Length
                                                      c.Response.OutputStream.Write(inhalt, 0, inhalt.Length)
                                                  Else
                                                      c.Response.StatusCode = 404
                                                  End If
                                                  ' Closing the response sends it and ends the
                                                  ' request, so the client does not wait for more
                                                  ' data.
                                                  c.Response.Close()
                                              Loop
                                          Catch
                                          End Try
                                      End Sub) With {.IsBackground = True}
        t.Start()
        Return adresse
    End Function

    Public Sub Dispose() Implements IDisposable.Dispose
        If Http IsNot Nothing Then Http.Close()
    End Sub

    ''' <summary>
    ''' Polls the condition every 50 ms for up to 30 s while pumping the Windows Forms message loop,
    ''' so timers, downloads and dialogs running on this thread can progress. On timeout it returns
    ''' without failing and leaves the following asserts to report the problem.
    ''' </summary>
    Private Shared Sub Warte(bedingung As Func(Of Boolean))
        Dim bis = Now.AddSeconds(30)
        Do Until bedingung() OrElse Now > bis
            System.Windows.Forms.Application.DoEvents()
            Threading.Thread.Sleep(50)
        Loop
    End Sub

    Private Shared Sub Klick(c As Control)
        ' OnClick is protected, so it is invoked through reflection to raise Click on controls
        ' such as text boxes that have no PerformClick.
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    Private Shared Function Toast(c As Control) As String
        ' Takes the text of the control named ToastNotification among those Alle returns for c. It
        ' gives Nothing when there is none, and SingleOrDefault throws when there are several.
        Return Alle(c).Where(Function(x) x.Name = "ToastNotification").Select(Function(x) x.Text).SingleOrDefault()
    End Function

    Private Shared Function Umg(name As String) As String
        ' A missing or empty variable fails the test with a message naming it, instead of letting
        ' the test run against a wrong address.
        Dim wert = Environment.GetEnvironmentVariable(name)
        Assert.False(String.IsNullOrEmpty(wert), name & " fehlt (siehe .ci/run)")
        Return wert
    End Function

    <Fact>
    Public Sub UpdateBeimStartZeigtNeueVersion()
        Start("Alpha")
        ' The test expects the served version 10.0.0 to count as newer than the running one.
        ' Starting Form1 must then show the update form, the warning box and a desktop alert about
        ' a new version.
        Dateien("/lizenzomat.ini") = Text.Encoding.UTF8.GetBytes("10.0.0")
        Einst.UpdateAdresse = HttpAdresse() & "lizenzomat.ini"
        ' Set after Start, which had switched auto update off.
        Einst.AutoUpdate = True
        Dim f = StarteForm1()
        Assert.True(Forms.frmAutoUpdate.Visible)
        Assert.Contains("10.0.0", Forms.frmAutoUpdate.lblOnline.Text)
        Assert.True(f.WarningBox1.Visible)
        Assert.Contains(Application.OpenForms.Cast(Of Form), Function(x) x.Name = "DesktopAlert" AndAlso x.Text.Contains("neue Version"))
    End Sub

    <Fact>
    Public Sub UpdateManuellOhneNeueVersion()
        Start("Alpha")
        Dim f = StarteForm1()
        Dim meldung = Antworte("OK")
        ' Nothing is expected to answer on port 9 of the loopback address, so the first manual
        ' check must end in a message starting with "Fehler:".
        Einst.UpdateAdresse = "http://127.0.0.1:9/lizenzomat.ini"
        f.ButtonItem24.PerformClick()
        Assert.StartsWith("Fehler:", meldung.Single())
        ' Takes the running version from the second word of the window title without its first
        ' character; a title such as "Lizenzomat v2.5.0" gives "2.5.0". The next assert only
        ' requires it to start with digits, a dot and digits.
        Dim laufend = f.Text.Split(" "c)(1).Substring(1)
        Assert.Matches("^\d+\.\d+", laufend)
        ' Serving exactly the running version, with a trailing line break, must give the
        ' up-to-date message and leave the warning box and update form hidden.
        Dateien("/lizenzomat.ini") = Text.Encoding.UTF8.GetBytes(laufend & vbCrLf)
        Einst.UpdateAdresse = HttpAdresse() & "lizenzomat.ini"
        meldung = Antworte("OK")
        f.ButtonItem24.PerformClick()
        Assert.Contains("Sie verwenden die aktuellste Version.", meldung.Single())
        Assert.False(f.WarningBox1.Visible)
        Assert.False(Forms.frmAutoUpdate.Visible)
    End Sub

    <Fact>
    Public Sub BewertungWirdGemailt()
        Start("Alpha")
        Einst.SmtpServer = "127.0.0.1"
        ' New mails land in the mailbox's new subfolder. The files there before the test are
        ' recorded so that the mail sent now is found as the one new file.
        Dim neu = Path.Combine(Umg("LIZ_MAILBOX"), "new")
        Dim vorher = If(Directory.Exists(neu), Directory.GetFiles(neu), {})
        Dim f = StarteForm1()
        ' Four stars set on Form1's rating item are expected in the dialog's label and in the
        ' Sterne setting.
        f.RatingItem1.RatingValue = 4
        Dim meldung = Antworte("OK")
        Dim anzeige As String = Nothing
        Im(Of Lizenzomat.frmStars)(Sub() f.RatingItem1.PerformClick(),
                                         Sub(d)
                                             anzeige = d.LabelX1.Text
                                             ' Angle brackets, an ampersand, quotes and an umlaut
                                             ' check that the mail body escapes the message as
                                             ' HTML, with the umlaut as the numeric entity for
                                             ' code 246.
                                             d.txtMitteilung.Text = "<Gut> & ""schön"""
                                             d.txtAbsender.Text = "kunde@example.org"
                                             d.ButtonX1.PerformClick()
                                         End Sub)
        Assert.StartsWith("Hey, 4 Sterne", anzeige)
        Assert.Contains("Bewertung übermittelt", meldung.Single())
        Assert.Equal(4, Einst.Sterne)
        ' Single also proves that exactly one mail was delivered.
        Dim mail = File.ReadAllText(Directory.GetFiles(neu).Except(vorher).Single())
        Assert.Contains("Bewertet mit <b>4</b> Sternen", mail)
        Assert.Contains("<i>&lt;Gut&gt; &amp; &quot;sch&#246;n&quot;</i>", mail)
    End Sub

    <Fact>
    Public Sub BewertungOhneServerMeldetFehler()
        Start("Alpha")
        Einst.SmtpServer = "127.0.0.2"
        Dim f = StarteForm1()
        Dim meldung = Antworte("OK")
        Im(Of Lizenzomat.frmStars)(Sub() f.RatingItem1.PerformClick(), Sub(d) d.ButtonX1.PerformClick())
        Assert.Contains("Fehler beim Versenden", meldung.Single())
    End Sub

    <Fact>
    Public Sub BewertungstexteFuerEinsBisFuenfSterne()
        Start("Alpha")
        Dim f = StarteForm1()
        Dim d = Forms.frmStars
        Dim erwartet = {"nur einen Stern", "Zwei Sterne", "durchschnittlich", "4 Sterne", "5 Sterne"}
        d.Show()
        For n = 1 To 5
            ' Raises MouseClick at x = (n - 1) * Width \ 5 + 2, two pixels into the n-th of five
            ' equal-width stars; with a width of 100 and n = 3 that is x = 42.
            GetType(Control).GetMethod("OnMouseClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(d.RatingStar1, {New MouseEventArgs(MouseButtons.Left, 1, (n - 1) * d.RatingStar1.Width \ 5 + 2, 2, 0)})
            Dim imFormular = d.LabelX1.Text
            ' Clearing the label proves that Rating_Auswertung writes the same text again for the
            ' same value set on Form1's rating item.
            d.LabelX1.Text = ""
            f.RatingItem1.RatingValue = n
            f.Rating_Auswertung()
            Assert.Equal(n, d.RatingStar1.RatingValue)
            Assert.Contains(erwartet(n - 1), imFormular)
            Assert.Equal(imFormular, d.LabelX1.Text)
        Next
    End Sub

    <Fact>
    Public Sub FtpSicherungHochRunterLoeschen()
        Start("Alpha", "Beta")
        Dim aufServer = Path.Combine(Umg("LIZ_FTP_DIR"), "Lizenzomat.dsi")
        ' Removing an earlier copy makes the later comparisons see only what this run uploads and
        ' deletes.
        File.Delete(aufServer)
        Dim f = StarteForm1()
        Im(Of Lizenzomat.frmDatensicherungFTP)(Sub() f.ButtonItem23.PerformClick(),
            Sub(d)
                d.txtServerURL.Text = Umg("LIZ_FTP")
                ' With an empty user, the check on ButtonX4 must leave the upload, restore and
                ' delete buttons disabled. With the user lizenz they must all become enabled.
                d.txtUser.Text = ""
                d.txtPasswort.Text = "geheim"
                d.ButtonX4.PerformClick()
                Assert.False(d.ButtonX1.Enabled Or d.ButtonX2.Enabled Or d.ButtonX3.Enabled)
                d.txtUser.Text = "lizenz"
                d.ButtonX4.PerformClick()
                Assert.True(d.ButtonX1.Enabled And d.ButtonX2.Enabled And d.ButtonX3.Enabled)
                ' The stored password must differ from the typed one, while KeyOff must turn it
                ' back into the typed one.
                Assert.NotEqual("geheim", Einst.FTPpasswort)
                Assert.Equal("geheim", d.KeyOff(Einst.FTPpasswort))
                d.ButtonX1.PerformClick()
                ' The uploaded file must equal Lizenzomat.sdf in the current directory byte for
                ' byte.
                Assert.Equal(File.ReadAllBytes("Lizenzomat.sdf"), File.ReadAllBytes(aufServer))
                ' Deleting Beta and clearing the list before the restore shows that both entries
                ' come back from the server copy.
                Sql("DELETE FROM Lizenzen WHERE Programmname = 'Beta'")
                f.ListBox1.Items.Clear()
                d.ButtonX2.PerformClick()
                Assert.Equal({"Alpha", "Beta"}, f.ListBox1.Items.Cast(Of String))
                Assert.Equal("2 Einträge", f.GroupBox1.Text)
                d.ButtonX3.PerformClick()
                Assert.False(File.Exists(aufServer))
                ' No toast means that no error was shown during the whole round.
                Assert.Null(Toast(d))
            End Sub)
    End Sub

    <Fact>
    Public Sub FtpFalschesPasswortZeigtFehler()
        Start("Alpha")
        Dim aufServer = Path.Combine(Umg("LIZ_FTP_DIR"), "Lizenzomat.dsi")
        File.Delete(aufServer)
        Einst.FTPurl = Umg("LIZ_FTP") : Einst.FTPuser = "lizenz"
        ' KeyOn stores the wrong password in the form in which the program keeps it. 530 is the
        ' FTP reply for a failed login, and nothing may be uploaded.
        Einst.FTPpasswort = Forms.frmDatensicherungFTP.KeyOn("falsch")
        Dim f = StarteForm1()
        Im(Of Lizenzomat.frmDatensicherungFTP)(Sub() f.ButtonX5.PerformClick(),
            Sub(d)
                d.ButtonX1.PerformClick()
                Assert.Contains("530", Toast(d))
                Assert.False(File.Exists(aufServer))
            End Sub)
    End Sub

    <Fact>
    Public Sub DownloadLaedtMitFortschritt()
        Dim ordner = Start("Alpha")
        ' These are 300000 bytes of a repeating 0 to 250 pattern. The progress label must read 293
        ' KB because 300000 / 1024 is about 292.97.
        Dim inhalt = Enumerable.Range(0, 300000).Select(Function(i) CByte(i Mod 251)).ToArray()
        Dateien("/datei.bin") = inhalt
        Sql("UPDATE Lizenzen SET Download = @p", HttpAdresse().Substring(7) & "datei.bin")
        Einst.LocalPfad = ordner : Einst.LocalPfad_Check = True : Einst.FormCloseCheck = True
        Dim f = StarteForm1()
        Dim ziel As String = Nothing, fortschritt As String = Nothing
        Im(Of Lizenzomat.frmDownload)(Sub() f.btnDownload.PerformClick(),
            Sub(d)
                ziel = d.txtLocalFile.Text
                ' Unchecking the path box must be saved to LocalPfad_Check, while FormCloseCheck
                ' must keep its value.
                d.CheckPfad.Checked = False
                d.Button1.PerformClick()
                ' The download form is expected to close itself when finished, and the progress
                ' label is read after that.
                Warte(Function() Not d.Visible)
                fortschritt = d.lblProgress.Text
            End Sub)
        Assert.Equal(ordner & "\datei.bin", ziel)
        Assert.Equal(inhalt, File.ReadAllBytes(Path.Combine(ordner, "datei.bin")))
        Assert.Equal("293 KB von 293 KB", fortschritt)
        Assert.False(Einst.LocalPfad_Check)
        Assert.True(Einst.FormCloseCheck)
    End Sub

    <Fact>
    Public Sub DownloadFehlendeDateiMeldetFehler()
        Dim ordner = Start("Alpha")
        ' Here the full address with scheme points to a path the listener does not serve, so it
        ' answers 404 and the message must contain that code.
        Sql("UPDATE Lizenzen SET Download = @p", HttpAdresse() & "fehlt.bin")
        Einst.LocalPfad = ordner : Einst.LocalPfad_Check = True : Einst.FormCloseCheck = True
        Dim f = StarteForm1()
        Dim meldung = Antworte("OK")
        Im(Of Lizenzomat.frmDownload)(Sub() f.btnDownload.PerformClick(),
            Sub(d)
                d.Button1.PerformClick()
                Warte(Function() meldung.Count > 0)
                ' After the error the form must stay open, with Button1 enabled again and Button2
                ' disabled.
                Assert.True(d.Visible And d.Button1.Enabled And Not d.Button2.Enabled)
            End Sub)
        Assert.Contains("404", meldung.Single())
    End Sub

    <Fact>
    Public Sub DruckenUndVorschau()
        Start("Alpha")
        ' Fills the other fields of Alpha so that the PDF text can later be checked for the name
        ' and the cost.
        Sql("UPDATE Lizenzen SET Sonstiges = 'example.org', Bemerkung = 'Bemerkt', Download = '/tmp/a.zip', Kaufdatum = '01.02.2020', " &
            "Erneuerungsdatum = '01.02.2030', PfadInstall = '/tmp/setup.sh', Privat = '1', Lizenzart = 'Einzelplatz', " &
            "Lizenzanzahl = '3', Lizenzkosten = '49,95' WHERE Programmname = @p", "Alpha")
        ' These are output folders of a PDF printer, and only those that exist are searched. PDFs
        ' already there are remembered so that the new one is found by difference.
        Dim ordner = {"/root/PDF", "/var/spool/cups-pdf/ANONYMOUS"}.Where(Function(o) Directory.Exists(o))
        Dim vorher = ordner.SelectMany(Function(o) Directory.GetFiles(o, "*.pdf")).ToList()
        Dim f = StarteForm1()
        Dim seiten = 0
        ' Counts PrintPage calls across preview and printing: 1 after the first preview, 2 after
        ' printing and 3 after the second preview.
        AddHandler f.PrintDocument1.PrintPage, Sub() seiten += 1
        ' A preview shows the white page in its grey area; an empty preview is grey only.
        Dim vorschau = Sub(soll As Integer) Im(Of PrintPreviewDialog)(Sub() f.ButtonItem53.PerformClick(),
            Sub(d)
                ' Waits until the preview has rendered its page, then pumps messages once more so
                ' the control has painted before its centre pixel is checked.
                Warte(Function() seiten = soll)
                System.Windows.Forms.Application.DoEvents()
                Dim c = d.PrintPreviewControl
                Using bild As New Bitmap(c.Width, c.Height)
                    c.DrawToBitmap(bild, New Rectangle(0, 0, c.Width, c.Height))
                    Assert.Equal(Color.White.ToArgb(), bild.GetPixel(c.Width \ 2, c.Height \ 2).ToArgb())
                End Using
            End Sub)
        vorschau(1)
        Dim dialog = Antworte("OK")
        ' The print dialog is answered with OK, and Single checks that exactly one dialog
        ' appeared.
        f.ButtonItem16.PerformClick()
        Assert.Single(dialog)
        Dim neu As IEnumerable(Of String) = Nothing
        Warte(Function()
                  neu = ordner.SelectMany(Function(o) Directory.GetFiles(o, "*.pdf")).Except(vorher).ToList()
                  ' A PDF counts as finished only once its text ends with the %%EOF marker, since
                  ' the printer may still be writing it.
                  Return neu.Any() AndAlso File.ReadAllText(neu.First()).TrimEnd().EndsWith("%%EOF")
              End Function)
        Assert.Equal(2, seiten)
        vorschau(3)
        ' The pause gives a wrongly started print job time to appear, because the preview must not
        ' add a second PDF.
        Threading.Thread.Sleep(2000)
        Assert.Single(ordner.SelectMany(Function(o) Directory.GetFiles(o, "*.pdf")).Except(vorher))
        ' pdftotext with "-" as output writes the text to standard output, which is read in full.
        Dim p = Process.Start(New ProcessStartInfo("pdftotext", """" & neu.First() & """ -") With {.UseShellExecute = False, .RedirectStandardOutput = True})
        Dim text = p.StandardOutput.ReadToEnd()
        Assert.Contains("Alpha", text)
        Assert.Contains("49,95", text)
        Assert.Equal("Alpha", f.PrintDocument1.DocumentName)
    End Sub

    <Fact>
    Public Sub InternerBrowserBekommtAdresse()
        Start("Alpha")
        Einst.Interner_Browser = True
        Dim f = StarteForm1()
        ' The setting made before Form1 starts must show in the checkbox.
        Assert.True(f.CheckBoxItem3.Checked)
        f.txtSonstiges.Text = "www.example.org"
        Klick(f.txtSonstiges)
        Assert.Equal("http://www.example.org", f.txtSonstiges.Text)
        Assert.True(Forms.frmBrowser.Visible)
        Assert.Same(f, Forms.frmBrowser.Owner)
        f.txtSonstiges.Text = "http://example.net/a"
        Klick(f.txtSonstiges)
        Assert.Equal("http://example.net/a", f.txtSonstiges.Text)
        f.txtSonstiges.Text = "https://example.net/b"
        Klick(f.txtSonstiges)
        Assert.Equal("https://example.net/b", f.txtSonstiges.Text)
        Forms.frmBrowser.Close()
        ' After the browser is closed, a click on SymbolBox1 must show it again.
        Klick(f.SymbolBox1)
        Assert.True(Forms.frmBrowser.Visible)
    End Sub

    <Fact>
    Public Sub AnbieterKnoepfeNurMitAdresse()
        Start("Alpha")
        Dim f = StarteForm1()
        f.txtSonstiges.Text = ""
        Klick(f.txtPrivat)
        Klick(f.txtGeschaeftlich)
        Assert.False(f.btnPrivatanbieter.Enabled Or f.btnKommerziell.Enabled)
        ' The .invalid top-level domain is reserved and never resolves. The buttons only need some
        ' address to be enabled, and opening it must end in a toast.
        f.txtSonstiges.Text = "nirgendwo.invalid/seite"
        Klick(f.txtPrivat)
        Klick(f.txtGeschaeftlich)
        Assert.True(f.btnPrivatanbieter.Enabled And f.btnKommerziell.Enabled)
        f.btnKommerziell.PerformClick()
        Assert.NotEmpty(Toast(f))
        Dim meldung = Antworte("OK")
        ' The menu item and a click on the address box must each give exactly one message starting
        ' with "Lizenzomat:", and Form1 must stay open.
        f.ToolStripMenuItem4.PerformClick()
        Assert.StartsWith("Lizenzomat:", meldung.Single())
        meldung = Antworte("OK")
        Klick(f.txtSonstiges)
        Assert.StartsWith("Lizenzomat:", meldung.Single())
        Assert.True(f.Visible)
    End Sub

    <Fact>
    Public Sub BestellformularOeffnet()
        Start("Alpha")
        Dim f = StarteForm1()
        f.ButtonItem33.PerformClick()
        Dim d = Forms.frmPayPal
        Assert.True(d.Visible)
        Assert.Same(f, d.Owner)
        ' The order form must open owned by Form1, with CheckBoxX1 checked and CheckBoxX3 not.
        Assert.True(d.CheckBoxX1.Checked And Not d.CheckBoxX3.Checked)
    End Sub

    <Fact>
    Public Sub InstallationStartetProgramm()
        Dim ordner = Start("Alpha", "Beta")
        Dim skript = Path.Combine(ordner, "setup.sh")
        ' The script only writes a marker file, so the file's existence proves the script was
        ' started; chmod makes it executable.
        File.WriteAllText(skript, "#!/bin/sh" & vbLf & "echo gestartet > """ & ordner & "/marke""" & vbLf)
        Process.Start("/bin/chmod", "+x """ & skript & """").WaitForExit()
        Sql("UPDATE Lizenzen SET PfadInstall = @p WHERE Programmname = 'Alpha'", skript)
        ' Beta points to a script that does not exist, which must give a toast while Form1 stays
        ' open.
        Sql("UPDATE Lizenzen SET PfadInstall = @p WHERE Programmname = 'Beta'", Path.Combine(ordner, "fehlt.sh"))
        Dim f = StarteForm1()
        f.btnInstall.PerformClick()
        Warte(Function() File.Exists(Path.Combine(ordner, "marke")))
        Assert.Equal("gestartet", File.ReadAllText(Path.Combine(ordner, "marke")).Trim())
        ' A successful start must show no toast.
        Assert.Null(Toast(f))
        f.ListBox1.SelectedIndex = 1
        f.btnInstall.PerformClick()
        Assert.NotEmpty(Toast(f))
        Assert.True(f.Visible)
    End Sub
End Class
