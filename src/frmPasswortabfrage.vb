Public Class frmPasswortabfrage

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        If TextBox1.Text = frmPasswort.KeyOff(My.Settings.PrgPasswort256) Then
            ' After frm256Bit its answer stands, so this TAN alone does not undo a cancelled password.
            If My.Settings.PrgPasswort = "" Then My.Settings.PrgExit = False
            Me.DialogResult = DialogResult.OK
        Else
            DevComponents.DotNetBar.MessageBoxEx.Show("Die 256Bit TAN ist falsch.", "Falsche Eingabe", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End If
    End Sub

    ' Cancel or closing without the right entry makes Form1_Load end the program.
    Private Sub frmPasswortabfrage_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        If Me.DialogResult <> DialogResult.OK Then My.Settings.PrgExit = True
    End Sub
End Class
