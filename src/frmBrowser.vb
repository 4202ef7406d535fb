Public Class frmBrowser

    Private Sub frmBrowser_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        If My.Settings.BrowserOpen Then Me.WindowState = FormWindowState.Maximized
    End Sub

    Private Sub btnGo_Click(sender As Object, e As EventArgs) Handles btnGo.Click
        Dim s As String = txtAdresse.Text.Trim
        If s.Contains(".") AndAlso Not s.Contains(" ") Then
            If Not s.Contains("://") Then s = "http://" & s
            WebBrowser1.Navigate(s)
        ElseIf My.Settings.BrowserBing Then
            WebBrowser1.Navigate("https://www.bing.com/search?q=" & Uri.EscapeDataString(s))
        ElseIf My.Settings.BrowserDuckDuckGo Then
            WebBrowser1.Navigate("https://duckduckgo.com/?q=" & Uri.EscapeDataString(s))
        Else
            WebBrowser1.Navigate("https://www.google.de/search?q=" & Uri.EscapeDataString(s))
        End If
    End Sub

    Private Sub WebBrowser1_Navigated(sender As Object, e As WebBrowserNavigatedEventArgs) Handles WebBrowser1.Navigated
        txtAdresse.Text = e.Url.ToString
    End Sub

    Private Sub btnEinstellungen_Click(sender As Object, e As EventArgs) Handles btnEinstellungen.Click
        frmBrowserSett.ShowDialog(Me)
    End Sub
End Class
