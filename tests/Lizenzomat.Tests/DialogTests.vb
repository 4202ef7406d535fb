Imports System.Runtime.Remoting.Messaging
Imports System.Runtime.Remoting.Proxies
Imports Lizenzomat.My.MyProject

''' <summary>The dialogs the main window opens: captions, font size, password, activation, calendar,
''' licence types, upgrade notice, browser settings, help and about, picture, shareware notice.</summary>
Public Class DialogTests
    ''' <summary>
    ''' Every test writes to this one shared settings instance, so Start has to run first and reset
    ''' the values these tests depend on.
    ''' </summary>
    Private ReadOnly Einst As Lizenzomat.My.MySettings = Global.Lizenzomat.My.MySettings.Default

    ''' <summary>
    ''' Builds a fresh database holding the given program names, then clears the update, exit,
    ''' password, licence-code and picture settings. It also sets captions Bezeichner1 to
    ''' Bezeichner15 to F1 to F15. For example, Start("Alpha") leaves Bezeichner1 = "F1", which is
    ''' why the first export in FeldbezeichnungGiltSofort begins with "F1".
    ''' </summary>
    Private Sub Start(ParamArray programme As String())
        NeueDatenbank(programme)
        Einst.Upgraded = True : Einst.AutoUpdate = False : Einst.PrgExit = False
        Einst.PrgPasswort = "" : Einst.PrgPasswort256 = "" : Einst.LizLizenzcode = "" : Einst.KeinBild = False
        For k = 1 To 15
            Einst("Bezeichner" & k) = "F" & k
        Next
    End Sub

    ''' <summary>
    ''' OnClick is protected on Control, so reflection is used to raise Click on controls such as
    ''' PictureBox that have no PerformClick.
    ''' </summary>
    Private Shared Sub Klick(c As Control)
        GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(c, {EventArgs.Empty})
    End Sub

    ''' <summary>Stands in for Mono's engine-less browser host and keeps every address handed to Go.</summary>
    Private Class Adressbuch : Inherits RealProxy
        ''' <summary>
        ''' The same list is handed on to the nested proxy that get_Navigation returns, so Go calls
        ''' made through that child are recorded here too.
        ''' </summary>
        Private ReadOnly Liste As List(Of String)
        Sub New(t As Type, liste As List(Of String))
            MyBase.New(t) : Me.Liste = liste
        End Sub
        ''' <summary>
        ''' Answers every call made on the proxied type. A value-type return gets a default
        ''' instance, and Void or reference returns get Nothing. get_Navigation returns another
        ''' Adressbuch over the property's type that shares this list, so a chain such as
        ''' Navigation.Go(url) also ends in this method. A Go call with a string first argument
        ''' records that string.
        ''' </summary>
        Public Overrides Function Invoke(msg As IMessage) As IMessage
            Dim m = DirectCast(msg, IMethodCallMessage), typ = DirectCast(m.MethodBase, Reflection.MethodInfo).ReturnType
            ' Activator.CreateInstance cannot build Void, so Void is excluded along with the
            ' reference types.
            Dim r = If(typ.IsValueType AndAlso typ IsNot GetType(Void), Activator.CreateInstance(typ), Nothing)
            If m.MethodName = "get_Navigation" Then r = New Adressbuch(typ, Liste).GetTransparentProxy()
            If m.MethodName = "Go" AndAlso TypeOf m.Args(0) Is String Then Liste.Add(m.Args(0))
            ' The message carries no out arguments and no call context; only the return value
            ' matters to the caller.
            Return New ReturnMessage(r, Nothing, 0, Nothing, m)
        End Function
    End Class

    ''' <summary>The state the program set: without a window manager Mono's WindowState reads back Normal.</summary>
    Private Shared Function Zustand(f As Form) As FormWindowState
        ' Reads the private field by reflection; GetValue returns Object, and VB converts it to
        ' FormWindowState on return.
        Return GetType(Form).GetField("window_state", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).GetValue(f)
    End Function

    ''' <summary>
    ''' Both answers are queued before the click because the save dialog and the message box that
    ''' follow block the test thread. The file named in SaveFileDialog1 is read and then deleted, so
    ''' a second export in the same test writes afresh.
    ''' </summary>
    Private Function Exportiere(f As Lizenzomat.Form1) As String
        Antworte("Save")
        Antworte("OK")
        f.AlsTXTToolStripMenuItem.PerformClick()
        Dim text = File.ReadAllText(f.SaveFileDialog1.FileName)
        File.Delete(f.SaveFileDialog1.FileName)
        Return text
    End Function

    ''' <summary>
    ''' The caption dialog for field 1 shows the current caption. Saving "Software" updates the
    ''' setting, the label, the copy button and the export heading at once, without a restart.
    ''' </summary>
    <Fact>
    Public Sub FeldbezeichnungGiltSofort()
        Start("Alpha")
        Dim f = StarteForm1()
        Assert.StartsWith("F1" & vbCrLf, Exportiere(f))
        Im(Of Lizenzomat.frmBezeichner)(Sub() f.ButtonItem28.PerformClick(), Sub(d)
            Assert.Equal("F1", d.TextBox1.Text)
            d.TextBox1.Text = "Software"
            d.ButtonX1.PerformClick()
        End Sub)
        Assert.Equal("Software", Einst.Bezeichner1)
        Assert.Equal("Software:", f.Label1.Text)
        Assert.Equal("Software kopieren", f.ButtonItem55.Text)
        Dim text = Exportiere(f)
        ' The underline has one '=' per caption character: "Software" has 8 letters, so 8 '='.
        Assert.StartsWith("Software" & vbCrLf & "========" & vbCrLf & "Alpha", text)
        Assert.DoesNotContain("F1" & vbCrLf, text)
    End Sub

    <Fact>
    Public Sub ListeNimmtSchriftgroesse()
        Start("Alpha")
        ' Starts at 9 so that the later assertions on 15 show the dialog's value, not one left
        ' over from an earlier test.
        Einst.Tab_Fontsize = 9
        Dim f = StarteForm1()
        Im(Of Lizenzomat.frmSchriftTab)(Sub() f.ButtonItem29.PerformClick(), Sub(d)
            d.NumericUpDown1.Value = 15
            d.ButtonX1.PerformClick()
        End Sub)
        Assert.Equal(15, f.ListBox1.Font.Size)
        Assert.Equal(15, Einst.Tab_Fontsize)
    End Sub

    ''' <summary>
    ''' Setting a password stores a non-empty value that does not contain the plain text, and
    ''' PrgPasswort256 stays empty. A restart then asks for the password through frm256Bit before
    ''' the list is filled.
    ''' </summary>
    <Fact>
    Public Sub PasswortWirdBeimStartAbgefragt()
        Start("Alpha")
        Dim f = StarteForm1()
        Im(Of Lizenzomat.frmPasswort)(Sub() f.ButtonItem30.PerformClick(), Sub(d)
            d.TextBox1.Text = "geheim"
            d.ButtonX1.PerformClick()
        End Sub)
        Dim gespeichert = Einst.PrgPasswort, tan = Einst.PrgPasswort256
        ' The stored password is written back after the new two-entry database is created, so the
        ' next Form1 start finds it.
        NeueDatenbank("Alpha", "Beta")
        Einst.PrgPasswort = gespeichert
        Dim geladen = -1
        Im(Of Lizenzomat.frm256Bit)(Sub() f = StarteForm1(), Sub(d)
            ' This is counted while the prompt is still open; 0 shows the prompt comes before the
            ' entries are loaded, and 2 after it shows the correct password lets loading continue.
            geladen = Forms.Form1.ListBox1.Items.Count
            d.TextBox1.Text = "geheim"
            d.ButtonX1.PerformClick()
        End Sub)
        ' Cleared and saved so that no later test starts with a program password.
        Einst.PrgPasswort = "" : Einst.Save()
        Assert.NotEqual("", gespeichert)
        Assert.DoesNotContain("geheim", gespeichert)
        Assert.Equal("", tan)
        Assert.Equal(0, geladen)
        Assert.False(Einst.PrgExit)
        Assert.Equal(2, f.ListBox1.Items.Count)
    End Sub

    ' Form1_Load ends the process when PrgExit is set after the dialogs; they run here as it shows them.
    <Fact>
    Public Sub AbbruchSetztPrgExit()
        Start()
        ' KeyOn builds the stored form of each password directly, bypassing the dialog that sets
        ' it.
        Einst.PrgPasswort = Lizenzomat.frmPasswort.KeyOn("geheim")
        Einst.PrgPasswort256 = Lizenzomat.frmPasswort.KeyOn("tan")
        Dim meldung As List(Of String) = Nothing
        Im(Of Lizenzomat.frm256Bit)(Sub() Forms.frm256Bit.ShowDialog(), Sub(d)
            d.TextBox1.Text = "falsch"
            ' The answer is queued before the click because the error message box blocks. A wrong
            ' password followed by ButtonX2 leaves PrgExit set.
            meldung = Antworte("OK")
            d.ButtonX1.PerformClick()
            d.ButtonX2.PerformClick()
        End Sub)
        Assert.Contains("Programmpasswort ist falsch", meldung.Single())
        Assert.True(Einst.PrgExit)
        ' This one action is reused for both runs below, so only the PrgPasswort setting differs
        ' between them.
        Dim tan = Sub(d As Lizenzomat.frmPasswortabfrage)
                      d.TextBox1.Text = "tan"
                      d.ButtonX1.PerformClick()
                  End Sub
        ' With PrgPasswort still set, entering "tan" here leaves PrgExit True. Once PrgPasswort is
        ' cleared, the same input clears PrgExit.
        Im(Of Lizenzomat.frmPasswortabfrage)(Sub() Forms.frmPasswortabfrage.ShowDialog(), tan)
        Assert.True(Einst.PrgExit)
        Einst.PrgPasswort = ""
        Im(Of Lizenzomat.frmPasswortabfrage)(Sub() Forms.frmPasswortabfrage.ShowDialog(), tan)
        Assert.False(Einst.PrgExit)
    End Sub

    ''' <summary>
    ''' A wrong code brings up a "Lizenzdaten falsch:" message each time. Answering Abbrechen stores
    ''' nothing, while Wiederholen stores the code and user name, yet the window still reads
    ''' SHAREWARE.
    ''' </summary>
    <Fact>
    Public Sub FalscherCodeBleibtShareware()
        Start("Alpha")
        Dim f = StarteForm1()
        Dim abbruch As List(Of String) = Nothing, wieder As List(Of String) = Nothing, nachAbbruch As String = Nothing
        Im(Of Lizenzomat.frmFreischalten)(Sub() f.ButtonItem34.PerformClick(), Sub(d)
            d.TextBox1.Text = "Max"
            d.TextBox2.Text = "AAAAA-BBBBB-CCCCC-DDDDD-EEEEE"
            abbruch = Antworte("Abbrechen")
            d.Button1.PerformClick()
            nachAbbruch = Einst.LizLizenzcode
            wieder = Antworte("Wiederholen")
            d.Button1.PerformClick()
        End Sub)
        Assert.All(abbruch.Concat(wieder), Sub(m) Assert.StartsWith("Lizenzdaten falsch:", m))
        Assert.Equal(2, abbruch.Concat(wieder).Count)
        Assert.Equal("", nachAbbruch)
        Assert.Equal("AAAAA-BBBBB-CCCCC-DDDDD-EEEEE", Einst.LizLizenzcode)
        Assert.Equal("Max", Einst.LizBenutzername)
        Assert.Equal("SHAREWARE", f.lblLizenzOben.Text)
        Assert.EndsWith("SHAREWARE", f.Text)
    End Sub

    <Fact>
    Public Sub KalenderListetAlleEintraege()
        Start("Alpha", "Beta")
        ' The @p parameter receives "Jahresabo". Beta's dates are never set, and its Bemerkung is
        ' NULL.
        Sql("UPDATE Lizenzen SET Kaufdatum = '01.02.2020', Erneuerungsdatum = '01.02.2021', Bemerkung = @p WHERE Programmname = 'Alpha'", "Jahresabo")
        Sql("UPDATE Lizenzen SET Bemerkung = NULL WHERE Programmname = 'Beta'")
        Dim f = StarteForm1()
        f.ButtonItem62.PerformClick()
        Dim k = Forms.frmKalender
        Assert.True(k.Visible)
        ' Subitems are joined with '|', so Beta's empty dates and NULL remark give "Beta|||".
        Assert.Equal({"Alpha|01.02.2020|01.02.2021|Jahresabo", "Beta|||"},
                     k.ListViewEx1.Items.Cast(Of ListViewItem).Select(Function(i) String.Join("|", i.SubItems.Cast(Of ListViewItem.ListViewSubItem).Select(Function(s) s.Text))))
    End Sub

    <Fact>
    Public Sub LizenzartenFuerNeuenEintrag()
        Start("Alpha")
        ' Two starting types; the dialog below appends blank lines and "Schule".
        Einst.Lizenzartliste = "Einzelplatz" & vbCrLf & "Firma"
        Dim f = StarteForm1()
        Im(Of Lizenzomat.frmLizenzeditor)(Sub() f.ButtonItem21.PerformClick(), Sub(d)
            d.TextBox1.Text &= vbCrLf & vbCrLf & "Schule" & vbCrLf
            d.ButtonX1.PerformClick()
        End Sub)
        Dim arten As String() = Nothing
        Im(Of Lizenzomat.frmNeu)(Sub() f.ButtonItem14.PerformClick(), Sub(n) arten = n.comLizenzart.Items.Cast(Of Object).Select(Function(i) i.ToString).ToArray())
        ' The blank lines typed in the editor do not become list entries: only three types reach
        ' the combo box of frmNeu.
        Assert.Equal({"Einzelplatz", "Firma", "Schule"}, arten)
        Im(Of Lizenzomat.frmLizenzeditor)(Sub() f.ButtonItem21.PerformClick(), Sub(d)
            ' ButtonX2 followed by saving puts back the list from the resources. The setting is
            ' split with StringSplitOptions.None, so the equality also shows that it holds no
            ' blank lines.
            d.ButtonX2.PerformClick()
            d.ButtonX1.PerformClick()
        End Sub)
        Assert.Equal(Lizenzomat.My.Resources.Lizenzartenliste.Split({vbCrLf}, StringSplitOptions.RemoveEmptyEntries), Einst.Lizenzartliste.Split({vbCrLf}, StringSplitOptions.None))
    End Sub

    <Fact>
    Public Sub AlterCodeZeigtUpgradeHinweis()
        Start("Alpha")
        Einst.LizLizenzcode = "LI016-IUG7A-985UT-SW5RT-BAL16"
        ' Queued before the start because the notice appears while Form1 starts. Despite the old
        ' code, the list still loads and the program stays shareware.
        Dim hinweis = Antworte("V8 starten")
        Dim f = StarteForm1()
        Assert.StartsWith("Upgrade auf Version 8:", hinweis.Single())
        Assert.Equal(1, f.ListBox1.Items.Count)
        Assert.EndsWith("SHAREWARE", f.Text)
    End Sub

    <Fact>
    Public Sub BrowserEinstellungenGelten()
        Start("Alpha")
        Einst.BrowserOpen = False : Einst.BrowserGoogle = True : Einst.BrowserBing = False : Einst.BrowserDuckDuckGo = False
        Dim f = StarteForm1()
        f.ButtonItem25.PerformClick()
        Dim b = Forms.frmBrowser
        ' Zustand is used because WindowState would read back Normal in any case; the window first
        ' opens not maximized.
        Assert.Equal(FormWindowState.Normal, Zustand(b))
        Im(Of Lizenzomat.frmBrowserSett)(Sub() b.btnEinstellungen.PerformClick(), Sub(s)
            s.chkMaximiert.Checked = True
            s.chkBing.Checked = True
            s.ButtonX3.PerformClick()
        End Sub)
        Assert.Equal({True, False, True, False}, {Einst.BrowserOpen, Einst.BrowserGoogle, Einst.BrowserBing, Einst.BrowserDuckDuckGo})
        Dim adressen As New List(Of String)
        ' The private webHost field of WebBrowserBase is replaced with an Adressbuch proxy, so Go
        ' calls are recorded instead of navigating.
        Dim host = GetType(WebBrowserBase).GetField("webHost", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance)
        host.SetValue(b.WebBrowser1, New Adressbuch(host.FieldType, adressen).GetTransparentProxy())
        b.txtAdresse.Text = "lizenz verwalten"
        b.btnGo.PerformClick()
        b.txtAdresse.Text = "example.org/a"
        b.btnGo.PerformClick()
        Assert.Equal({"https://www.bing.com/search?q=lizenz%20verwalten", "http://example.org/a"}, adressen)
        b.Close()
        ' Reopened after Close, the browser uses the saved Maximiert choice.
        f.ButtonItem25.PerformClick()
        Assert.Equal(FormWindowState.Maximized, Zustand(Forms.frmBrowser))
        Dim geladen As Boolean() = Nothing
        Im(Of Lizenzomat.frmBrowserSett)(Sub() Forms.frmBrowser.btnEinstellungen.PerformClick(), Sub(s) geladen = {s.chkMaximiert.Checked, s.chkGoogle.Checked, s.chkBing.Checked})
        Assert.Equal({True, False, True}, geladen)
    End Sub

    <Fact>
    Public Sub HilfeUndVersion()
        Start("Alpha")
        Dim f = StarteForm1()
        Dim version As String = Nothing
        Im(Of Lizenzomat.Copyright)(Sub() f.ButtonItem35.PerformClick(), Sub(c) version = c.Label2.Text)
        Assert.Equal("Version 8.0.0.0", version)
        f.ButtonItem31.PerformClick()
        Assert.True(Forms.frmHilfe.Visible)
        ' Help is shown modeless, unlike the about dialog, which Im handles as a dialog.
        Assert.False(Forms.frmHilfe.Modal)
    End Sub

    <Fact>
    Public Sub BildWirdGrossGezeigt()
        Start("Alpha", "Beta")
        ' A 7 by 5 PNG is stored base64-encoded in Beta's Bild column; the window must show it at
        ' the same size.
        Using bmp As New Bitmap(7, 5), ms As New MemoryStream
            bmp.Save(ms, Imaging.ImageFormat.Png)
            Sql("UPDATE Lizenzen SET Bild = @p WHERE Programmname = 'Beta'", Convert.ToBase64String(ms.ToArray()))
        End Using
        Dim f = StarteForm1()
        f.ListBox1.SelectedIndex = f.ListBox1.FindStringExact("Beta")
        ' PictureBox4 has no PerformClick, so Klick raises Click through reflection.
        Klick(f.PictureBox4)
        Dim g = Forms.frmBildGross
        Assert.True(g.Visible)
        Assert.Equal("Beta - Bild", g.Text)
        Assert.Equal(New Size(7, 5), g.PictureBox1.Image.Size)
    End Sub

    <Fact>
    Public Sub SharewareFuehrtZuBestellungUndFreischaltung()
        ' With no licence code, starting Form1 opens the shareware notice. Each of its two buttons
        ' brings up a message that is answered with Schließen.
        Start("Alpha")
        StarteForm1()
        Dim s = Forms.frmShareware
        Assert.True(s.Visible)
        Dim bestellung = Antworte("Schließen")
        s.ButtonX1.PerformClick()
        Dim freischaltung = Antworte("Schließen")
        s.ButtonX2.PerformClick()
        Assert.StartsWith("Bestellung per PayPal:", bestellung.Single())
        Assert.StartsWith("Programm freischalten:", freischaltung.Single())
    End Sub
End Class
