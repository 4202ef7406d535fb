' Wires the main form's ribbon buttons, symbol boxes and menu items to their actions. The actions
' are copying a field to the clipboard with a toast, searching in the built-in or default browser,
' starting a path or URL through the shell, opening helper dialogs, and saving display choices.
' Many handlers only forward to another handler with Nothing for sender and e, so the target
' handlers must not read either argument. The accent colour is saved as an index from 0 to 5 in
' My.Settings.Akzentfarbe by the six colour buttons, and Akzent maps that index back to a colour
' table and a checked button. Each setting changed here is written with My.Settings.Save at once,
' so a crash later does not lose it.
Imports System.Xml.XPath
Imports System.Data.SqlClient
Imports System.Data.SqlServerCe
Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

#Region "Schaltflächen-Ereignisse"
    ''' <summary>
    ''' Searches Google for the current program name in the application's own browser window.
    ''' </summary>
    Private Sub SymbolBox1_Click(sender As Object, e As EventArgs) Handles SymbolBox1.Click
        ' The program name is appended as typed after "#q=", so it lands in the URL fragment of
        ' the search page.
        frmBrowser.WebBrowser1.Url = New Uri("https://www.google.de/#q=" & txtProgrammname.Text)
        ' Passing Me makes the browser window owned by this form, so it stays in front of it and
        ' closes with it.
        frmBrowser.Show(Me)
    End Sub

    ''' <summary>
    ''' Runs the same Google search as SymbolBox1, but in the system's default browser.
    ''' </summary>
    Private Sub ImStandardbrowserToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ImStandardbrowserToolStripMenuItem.Click
        Try
            ' Process.Start hands the URL to the shell, which opens it with the registered
            ' browser; any failure to launch ends in the catch below.
            System.Diagnostics.Process.Start("https://www.google.de/#q=" & txtProgrammname.Text)
        Catch Ex As Exception
            Me.Cursor = Cursors.Default
            MsgBox("Browser kann nicht gestartet werden.")
        End Try
    End Sub

    ''' <summary>
    ''' Copies the program name to the clipboard and confirms with a green toast, which names the
    ''' field using the label text in My.Settings.Bezeichner1. The other copy handlers in this
    ''' region follow the same steps for other fields.
    ''' </summary>
    Private Sub ButtonItem55_Click(sender As Object, e As EventArgs) Handles ButtonItem55.Click
        Try
            Clipboard.Clear()
            ' Clipboard.SetText throws when the text is empty or Nothing. An empty field therefore
            ' shows the red error toast with the exception message instead of the green one.
            Clipboard.SetText(txtProgrammname.Text)
            ' ToastBackColor is a shared setting, so it is set again right before each Show call.
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ' The toast is shown for 3000 milliseconds, that is 3 seconds, in the bottom-right
            ' corner of the form.
            ToastNotification.Show(Me, My.Settings.Bezeichner1 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ' Failures are shown as a red toast with the exception text; nothing is logged or
            ' rethrown.
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the user name field, labelled by My.Settings.Bezeichner2.
    ''' </summary>
    Private Sub ButtonItem56_Click(sender As Object, e As EventArgs) Handles ButtonItem56.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtBenutzername.Text)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner2 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the licence code field, labelled by My.Settings.Bezeichner3.
    ''' </summary>
    Private Sub ButtonItem57_Click(sender As Object, e As EventArgs) Handles ButtonItem57.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtLizenzcode.Text)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner3 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the free-text field txtSonstiges, labelled by My.Settings.Bezeichner4. The provider
    ''' buttons further down also start this same value.
    ''' </summary>
    Private Sub ButtonItem58_Click(sender As Object, e As EventArgs) Handles ButtonItem58.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtSonstiges.Text)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner4 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the remark field, labelled by My.Settings.Bezeichner5.
    ''' </summary>
    Private Sub ButtonItem59_Click(sender As Object, e As EventArgs) Handles ButtonItem59.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtBemerkung.Text)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner5 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the form-level value DownloadPfad rather than a text box. If DownloadPfad is Nothing
    ''' or empty, SetText throws and the red toast appears.
    ''' </summary>
    Private Sub ButtonItem60_Click(ByVal sender As Object, ByVal e As EventArgs) Handles ButtonItem60.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(DownloadPfad)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner6 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies PfadInstall, the same value that btnInstall starts, labelled by
    ''' My.Settings.Bezeichner7.
    ''' </summary>
    Private Sub ButtonItem20_Click(sender As Object, e As EventArgs) Handles ButtonItem20.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(PfadInstall)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner7 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the purchase date text exactly as shown in the field, labelled by
    ''' My.Settings.Bezeichner8.
    ''' </summary>
    Private Sub ButtonItem63_Click(sender As Object, e As EventArgs) Handles ButtonItem63.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtKaufdatum.Text)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner8 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the renewal date text, labelled by My.Settings.Bezeichner9.
    ''' </summary>
    Private Sub ButtonItem64_Click(sender As Object, e As EventArgs) Handles ButtonItem64.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtErneuerungsdatum.Text)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner9 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Copies the licence type field. Its toast uses My.Settings.Bezeichner12, not the next number
    ''' in sequence, so a label change must touch that setting.
    ''' </summary>
    Private Sub ButtonItem65_Click(sender As Object, e As EventArgs) Handles ButtonItem65.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(txtLizenzart.Text)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner12 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Opens the label editor from the ribbon bar's dialog launcher. ShowDialog blocks this form
    ''' until the dialog closes.
    ''' </summary>
    Private Sub RibbonBar3_DialogLauncherMouseDown(sender As Object, e As MouseEventArgs) Handles RibbonBar3.DialogLauncherMouseDown
        frmBezeichner.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Opens the licence editor as a modal dialog owned by this form.
    ''' </summary>
    Private Sub ButtonItem21_Click(sender As Object, e As EventArgs) Handles ButtonItem21.Click
        frmLizenzeditor.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Opens the database tools as a modal dialog owned by this form.
    ''' </summary>
    Private Sub ButtonItem22_Click(sender As Object, e As EventArgs) Handles ButtonItem22.Click
        frmDatenbanktools.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Runs the update check on demand; all of the checking is done inside Updatepruefung_manuell.
    ''' </summary>
    Private Sub ButtonItem24_Click(sender As Object, e As EventArgs) Handles ButtonItem24.Click
        Updatepruefung_manuell()
    End Sub

    ''' <summary>
    ''' Navigates the built-in browser to DuckDuckGo. Unlike SymbolBox1, Show is called without an
    ''' owner here.
    ''' </summary>
    Private Sub ButtonItem25_Click(sender As Object, e As EventArgs) Handles ButtonItem25.Click
        frmBrowser.WebBrowser1.Navigate("https://www.duckduckgo.com")
        frmBrowser.Show()
    End Sub

    Private Sub ButtonItem61_Click(sender As Object, e As EventArgs) Handles ButtonItem61.Click
        ' Glass is turned off for MessageBoxEx before the question is shown, so this box is drawn
        ' without the glass effect.
        MessageBoxEx.EnableGlass = False
        Dim result As DialogResult
        result = MessageBoxEx.Show("Wollen Sie das Programm wirklich beenden?", "Programm beenden", MessageBoxButtons.YesNo, MessageBoxIcon.Question)
        ' Only Yes ends the application; No simply returns and the form stays open.
        If result = Windows.Forms.DialogResult.Yes Then
            Application.Exit()
        End If
    End Sub

    ''' <summary>
    ''' Forwards to the ButtonItem16 handler with Nothing for both arguments.
    ''' </summary>
    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ButtonItem16_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Forwards to the ButtonItem53 handler with Nothing for both arguments.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ButtonItem53_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Opens the local backup dialog modally.
    ''' </summary>
    Private Sub ButtonX6_Click(sender As Object, e As EventArgs) Handles ButtonX6.Click
        frmDatensicherung1.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Opens the FTP backup dialog. ButtonItem23 opens the same dialog, so both entry points behave
    ''' the same.
    ''' </summary>
    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        frmDatensicherungFTP.ShowDialog(Me)
    End Sub

    Private Sub ButtonItem23_Click(sender As Object, e As EventArgs) Handles ButtonItem23.Click
        frmDatensicherungFTP.ShowDialog(Me)
    End Sub

    ''' <summary>
    ''' Starts PfadInstall through the shell: a program is run, and any other file opens in its
    ''' associated application.
    ''' </summary>
    Private Sub btnInstall_Click(sender As Object, e As EventArgs) Handles btnInstall.Click
        Try
            ' The wait cursor covers only the launch. Process.Start returns once the process has
            ' been started, not when it finishes.
            Me.Cursor = Cursors.WaitCursor
            System.Diagnostics.Process.Start(PfadInstall)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            ' The cursor is reset here as well, so a failed start does not leave the wait cursor
            ' showing.
            Me.Cursor = Cursors.Default
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' SymbolBox2 to SymbolBox6 are click shortcuts for the copy handlers of program name, user
    ''' name, licence code, free text and remark.
    ''' </summary>
    Private Sub SymbolBox2_Click(sender As Object, e As EventArgs) Handles SymbolBox2.Click
        ButtonItem55_Click(Nothing, Nothing)
    End Sub

    Private Sub SymbolBox3_Click(sender As Object, e As EventArgs) Handles SymbolBox3.Click
        ButtonItem56_Click(Nothing, Nothing)
    End Sub

    Private Sub SymbolBox4_Click(sender As Object, e As EventArgs) Handles SymbolBox4.Click
        ButtonItem57_Click(Nothing, Nothing)
    End Sub

    Private Sub SymbolBox5_Click(sender As Object, e As EventArgs) Handles SymbolBox5.Click
        ButtonItem58_Click(Nothing, Nothing)
    End Sub

    Private Sub SymbolBox6_Click(sender As Object, e As EventArgs) Handles SymbolBox6.Click
        ButtonItem59_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Starts whatever txtSonstiges holds; for a web address, the shell opens it in the default
    ''' browser. An empty field makes Process.Start throw, and the error toast shows.
    ''' </summary>
    Private Sub btnPrivatanbieter_Click(sender As Object, e As EventArgs) Handles btnPrivatanbieter.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            System.Diagnostics.Process.Start(txtSonstiges.Text)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    Private Sub ButtonItem62_Click(sender As Object, e As EventArgs) Handles ButtonItem62.Click
        frmKalender.Show()
    End Sub

    Private Sub txtPrivat_Click(sender As Object, e As EventArgs) Handles txtPrivat.Click
        ' For a String, > "" holds for any non-empty text, and VB treats Nothing as "". So the
        ' button is enabled exactly when txtSonstiges has content, checked at the moment txtPrivat
        ' is clicked.
        If txtSonstiges.Text > "" Then
            btnPrivatanbieter.Enabled = True
        Else
            btnPrivatanbieter.Enabled = False
        End If
    End Sub

    Private Sub txtGeschaeftlich_Click(sender As Object, e As EventArgs) Handles txtGeschaeftlich.Click
        ' Same check as for txtPrivat, but it enables btnKommerziell. Both buttons start the same
        ' txtSonstiges value.
        If txtSonstiges.Text > "" Then
            btnKommerziell.Enabled = True
        Else
            btnKommerziell.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Same behaviour as btnPrivatanbieter: the content of txtSonstiges is started through the
    ''' shell, with the error toast on failure.
    ''' </summary>
    Private Sub btnKommerziell_Click(sender As Object, e As EventArgs) Handles btnKommerziell.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            System.Diagnostics.Process.Start(txtSonstiges.Text)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Clicking either date field opens the same modeless calendar window as ButtonItem62.
    ''' </summary>
    Private Sub txtKaufdatum_Click(sender As Object, e As EventArgs) Handles txtKaufdatum.Click
        frmKalender.Show()
    End Sub

    Private Sub txtErneuerungsdatum_Click(sender As Object, e As EventArgs) Handles txtErneuerungsdatum.Click
        frmKalender.Show()
    End Sub

    Private Sub PictureBox4_Click(sender As Object, e As EventArgs) Handles PictureBox4.Click
        ' The window title is built from the program name, for example "Editor" gives "Editor -
        ' Bild".
        frmBildGross.Text = txtProgrammname.Text & " - Bild"
        ' The same Image object is assigned, not a copy, so both picture boxes show one bitmap.
        frmBildGross.PictureBox1.Image = PictureBox4.Image
        frmBildGross.Show(Me)
    End Sub

    Private Sub chkKeinBild_Click(sender As Object, e As EventArgs) Handles chkKeinBild.Click
        ' The checkbox state is saved immediately on each click, without waiting for the form to
        ' close.
        My.Settings.KeinBild = chkKeinBild.Checked
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Text export from the menu runs the ButtonX1 handler.
    ''' </summary>
    Private Sub AlsTXTToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlsTXTToolStripMenuItem.Click
        ButtonX1_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' HTML export from the menu runs the ButtonX2 handler.
    ''' </summary>
    Private Sub AlsHTMLToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles AlsHTMLToolStripMenuItem.Click
        ButtonX2_Click(Nothing, Nothing)
    End Sub

    ''' <summary>
    ''' Each colour button sets the Metro colour table and stores its index. The indexes are 0 Blue,
    ''' 1 DarkBlue, 2 Green, 3 Orange, 4 Red and 5 Purple, and Akzent must use the same mapping.
    ''' </summary>
    Private Sub ButtonItem67_Click(sender As Object, e As EventArgs) Handles ButtonItem67.Click
        StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Blue
        My.Settings.Akzentfarbe = 0
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem68_Click(sender As Object, e As EventArgs) Handles ButtonItem68.Click
        StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016DarkBlue
        My.Settings.Akzentfarbe = 1
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem69_Click(sender As Object, e As EventArgs) Handles ButtonItem69.Click
        StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Green
        My.Settings.Akzentfarbe = 2
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem70_Click(sender As Object, e As EventArgs) Handles ButtonItem70.Click
        StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Orange
        My.Settings.Akzentfarbe = 3
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem71_Click(sender As Object, e As EventArgs) Handles ButtonItem71.Click
        StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Red
        My.Settings.Akzentfarbe = 4
        My.Settings.Save()
    End Sub

    Private Sub ButtonItem72_Click(sender As Object, e As EventArgs) Handles ButtonItem72.Click
        StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Purple
        My.Settings.Akzentfarbe = 5
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Applies a stored accent index. For example, Farbe = 3 sets Orange and checks ButtonItem70. A
    ''' value outside 0 to 5 changes nothing, and no other button is ever unchecked here.
    ''' </summary>
    Sub Akzent(Farbe As Integer)
        If Farbe = 0 Then
            StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Blue
            ButtonItem67.Checked = True
        End If
        If Farbe = 1 Then
            StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016DarkBlue
            ButtonItem68.Checked = True
        End If
        If Farbe = 2 Then
            StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Green
            ButtonItem69.Checked = True
        End If
        If Farbe = 3 Then
            StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Orange
            ButtonItem70.Checked = True
        End If
        If Farbe = 4 Then
            StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Red
            ButtonItem71.Checked = True
        End If
        If Farbe = 5 Then
            StyleManager1.MetroColorParameters = DevComponents.DotNetBar.Metro.ColorTables.MetroColorGeneratorParameters.Office2016Purple
            ButtonItem72.Checked = True
        End If
    End Sub

    Private Sub ScreenshotSpeichernUnterToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles ScreenshotSpeichernUnterToolStripMenuItem.Click
        ' Saves the current picture in the format chosen in the dialog.
        SaveFileDialog1.Title = "Screenshot speichern unter..."
        SaveFileDialog1.Filter = "JPEG (*.jpg)|*.jpg|PNG (*.png)|*.png|BMP (*.bmp)|*.bmp|GIF (*.gif)|*.gif"
        ' Without a picture there is nothing to save, so no dialog opens.
        If PictureBox4.Image IsNot Nothing AndAlso SaveFileDialog1.ShowDialog = System.Windows.Forms.DialogResult.OK Then
            ' FilterIndex counts from 1 in the order of the filter string: 1 JPEG, 2 PNG, 3 BMP, 4
            ' GIF. The format follows the chosen filter, not the typed extension, so "x.png" saved
            ' under the JPEG filter is written as JPEG.
            Select Case SaveFileDialog1.FilterIndex
                Case 1
                    PictureBox4.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                Case 2
                    PictureBox4.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png)
                Case 3
                    PictureBox4.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                Case 4
                    PictureBox4.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Gif)
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Applies the chosen background colour to the form and saves it as the decimal text of its
    ''' ARGB integer. For example, opaque white is stored as "-1". To restore it, the text must be
    ''' parsed back to an Integer and passed to Color.FromArgb.
    ''' </summary>
    Private Sub ColorPickerDropDown1_SelectedColorChanged(sender As Object, e As EventArgs) Handles ColorPickerDropDown1.SelectedColorChanged
        Me.BackColor = ColorPickerDropDown1.SelectedColor
        My.Settings.ARGB_Hintergrund = ColorPickerDropDown1.SelectedColor.ToArgb.ToString
        My.Settings.Save()
    End Sub

    ''' <summary>
    ''' Copies the licence count field, labelled by My.Settings.Bezeichner13, with the same success
    ''' and error toasts as the other copy handlers.
    ''' </summary>
    Private Sub ButtonItem73_Click(sender As Object, e As EventArgs) Handles ButtonItem73.Click
        Try
            Clipboard.Clear()
            Clipboard.SetText(Me.txtLizenzanzahl.Text)
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner13 & " kopiert", My.Resources.kopieren48a, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, DevComponents.DotNetBar.eToastPosition.BottomRight)
        Catch ex As Exception
            ToastNotification.ToastBackColor = System.Drawing.Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Red, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub
#End Region

End Class
