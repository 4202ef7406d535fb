' Main form logic for startup and for the list of license entries. Form1_Load applies the saved
' look, runs the license, database and password steps, fills ListBox1 through ReadData and selects
' the first entry. Selecting an entry raises ListBox1_SelectedIndexChanged, which queries the
' Lizenzen table by program name and fills the detail fields. It also fills the form-level values
' DownloadPfad, PfadInstall, Privat, Geschaeftlich and Bild64, which are not all shown on screen.
' The edit handlers copy the details and those values into frmNeu, and deleting an entry rebuilds
' the list from the database.
Imports System.IO.Path
Imports System.Data
Imports System.Data.SqlServerCe
Imports System.Text.Encoding
Imports System.Drawing.Drawing2D
Imports WebCam_Capture
Imports System.ComponentModel
Imports DevComponents.Schedule.Model
Imports DevComponents.DotNetBar

Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    ''' <summary>
    ''' The order of steps matters here. Appearance and license checks come first, then the database
    ''' upgrade and the password dialogs. PrgExit is read only after those dialogs, so a value set
    ''' while they are open ends the process before any data is loaded.
    ''' </summary>
    Private Sub Form1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load

        Try
            Me.Cursor = Cursors.WaitCursor

            DevComponents.DotNetBar.MessageBoxEx.EnableGlass = False

            StyleManager1.ManagerStyle = My.Settings.Aussehen
            ' Aussehen is kept as a string. Any value other than "9" to "13" is still given to
            ' StyleManager1, but it checks none of the appearance buttons.
            If My.Settings.Aussehen = "13" Then
                ButtonItem54.Checked = True
            ElseIf My.Settings.Aussehen = "9" Then
                ButtonItem2.Checked = True
            ElseIf My.Settings.Aussehen = "10" Then
                ButtonItem9.Checked = True
            ElseIf My.Settings.Aussehen = "11" Then
                ButtonItem10.Checked = True
            ElseIf My.Settings.Aussehen = "12" Then
                ButtonItem26.Checked = True
            End If

            StyleLaden()

            Akzent(My.Settings.Akzentfarbe)

            Me.BackColor = Color.FromArgb(My.Settings.ARGB_Hintergrund)
            ColorPickerDropDown1.SelectedColor = Color.FromArgb(My.Settings.ARGB_Hintergrund)

            Label7.Text = My.Settings.Titel_Label_Text

            ' Upgrade runs only while Upgraded is False. Setting the flag keeps later starts from
            ' running it again.
            If Not My.Settings.Upgraded Then
                My.Settings.Upgrade()
                ' Eigenschaft auf Anwendung einstellen
                My.Settings.Upgraded = True
            End If

            ' When the stored license code equals this literal, frmUpgrade opens modally before
            ' the other checks run.
            If My.Settings.LizLizenzcode = "LI016-IUG7A-985UT-SW5RT-BAL16" Then
                Dim oForm As frmUpgrade
                oForm = New frmUpgrade
                oForm.ShowDialog()
            End If

            ' Show, not ShowDialog, so the shareware notice stays open while the start goes on.
            If My.Settings.LizLizenzcode <> LizCode Then frmShareware.Show(Me)

            Lizenzpruefung()

            Upgrade_der_Datenbank()

            'Abfrage ob ein Prg-Passwort gesetzt wurde
            If My.Settings.PrgPasswort > "" Then frm256Bit.ShowDialog(Me)
            'Abfrage ob eine 256Bit TAN gesetzt wurde
            If My.Settings.PrgPasswort256 > "" Then frmPasswortabfrage.ShowDialog(Me)

            If My.Settings.PrgExit = True Then Environment.Exit(0)

            ' The same font is rebuilt after the font-size dialog closes in
            ' SchriftgrößeDerListeÄndernToolStripMenuItem_Click.
            ListBox1.Font = New Font("Microsoft Sans Serif", My.Settings.Tab_Fontsize, FontStyle.Bold)

            ReadData()

            ' An empty list gets the empty-database message here, and the start goes on.
            If ListBox1.Items.Count > 0 Then ListBox1.SelectedIndex = 0 Else MessageBoxEx.Show("Vermutlich ist Ihre Datenbank leer. " & vbNewLine & "Erstellen Sie einen ersten Eintrag, um den " & vbNewLine & "Fehler nicht erneut angezeigt zu bekommen.", "Datenbank leer", MessageBoxButtons.OK, MessageBoxIcon.Error)
            GroupBox1.Text = ListBox1.Items.Count & " Einträge"

            Feldbezeichnungen()

            CheckBoxItem2.Checked = My.Settings.AutoUpdate

            ' The update check runs only when the saved AutoUpdate flag is set.
            If CheckBoxItem2.Checked = True Then Updatepruefung()

            chkKeinBild.Checked = My.Settings.KeinBild
            CheckBoxItem3.Checked = My.Settings.Interner_Browser
            CheckBoxItem4.Value = My.Settings.PrgVordergrund
            ' TopMost is only ever switched on here, never off.
            If CheckBoxItem4.Value = True Then Me.TopMost = True

            CheckBoxItem1.Checked = My.Settings.RibbonHG
            ' StyleHintergrund runs, and ButtonItem36 is enabled, only when the RibbonHG setting
            ' is on.
            If CheckBoxItem1.Checked = True Then
                StyleHintergrund()
                ButtonItem36.Enabled = True
            End If

            RatingItem1.RatingValue = My.Settings.Sterne

            RibbonTabItem1.Select()
            Me.RibbonTabItem1.Refresh()

            Me.Cursor = Cursors.Default

        Catch ex As Exception
            ' Error 5 is an argument error, as on an empty list. Every other error shows its
            ' number and text.
            If Err.Number = 5 Then
                MessageBoxEx.Show("Vermutlich ist Ihre Datenbank leer. " & vbNewLine & "Erstellen Sie einen ersten Eintrag, um den " & vbNewLine & "Fehler nicht erneut angezeigt zu bekommen.", "Datenbank leer", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            ' The cursor is reset before the message box, so the box does not show a wait cursor.
            Me.Cursor = Cursors.Default
            MsgBox(Err.Number & " " & Err.Description)
        End Try

    End Sub

    ''' <summary>
    ''' A double-click opens the full edit dialog, the same as ButtonItem15.
    ''' </summary>
    Private Sub ListBox1_DoubleClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.DoubleClick
        ButtonItem15_Click(Nothing, Nothing)
    End Sub

    'Anzeigen der Daten im TextBox
    Private Sub ListBox1_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.SelectedIndexChanged

        ' Both buttons start disabled, so they stay off unless the loaded row has a non-empty
        ' path.
        btnDownload.Enabled = False
        btnInstall.Enabled = False

        Try
            Me.Cursor = Cursors.WaitCursor

            ' Apostrophes in the name are doubled to keep it one SQL literal. For example, O'Neil
            ' becomes 'O''Neil'.
            getSQL("SELECT * FROM   Lizenzen where (Programmname = '" & ListBox1.Text.Replace("'", "''") & "')")

            Dim ds As DataSet = New DataSet
            da.Fill(ds, "Lizenzen")

            ' Each matching row overwrites the fields, so with duplicate names the last row wins.
            ' With no match, the fields keep the previous entry's values.
            For Each table As DataTable In ds.Tables
                For Each row As DataRow In table.Rows

                    txtProgrammname.Text = row.Item("Programmname")
                    txtBenutzername.Text = row.Item("Benutzername")
                    txtLizenzcode.Text = row.Item("Lizenzcode")
                    txtSonstiges.Text = row.Item("Sonstiges")
                    ' Unlike the four lines above, ToString turns a DBNull Bemerkung into empty
                    ' text.
                    txtBemerkung.Text = row.Item("Bemerkung").ToString

                    If Not System.DBNull.Value.Equals(row.Item("Download")) Then
                        ' The download path is kept in a field, not shown in a text box.
                        ' FELD6ToolStripMenuItem, Button3 and ButtonItem15 read it from there.
                        DownloadPfad = row.Item("Download").ToString
                        If DownloadPfad > "" Then btnDownload.Enabled = True
                    Else
                        DownloadPfad = String.Empty
                        btnDownload.Enabled = False
                    End If

                    If Not System.DBNull.Value.Equals(row.Item("Kaufdatum")) Then
                        txtKaufdatum.Text = row.Item("Kaufdatum").ToString
                    Else
                        txtKaufdatum.Text = String.Empty
                    End If

                    If Not System.DBNull.Value.Equals(row.Item("Erneuerungsdatum")) Then
                        txtErneuerungsdatum.Text = row.Item("Erneuerungsdatum").ToString
                    Else
                        txtErneuerungsdatum.Text = String.Empty
                    End If

                    If Not System.DBNull.Value.Equals(row.Item("PfadInstall")) Then
                        ' Like DownloadPfad, PfadInstall is kept for ButtonItem15, which passes it
                        ' to frmNeu.
                        PfadInstall = row.Item("PfadInstall").ToString
                        If PfadInstall > "" Then btnInstall.Enabled = True
                    Else
                        PfadInstall = String.Empty
                        btnInstall.Enabled = False
                    End If

                    If Not System.DBNull.Value.Equals(row.Item("Privat")) Then
                        Privat = row.Item("Privat").ToString
                        ' Only the text "1" marks the flag green. "0", any other value or NULL
                        ' gives WhiteSmoke. ButtonItem15 reads the stored string later.
                        If Privat = "1" Then
                            txtPrivat.BackColor = Color.Lime
                        Else
                            txtPrivat.BackColor = Color.WhiteSmoke
                        End If
                    Else
                        Privat = String.Empty
                        txtPrivat.BackColor = Color.WhiteSmoke
                    End If

                    If Not System.DBNull.Value.Equals(row.Item("Geschaeftlich")) Then
                        Geschaeftlich = row.Item("Geschaeftlich").ToString
                        If Geschaeftlich = "1" Then
                            txtGeschaeftlich.BackColor = Color.Lime
                        Else
                            txtGeschaeftlich.BackColor = Color.WhiteSmoke
                        End If
                    Else
                        Geschaeftlich = String.Empty
                        txtGeschaeftlich.BackColor = Color.WhiteSmoke
                    End If

                    If Not System.DBNull.Value.Equals(row.Item("Lizenzart")) Then
                        txtLizenzart.Text = row.Item("Lizenzart").ToString
                    Else
                        txtLizenzart.Text = String.Empty
                    End If

                    If Not System.DBNull.Value.Equals(row.Item("Bild")) Then
                        ' The picture is stored as Base64 text and decoded by Base64ToImage.
                        ' Bild64 keeps the raw text.
                        Bild64 = row.Item("Bild").ToString
                        PictureBox4.Image = Base64ToImage(Bild64)

                    Else
                        Bild64 = String.Empty
                        ' Without a stored picture, the KeinBild setting picks one of two
                        ' placeholder images. Because the setting is Boolean, exactly one of the
                        ' two Ifs applies.
                        If My.Settings.KeinBild = False Then
                            PictureBox4.Image = My.Resources.Resources.KeinBild
                        End If

                        If My.Settings.KeinBild = True Then
                            PictureBox4.Image = My.Resources.Resources.KeinBild2
                        End If
                    End If


                    If Not System.DBNull.Value.Equals(row.Item("Lizenzanzahl")) Then
                        txtLizenzanzahl.Text = row.Item("Lizenzanzahl").ToString
                    Else
                        txtLizenzanzahl.Text = String.Empty
                    End If

                    If Not System.DBNull.Value.Equals(row.Item("Lizenzkosten")) Then
                        txtLizenzkosten.Text = row.Item("Lizenzkosten").ToString
                    Else
                        txtLizenzkosten.Text = String.Empty
                    End If


                Next
            Next

            ' Both the normal path and the Catch reset the cursor.
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox(Err.Number & " " & Err.Description)
        End Try

    End Sub

    Private Sub CopyrightToolStripMenuItem_Click_1(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Copyright.ShowDialog(Me)

    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' Shareware limit: with 5 or more entries and a license code other than LizCode, only the
        ' notice opens. With 4 entries, a new one is still allowed. And evaluates both sides.
        If ListBox1.Items.Count >= 5 And My.Settings.LizLizenzcode <> LizCode Then
            frmShareware.ShowDialog(Me)
            Exit Sub
        Else


            ' The fields are cleared because frmNeu is a default form instance and would otherwise
            ' keep the last entry's text.
            frmNeu.txtProgrammname.Text = ""
            frmNeu.txtBenutzername.Text = ""
            frmNeu.txtLizenzcode.Text = ""
            frmNeu.txtSonstiges.Text = ""
            frmNeu.txtDownload.Text = ""
            frmNeu.txtBemerkung.Text = ""

            ' Button1 visible and Button2 hidden puts frmNeu in new-entry mode. The edit handlers
            ' swap the two.
            frmNeu.Button1.Visible = True
            frmNeu.Button2.Visible = False

            frmNeu.Text = "Neues Programm"
            frmNeu.ShowDialog(Me)
        End If
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        ' This carries fewer fields than ButtonItem15: no dates, license type, paths, flags,
        ' counts, costs or image.
        frmNeu.txtProgrammname.Text = txtProgrammname.Text
        frmNeu.txtBenutzername.Text = txtBenutzername.Text
        frmNeu.txtLizenzcode.Text = txtLizenzcode.Text
        frmNeu.txtSonstiges.Text = txtSonstiges.Text
        frmNeu.txtDownload.Text = DownloadPfad
        frmNeu.txtBemerkung.Text = txtBemerkung.Text


        frmNeu.Button1.Visible = False
        frmNeu.Button2.Visible = True
        frmNeu.Text = "Bearbeiten von: " & "<" & txtProgrammname.Text & ">"
        frmNeu.ShowDialog(Me)

    End Sub

    Private Sub PrintText(ByVal sender As Object, ByVal ev As System.Drawing.Printing.PrintPageEventArgs)
        ' Draws DruckText once at 120,120 in Arial 11. With HasMorePages False, text that runs
        ' past the page is not continued on another page.
        ev.Graphics.DrawString(DruckText, New Font("Arial", 11, FontStyle.Regular), Brushes.Black, 120, 120)
        ev.HasMorePages = False
    End Sub

    Private Sub ToolStripMenuItem4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ToolStripMenuItem4.Click

        Try
            ' The text is given to the shell as it stands, with no scheme added, unlike the
            ' internal-browser handlers.
            Process.Start(txtSonstiges.Text)
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Browser kann nicht gestartet werden.")
        End Try

    End Sub

    Private Sub FELD6ToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs)

        Clipboard.Clear()
        ' DownloadPfad is copied, not a text box. The toast stays up for 3000 ms.
        Clipboard.SetText(DownloadPfad)
        DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.SteelBlue
        DevComponents.DotNetBar.ToastNotification.Show(Me, My.Settings.Bezeichner6 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.TopCenter)

    End Sub

    'Anzeigen des Text im Tooltip
    Dim oToolTip As New ToolTip

    ''' <summary>
    ''' A tip appears only while no mouse button is held and the item's text is wider than the list.
    ''' For example, an item measured at 250 px in a 200 px list gets its full text as the tip.
    ''' </summary>
    Private Sub ListBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles ListBox1.MouseMove

        Dim sNewTip As String = ""
        If e.Button = Windows.Forms.MouseButtons.None Then
            With ListBox1
                Dim pnt As System.Drawing.Point = .PointToClient(System.Windows.Forms.Cursor.Position)
                Dim nIndex As Integer = .IndexFromPoint(pnt)
                If nIndex >= 0 Then
                    Dim sItem As String = .Items(nIndex).ToString
                    Using g = .CreateGraphics()
                        ' MeasureString returns a Single, which is rounded to Integer here.
                        Dim nWidth As Integer = g.MeasureString(sItem, .Font, 0, StringFormat.GenericTypographic).Width
                        If nWidth > .ClientRectangle.Width Then
                            sNewTip = sItem
                        End If
                    End Using
                End If
            End With
        End If
        ' The tip is set only when the text changes, so it is not reset on every mouse move.
        If oToolTip.GetToolTip(ListBox1) <> sNewTip Then
            oToolTip.SetToolTip(ListBox1, sNewTip)
        End If

    End Sub

    Private Sub ListBox1_MouseLeave(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ListBox1.MouseLeave

        ' Clearing the tip on leave stops a stale item text from showing when the pointer returns.
        oToolTip.SetToolTip(ListBox1, "")

    End Sub

    Private Sub txtSonstiges_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSonstiges.Click

        Try
            If CheckBoxItem3.Checked = True AndAlso txtSonstiges.Text > "" Then
                If txtSonstiges.Text.StartsWith("http://") OrElse txtSonstiges.Text.StartsWith("https://") Then
                    frmBrowser.WebBrowser1.Url = New System.Uri(txtSonstiges.Text)
                    frmBrowser.Show(Me)
                Else
                    txtSonstiges.Text = "http://" & txtSonstiges.Text
                    frmBrowser.WebBrowser1.Url = New System.Uri(txtSonstiges.Text)
                    frmBrowser.Show(Me)
                End If
            End If

            ' The two Ifs exclude each other through CheckBoxItem3. Empty text does nothing in
            ' either case.
            If CheckBoxItem3.Checked = False AndAlso txtSonstiges.Text > "" Then
                Process.Start(txtSonstiges.Text)
            End If
        Catch ex As Exception
            MsgBox("Browser kann nicht gestartet werden.")
        End Try

    End Sub

    Private Sub InternToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles InternToolStripMenuItem.Click

        Try
            ' Unlike txtSonstiges_Click, this handler ignores the browser setting and does not
            ' skip empty text.
            If txtSonstiges.Text.StartsWith("http://") OrElse txtSonstiges.Text.StartsWith("https://") Then
                frmBrowser.WebBrowser1.Url = New System.Uri(txtSonstiges.Text)
                frmBrowser.Show(Me)
            Else
                txtSonstiges.Text = "http://" & txtSonstiges.Text
                frmBrowser.WebBrowser1.Url = New System.Uri(txtSonstiges.Text)
                frmBrowser.Show(Me)
            End If
        Catch
        End Try

    End Sub

    Private Sub txtSuche_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtSuche.TextChanged

        ' FindString returns the first item that starts with the search text, ignoring case, or
        ' -1. A hit reloads the details through SelectedIndexChanged, and -1 clears the selection.
        ListBox1.SelectedIndex = ListBox1.FindString(txtSuche.Text)

    End Sub


    Private Sub SchriftgrößeDerListeÄndernToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles SchriftgrößeDerListeÄndernToolStripMenuItem.Click

        frmSchriftTab.ShowDialog(Me)
        ' The dialog is modal, so the font is rebuilt only after the new size has been saved.
        ListBox1.Font = New Font("Microsoft Sans Serif", My.Settings.Tab_Fontsize, FontStyle.Bold)

    End Sub

    Private Sub Label7_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label7.Click

        ' Show, not ShowDialog, so the title dialog stays open beside the main form.
        frmTitelText.Show(Me)

    End Sub

    Private Sub EintraglöschenToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles EintraglöschenToolStripMenuItem.Click

        ButtonItem52_Click(Nothing, Nothing)

    End Sub

    Private Sub ButtonItem52_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem52.Click

        Try
            ' MessageBoxEx renders the br and b tags, so the entry name shows in bold on its own
            ' line.
            Select Case MessageBoxEx.Show("Wollen Sie den Eintrag:<br/><br/><b>" & ListBox1.Text & "</b><br/><br/>wirklich löschen?", "Eintrag löschen", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
                Case DialogResult.Yes
                    ' The entry is matched by program name, so every row with that name is
                    ' deleted.
                    SetSQL("DELETE FROM Lizenzen WHERE  (Programmname = '" & ListBox1.Text.Replace("'", "''") & "')")
                    ListBox1.Items.Clear()
                    ReadData()
                    GroupBox1.Text = ListBox1.Items.Count & " Einträge"
                    ' After the last entry is deleted, index 0 is out of range. That lands in the
                    ' Catch as error 5 and shows the empty-database message.
                    ListBox1.SelectedIndex = 0
                Case DialogResult.No
            End Select
        Catch ex As Exception
            If Err.Number = 5 Then
                MessageBoxEx.Show("Vermutlich ist Ihre Datenbank leer. " & vbNewLine & "Erstellen Sie einen ersten Eintrag, um den " & vbNewLine & "Fehler nicht erneut angezeigt zu bekommen.", "Datenbank leer", MessageBoxButtons.OK, MessageBoxIcon.Error)
                Me.Cursor = Cursors.Default
                Exit Sub
            End If
            ' Other errors show only their number.
            MsgBox(Err.Number)
        End Try

    End Sub

    Private Sub ButtonItem15_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem15.Click

        frmNeu.txtProgrammname.Text = txtProgrammname.Text
        frmNeu.txtBenutzername.Text = txtBenutzername.Text
        frmNeu.txtLizenzcode.Text = txtLizenzcode.Text
        frmNeu.txtSonstiges.Text = txtSonstiges.Text
        frmNeu.txtDownload.Text = DownloadPfad
        frmNeu.txtBemerkung.Text = txtBemerkung.Text
        frmNeu.comLizenzart.Text = txtLizenzart.Text

        ' Comparing a String with Nothing in VB is also true for "", so an empty date passes "".
        If txtKaufdatum.Text = Nothing Then
            frmNeu.txtKaufdatum.Text = ""
        Else
            frmNeu.txtKaufdatum.Text = txtKaufdatum.Text
        End If

        If txtErneuerungsdatum.Text = Nothing Then
            frmNeu.txtErneuerungsdatum.Text = ""
        Else
            frmNeu.txtErneuerungsdatum.Text = txtErneuerungsdatum.Text
        End If

        frmNeu.txtPfadInstall.Text = PfadInstall

        ' Only "1" and "0" change the option buttons. A NULL flag, stored as empty text, leaves
        ' whatever frmNeu showed last.
        If Privat = "1" Then frmNeu.optPrivat.Checked = True
        If Privat = "0" Then frmNeu.optPrivat.Checked = False

        If Geschaeftlich = "1" Then frmNeu.optGeschaeftlich.Checked = True
        If Geschaeftlich = "0" Then frmNeu.optGeschaeftlich.Checked = False

        frmNeu.comLizenzanzahl.Text = txtLizenzanzahl.Text
        frmNeu.txtLizenzkosten.Text = txtLizenzkosten.Text
        ' The same Image object is handed to frmNeu, not a copy.
        frmNeu.PictureBox1.Image = PictureBox4.Image

        frmNeu.Button1.Visible = False
        frmNeu.Button2.Visible = True
        frmNeu.Text = "Bearbeiten von: " & "<" & txtProgrammname.Text & ">"
        frmNeu.ShowDialog(Me)

    End Sub

End Class
