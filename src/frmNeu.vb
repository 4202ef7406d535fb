Imports System.Data.SqlServerCe

Public Class frmNeu

    ' The default instance is shown again and again, so the captions and licence types are read
    ' at every showing.
    Private Sub frmNeu_VisibleChanged(sender As Object, e As EventArgs) Handles Me.VisibleChanged
        If Not Visible Then Exit Sub
        LabelX1.Text = My.Settings.Bezeichner1 + ":"
        LabelX2.Text = My.Settings.Bezeichner2 + ":"
        LabelX3.Text = My.Settings.Bezeichner3 + ":"
        LabelX4.Text = My.Settings.Bezeichner4 + ":"
        LabelX5.Text = My.Settings.Bezeichner5 + ":"
        LabelX6.Text = My.Settings.Bezeichner6 + ":"
        LabelX7.Text = My.Settings.Bezeichner7 + ":"
        LabelX8.Text = My.Settings.Bezeichner8 + ":"
        LabelX9.Text = My.Settings.Bezeichner9 + ":"
        optPrivat.Text = My.Settings.Bezeichner10
        optGeschaeftlich.Text = My.Settings.Bezeichner11
        LabelX10.Text = My.Settings.Bezeichner12 + ":"
        LabelX11.Text = My.Settings.Bezeichner13 + ":"
        LabelX12.Text = My.Settings.Bezeichner14 + " (" + My.Settings.Bezeichner15 + "):"

        Dim Lizenzart As String = comLizenzart.Text
        comLizenzart.Items.Clear()
        comLizenzart.Items.AddRange(Split(My.Settings.Lizenzartliste, vbCrLf))
        comLizenzart.Text = Lizenzart
    End Sub

    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        Speichern("INSERT INTO Lizenzen (Programmname, Benutzername, Lizenzcode, Sonstiges, Bemerkung, Download, Kaufdatum, Erneuerungsdatum, PfadInstall, Privat, Geschaeftlich, Lizenzart, Bild, Lizenzanzahl, Lizenzkosten) VALUES (@Programmname, @Benutzername, @Lizenzcode, @Sonstiges, @Bemerkung, @Download, @Kaufdatum, @Erneuerungsdatum, @PfadInstall, @Privat, @Geschaeftlich, @Lizenzart, @Bild, @Lizenzanzahl, @Lizenzkosten)")
    End Sub

    ' The row is found by the name the list shows, so a renamed program keeps its data.
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        Speichern("UPDATE Lizenzen SET Programmname = @Programmname, Benutzername = @Benutzername, Lizenzcode = @Lizenzcode, Sonstiges = @Sonstiges, Bemerkung = @Bemerkung, Download = @Download, Kaufdatum = @Kaufdatum, Erneuerungsdatum = @Erneuerungsdatum, PfadInstall = @PfadInstall, Privat = @Privat, Geschaeftlich = @Geschaeftlich, Lizenzart = @Lizenzart, Bild = @Bild, Lizenzanzahl = @Lizenzanzahl, Lizenzkosten = @Lizenzkosten WHERE (Programmname = @Alt)", Form1.ListBox1.Text)
    End Sub

    Private Sub Speichern(ByVal SQL As String, Optional ByVal Alt As String = Nothing)
        ' An unchanged picture keeps its stored text; Form1's placeholder (no stored text) stays NULL.
        Dim Bild As String = ImageToBase64(PictureBox1.Image)
        If PictureBox1.Image Is Form1.PictureBox4.Image Then Bild = Form1.Bild64

        Dim cn As New SqlCeConnection
        cn.ConnectionString = "datasource = Lizenzomat.sdf;Password=<password>"
        Dim cm As New SqlCeCommand(SQL, cn)
        cm.Parameters.AddWithValue("@Programmname", txtProgrammname.Text)
        cm.Parameters.AddWithValue("@Benutzername", txtBenutzername.Text)
        cm.Parameters.AddWithValue("@Lizenzcode", txtLizenzcode.Text)
        cm.Parameters.AddWithValue("@Sonstiges", txtSonstiges.Text)
        cm.Parameters.AddWithValue("@Bemerkung", txtBemerkung.Text)
        cm.Parameters.AddWithValue("@Download", txtDownload.Text)
        cm.Parameters.AddWithValue("@Kaufdatum", txtKaufdatum.Text)
        cm.Parameters.AddWithValue("@Erneuerungsdatum", txtErneuerungsdatum.Text)
        cm.Parameters.AddWithValue("@PfadInstall", txtPfadInstall.Text)
        cm.Parameters.AddWithValue("@Privat", If(optPrivat.Checked, "1", "0"))
        cm.Parameters.AddWithValue("@Geschaeftlich", If(optGeschaeftlich.Checked, "1", "0"))
        cm.Parameters.AddWithValue("@Lizenzart", comLizenzart.Text)
        cm.Parameters.AddWithValue("@Bild", If(Bild = "", DBNull.Value, CObj(Bild)))
        cm.Parameters.AddWithValue("@Lizenzanzahl", comLizenzanzahl.Text)
        cm.Parameters.AddWithValue("@Lizenzkosten", txtLizenzkosten.Text)
        If Alt IsNot Nothing Then cm.Parameters.AddWithValue("@Alt", Alt)
        cn.Open()
        cm.ExecuteNonQuery()
        cn.Close()

        Form1.ListBox1.Items.Clear()
        ReadData()
        Form1.ListBox1.SelectedItem = txtProgrammname.Text
        Form1.GroupBox1.Text = Form1.ListBox1.Items.Count & " Einträge"
        Me.Close()
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        frmEinlesen.Show(Me)
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        frmScreeny.Show(Me)
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
