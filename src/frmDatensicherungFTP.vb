Imports System.IO
Imports System.Net

Public Class frmDatensicherungFTP
    ''' <summary>
    ''' Runs when the form opens: it fills the three connection fields from saved settings,
    ''' decrypting the stored password through KeyOff. It enables the upload, restore and delete
    ''' buttons based on those values, then reports reachability in LabelX1.
    ''' </summary>
    Private Sub frmDatensicherungFTP_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        Me.Cursor = Cursors.WaitCursor
        If txtPasswort.Text = "Ungültiges Passwort!" Then txtPasswort.Text = ""
        ExpandablePanel1.Expanded = False
        txtServerURL.Text = My.Settings.FTPurl
        txtUser.Text = My.Settings.FTPuser
        txtPasswort.Text = KeyOff(My.Settings.FTPpasswort)
        ' Each field needs at least two characters (TextLength > 1), so a one-character user name
        ' disables all three FTP actions. ButtonX4_Click applies the same rule, so keep the two in
        ' step.
        If txtServerURL.TextLength > 1 And txtUser.TextLength > 1 And txtPasswort.TextLength > 1 Then
            ButtonX1.Enabled = True
            ButtonX2.Enabled = True
            ButtonX3.Enabled = True
        Else
            ButtonX1.Enabled = False
            ButtonX2.Enabled = False
            ButtonX3.Enabled = False
        End If
        LabelX1.Text = "n/v"
        LabelX1.BackColor = Color.LightGray
        ' Reading the property blocks the UI thread for up to the request timeout, which is why
        ' the wait cursor set at the start stays until the end of the handler.
        If IsConnectedToInternet = True Then
            LabelX1.Text = "online"
            LabelX1.BackColor = Color.Lime
        Else
            LabelX1.Text = "offline"
            LabelX1.BackColor = Color.Red
        End If
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Shared, so it can be read without an instance. Every read sends a fresh HTTP request to a
    ''' fixed public address. It returns True only for a 200 status and False for any other status
    ''' or any exception, such as a timeout, a name-lookup failure or an error status raised as
    ''' WebException.
    ''' </summary>
    Public Shared ReadOnly Property IsConnectedToInternet() As Boolean
        Get
            Try
                Dim objWebRequest As Net.HttpWebRequest = Net.WebRequest.Create("http://www.google.de")
                ' 10000 ms gives each check at most 10 seconds.
                objWebRequest.Timeout = 10000 ' Anzahl Millisekunden, nach denen Google nicht reagiert und das Request abgebrochen wird, kann an die eigene Verbindungsgeschwindigkeit angepasst werden.
                Using objWebResponse As Net.HttpWebResponse = objWebRequest.GetResponse
                    If objWebResponse.StatusCode = Net.HttpStatusCode.OK Then
                        ' Wenn Google antwortet, ist der Rechner online
                        Return True
                    Else
                        Return False
                    End If
                End Using
            Catch
                Return False
            End Try
        End Get
    End Property

    ''' <summary>
    ''' Uploads the local database, whose path GetFullPath resolves against the current working
    ''' directory, under the remote name Lizenzomat.dsi. FTPurl is joined by plain concatenation, so
    ''' it must end with a slash. The credentials come from saved settings, not the text boxes, so
    ''' unsaved edits are not used.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            My.Computer.Network.UploadFile(Path.GetFullPath("Lizenzomat.sdf"), My.Settings.FTPurl & "Lizenzomat.dsi", My.Settings.FTPuser, KeyOff(My.Settings.FTPpasswort))
            ' The alert settings are shared static properties, so each handler sets them again
            ' before Show. Only AlertColor differs: 0 for upload, 7 for delete and 9 for restore.
            DevComponents.DotNetBar.Controls.DesktopAlert.AlertPosition = 1
            DevComponents.DotNetBar.Controls.DesktopAlert.AlertColor = 0
            DevComponents.DotNetBar.Controls.DesktopAlert.AutoCloseTimeOut = 10
            DevComponents.DotNetBar.Controls.DesktopAlert.TextMarkupEnabled = True
            DevComponents.DotNetBar.Controls.DesktopAlert.Show("Das Backup wurde erfolgreich erstellt und auf den FTP-Server übertragen.", My.Resources.Resources.WolkeUp)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.SteelBlue
            DevComponents.DotNetBar.ToastNotification.Show(Me, ex.Message, My.Resources.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim ftpClient As Net.FtpWebRequest = System.Net.WebRequest.Create(My.Settings.FTPurl & "Lizenzomat.dsi")
            ftpClient.Credentials = New System.Net.NetworkCredential(My.Settings.FTPuser, KeyOff(My.Settings.FTPpasswort))
            ' The deletion happens when GetResponse is called. A server refusal, such as a missing
            ' file, surfaces as a WebException.
            ftpClient.Method = System.Net.WebRequestMethods.Ftp.DeleteFile
            Dim ftpResponse As Net.FtpWebResponse = ftpClient.GetResponse
            ftpResponse = ftpClient.GetResponse
            ftpResponse.Close()
            DevComponents.DotNetBar.Controls.DesktopAlert.AlertPosition = 1
            DevComponents.DotNetBar.Controls.DesktopAlert.AlertColor = 7
            DevComponents.DotNetBar.Controls.DesktopAlert.AutoCloseTimeOut = 10
            DevComponents.DotNetBar.Controls.DesktopAlert.TextMarkupEnabled = True
            DevComponents.DotNetBar.Controls.DesktopAlert.Show("Die Sicherungsdatei wurde erfolgreich auf dem FTP-Server gelöscht.", My.Resources.Resources.WolkeDel)
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.SteelBlue
            DevComponents.DotNetBar.ToastNotification.Show(Me, ex.Message, My.Resources.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try
    End Sub

    ''' <summary>
    ''' Restores the database by downloading the remote backup into the per-user app-data folder. It
    ''' then copies that file over the working database in the current directory, reloads the main
    ''' form's list through ReadData, and deletes the temporary copy.
    ''' </summary>
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Try
            Me.Cursor = Cursors.WaitCursor
            Dim DB As String = "Lizenzomat.sdf"
            ' This overload does not overwrite an existing target. The temporary file is deleted
            ' at the end of each successful restore, so the next download finds the path free.
            My.Computer.Network.DownloadFile(My.Settings.FTPurl & "Lizenzomat.dsi", (Global.System.Windows.Forms.Application.LocalUserAppDataPath & "\Lizenzomat.sdf"), My.Settings.FTPuser, KeyOff(My.Settings.FTPpasswort))
            If File.Exists(Global.System.Windows.Forms.Application.LocalUserAppDataPath & "\Lizenzomat.sdf") Then
                ' Passing True replaces the existing database. If that file is locked, the copy
                ' throws and the Catch block shows the message.
                File.Copy(Global.System.Windows.Forms.Application.LocalUserAppDataPath & "\Lizenzomat.sdf", DB, True)
                ' The list is cleared before the reload. The first entry is selected only when at
                ' least one exists, because setting SelectedIndex to 0 on an empty list throws.
                Form1.ListBox1.Items.Clear()
                Call ReadData()
                If Form1.ListBox1.Items.Count > 0 Then Form1.ListBox1.SelectedIndex = 0
                ' For example, 12 loaded items give the caption "12 Einträge".
                Form1.GroupBox1.Text = Form1.ListBox1.Items.Count & " Einträge"
                File.Delete(Global.System.Windows.Forms.Application.LocalUserAppDataPath & "\Lizenzomat.sdf")
                DevComponents.DotNetBar.Controls.DesktopAlert.AlertPosition = 1
                DevComponents.DotNetBar.Controls.DesktopAlert.AlertColor = 9
                DevComponents.DotNetBar.Controls.DesktopAlert.AutoCloseTimeOut = 10
                DevComponents.DotNetBar.Controls.DesktopAlert.TextMarkupEnabled = True
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Die Rücksicherung der Datenbank wurde erfolgreich durchgeführt.", My.Resources.Resources.WolkeDown)
            End If
            Me.Cursor = Cursors.Default
        Catch ex As Exception
            Me.Cursor = Cursors.Default
            DevComponents.DotNetBar.ToastNotification.ToastBackColor = Color.SteelBlue
            DevComponents.DotNetBar.ToastNotification.Show(Me, ex.Message, My.Resources.Resources.Fehler, 3000, DevComponents.DotNetBar.eToastGlowColor.Blue, DevComponents.DotNetBar.eToastPosition.BottomRight)
        End Try

    End Sub

    ''' <summary>
    ''' Stores the text box values in settings, with the password encrypted by KeyOn. It then
    ''' reapplies the enable rule used on load and collapses the settings panel.
    ''' </summary>
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        My.Settings.FTPurl = txtServerURL.Text
        My.Settings.FTPuser = txtUser.Text
        My.Settings.FTPpasswort = KeyOn(txtPasswort.Text)
        My.Settings.Save()
        If txtServerURL.TextLength > 1 And txtUser.TextLength > 1 And txtPasswort.TextLength > 1 Then
            ButtonX1.Enabled = True
            ButtonX2.Enabled = True
            ButtonX3.Enabled = True
        Else
            ButtonX1.Enabled = False
            ButtonX2.Enabled = False
            ButtonX3.Enabled = False
        End If
        ExpandablePanel1.Expanded = False
    End Sub

    ''' <summary>
    ''' KeyOn and KeyOff form a pair: both call cCrypt with 256 and the same fixed key argument, so
    ''' KeyOff can read back what KeyOn stored. Changing either value in only one of them makes
    ''' saved passwords unreadable. KeyOn declares no return type, so it returns Object.
    ''' </summary>
    Public Function KeyOn(Passwort As String)
        Dim HK As New cCrypt
        HK.Encrypt(256, Passwort, "<ENCRYPTION_KEY>")
        Return HK.EncryptedString
    End Function

    Public Function KeyOff(Passwort As String) As String
        Dim HK As New cCrypt
        HK.Decrypt(256, Passwort, "<ENCRYPTION_KEY>")
        Return HK.DecryptedString
    End Function
End Class
