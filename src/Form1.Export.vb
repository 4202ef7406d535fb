' Handles the main ribbon form's export and menu commands. The two export handlers build a text or
' HTML summary of the record shown in the form's text boxes into form-level string fields, using
' the configurable headings in My.Settings. Each then lets the user pick a file, writes it and
' empties the field again. The other handlers open modal or modeless dialogs, save option toggles
' straight to My.Settings, and pass the current download path to the download dialog. Adding a new
' entry is gated on the entry count and the stored licence code before the entry dialog is reset
' and shown.
Imports System.IO
Imports System.Environment
Imports System.IO.Ports
Imports DevComponents.DotNetBar

Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' Opens the entry dialog for a new record. If the list already holds five or more entries and
    ''' the licence code in My.Settings differs from LizCode, only the shareware dialog is shown and
    ''' nothing else happens. With four entries a fifth can still be added; once the count reaches
    ''' five, the gate applies.
    ''' </summary>
    Private Sub ButtonItem14_Click(sender As Object, e As EventArgs) Handles ButtonItem14.Click

        If (ListBox1.Items.Count >= 5) And (My.Settings.LizLizenzcode <> LizCode) Then

            frmShareware.ShowDialog(Me)
            Exit Sub

        End If

        ' frmNeu is the default form instance, and a modal form is only hidden when it closes.
        ' Every field from the previous use must be cleared here, or it would reappear in the new,
        ' empty record.
        frmNeu.txtProgrammname.Text = ""
        frmNeu.txtBenutzername.Text = ""
        frmNeu.txtLizenzcode.Text = ""
        frmNeu.txtSonstiges.Text = ""
        frmNeu.txtDownload.Text = ""
        frmNeu.txtBemerkung.Text = ""
        frmNeu.txtKaufdatum.Text = ""
        frmNeu.txtErneuerungsdatum.Text = ""
        frmNeu.txtPfadInstall.Text = ""
        ' A new record starts as private use; the licence type, count and cost boxes are reset
        ' further down.
        frmNeu.optPrivat.Checked = True
        frmNeu.comLizenzart.Text = ""

        ' The dialog serves more than one mode. For a new record Button1 is shown and Button2
        ' hidden, and the caption and cleared picture mark the empty state.
        frmNeu.Button1.Visible = True
        frmNeu.Button2.Visible = False
        frmNeu.PictureBox1.Image = Nothing
        frmNeu.comLizenzanzahl.Text = ""
        frmNeu.txtLizenzkosten.Text = ""
        frmNeu.Text = "Neues Programm"
        frmNeu.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Builds a plain-text export of the displayed record and saves it where the user chooses. Each
    ''' block is a heading from My.Settings, a line of equals signs as long as that heading, the
    ''' field value and a blank line. For a heading of nine characters, the underline is nine '='
    ''' characters.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click

        Try

            '-------------------------------------------------
            'Export als Textdatei (UTF8 unterstützt Umlaute)
            '-------------------------------------------------

            Dim Zeichenanzahl As Long
            Dim Unterstreichung As String

            ' ExportTXT is a form-level field that is only appended to here, so it must start
            ' empty. It is reset after the save dialog closes, whether or not the user saved.
            ExportTXT = ExportTXT & My.Settings.Bezeichner1 & vbCrLf
            ' Len returns the character count of the heading, so an empty heading yields an empty
            ' underline line rather than an error.
            Zeichenanzahl = Len(My.Settings.Bezeichner1)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtProgrammname.Text & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner8 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner8)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtKaufdatum.Text & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner9 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner9)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtErneuerungsdatum.Text & vbCrLf & vbCrLf

            ' Privat and Geschaeftlich are each compared with the string "1" on their own. If
            ' neither is set, the usage block is left out; if both are set, two usage blocks
            ' appear, one with each wording.
            If Privat = "1" Then
                ExportTXT = ExportTXT & "Einsatz der Lizenz" & vbCrLf
                ' The fixed width 18 matches the eighteen characters of the literal heading
                ' "Einsatz der Lizenz", so the two must change together.
                Unterstreichung = New String("="c, 18)
                ExportTXT = ExportTXT & Unterstreichung & vbCrLf
                ExportTXT = ExportTXT & My.Settings.Bezeichner10 & vbCrLf & vbCrLf
            End If

            If Geschaeftlich = "1" Then
                ExportTXT = ExportTXT & "Einsatz der Lizenz" & vbCrLf
                Unterstreichung = New String("="c, 18)
                ExportTXT = ExportTXT & Unterstreichung & vbCrLf
                ExportTXT = ExportTXT & My.Settings.Bezeichner11 & vbCrLf & vbCrLf
            End If

            ExportTXT = ExportTXT & My.Settings.Bezeichner12 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner12)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtLizenzart.Text & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner2 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner2)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtBenutzername.Text & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner3 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner3)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtLizenzcode.Text & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner4 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner4)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtSonstiges.Text & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner6 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner6)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ' The download and install paths come from the form fields DownloadPfad and
            ' PfadInstall rather than from text boxes, so they reflect whatever those fields last
            ' held.
            ExportTXT = ExportTXT & DownloadPfad & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner7 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner7)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & PfadInstall & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner5 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner5)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtBemerkung.Text & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner13 & vbCrLf
            Zeichenanzahl = Len(My.Settings.Bezeichner13)
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtLizenzanzahl.Text & vbCrLf & vbCrLf

            ExportTXT = ExportTXT & My.Settings.Bezeichner14 & " (" & My.Settings.Bezeichner15 & ")" & vbCrLf
            ' The underline length is taken from the whole combined heading, including the space
            ' and parentheses. A six-character label and a three-character unit give 6 + 2 + 3 + 1
            ' = 12 equals signs.
            Zeichenanzahl = Len(My.Settings.Bezeichner14 & " (" & My.Settings.Bezeichner15 & ")")
            Unterstreichung = New String("="c, CInt(Zeichenanzahl))
            ExportTXT = ExportTXT & Unterstreichung & vbCrLf
            ExportTXT = ExportTXT & txtLizenzkosten.Text & vbCrLf & vbCrLf

            ' SaveFileDialog1 is shared with the HTML export, so the filter, suggested name and
            ' title are set anew on every use. The record's program name is offered as the file
            ' name.
            SaveFileDialog1.Filter = "Textdatei (*.txt)|*.txt"
            SaveFileDialog1.FileName = txtProgrammname.Text
            SaveFileDialog1.Title = "Export als Textdatei"
            SaveFileDialog1.OverwritePrompt = True

            ' The text is written only when the user confirms; on cancel the built text is
            ' discarded, because the field is cleared below in both cases.
            If SaveFileDialog1.ShowDialog = DialogResult.OK Then

                Me.Cursor = Cursors.WaitCursor
                ' WriteAllText creates or replaces the file in one call; the overwrite prompt set
                ' above is what asks the user before an existing file is replaced.
                IO.File.WriteAllText(SaveFileDialog1.FileName, ExportTXT)
                Me.Cursor = Cursors.Default

                ' The message includes the chosen full path so the user can find the exported
                ' file.
                MessageBoxEx.Show("Ihre Lizenz wurde erfolgreich gespeichert.<br/>Die exportierte Datei finden Sie unter:<br/><br/><b>" & SaveFileDialog1.FileName & "</b>", "Export abgeschlossen", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Cursor = Cursors.Default

            Else

                Me.Cursor = Cursors.Default

            End If
            ' Clearing here keeps the next export from starting with this record's text, since
            ' every step above appends to the field.
            ExportTXT = ""

            Exit Sub

        Catch ex As System.Exception

            ' A failure while building or writing, such as a path that cannot be written, restores
            ' the normal cursor and reports the error number and description from the Err object.
            Me.Cursor = Cursors.Default
            MessageBoxEx.Show("Fehler-Nr.:" & vbCr & Err.Number & vbCr & vbCr & "Beschreibung:" & vbCr & Err.Description, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try

    End Sub

    ''' <summary>
    ''' Builds the same record as an HTML page: a two-column bordered table with bold headings on a
    ''' grey background on the left and values on the right. A small centred footer with the program
    ''' version follows the table. Row order and the private/business rule match the text export.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click

        Try

            '------------------------------------
            'Export als HTML-Datei (UTF8 Kodiert)
            '------------------------------------

            ExportHTML = ExportHTML & "<!DOCTYPE html>" & vbCrLf
            ' ExportHTML, like ExportTXT, is a form-level field that is appended to here and
            ' emptied after the save dialog.
            ExportHTML = ExportHTML & "<html>" & vbCrLf
            ExportHTML = ExportHTML & "  <head>" & vbCrLf
            ' The declared UTF-8 charset matches the UTF-8 encoding that File.WriteAllText uses by
            ' default, so umlauts display correctly in a browser.
            ExportHTML = ExportHTML & "    <meta content=""text/html; charset=utf-8"" http-equiv=""content-type"">" & vbCrLf
            ExportHTML = ExportHTML & "    <title>Export von: " & txtProgrammname.Text & "</title>" & vbCrLf
            ExportHTML = ExportHTML & "    <style type=""text/css"">" & vbCrLf
            ' The #LIZ rule styles only the footer paragraph, which carries that id.
            ExportHTML = ExportHTML & "#LIZ {  " & vbCrLf
            ExportHTML = ExportHTML & "  font-size: small;" & vbCrLf
            ExportHTML = ExportHTML & "}" & vbCrLf
            ExportHTML = ExportHTML & "  </style></head>" & vbCrLf
            ExportHTML = ExportHTML & "  <body>" & vbCrLf
            ExportHTML = ExportHTML & "    <table style=""width: 100%"" border=""1"">" & vbCrLf
            ExportHTML = ExportHTML & "      <tbody>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ' Only the first row sets pixel widths; the browser applies them to the whole column,
            ' so later rows set just the heading background.
            ExportHTML = ExportHTML & "          <td style=""width: 225.87px; background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner1 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""width: 1401.13px;"">" & txtProgrammname.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner8 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td>" & txtKaufdatum.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner9 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td>" & txtErneuerungsdatum.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf

            ' As in the text export, each usage flag adds its own row, so zero, one or two usage
            ' rows can appear.
            If Privat = "1" Then
                ExportHTML = ExportHTML & "        <tr>" & vbCrLf
                ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">Einsatz der Lizenz<br>" & vbCrLf
                ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
                ExportHTML = ExportHTML & "          <td>" & My.Settings.Bezeichner10 & "</td>" & vbCrLf
                ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            End If

            If Geschaeftlich = "1" Then
                ExportHTML = ExportHTML & "        <tr>" & vbCrLf
                ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">Einsatz der Lizenz<br>" & vbCrLf
                ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
                ExportHTML = ExportHTML & "          <td>" & My.Settings.Bezeichner11 & "</td>" & vbCrLf
                ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            End If

            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner12 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td>" & txtLizenzart.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner2 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td>" & txtBenutzername.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner3 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td>" & txtLizenzcode.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner4 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ' The Sonstiges value, download path and install path are written as links whose
            ' target and visible text are the same string. A stored address or path becomes
            ' clickable in the browser.
            ExportHTML = ExportHTML & "          <td><a href=""" & txtSonstiges.Text & """>" & txtSonstiges.Text & "</a></td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner6 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td><a href=""" & DownloadPfad & """>" & DownloadPfad & "</a></td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner7 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td><a href=""" & PfadInstall & """>" & PfadInstall & "</a></td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner5 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td>" & txtBemerkung.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner13 & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td>" & txtLizenzanzahl.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "        <tr>" & vbCrLf
            ' The cost heading combines two settings into one cell, in the same form as the
            ' underlined heading of the text export.
            ExportHTML = ExportHTML & "          <td style=""background-color: #cccccc;""><span style=""font-weight: bold;"">" & My.Settings.Bezeichner14 & " (" & My.Settings.Bezeichner15 & ")" & "<br>" & vbCrLf
            ExportHTML = ExportHTML & "            </span></td>" & vbCrLf
            ExportHTML = ExportHTML & "          <td>" & txtLizenzkosten.Text & "</td>" & vbCrLf
            ExportHTML = ExportHTML & "        </tr>" & vbCrLf
            ExportHTML = ExportHTML & "      </tbody>" & vbCrLf
            ExportHTML = ExportHTML & "    </table>" & vbCrLf
            ' Application.ProductVersion puts the running program's version into the footer link
            ' text.
            ExportHTML = ExportHTML & "    <p id=""LIZ"" style=""text-align: center;"">Exportiert mit <a href=""https://www.softwareanbieter.example/software/shareware/lizenzomat/"">Lizenzomat " & Application.ProductVersion & "</a></p>" & vbCrLf
            ExportHTML = ExportHTML & "  </body>" & vbCrLf
            ExportHTML = ExportHTML & "</html>" & vbCrLf

            ' Both filter entries get identical content; the choice only decides the file name's
            ' extension.
            SaveFileDialog1.Filter = "HTML (*.html)|*.html|HTM (*.htm)|*.htm"
            SaveFileDialog1.FileName = txtProgrammname.Text
            SaveFileDialog1.Title = "Export als HTML/HTM Datei"
            SaveFileDialog1.OverwritePrompt = True

            If SaveFileDialog1.ShowDialog = DialogResult.OK Then

                Me.Cursor = Cursors.WaitCursor
                IO.File.WriteAllText(SaveFileDialog1.FileName, ExportHTML)
                Me.Cursor = Cursors.Default

                MessageBoxEx.Show("Ihre Lizenz wurde erfolgreich gespeichert.<br/>Die exportierte Datei finden Sie unter:<br/><br/><b>" & SaveFileDialog1.FileName & "</b>", "Export abgeschlossen", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Me.Cursor = Cursors.Default

            Else

                Me.Cursor = Cursors.Default

            End If
            ' Emptied for the same reason as ExportTXT: every line above appends to this field.
            ExportHTML = ""

            Exit Sub

        Catch ex As System.Exception

            ' Same error handling as the text export: the cursor is restored, and the Err number
            ' and description are shown.
            Me.Cursor = Cursors.Default
            MessageBoxEx.Show("Fehler-Nr.:" & vbCr & Err.Number & vbCr & vbCr & "Beschreibung:" & vbCr & Err.Description, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Exit Sub

        End Try

    End Sub

    Private Sub ButtonItem27_Click(sender As Object, e As EventArgs) Handles ButtonItem27.Click

        frmBenutzer.ShowDialog(Me)

    End Sub

    Private Sub ButtonItem28_Click(sender As Object, e As EventArgs) Handles ButtonItem28.Click

        frmBezeichner.ShowDialog(Me)

    End Sub

    Private Sub ButtonItem29_Click(sender As Object, e As EventArgs) Handles ButtonItem29.Click

        frmSchriftTab.ShowDialog(Me)
        ' The font is rebuilt from My.Settings.Tab_Fontsize after the dialog closes, whether it
        ' was confirmed or cancelled. The list therefore always shows the stored size in bold
        ' Microsoft Sans Serif.
        ListBox1.Font = New System.Drawing.Font("Microsoft Sans Serif", My.Settings.Tab_Fontsize, FontStyle.Bold)

    End Sub

    Private Sub ButtonItem30_Click(sender As Object, e As EventArgs) Handles ButtonItem30.Click

        frmPasswort.ShowDialog(Me)

    End Sub

    Private Sub ButtonItem34_Click(sender As Object, e As EventArgs) Handles ButtonItem34.Click

        frmFreischalten.ShowDialog(Me)

    End Sub

    ''' <summary>
    ''' Stores the keep-on-top choice and applies it to the main form at once. The two checks cover
    ''' both states, so the window follows the box in either direction.
    ''' </summary>
    Private Sub CheckBoxItem4_ValueChanged(sender As Object, e As EventArgs) Handles CheckBoxItem4.ValueChanged

        My.Settings.PrgVordergrund = CheckBoxItem4.Value
        My.Settings.Save()

        If CheckBoxItem4.Value = True Then
            Me.TopMost = True
        End If

        If CheckBoxItem4.Value = False Then

            Me.TopMost = False

        End If

    End Sub

    Private Sub CheckBoxItem3_Click(sender As Object, e As EventArgs) Handles CheckBoxItem3.Click

        ' Save writes the value to the user settings immediately rather than waiting for the
        ' program to end.
        My.Settings.Interner_Browser = CheckBoxItem3.Checked
        My.Settings.Save()

    End Sub

    Private Sub CheckBoxItem2_Click(sender As Object, e As EventArgs) Handles CheckBoxItem2.Click

        ' Same immediate-save pattern for the automatic update option.
        My.Settings.AutoUpdate = CheckBoxItem2.Checked
        My.Settings.Save()

    End Sub

    Private Sub ButtonItem31_Click(sender As Object, e As EventArgs) Handles ButtonItem31.Click

        ' The help window is opened modeless, so the main form stays usable while it is open.
        frmHilfe.Show()

    End Sub

    Private Sub ButtonItem32_Click(sender As Object, e As EventArgs) Handles ButtonItem32.Click

        ' Process.Start hands the forum address to the system's default handler, normally the web
        ' browser.
        Process.Start("https://www.softwareanbieter.example/supportforum/forum/lizenzomat/")

    End Sub

    Private Sub ButtonItem33_Click(sender As Object, e As EventArgs) Handles ButtonItem33.Click

        ' Opened modeless but owned by this form, so it stays in front of it without blocking it.
        frmPayPal.Show(Me)

    End Sub

    Private Sub ButtonItem35_Click(sender As Object, e As EventArgs) Handles ButtonItem35.Click

        Copyright.ShowDialog(Me)

    End Sub

    Private Sub WarningBox1_CloseClick(sender As Object, e As EventArgs) Handles WarningBox1.CloseClick

        ' Closing the warning bar only hides it; its options button starts the manual update check
        ' handled at the end of this file.
        WarningBox1.Hide()

    End Sub

    Private Sub btnDownload_Click(sender As Object, e As EventArgs) Handles btnDownload.Click

        Try

            ' The path is copied into the dialog before it is shown, so the dialog works on the
            ' value DownloadPfad holds at this moment.
            frmDownload.DownloadPfad = DownloadPfad
            frmDownload.ShowDialog(Me)

        Catch ex As System.Exception

            ' Unlike the export handlers, errors here use the plain MsgBox with a critical icon.
            MsgBox("Fehler-Nr.: " & vbCr & Err.Number & vbCr & vbCr & "Fehlerbeschreibung:" & vbCr & Err.Description, MsgBoxStyle.Critical, "Fehler")
            Exit Sub

        End Try

    End Sub

    Private Sub ButtonItem1_Click(sender As Object, e As EventArgs) Handles ButtonItem1.Click

        frmDatensicherung1.ShowDialog(Me)

    End Sub

    Private Sub WarningBox1_OptionsClick(sender As Object, e As EventArgs) Handles WarningBox1.OptionsClick

        ' Hands the warning bar's options button to Updatepruefung_manuell.
        Updatepruefung_manuell()

    End Sub

End Class
