Imports DevComponents.DotNetBar
Imports Lizenzomat.My.MyProject

''' <summary>The entry form (frmNeu) as Form1 opens it, its text import (frmEinlesen) and its
''' picture (frmScreeny, frmWebcam).</summary>
Public Class EintragTests
    ''' <summary>
    ''' Shared default settings, reset by Start before each test.
    ''' </summary>
    Private ReadOnly Einst As Lizenzomat.My.MySettings = Global.Lizenzomat.My.MySettings.Default

    ''' <summary>
    ''' Same reset as in DialogTests except that Upgraded is left as it is.
    ''' </summary>
    Private Sub Start(ParamArray programme As String())
        NeueDatenbank(programme)
        Einst.AutoUpdate = False : Einst.PrgPasswort = "" : Einst.PrgPasswort256 = "" : Einst.PrgExit = False
        Einst.LizLizenzcode = "" : Einst.KeinBild = False
        For k = 1 To 15
            Einst("Bezeichner" & k) = "F" & k
        Next
    End Sub

    ''' <summary>Closes every modal form that oeffne shows, after running the action in frmNeu;
    ''' a failed check inside is thrown here. Returns the forms seen.</summary>
    Private Function ImNeu(oeffne As Action, Optional aktion As Action(Of Lizenzomat.frmNeu) = Nothing) As List(Of Form)
        ' gesehen keeps every modal form already handled, so a form that is still closing is not
        ' picked a second time.
        Dim fehler As Exception = Nothing, gesehen As New List(Of Form)
        ' A WinForms Timer ticks on the UI thread, and that thread keeps pumping inside the modal
        ' loop oeffne starts. This lets the handler work on the dialog while oeffne is blocked.
        Dim z As New Timer With {.Interval = 100}
        AddHandler z.Tick, Sub()
                               ' LastOrDefault picks the most recently opened unhandled modal
                               ' form, so a nested dialog is handled before its owner.
                               Dim d = Application.OpenForms.Cast(Of Form).LastOrDefault(Function(x) x.Modal And Not gesehen.Contains(x))
                               If d Is Nothing Then Return
                               ' Stopped while the action runs, because the action may open its
                               ' own modal loops in which the timer would otherwise fire again.
                               z.Stop()
                               gesehen.Add(d)
                               Try
                                   If TypeOf d Is Lizenzomat.frmNeu And aktion IsNot Nothing Then aktion(d)
                               Catch ex As Exception
                                   fehler = ex
                               End Try
                               ' The action may already have closed the form, for example by
                               ' saving; only a form still visible is closed.
                               If d.Visible Then d.Close()
                               z.Start()
                           End Sub
        z.Start()
        oeffne()
        z.Dispose()
        ' ExceptionDispatchInfo rethrows with the original stack trace of the failed check.
        If fehler IsNot Nothing Then Runtime.ExceptionServices.ExceptionDispatchInfo.Capture(fehler).Throw()
        Return gesehen
    End Function

    ''' <summary>
    ''' Slot k holds the control for caption F(k+1). Slots 9 and 10 (F10 and F11) are Nothing here,
    ''' because the text-import test checks them as the Privat and Geschäftlich options, and slot 13
    ''' (F14) has no control.
    ''' </summary>
    Private Shared Function Felder(n As Lizenzomat.frmNeu) As Control()
        Return {n.txtProgrammname, n.txtBenutzername, n.txtLizenzcode, n.txtSonstiges, n.txtBemerkung, n.txtDownload,
                n.txtPfadInstall, n.txtKaufdatum, n.txtErneuerungsdatum, Nothing, Nothing, n.comLizenzart, n.comLizenzanzahl, Nothing, n.txtLizenzkosten}
    End Function

    ''' <summary>
    ''' Single throws unless exactly one row has that name, so it also catches a duplicate written
    ''' by a save.
    ''' </summary>
    Private Shared Function Zeile(name As String) As DataRow
        Return Sql("SELECT * FROM Lizenzen WHERE Programmname = @p", name).Rows.Cast(Of DataRow).Single()
    End Function

    ''' <summary>
    ''' Database column names aligned slot for slot with Felder, with Nothing in the same three
    ''' places.
    ''' </summary>
    Private Shared ReadOnly Spalten As String() = {"Programmname", "Benutzername", "Lizenzcode", "Sonstiges", "Bemerkung", "Download",
        "PfadInstall", "Kaufdatum", "Erneuerungsdatum", Nothing, Nothing, "Lizenzart", "Lizenzanzahl", Nothing, "Lizenzkosten"}

    <Fact>
    Public Sub NeuerEintragLeerGespeichertUndBegrenzt()
        Start("A", "B", "C")
        Dim f = StarteForm1()
        For Each name In {"N1", "N2"}
            Assert.IsType(Of Lizenzomat.frmNeu)(ImNeu(Sub() f.ButtonItem14.PerformClick(),
                Sub(n)
                    ' A new entry opens with every text slot empty, Privat chosen, only the
                    ' save-as-new button (Button1) shown, and no picture.
                    Assert.All(Felder(n).Where(Function(c) c IsNot Nothing), Sub(c) Assert.Equal("", c.Text))
                    Assert.True(n.optPrivat.Checked And n.Button1.Visible And Not n.Button2.Visible)
                    Assert.Null(n.PictureBox1.Image)
                    For k = 0 To 14
                        If Felder(n)(k) IsNot Nothing Then Felder(n)(k).Text = name & "-" & k
                    Next
                    ' Slot 0 first received name & "-0" and is overwritten here with the bare
                    ' name, which is why the column check below starts at k = 1.
                    n.txtProgrammname.Text = name
                    n.optGeschaeftlich.Checked = True
                    n.PictureBox1.Image = New Bitmap(7, 5)
                    n.Button1.PerformClick()
                End Sub).Single())
            Dim z = Zeile(name)
            For k = 1 To 14
                If Spalten(k) IsNot Nothing Then Assert.Equal(name & "-" & k, z(Spalten(k)))
            Next
            ' The options are stored as the strings "0" and "1".
            Assert.Equal({"0", "1"}, {z("Privat"), z("Geschaeftlich")})
            Assert.Equal(name, f.ListBox1.SelectedItem)
            Assert.Equal(New Size(7, 5), f.PictureBox4.Image.Size)
        Next
        Assert.Equal({"A", "B", "C", "N1", "N2"}, f.ListBox1.Items.Cast(Of String))
        Assert.Equal("5 Einträge", f.GroupBox1.Text)

        ' With five entries, the next click shows only frmShareware, and no sixth row is written.
        Assert.IsType(Of Lizenzomat.frmShareware)(ImNeu(Sub() f.ButtonItem14.PerformClick()).Single())
        Assert.Equal(5, Sql("SELECT * FROM Lizenzen").Rows.Count)
    End Sub

    <Fact>
    Public Sub BearbeitenAendertNurDiesenEintrag()
        Start("Alpha", "Beta")
        Dim bild = Lizenzomat.ImageToBase64(New Bitmap(6, 4))
        Sql("UPDATE Lizenzen SET Download = 'd', Kaufdatum = '01.02.2020', Erneuerungsdatum = '03.04.2021', PfadInstall = 'p', Privat = '0', Geschaeftlich = '1', Lizenzart = 'Voll', Lizenzanzahl = '3', Lizenzkosten = '9,99', Bild = @p WHERE Programmname = 'Alpha'", bild)
        Dim f = StarteForm1()
        Assert.IsType(Of Lizenzomat.frmNeu)(ImNeu(Sub() f.ButtonItem15.PerformClick(),
            Sub(n)
                ' Twelve values for the twelve non-Nothing slots. Benutzername and Lizenzcode read
                ' "Alpha" because NeueDatenbank left them that way, and Sonstiges and Bemerkung
                ' stay empty.
                Assert.Equal({"Alpha", "Alpha", "Alpha", "", "", "d", "p", "01.02.2020", "03.04.2021", "Voll", "3", "9,99"},
                             Felder(n).Where(Function(c) c IsNot Nothing).Select(Function(c) c.Text))
                Assert.True(n.optGeschaeftlich.Checked And Not n.optPrivat.Checked And n.Button2.Visible And Not n.Button1.Visible)
                ' The editor receives the very Image object that Form1 shows, not a copy.
                Assert.Same(f.PictureBox4.Image, n.PictureBox1.Image)
                n.txtProgrammname.Text = "Gamma"
                n.txtBemerkung.Text = "neu"
                n.Button2.PerformClick()
            End Sub).Single())
        Dim z = Zeile("Gamma")
        ' The stored picture string is unchanged, and the untouched columns survive the rename to
        ' Gamma.
        Assert.Equal({"Alpha", "neu", "d", "Voll", "1", bild}, {z("Lizenzcode"), z("Bemerkung"), z("Download"), z("Lizenzart"), z("Geschaeftlich"), z("Bild")})
        Assert.Equal({"Gamma", "Beta"}, f.ListBox1.Items.Cast(Of String))
        Assert.Equal("Gamma", f.ListBox1.SelectedItem)

        ' A double-click edits too; an entry without a picture (placeholder shown) keeps none.
        f.ListBox1.SelectedIndex = 1
        ' ListBox has no PerformDoubleClick, so OnDoubleClick is invoked through reflection.
        Assert.IsType(Of Lizenzomat.frmNeu)(ImNeu(Sub() GetType(Control).GetMethod("OnDoubleClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.ListBox1, {EventArgs.Empty}),
            Sub(n)
                Assert.Equal("Beta", n.txtBenutzername.Text)
                n.txtLizenzcode.Text = "X"
                n.Button2.PerformClick()
            End Sub).Single())
        z = Zeile("Beta")
        ' Beta showed only the placeholder picture, so its Bild stays DBNull after the edit.
        Assert.Equal({"X", DBNull.Value}, {z("Lizenzcode"), z("Bild")})
        Assert.Equal(2, Sql("SELECT * FROM Lizenzen").Rows.Count)
    End Sub

    <Fact>
    Public Sub TextEinlesenFuelltFelderUndBehaeltZoom()
        Start("Alpha")
        ' CStr stores the factor as a string in the current culture's format; these are the
        ' baseline that the slider change must move away from.
        Einst.ZoomEinlesen = 100 : Einst.ZoomFaktor = CStr(1.0F)
        Dim f = StarteForm1()
        ' Every word is framed by '|', so "|w1|" cannot match inside "|w10|" when a word is
        ' searched for below.
        Clipboard.SetText("|" & String.Join("|", Enumerable.Range(1, 15).Select(Function(k) "w" & k)) & "|")
        ImNeu(Sub() f.ButtonItem14.PerformClick(),
            Sub(n)
                n.ButtonX1.PerformClick()
                Dim e = Forms.frmEinlesen
                For k = 15 To 1 Step -1
                    ' F14 is skipped, matching the empty slot 13 in Felder.
                    If k = 14 Then Continue For
                    Dim text = "Als <F" & k & "> einfügen"
                    Dim eintrag = e.ButtonItem1.SubItems.Cast(Of BaseItem).Single(Function(i) i.Text = text)
                    ' The +1 skips the leading '|'. For k = 3, IndexOf finds "|w3|" and the
                    ' selection covers exactly "w3".
                    e.RichTextBoxEx2.Select(e.RichTextBoxEx2.Text.IndexOf("|w" & k & "|") + 1, ("w" & k).Length)
                    eintrag.PerformClick()
                    ' Checked right after each click: F11 selects Geschäftlich, and F10 then
                    ' switches to Privat.
                    If k = 11 Then Assert.True(n.optGeschaeftlich.Checked And Not n.optPrivat.Checked)
                    If k = 10 Then Assert.True(n.optPrivat.Checked And Not n.optGeschaeftlich.Checked)
                Next
                For k = 1 To 15
                    If Felder(n)(k - 1) IsNot Nothing Then Assert.Equal("w" & k, Felder(n)(k - 1).Text)
                Next
                ' A slider value of 150 gives a zoom factor of 1.5.
                e.SliderItem1.Value = 150
                Assert.Equal(1.5F, e.RichTextBoxEx2.ZoomFactor)
                e.Close()
                n.ButtonX1.PerformClick()
                ' A new frmEinlesen instance is created, yet it still shows 150, "150%" and a zoom
                ' of 1.5, so the zoom outlives the closed form.
                Assert.NotSame(e, Forms.frmEinlesen)
                Assert.Equal(150, Forms.frmEinlesen.SliderItem1.Value)
                Assert.Equal(1.5F, Forms.frmEinlesen.RichTextBoxEx2.ZoomFactor)
                Assert.Equal("150%", Forms.frmEinlesen.SliderItem1.Text)
            End Sub)
    End Sub

    <Fact>
    Public Sub BildschirmUndWebcamBildInsFormular()
        Start("Alpha")
        Dim f = StarteForm1()
        ImNeu(Sub() f.ButtonItem14.PerformClick(),
            Sub(n)
                n.ButtonX2.PerformClick()
                Dim s = Forms.frmScreeny
                ' With CheckBoxX1 checked, Form1, frmNeu and frmScreeny are all still visible
                ' after the capture.
                s.CheckBoxX1.Checked = True
                s.ButtonX1.PerformClick()
                Assert.True(f.Visible And n.Visible And s.Visible And s.btnKopieSpeichern.Enabled)
                Dim bild = s.PictureBox1.Image
                ' The capture has the size of the primary screen, and ButtonX4 hands this same
                ' Image object to frmNeu.
                Assert.Equal(Screen.PrimaryScreen.Bounds.Size, bild.Size)
                s.ButtonX4.PerformClick()
                Assert.Same(bild, n.PictureBox1.Image)

                n.ButtonX2.PerformClick()
                Forms.frmScreeny.ButtonX3.PerformClick()
                Dim w = Forms.frmWebcam
                ' DoEvents lets the webcam form's events run while the loop waits for a frame.
                ' After 10 seconds the wait ends and the size assertion fails instead of hanging.
                Dim bis = Now.AddSeconds(10)
                Do Until w.PictureBox1.Image IsNot Nothing OrElse Now > bis
                    Application.DoEvents() : Threading.Thread.Sleep(20)
                Loop
                w.ButtonX1.PerformClick()
                Assert.False(w.Visible)
                Forms.frmScreeny.ButtonX4.PerformClick()
                ' The webcam frame arrives at 320 by 240 and goes through frmScreeny into the
                ' form.
                Assert.Equal(New Size(320, 240), n.PictureBox1.Image.Size)
            End Sub)
    End Sub
End Class
