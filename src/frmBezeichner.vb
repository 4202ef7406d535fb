Public Class frmBezeichner

    Private Sub frmBezeichner_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        For i = 1 To 15
            Controls("TextBox" & i).Text = My.Settings("Bezeichner" & i)
        Next
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        For i = 1 To 15
            My.Settings("Bezeichner" & i) = Controls("TextBox" & i).Text
        Next
        My.Settings.Save()
        Feldbezeichnungen()
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
