' Backs up and restores a database file by copying it whole, either to and from a file the user
' picks in a dialog or, when the folder option is checked, to and from a fixed file name in a
' saved folder. The two button handlers hand off to AutoSave and AutoLoad in folder mode and
' otherwise do the dialog copy themselves. Settings carry the last-backup text, the folder, the
' folder option and the close-after flag between sessions. The load handler reads them in, the
' close-after flag is written on each change, and the folder settings are written only by the
' save-and-close button. After a restore, the main form's list is cleared, refilled by ReadData
' and its count caption updated.
Imports System.IO
Imports DevComponents.DotNetBar

Public Class frmDatensicherung1

    ''' <summary>
    ''' Save direction copies the database file to a backup. In folder mode it delegates to AutoSave
    ''' and returns, so no dialog is shown.
    ''' </summary>
    Private Sub ButtonX1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX1.Click
        Try
            If chkPfad.Checked = True Then
                AutoSave(txtPfad.Text)
                Exit Sub
            End If

            ' The source name has no folder, so it resolves against the process's current
            ' directory. Overwrite True on the copy below replaces an existing backup after the
            ' dialog has already asked.
            Dim localFile As String = "Lizenzomat.sdf" : Dim NewLocalFile As String = ""
            SaveFileDialog1.Filter = "Datensicherung (*.dsi)|*.dsi"
            SaveFileDialog1.OverwritePrompt = True
            If SaveFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor : NewLocalFile = SaveFileDialog1.FileName

                ' If the database file is missing, nothing is copied, an error shows and the date
                ' stays unchanged.
                If File.Exists(localFile) Then
                    File.Copy(localFile, NewLocalFile, True)
                    ' The caption text itself is stored, so the load handler restores it verbatim:
                    ' "Zuletzt am: " followed by the current date and time in the local format.
                    PanelEx1.Text = "Zuletzt am: " & Now
                    My.Settings.DaSi_Datum = PanelEx1.Text : My.Settings.Save()
                    Cursor = Cursors.Default
                    ToastNotification.ToastBackColor = Color.SteelBlue
                    ToastNotification.Show(Me, "Ihre Datensicherung wurde erfolgreich abgeschlossen." & vbNewLine & "Die Sicherung wurde gespeichert unter:" & vbNewLine & vbNewLine & "<" & SaveFileDialog1.FileName & ">", My.Resources.download_ok, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)

                    Cursor = Cursors.Default
                    If CheckBoxX1.Checked = True Then Me.Close()
                Else
                    Cursor = Cursors.Default
                    MessageBoxEx.Show("Die Datenbank " & localFile & " wurde nicht gefunden.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
                End If
            Else
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            ' Inside a Catch block VB fills the Err object from the caught exception, so the
            ' number and description shown here describe ex.
            MessageBoxEx.Show("Fehler-Nr.:" & vbNewLine & Err.Number & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & Err.Description, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Restore direction: the chosen backup file overwrites the database file in place.
    ''' </summary>
    Private Sub ButtonX2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX2.Click
        Try
            If chkPfad.Checked = True Then
                AutoLoad(txtPfad.Text)
                Exit Sub
            End If

            Dim localFile As String = "Lizenzomat.sdf" : Dim NewLocalFile As String = ""
            OpenFileDialog1.Filter = "Datensicherung (*.dsi)|*.dsi"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                Cursor = Cursors.WaitCursor

                NewLocalFile = OpenFileDialog1.FileName  'Pfad zu Datensicherung
                If File.Exists(NewLocalFile) = True Then
                    ' Overwrite True replaces the live database with the backup. The list refresh
                    ' below must follow so the main form shows the restored data.
                    File.Copy(NewLocalFile, localFile, True)
                    ToastNotification.ToastBackColor = Color.SteelBlue
                    ToastNotification.Show(Me, "Die Rücksicherung Ihrer Datenbank ist komplett.", My.Resources.download_ok, 3000, eToastGlowColor.Green, eToastPosition.MiddleCenter)

                    'Liste neu einlesen
                    Form1.ListBox1.Items.Clear()
                    ReadData()
                    If Form1.ListBox1.Items.Count > 0 Then Form1.ListBox1.SelectedIndex = 0
                    Form1.GroupBox1.Text = Form1.ListBox1.Items.Count & " Einträge"
                    Cursor = Cursors.Default
                    If CheckBoxX1.Checked = True Then Me.Close()
                End If
            Else
                Cursor = Cursors.Default
            End If
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBoxEx.Show("Fehler-Nr.:" & vbNewLine & Err.Number & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & Err.Description, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub ButtonX3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonX3.Click
        ' The folder option and path are persisted only here, so closing the form any other way
        ' leaves the stored values as they were at load.
        My.Settings.DaSi_check = chkPfad.Checked : My.Settings.DaSi_pfad = txtPfad.Text
        My.Settings.Save() : Me.Close()
    End Sub

    Private Sub frmDatensicherung1_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Me.Load
        ' Assigning the check boxes raises their CheckedChanged handlers when the value differs.
        ' CheckBoxX1 then saves its setting again, and chkPfad sets txtPfad's enabled state.
        PanelEx1.Text = My.Settings.DaSi_Datum : CheckBoxX1.Checked = My.Settings.Datensicherung_Close
        chkPfad.Checked = My.Settings.DaSi_check : txtPfad.Text = My.Settings.DaSi_pfad
    End Sub

    Private Sub CheckBoxX1_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles CheckBoxX1.CheckedChanged
        ' Unlike the folder settings, the close-after flag is saved the moment it changes.
        My.Settings.Datensicherung_Close = CheckBoxX1.Checked : My.Settings.Save()
    End Sub

    Private Sub txtPfad_ButtonCustomClick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles txtPfad.ButtonCustomClick
        With FolderBrowserDialog1
            .ShowNewFolderButton = True : .RootFolder = Environment.SpecialFolder.MyComputer
            .Description = "Wählen Sie hier einen Ordner aus, in welchem das Backup gespeichert werden soll."
            ' On Cancel the folder stays as it was.
            If .ShowDialog() <> Windows.Forms.DialogResult.OK Then Exit Sub
        End With
        txtPfad.Text = FolderBrowserDialog1.SelectedPath
    End Sub

    Private Sub chkPfad_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkPfad.CheckedChanged
        ' The two tests together keep txtPfad enabled exactly while chkPfad is checked.
        If chkPfad.Checked = True Then
            txtPfad.Enabled = True
        End If
        If chkPfad.Checked = False Then
            txtPfad.Enabled = False
        End If
    End Sub

    ''' <summary>
    ''' Pfad must name an existing folder. The file name is fixed, so each automatic backup replaces
    ''' the previous one there.
    ''' </summary>
    Private Sub AutoSave(ByVal Pfad As String)
        Try
            Dim localFile As String = "Lizenzomat.sdf" : Dim NewLocalFile As String = "AutoBackup_Lizenzomat.dsi"

            Cursor = Cursors.WaitCursor
            If File.Exists(localFile) Then
                ' For Pfad "D:\Backup" the target is "D:\Backup\AutoBackup_Lizenzomat.dsi".
                File.Copy(localFile, Pfad & "\" & NewLocalFile, True)
                Cursor = Cursors.Default
                MessageBoxEx.Show("Ihre Datensicherung wurde erfolgreich abgeschlossen." & vbNewLine & "Die Sicherung wurde gespeichert unter:" & vbNewLine & vbNewLine & "<" & Pfad & "\" & NewLocalFile & ">", "Datensicherung", MessageBoxButtons.OK, MessageBoxIcon.Information)

                Cursor = Cursors.Default
                ' Close does not end this method, so the date lines below still run afterwards.
                If CheckBoxX1.Checked = True Then Me.Close()
                ' The date is updated only when a backup was made.
                PanelEx1.Text = "Zuletzt am: " & Now
                My.Settings.DaSi_Datum = PanelEx1.Text : My.Settings.Save()
            End If

            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBoxEx.Show("Fehler-Nr.:" & vbNewLine & Err.Number & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & Err.Description, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Reads the fixed-name backup from Pfad. If no such file exists, the method copies nothing and
    ''' shows no message.
    ''' </summary>
    Private Sub AutoLoad(ByVal Pfad As String)
        Try
            Dim localFile As String = "Lizenzomat.sdf" : Dim NewLocalFile As String = "AutoBackup_Lizenzomat.dsi"

            Cursor = Cursors.WaitCursor
            NewLocalFile = Pfad & "\" & NewLocalFile  'Pfad zu Datensicherung
            If File.Exists(NewLocalFile) = True Then
                File.Copy(NewLocalFile, localFile, True)
                MessageBoxEx.Show("Die Rücksicherung Ihrer Datenbank ist komplett.", "Rücksicherung", MessageBoxButtons.OK, MessageBoxIcon.Information)

                'Liste neu einlesen
                Form1.ListBox1.Items.Clear()
                ReadData()
                If Form1.ListBox1.Items.Count > 0 Then Form1.ListBox1.SelectedIndex = 0
                Form1.GroupBox1.Text = Form1.ListBox1.Items.Count & " Einträge"
                Cursor = Cursors.Default
                If CheckBoxX1.Checked = True Then Me.Close()
            End If
            Cursor = Cursors.Default
        Catch ex As Exception
            Cursor = Cursors.Default
            MessageBoxEx.Show("Fehler-Nr.:" & vbNewLine & Err.Number & vbNewLine & vbNewLine & "Beschreibung:" & vbNewLine & Err.Description, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub
End Class
