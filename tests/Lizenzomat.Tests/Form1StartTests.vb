Imports Lizenzomat.My.MyProject

Public Class Form1StartTests
    <Fact>
    Public Sub EintraegeWerdenGeladen()
        ' Beta is added first, and Beta is the entry shown in the detail field right after the
        ' start.
        NeueDatenbank("Beta", "Alpha")
        Dim f = StarteForm1()
        Assert.Equal(2, f.ListBox1.Items.Count)
        Assert.Equal("2 Einträge", f.GroupBox1.Text)
        Assert.Equal("Beta", f.txtProgrammname.Text)
        Assert.EndsWith("SHAREWARE", f.Text)
    End Sub

    <Fact>
    Public Sub LeereDatenbankMeldetSich()
        NeueDatenbank()
        ' Set before the start, this value must reappear as the rating of RatingItem1.
        Global.Lizenzomat.My.MySettings.Default.Sterne = 3
        Dim meldung = Antworte("OK")
        Dim f = StarteForm1()
        Assert.Contains("Datenbank leer", meldung.Single())
        Assert.Equal("0 Einträge", f.GroupBox1.Text)
        Assert.Equal(3, f.RatingItem1.RatingValue)
    End Sub
End Class
