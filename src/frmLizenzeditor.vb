Public Class frmLizenzeditor

    Private Sub frmLizenzeditor_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.Lizenzartliste
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        My.Settings.Lizenzartliste = String.Join(vbCrLf, TextBox1.Lines.Where(Function(l) l.Trim <> ""))
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        TextBox1.Text = My.Resources.Lizenzartenliste
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
