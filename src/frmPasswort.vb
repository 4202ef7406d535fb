Public Class frmPasswort

    Private Sub frmPasswort_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = KeyOff(My.Settings.PrgPasswort)
        TextBox2.Text = KeyOff(My.Settings.PrgPasswort256)
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        ' An empty field stores "", which switches its start-up query off.
        My.Settings.PrgPasswort = KeyOn(TextBox1.Text)
        My.Settings.PrgPasswort256 = KeyOn(TextBox2.Text)
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub

    Public Shared Function KeyOn(Passwort As String) As String
        If Passwort = "" Then Return ""
        Return frmDatensicherungFTP.KeyOn(Passwort)
    End Function

    Public Shared Function KeyOff(Passwort As String) As String
        If Passwort = "" Then Return ""
        Return frmDatensicherungFTP.KeyOff(Passwort)
    End Function
End Class
