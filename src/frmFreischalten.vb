' Lets the user enter a user name and license code, prefilled from saved settings or pasted from
' the clipboard, and compares the code with LizCode. A match saves both values, shows a desktop
' alert, calls Lizenzpruefung and closes the form. A mismatch offers retry or cancel.
Imports DevComponents.DotNetBar.Controls

Public Class frmFreischalten
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Me.Close()
    End Sub

    Private Sub frmFreischalten_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.LizBenutzername
        TextBox2.Text = My.Settings.LizLizenzcode
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click

        ' Only the license code takes part in the match; the user name is saved but never
        ' compared.
        If TextBox2.Text = LizCode Then

            DesktopAlert.AlertPosition = eAlertPosition.TopRight
            DesktopAlert.AlertColor = eDesktopAlertColor.Red
            DesktopAlert.AutoCloseTimeOut = 10
            DesktopAlert.TextMarkupEnabled = True
            DesktopAlert.Show("Ihre Lizenz wurde aktiviert. Sie können den »Lizenzomat« nun ohne Einschränkung nutzen.<br/><br/> Vielen Dank für Ihr Vertrauen ♥.", My.Resources.Aktivierung)

            My.Settings.LizBenutzername = TextBox1.Text
            My.Settings.LizLizenzcode = TextBox2.Text
            My.Settings.Save()
            Lizenzpruefung()
            Me.Close()
        Else
            Dim aktivieren As DialogResult
            aktivieren = DevComponents.DotNetBar.MessageBoxEx.Show("Die von Ihnen eingegbenen Lizenzdaten:" & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "Benutzername: " & TextBox1.Text & Chr(13) & Chr(10) & "Lizenzcode: " & TextBox2.Text & Chr(13) & Chr(10) & Chr(13) & Chr(10) & "sind falsch. Bitte prüfen Sie Ihre Eingabe und versuchen es erneut.", "Lizenzdaten falsch", MessageBoxButtons.RetryCancel, MessageBoxIcon.Error)
            ' Cancel leaves the form open and saves nothing.
            If aktivieren = DialogResult.Cancel Then

            ElseIf aktivieren = DialogResult.Retry Then
                ' Retry keeps the form open with focus on the code box, and still saves the
                ' mismatched entry and calls Lizenzpruefung.
                TextBox2.Select()
                My.Settings.LizBenutzername = TextBox1.Text
                My.Settings.LizLizenzcode = TextBox2.Text
                My.Settings.Save()
                Lizenzpruefung()
            End If
        End If
    End Sub

    Private Sub SymbolBox1_Click(sender As Object, e As EventArgs) Handles SymbolBox1.Click
        ' Replaces the field with the clipboard text, which is empty when the clipboard holds no
        ' text.
        TextBox1.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub SymbolBox2_Click(sender As Object, e As EventArgs) Handles SymbolBox2.Click
        TextBox2.Text = My.Computer.Clipboard.GetText()
    End Sub
End Class
