''' <summary>
''' Dialog that mirrors four browser settings in checkboxes: they are filled from My.Settings on
''' load, and written back and saved only through ButtonX3.
''' </summary>
Public Class frmBrowserSett

    ''' <summary>
    ''' Closes without copying the checkboxes back, so any changes made in the dialog are discarded.
    ''' </summary>
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click

        My.Settings.BrowserOpen = chkMaximiert.Checked
        My.Settings.BrowserGoogle = chkGoogle.Checked
        My.Settings.BrowserBing = chkBing.Checked
        My.Settings.BrowserDuckDuckGo = chkDuckDuckGo.Checked

        My.Settings.Save()

        Me.Close()
    End Sub

    Private Sub frmBrowserSett_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        chkMaximiert.Checked = My.Settings.BrowserOpen
        chkGoogle.Checked = My.Settings.BrowserGoogle
        chkBing.Checked = My.Settings.BrowserBing
        chkDuckDuckGo.Checked = My.Settings.BrowserDuckDuckGo

    End Sub
End Class
