''' <summary>
''' Lets the user edit the title label text stored in application settings: the box is filled from
''' the saved setting on load, and confirming saves it to disk and pushes it to Form1's Label7
''' before closing.
''' </summary>
Public Class frmTitelText

    Private Sub frmTitelText_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        TextBox1.Text = My.Settings.Titel_Label_Text

    End Sub

    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        My.Settings.Titel_Label_Text = TextBox1.Text
        My.Settings.Save()
        ' Reads back the stored setting rather than the box, so the label always matches what was
        ' saved.
        Form1.Label7.Text = My.Settings.Titel_Label_Text
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        ' Only refills the box with the built-in default text; nothing is saved until ButtonX1 is
        ' clicked.
        TextBox1.Text = "Verwalten Sie Ihre erworbenen Softwarelizenzen. Sollten Sie die Lizenzdaten bei einer Neuinstallation benötigen, dann wählen Sie das Programm aus der Liste aus und kopieren die Daten in die Zwischenablage."

    End Sub

    Private Sub ButtonX3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
