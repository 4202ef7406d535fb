Imports System.Net
Imports System.Net.Mail
Imports System.Security.Cryptography
Imports System.ComponentModel
Imports DevComponents.DotNetBar
Imports System.Drawing.Color

''' <summary>
''' Download dialog: the caller sets DownloadPfad before the form loads, and the user picks a target
''' file. Button1 then starts an asynchronous WebClient download, progress and completion events
''' update the controls, and the two check box states are saved to My.Settings on close.
''' </summary>
Public Class frmDownload

    ''' <summary>
    ''' Source URL read by the Load handler, which may prefix it with a scheme, and by every place
    ''' that derives the local file name.
    ''' </summary>
    Public DownloadPfad As String
    Public DownloadDateiZeichen As Integer



    ''' <summary>
    ''' Declared WithEvents so the Handles clauses below receive its progress and completion events;
    ''' Button1 creates a new instance for each download.
    ''' </summary>
    Private WithEvents httpClient As WebClient

    Private Sub frmDownload_FormClosed(sender As Object, e As FormClosedEventArgs) Handles Me.FormClosed
        My.Settings.LocalPfad_Check = CheckPfad.Checked
        My.Settings.FormCloseCheck = CheckClose.Checked
        My.Settings.Save()
    End Sub

    Private Sub frmDownload_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        txtLocalFile.Clear()
        CheckClose.Checked = My.Settings.FormCloseCheck
        CheckPfad.Checked = My.Settings.LocalPfad_Check

        If CheckPfad.Checked = True Then
            ' The file name is whatever follows the last "/": "example.org/a/b.zip" gives "b.zip",
            ' and a URL without "/" gives LastIndexOf -1, so the whole string is used.
            txtLocalFile.Text = My.Settings.LocalPfad & "\" & DownloadPfad.Substring(DownloadPfad.LastIndexOf("/") + 1)
        End If

        If CheckPfad.Checked = False Then
            txtLocalFile.Text = Environment.GetFolderPath(Environment.SpecialFolder.Desktop) & "\" & DownloadPfad.Substring(DownloadPfad.LastIndexOf("/") + 1)
        End If

        Button2.Enabled = False
        lblDownloadURL.Text = DownloadPfad

        If (lblDownloadURL.Text.StartsWith("https://")) Then

            DownloadPfad = lblDownloadURL.Text

        ElseIf (lblDownloadURL.Text.StartsWith("http://")) Then

            DownloadPfad = lblDownloadURL.Text

        Else

            lblDownloadURL.Text = "http://" & lblDownloadURL.Text
            DownloadPfad = lblDownloadURL.Text

        End If

    End Sub

    Private Sub txtLocalFile_TextChanged(sender As Object, e As EventArgs) Handles txtLocalFile.TextChanged
        ' The start button stays enabled only while a target path is present.
        Button1.Enabled = If(txtLocalFile.TextLength > 0, True, False)
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        Try
            FolderBrowserDialog1.Description = "Bitte wählen Sie hier den Pfad aus, wohin die Datei geladen werden soll."
            If FolderBrowserDialog1.ShowDialog() = DialogResult.OK Then

                txtLocalFile.Text = FolderBrowserDialog1.SelectedPath & "\" & DownloadPfad.Substring(DownloadPfad.LastIndexOf("/") + 1)
                ' Only the folder is stored, so a later load with CheckPfad checked joins it with
                ' the next URL's file name.
                My.Settings.LocalPfad = FolderBrowserDialog1.SelectedPath
            End If

        Catch ex As Exception

        End Try
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        lblProgress.Text = "0 KB"
        ProgressBar1.Value = 0
        ProgressBar1.Maximum = 100
        Button2.Enabled = False
        httpClient = New WebClient()
        Button1.Enabled = False

        Try
            ' The call returns at once. Errors during the transfer arrive as e.Error in the
            ' completed handler, so this Catch sees only errors raised before the transfer starts,
            ' such as a malformed URI.
            httpClient.DownloadFileAsync(New Uri(DownloadPfad), txtLocalFile.Text)
            lblProgress.Visible = True
            ProgressBar1.Visible = True

        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Button1.Enabled = True
        End Try

    End Sub

    Private Sub httpClient_DownloadFileCompleted(sender As Object, e As AsyncCompletedEventArgs) Handles httpClient.DownloadFileCompleted

        ' On failure the start button is re-enabled for a retry, and Button2 stays disabled
        ' because no file was finished.
        If e.Error IsNot Nothing Then
            ProgressBar1.Visible = False
            lblProgress.Visible = False
            Button1.Enabled = True
            MessageBoxEx.Show(e.Error.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
            Return
        End If

        ToastNotification.ToastBackColor = SteelBlue
        ToastNotification.Show(Me, "Der Download wurde erfolgreich abgeschlossen.", My.Resources.download_ok, 3000, DevComponents.DotNetBar.eToastGlowColor.Green, eToastPosition.MiddleCenter)

        ProgressBar1.Visible = False
        lblProgress.Visible = False
        Button1.Enabled = True
        Button2.Enabled = True

        ' Auto-close happens only after success, because the error path returned earlier and left
        ' the form open.
        If CheckClose.Checked = True Then
            My.Settings.LocalPfad_Check = CheckPfad.Checked
            My.Settings.FormCloseCheck = CheckClose.Checked

            My.Settings.Save()
            Me.Close()
        End If
    End Sub

    Private Sub httpClient_DownloadProgressChanged(sender As Object, e As DownloadProgressChangedEventArgs) Handles httpClient.DownloadProgressChanged

        Dim BytesIn As Long = e.BytesReceived
        Dim TotalBytes As Long = e.TotalBytesToReceive
        Dim PercentageComplete As Integer = e.ProgressPercentage
        Dim TotalKB As Long, InKB As Long
        ' ProgressPercentage runs from 0 to 100, matching the Maximum set in Button1_Click.
        ProgressBar1.Value = PercentageComplete

        ' CLng rounds rather than truncates, so 1536 bytes (1.5) shows as 2 KB. Values below 1 are
        ' then raised to 1, so a 300-byte file shows "1 KB von 1 KB".
        TotalKB = CLng(TotalBytes / 1024)
        InKB = CLng(BytesIn / 1024)

        If TotalKB < 1 Then
            TotalKB = 1
        End If

        If InKB < 1 Then
            InKB = 1
        End If

        lblProgress.Text = InKB.ToString() & " KB von " & TotalKB.ToString() & " KB"

    End Sub

    ''' <summary>
    ''' Saves the same two check box states as the FormClosed handler before closing.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        My.Settings.LocalPfad_Check = CheckPfad.Checked
        My.Settings.FormCloseCheck = CheckClose.Checked

        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Try
            ' Opens the downloaded file with the program the shell associates with it; the button
            ' is enabled only after a successful download.
            Process.Start(txtLocalFile.Text)
        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    Private Sub lblDownloadURL_Click(sender As Object, e As EventArgs) Handles lblDownloadURL.Click

        Try
            Process.Start(lblDownloadURL.Text)
        Catch ex As Exception
            MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try

    End Sub

End Class
