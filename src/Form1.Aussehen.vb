' Turns the fields of one license record into output and handles the form's appearance choices. It
' copies a plain-text summary of the record to the clipboard, copies single fields from context
' menus, and previews or prints the same fields on one page. It also lets the user pick a ribbon
' style, a ribbon background image and a star rating. Field headings come from the Bezeichner
' settings, so the summary, the toasts and the printout label each field with the same setting
' value. Each appearance choice is written to My.Settings and saved at once, and StyleHintergrund
' and StyleLaden share RibbonHGnr, one writing it from the checked background button and the other
' checking the button that matches it.
Imports System.Data.SqlServerCe
Imports System.Drawing.Printing
Imports DevComponents.DotNetBar

Partial Public Class Form1
    Inherits Office2007RibbonForm

    'Daten in die Zwischenablage kopieren
    Private Sub ButtonItem19_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem19.Click
        ' The summary is appended to the form-level ExportTXT, so ExportTXT must be empty on entry
        ' or its old text ends up in front of the new summary; clearing it after the copy keeps
        ' that true between clicks. Each block is a heading, a row of '=' as long as the heading,
        ' the field value and a blank line, so a 9-character heading gets a 9-character underline.
        ExportTXT = ExportTXT & My.Settings.Bezeichner1 & vbNewLine
        ' Len counts the heading's characters; an empty or unset heading gives 0, which yields an
        ' empty underline line rather than an error.
        Dim Zeichenanzahl As Long = Len(My.Settings.Bezeichner1)
        Dim Unterstreichung As String = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtProgrammname.Text & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner8 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner8)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtKaufdatum.Text & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner9 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner9)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtErneuerungsdatum.Text & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner12 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner12)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtLizenzart.Text & vbNewLine & vbNewLine

        ' Only the string "1" in Privat exports txtPrivat; any other value, empty included,
        ' exports txtGeschaeftlich. The fixed heading 'Einsatz der Lizenz' has 18 characters,
        ' which is why the underline is a literal 18 here instead of a Len call.
        If Privat = "1" Then
            ExportTXT = ExportTXT & "Einsatz der Lizenz" & vbNewLine
            Unterstreichung = New String("="c, 18)
            ExportTXT = ExportTXT & Unterstreichung & vbNewLine
            ExportTXT = ExportTXT & txtPrivat.Text & vbNewLine & vbNewLine
        Else
            ExportTXT = ExportTXT & "Einsatz der Lizenz" & vbNewLine
            Unterstreichung = New String("="c, 18)
            ExportTXT = ExportTXT & Unterstreichung & vbNewLine
            ExportTXT = ExportTXT & txtGeschaeftlich.Text & vbNewLine & vbNewLine
        End If

        ExportTXT = ExportTXT & My.Settings.Bezeichner2 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner2)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtBenutzername.Text & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner3 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner3)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtLizenzcode.Text & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner4 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner4)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtSonstiges.Text & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner6 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner6)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ' The download and install paths are taken from the DownloadPfad and PfadInstall values
        ' held by the form, not from text boxes on it.
        ExportTXT = ExportTXT & DownloadPfad & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner7 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner7)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & PfadInstall & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner5 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner5)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtBemerkung.Text & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner13 & vbNewLine
        Zeichenanzahl = Len(My.Settings.Bezeichner13)
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtLizenzanzahl.Text & vbNewLine & vbNewLine

        ExportTXT = ExportTXT & My.Settings.Bezeichner14 & " (" & My.Settings.Bezeichner15 & ")" & vbNewLine
        ' The underline measures the whole combined heading: with a 6-character Bezeichner14 and a
        ' 3-character Bezeichner15, the heading is 6 + 2 + 3 + 1 = 12 characters long, so 12 '='
        ' follow.
        Zeichenanzahl = Len(My.Settings.Bezeichner14 & " (" & My.Settings.Bezeichner15 & ")")
        Unterstreichung = New String("="c, CInt(Zeichenanzahl))
        ExportTXT = ExportTXT & Unterstreichung & vbNewLine
        ExportTXT = ExportTXT & txtLizenzkosten.Text & vbNewLine & vbNewLine

        'Daten zur Zwischenablage hinzufügen
        Clipboard.Clear()
        ' The text always holds at least the line breaks between blocks, so SetText gets a
        ' non-empty string here even when every field and heading is blank.
        Clipboard.SetText(ExportTXT)
        ToastNotification.ToastBackColor = Color.SteelBlue
        ' The toast repeats the full exported text and stays for 3000 ms.
        ToastNotification.Show(Me, "Folgendes wurde kopiert: " & vbNewLine & vbNewLine & ExportTXT, My.Resources.kopieren48a, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
        ExportTXT = ""
    End Sub

#Region "Style"

    ''' <summary>
    ''' Each style button applies its style at once, stores a number for it in Aussehen and saves.
    ''' The pairs are Metro 9, Office2013 10, VisualStudio2012Light 11, VisualStudio2012Dark 12 and
    ''' OfficeMobile2014 13, so a new style needs a number not yet used, and anything reading
    ''' Aussehen has to use the same pairs.
    ''' </summary>
    Private Sub ButtonItem54_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem54.Click
        StyleManager1.ManagerStyle = eStyle.OfficeMobile2014
        My.Settings.Aussehen = 13
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem9.Click
        StyleManager1.ManagerStyle = eStyle.Office2013
        My.Settings.Aussehen = 10
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem2_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem2.Click
        StyleManager1.ManagerStyle = eStyle.Metro
        My.Settings.Aussehen = 9
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem10_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem10.Click
        StyleManager1.ManagerStyle = eStyle.VisualStudio2012Light
        My.Settings.Aussehen = 11
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem26_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem26.Click
        StyleManager1.ManagerStyle = eStyle.VisualStudio2012Dark
        My.Settings.Aussehen = 12
        My.Settings.Save()
    End Sub
#End Region

#Region "Kontextmenüs"
    'Kontextmenüs Bemerkungen / Sonstiges
    Private Sub ToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem2.Click
        ' Each context-menu copy clears the clipboard first and names the field in its toast by
        ' the same Bezeichner setting the summary uses as its heading.
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtBemerkung.Text)
            ToastNotification.Show(Me, My.Settings.Bezeichner5 & " kopiert", eToastPosition.MiddleCenter)
        Catch ex As Exception
            ' An empty field cannot go to the clipboard; the error shows as a toast.
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub

    Private Sub ToolStripMenuItem3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem3.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtSonstiges.Text)
            ToastNotification.Show(Me, My.Settings.Bezeichner4 & " kopiert", eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub


    'Kontextmenüs Lizenzcode / Benutzername / Programmname
    Private Sub FeldKopierenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeldKopierenToolStripMenuItem.Click
        Try
            ' Clear runs before SetText, so when SetText throws, the clipboard is left empty
            ' rather than holding its earlier content.
            Clipboard.Clear()
            Clipboard.SetText(txtLizenzcode.Text)
            ToastNotification.Show(Me, My.Settings.Bezeichner3 & " kopiert", eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub

    Private Sub FeldKopierenToolStripMenuItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeldKopierenToolStripMenuItem1.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtBenutzername.Text)
            ToastNotification.Show(Me, My.Settings.Bezeichner2 & " kopiert", eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub

    Private Sub FeldKopierenToolStripMenuItem2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles FeldKopierenToolStripMenuItem2.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtProgrammname.Text)
            ToastNotification.Show(Me, My.Settings.Bezeichner1 & " kopiert", eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub
#End Region

#Region "Ribbonband Hgs"

    ''' <summary>
    ''' Checked and unchecked are tested as two separate Ifs; since Checked is a Boolean, exactly
    ''' one of them runs per click.
    ''' </summary>
    Private Sub CheckBoxItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxItem1.Click
        If CheckBoxItem1.Checked = True Then
            ' StyleHintergrund runs first and applies and saves whichever background button is
            ' checked now; StyleLaden then checks the button for the saved RibbonHGnr. StyleLaden
            ' sets no image, so if no button is checked at this point the ribbon keeps whatever
            ' image it had.
            StyleHintergrund()
            StyleLaden()
            ' ButtonItem36 is enabled only while the ribbon background option is on.
            ButtonItem36.Enabled = True
        End If
        If CheckBoxItem1.Checked = False Then
            ' Switching the option off only removes the image; RibbonHGnr keeps the last choice
            ' for when it is switched on again.
            RibbonControl1.BackgroundImage = Nothing
            ButtonItem36.Enabled = False
        End If

        My.Settings.RibbonHG = CheckBoxItem1.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Every background button handler calls StyleHintergrund, which reads the Checked state of all
    ''' fifteen buttons rather than looking at the sender, so the result depends on which buttons
    ''' are checked when the click arrives.
    ''' </summary>
    Private Sub ButtonItem37_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem37.Click

        StyleHintergrund()
    End Sub
    Private Sub ButtonItem38_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem38.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem39_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem39.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem40_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem40.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem41_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem41.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem42_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem42.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem43_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem43.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem44_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem44.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem45_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem45.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem46_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem46.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem47_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem47.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem48_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem48.Click
        StyleHintergrund()

    End Sub

    Private Sub ButtonItem49_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem49.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem50_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem50.Click
        StyleHintergrund()
    End Sub

    Private Sub ButtonItem51_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem51.Click
        StyleHintergrund()

    End Sub

    ''' <summary>
    ''' Sets the ribbon image of the checked background button and records its number, 1 to 15, in
    ''' RibbonHGnr. The tests are independent Ifs, so if several buttons are checked the last one
    ''' wins: with ButtonItem38 and ButtonItem41 both checked, the ribbon gets rbHG5 and RibbonHGnr
    ''' becomes 5. It does not read CheckBoxItem1, so it sets the image even while the background
    ''' option is off, and with no button checked it changes nothing and only saves again.
    ''' </summary>
    Public Sub StyleHintergrund()
        'Hintergrund 1 einstellen
        If ButtonItem37.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG1
            My.Settings.RibbonHGnr = 1
        End If
        'Hintergrund 2 einstellen
        If ButtonItem38.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG2
            My.Settings.RibbonHGnr = 2
        End If

        'Hintergrund 3 einstellen
        If ButtonItem39.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG3
            My.Settings.RibbonHGnr = 3
        End If

        'Hintergrund 4 einstellen
        If ButtonItem40.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG4
            My.Settings.RibbonHGnr = 4
        End If

        'Hintergrund 5 einstellen
        If ButtonItem41.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG5
            My.Settings.RibbonHGnr = 5
        End If

        'Hintergrund 6 einstellen
        If ButtonItem42.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG6
            My.Settings.RibbonHGnr = 6
        End If

        'Hintergrund 7 einstellen
        If ButtonItem43.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG7
            My.Settings.RibbonHGnr = 7
        End If

        'Hintergrund 8 einstellen
        If ButtonItem44.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG8
            My.Settings.RibbonHGnr = 8
        End If

        'Hintergrund 9 einstellen
        If ButtonItem45.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG9
            My.Settings.RibbonHGnr = 9
        End If

        'Hintergrund 10 einstellen
        If ButtonItem46.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG10
            My.Settings.RibbonHGnr = 10
        End If

        'Hintergrund 11 einstellen
        If ButtonItem47.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG11
            My.Settings.RibbonHGnr = 11
        End If

        'Hintergrund 12 einstellen
        If ButtonItem48.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG12
            My.Settings.RibbonHGnr = 12
        End If

        'Hintergrund 13 einstellen
        If ButtonItem49.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG13
            My.Settings.RibbonHGnr = 13
        End If

        'Hintergrund 14 einstellen
        If ButtonItem50.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG14
            My.Settings.RibbonHGnr = 14
        End If

        'Hintergrund 15 einstellen
        If ButtonItem51.Checked = True Then
            RibbonControl1.BackgroundImage = My.Resources.rbHG15
            My.Settings.RibbonHGnr = 15
        End If
        ' One save after all tests persists the final RibbonHGnr in a single write.
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Works in the reverse direction to StyleHintergrund: it checks the button whose number
    ''' matches RibbonHGnr. It only sets Checked to True and never clears the other buttons, sets no
    ''' image and saves nothing; a stored number outside 1 to 15 checks no button.
    ''' </summary>
    Public Sub StyleLaden()

        'Hintergrund Laden
        If My.Settings.RibbonHGnr = 1 Then
            ButtonItem37.Checked = True
        End If

        If My.Settings.RibbonHGnr = 2 Then
            ButtonItem38.Checked = True
        End If

        If My.Settings.RibbonHGnr = 3 Then
            ButtonItem39.Checked = True
        End If

        If My.Settings.RibbonHGnr = 4 Then
            ButtonItem40.Checked = True
        End If

        If My.Settings.RibbonHGnr = 5 Then
            ButtonItem41.Checked = True
        End If

        If My.Settings.RibbonHGnr = 6 Then
            ButtonItem42.Checked = True
        End If

        If My.Settings.RibbonHGnr = 7 Then
            ButtonItem43.Checked = True
        End If

        If My.Settings.RibbonHGnr = 8 Then
            ButtonItem44.Checked = True
        End If

        If My.Settings.RibbonHGnr = 9 Then
            ButtonItem45.Checked = True
        End If

        If My.Settings.RibbonHGnr = 10 Then
            ButtonItem46.Checked = True
        End If

        If My.Settings.RibbonHGnr = 11 Then
            ButtonItem47.Checked = True
        End If

        If My.Settings.RibbonHGnr = 12 Then
            ButtonItem48.Checked = True
        End If

        If My.Settings.RibbonHGnr = 13 Then
            ButtonItem49.Checked = True
        End If

        If My.Settings.RibbonHGnr = 14 Then
            ButtonItem50.Checked = True
        End If

        If My.Settings.RibbonHGnr = 15 Then
            ButtonItem51.Checked = True
        End If
    End Sub

#End Region

#Region "Bewertung"

    'Rating
    Private Sub RatingItem1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles RatingItem1.Click
        ' The dialog's star control and message are set before it opens, so both show the chosen
        ' value. The rating is saved before ShowDialog, which blocks until the dialog closes, so
        ' the value is kept however the dialog is closed.
        frmStars.RatingStar1.RatingValue = RatingItem1.RatingValue
        Rating_Auswertung()
        My.Settings.Sterne = RatingItem1.RatingValue
        My.Settings.Save()
        frmStars.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Chooses the dialog message by rating value; only 1 to 5 have a message, so any other value
    ''' leaves the label with whatever text it held before.
    ''' </summary>
    Sub Rating_Auswertung()
        If RatingItem1.RatingValue = 1 Then

            frmStars.LabelX1.Text = "Ohoh, nur einen Stern? Scheinbar haben wir nicht Ihren Geschmack oder Bedarf getroffen. Teilen Sie uns doch bitte Ihre Meinung mit, damit wir uns verbessern können."
        End If

        If RatingItem1.RatingValue = 2 Then

            frmStars.LabelX1.Text = "Zwei Sterne. Ihnen scheint etwas nicht zu gefallen. Teilen Sie uns doch bitte mit, was wir ändern können."
        End If

        If RatingItem1.RatingValue = 3 Then

            frmStars.LabelX1.Text = "Sie bewerten die Software als durchschnittlich. Haben Sie evtl. Anregungen, wie wir die Software in Ihren Augen verbessern können?"
        End If

        If RatingItem1.RatingValue = 4 Then

            frmStars.LabelX1.Text = "Hey, 4 Sterne. Das freut uns sehr. Scheinbar haben wir Ihren Geschmack und Bedarf getroffen. Was können wir tun, damit aus den vier vielleicht doch fünf Sterne werden?"
        End If

        If RatingItem1.RatingValue = 5 Then

            frmStars.LabelX1.Text = "5 Sterne, dass ist die Bestnote. Vielen herzlichen Dank dafür. Wenn Sie uns noch etwas zu Ihrer geschätzten Bewertung mitteilen möchten, dann schreiben Sie uns. Danke ♥"
        End If
    End Sub

#End Region

    Private Sub PrintDocument1_PrintPage(ByVal sender As Object, ByVal e As System.Drawing.Printing.PrintPageEventArgs) Handles PrintDocument1.PrintPage
        ' DocumentName is set inside the page handler, so it takes the current program name each
        ' time a page is drawn.
        PrintDocument1.DocumentName = txtProgrammname.Text
        ' The layout is in 1/100 inch. Mono's print path draws in points (1/72 inch) whatever
        ' PageUnit says, and it is the only one that reports no visible clip area.
        If e.Graphics.VisibleClipBounds.IsEmpty Then e.Graphics.ScaleTransform(0.72F, 0.72F)
        ' Each field is a pair: an underlined heading at some y and its bold value 30 units below
        ' it, with 60 units between headings, running from 30/60 for the first field to 1020/1050
        ' for the last; all text starts at x = 50. On the scaled path the last value line, at 1050
        ' hundredths of an inch, which is 10.5 inches, lands at 756 points.
        e.Graphics.DrawString(My.Settings.Bezeichner1 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 30))
        e.Graphics.DrawString(txtProgrammname.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 60))

        ' Purchase and renewal dates share one heading and one value line, joined by ' / '.
        e.Graphics.DrawString(My.Settings.Bezeichner8 & ":    &    " & My.Settings.Bezeichner9 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 120))
        e.Graphics.DrawString(txtKaufdatum.Text & "   /   " & txtErneuerungsdatum.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 150))

        ' Unlike the clipboard summary, the printed usage line shows the Bezeichner10 or
        ' Bezeichner11 setting text, not the contents of txtPrivat or txtGeschaeftlich; Privat =
        ' "1" picks Bezeichner10.
        If Privat = "1" Then
            e.Graphics.DrawString("Einsatz der Lizenz: ", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 210))
            e.Graphics.DrawString(My.Settings.Bezeichner10, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 240))
        Else
            e.Graphics.DrawString("Einsatz der Lizenz: ", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 210))
            e.Graphics.DrawString(My.Settings.Bezeichner11, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 240))
        End If

        e.Graphics.DrawString(My.Settings.Bezeichner12 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 300))
        e.Graphics.DrawString(txtLizenzart.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 330))

        e.Graphics.DrawString(My.Settings.Bezeichner2 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 390))
        e.Graphics.DrawString(txtBenutzername.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 420))

        e.Graphics.DrawString(My.Settings.Bezeichner3 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 480))
        e.Graphics.DrawString(txtLizenzcode.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 510))

        e.Graphics.DrawString(My.Settings.Bezeichner4 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 570))
        e.Graphics.DrawString(txtSonstiges.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 600))

        e.Graphics.DrawString(My.Settings.Bezeichner6 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 660))
        e.Graphics.DrawString(DownloadPfad, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 690))

        e.Graphics.DrawString(My.Settings.Bezeichner7 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 750))
        e.Graphics.DrawString(PfadInstall, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 780))

        e.Graphics.DrawString(My.Settings.Bezeichner5 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 840))
        e.Graphics.DrawString(txtBemerkung.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 870))

        e.Graphics.DrawString(My.Settings.Bezeichner13 & ":", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 930))
        e.Graphics.DrawString(txtLizenzanzahl.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 960))

        e.Graphics.DrawString(My.Settings.Bezeichner14 & " (" & My.Settings.Bezeichner15 & "):", New Font("Arial", 14, FontStyle.Underline), Brushes.Black, New Point(50, 1020))
        ' HasMorePages is never set, so the document is always a single page, and text reaching
        ' past the page is not continued on another page.
        e.Graphics.DrawString(txtLizenzkosten.Text, New Font("Arial", 14, FontStyle.Bold), Brushes.Black, New Point(50, 1050))

    End Sub

    Private Sub ButtonItem53_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem53.Click
        ' Zoom is set after AutoZoom, and setting Zoom on a PrintPreviewControl turns AutoZoom
        ' off, so the preview opens at a fixed 50 percent in a 500 by 650 window placed with
        ' CenterParent.
        With PrintPreviewDialog1
            .UseAntiAlias = True
            .StartPosition = FormStartPosition.CenterParent
            .ShowIcon = False
            .PrintPreviewControl.AutoZoom = True
            .PrintPreviewControl.Zoom = 0.5
            .Width = 500
            .Height = 650

            .ShowDialog()
        End With
    End Sub


    Private Sub ButtonItem16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem16.Click

        If PrintDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
            ' Printing starts only on OK; cancelling the dialog prints nothing. Mono's preview
            ' leaves its own print controller on the shared document, so printing sets the plain one.
            Me.PrintDocument1.PrintController = New StandardPrintController()
            ' Print raises PrintPage, so the printed page is the one drawn by
            ' PrintDocument1_PrintPage above.
            Me.PrintDocument1.Print()
        End If
    End Sub


End Class
