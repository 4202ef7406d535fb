Public Class frmShareware

    ' The notice shown at start may still be open; a visible form cannot be shown modally, so it
    ' closes and a new default instance is shown.
    Public Shadows Function ShowDialog(owner As IWin32Window) As DialogResult
        If Not Visible Then Return MyBase.ShowDialog(owner)
        Close()
        Return My.Forms.frmShareware.ShowDialog(owner)
    End Function

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        frmPayPal.ShowDialog(Me)
    End Sub

    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        frmFreischalten.ShowDialog(Me)
    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        Me.Close()
    End Sub
End Class
