Imports Lizenzomat.My.MyProject

Public Class DatenbankTests
    Implements IDisposable
    ''' <summary>
    ''' These are the shared default settings. The constructor resets the start settings before each
    ''' test, since xUnit creates a new instance for each test.
    ''' </summary>
    Private ReadOnly Einst As Lizenzomat.My.MySettings = Global.Lizenzomat.My.MySettings.Default
    ''' <summary>
    ''' A Windows Forms timer ticks on the test thread only while messages are pumped. A modal
    ''' dialog's own loop does that, so the timer still fires while a dialog blocks the test.
    ''' </summary>
    Private ReadOnly Wache As New Timer With {.Interval = 500}

    ''' <summary>Sets the start settings, and closes a modal dialog left unanswered for 3 s, so that
    ''' an unexpected error message fails the test instead of hanging it.</summary>
    Public Sub New()
        Einst.AutoUpdate = False : Einst.PrgPasswort = "" : Einst.PrgPasswort256 = "" : Einst.PrgExit = False
        ' alt is the topmost visible modal form seen at the last tick, and seit is when it first
        ' became topmost. A change restarts the count, and the same form after more than 3 s is
        ' closed, so at a 500 ms interval a dialog closes within about 3.5 s.
        Dim alt As Form = Nothing, seit = Now
        AddHandler Wache.Tick, Sub()
                                   Dim d = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal AndAlso x.Visible)
                                   If d IsNot alt Then
                                       alt = d : seit = Now
                                   ElseIf d IsNot Nothing AndAlso (Now - seit).TotalSeconds > 3 Then
                                       d.Close()
                                   End If
                               End Sub
        Wache.Start()
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Disposing the timer also raises its Disposed event, which disposes the timers started by
        ' Nacheinander.
        Wache.Dispose()
    End Sub

    ''' <summary>Runs the action once the form is shown (its Load has finished).</summary>
    Private Sub Bei(f As Form, aktion As Action)
        ' h must exist before the lambda so that the lambda can remove it, which makes the action
        ' run only on the first Shown. BeginInvoke posts it so it runs from the form's message
        ' loop after the Shown handlers have returned.
        Dim h As EventHandler = Nothing
        h = Sub()
                RemoveHandler f.Shown, h
                f.BeginInvoke(aktion)
            End Sub
        AddHandler f.Shown, h
    End Sub

    ''' <summary>Presses the given buttons, one after another, in the modal dialogs that open.</summary>
    Private Function Nacheinander(ParamArray knoepfe As String()) As List(Of String)
        ' gesehen.Count is also the index of the next button to press. The list is returned at
        ' once and filled by later ticks.
        Dim gesehen As New List(Of String)
        Dim z As New Timer With {.Interval = 100}
        AddHandler z.Tick, Sub()
                               ' Only the last open form is considered, and only while it is modal
                               ' and still has DialogResult None, so a dialog already closing is
                               ' not clicked again. Removing "&" lets a caption such as "&OK"
                               ' match "OK".
                               Dim d = Application.OpenForms.Cast(Of Form).LastOrDefault()
                               Dim b = If(d IsNot Nothing AndAlso d.Modal AndAlso d.DialogResult = DialogResult.None, Alle(d).OfType(Of Button).FirstOrDefault(Function(x) x.Text.Replace("&", "") = knoepfe(gesehen.Count)), Nothing)
                               If b Is Nothing Then Return
                               gesehen.Add(d.Text)
                               ' The timer stops before the last click, so Nacheinander("OK",
                               ' "OK") presses OK in two dialogs, records their titles and then
                               ' does nothing more.
                               If gesehen.Count = knoepfe.Length Then z.Stop()
                               b.PerformClick()
                           End Sub
        AddHandler Wache.Disposed, Sub() z.Dispose()
        z.Start()
        Return gesehen
    End Function

    Private Function Spalten() As List(Of String)
        Return Sql("SELECT p.name FROM pragma_table_info('Lizenzen') p").Rows.Cast(Of DataRow).Select(Function(r) r(0).ToString).ToList()
    End Function

    Private Function Alarme() As List(Of Form)
        Return Application.OpenForms.Cast(Of Form).Where(Function(f) f.Name = "DesktopAlert").ToList()
    End Function

    <Fact>
    Public Sub AlteDatenbankBekommtFehlendeSpalten()
        NeueDatenbank()
        ' Recreates Lizenzen with only 5 columns and one row. Starting Form1 must bring it to 16
        ' columns with 11 desktop alerts, one for each of the 16 - 5 added columns.
        Sql("DROP TABLE Lizenzen")
        Sql("CREATE TABLE Lizenzen (Programmname nvarchar(255), Benutzername nvarchar(255), Lizenzcode nvarchar(1000), Sonstiges nvarchar(1000), Bemerkung ntext)")
        Sql("INSERT INTO Lizenzen VALUES ('Alt', 'u', 'c', '', '')")
        Dim f = StarteForm1()
        Assert.Equal(16, Spalten().Count)
        Assert.Equal(11, Alarme().Count)
        Assert.Equal("Alt", f.txtProgrammname.Text)
        ' With the alerts gone, a second upgrade must add no column and show no alert.
        Alarme().ForEach(Sub(a) a.Dispose())
        Module2.Upgrade_der_Datenbank()
        Assert.Equal(16, Spalten().Count)
        Assert.Empty(Alarme())
    End Sub

    <Fact>
    Public Sub BenutzerdatenWerdenGeladenUndGespeichert()
        NeueDatenbank("A")
        Sql("DROP TABLE Benutzer")
        ' This Benutzer table has no PLZ_NEU column, and saving must fill that column. A last name
        ' with an apostrophe checks that the value is stored as typed.
        Sql("CREATE TABLE Benutzer (ID nvarchar(3), Anrede nvarchar(50), Firma nvarchar(100), Vorname nvarchar(100), Nachname nvarchar(100), Strasse nvarchar(100), Wohnort nvarchar(100), Telefon nvarchar(50), Mail nvarchar(100))")
        Sql("INSERT INTO Benutzer VALUES ('001', 'Frau', '', 'Eva', '', '', 'Ulm', '', '')")
        Dim f = StarteForm1()
        ' Each of the two expected messages is answered with OK, and both must appear.
        Dim meldungen = Nacheinander("OK", "OK")
        Dim geladen As String = Nothing
        Dim b = Forms.frmBenutzer
        ' Registered before the button opens frmBenutzer, so the action runs once that form is
        ' shown.
        Bei(b, Sub()
                   geladen = b.benVorname.Text & b.benWohnort.Text
                   b.benNachname.Text = "O'Neil" : b.benPLZ.Text = "89073"
                   b.ButtonX1.PerformClick()
               End Sub)
        f.ButtonItem27.PerformClick()
        Assert.Equal(2, meldungen.Count)
        Assert.Equal("EvaUlm", geladen)
        Dim r = Sql("SELECT * FROM Benutzer WHERE ID = '001'").Rows.Cast(Of DataRow).Single()
        Assert.Equal({"Eva", "O'Neil", "89073"}, {r("Vorname"), r("Nachname"), r("PLZ_NEU")})
    End Sub

    <Fact>
    Public Sub DatensicherungUndRuecksicherung()
        Dim ordner = NeueDatenbank("A", "B")
        ' Clears the backup settings so that the date the backup writes into DaSi_Datum can be
        ' checked.
        Einst.DaSi_check = False : Einst.Datensicherung_Close = False : Einst.DaSi_Datum = ""
        Dim f = StarteForm1()
        Dim datei = Path.Combine(ordner, "s.dsi"), fest = Directory.CreateDirectory(Path.Combine(ordner, "fest")).FullName
        Dim leeren = Sub()
                         Sql("DELETE FROM Lizenzen WHERE Programmname = 'A'")
                         f.ListBox1.Items.Clear()
                     End Sub
        Dim listen As New List(Of String), meldungen As New List(Of String), offen As Boolean
        Dim d = Forms.frmDatensicherung1
        ' Saves to a file, deletes A and restores from the file. It then backs up to a fixed
        ' folder chosen through the button inside the path box, deletes A again and restores with
        ' CheckBoxX1 checked. Both restores must show A and B with 2 Einträge, and the second
        ' round gives one message each.
        Bei(d, Sub()
                   d.SaveFileDialog1.FileName = datei
                   Antworte("Save")
                   d.ButtonX1.PerformClick()
                   leeren()
                   d.OpenFileDialog1.FileName = datei
                   Antworte("Open")
                   d.ButtonX2.PerformClick()
                   ' Records the group title followed by the list, such as "2 EinträgeA,B".
                   listen.Add(f.GroupBox1.Text & String.Join(",", f.ListBox1.Items.Cast(Of Object)))
                   d.chkPfad.Checked = True
                   d.FolderBrowserDialog1.SelectedPath = fest
                   Antworte("OK")
                   Alle(d.txtPfad).OfType(Of Button).First().PerformClick()
                   Dim m = Antworte("OK")
                   d.ButtonX1.PerformClick()
                   meldungen.AddRange(m)
                   leeren()
                   d.CheckBoxX1.Checked = True
                   m = Antworte("OK")
                   d.ButtonX2.PerformClick()
                   meldungen.AddRange(m)
                   listen.Add(f.GroupBox1.Text & String.Join(",", f.ListBox1.Items.Cast(Of Object)))
                   ' Read before Close, so False means the form had already hidden itself after
                   ' the restore.
                   offen = d.Visible
                   d.Close()
               End Sub)
        ' Opening the backup form runs the actions registered with Bei.
        f.ButtonItem1.PerformClick()
        Assert.True(File.Exists(datei))
        Assert.True(File.Exists(Path.Combine(fest, "AutoBackup_Lizenzomat.dsi")))
        Assert.Equal({"2 EinträgeA,B", "2 EinträgeA,B"}, listen)
        Assert.Equal(2, meldungen.Count)
        Assert.False(offen)
        Assert.StartsWith("Zuletzt am: ", Einst.DaSi_Datum)
    End Sub

    <Fact>
    Public Sub DatenbanktoolsErhaltenDieDaten()
        NeueDatenbank("A", "B")
        Dim f = StarteForm1()
        Dim t = Forms.frmDatenbanktools
        Dim groessen As New List(Of String), meldungen As New List(Of String)
        Bei(t, Sub()
                   ' Records the size shown before, then the size after each of the three tools.
                   ' Each tool must show one message, the third containing "keine Fehler".
                   groessen.Add(t.lblDatenbankgroesse.Text)
                   For Each k In {t.ButtonX2, t.ButtonX3, t.ButtonX4}
                       Dim m = Antworte("OK")
                       k.PerformClick()
                       meldungen.AddRange(m)
                       groessen.Add(t.lblGroesseDanach.Text)
                   Next
                   t.ButtonX1.PerformClick()
               End Sub)
        f.ButtonItem22.PerformClick()
        Assert.All(groessen, Sub(g) Assert.Matches("^[\d.,]+ (Bytes|KB)$", g))
        Assert.Equal(3, meldungen.Count)
        Assert.Contains("keine Fehler", meldungen(2))
        ' The tools must keep both rows.
        Assert.Equal({"A", "B"}, Sql("SELECT Programmname FROM Lizenzen").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
    End Sub

    <Fact>
    Public Sub FeldpruefungFindetNurVorhandeneSpalten()
        NeueDatenbank()
        ' True only for an existing column; a missing column and a missing table both give False.
        Assert.True(Module2.dbFieldExists("Lizenzen", "Programmname"))
        Assert.False(Module2.dbFieldExists("Lizenzen", "Gibtsnicht"))
        Assert.False(Module2.dbFieldExists("Gibtsnicht", "Programmname"))
    End Sub
End Class
