Public Class frmKalender

    Private Sub frmKalender_VisibleChanged(sender As Object, e As EventArgs) Handles MyBase.VisibleChanged
        If Me.Visible Then
            ListViewEx1.Items.Clear()
            ReadData_Ablauf()
        End If
    End Sub
End Class
