Imports Lizenzomat.My.MyProject

Public Class Form1StartTests
    <Fact>
    Public Sub EintraegeWerdenGeladen()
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
        Dim meldung = Antworte("OK")
        StarteForm1()
        Assert.Contains("Datenbank leer", meldung.Single())
    End Sub
End Class
