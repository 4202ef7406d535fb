Public Class frmSchriftTab

    Private Sub frmSchriftTab_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        NumericUpDown1.Value = My.Settings.Tab_Fontsize
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        My.Settings.Tab_Fontsize = NumericUpDown1.Value
        My.Settings.Save()
        Form1.ListBox1.Font = New Font("Microsoft Sans Serif", My.Settings.Tab_Fontsize, FontStyle.Bold)
        Me.Close()
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub
End Class
