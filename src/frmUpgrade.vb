' Gives three choices in an upgrade dialog: end the whole program, dismiss only this dialog, or
' open a download address with the system's default handler.
Imports System.Windows.Forms

Public Class frmUpgrade

   Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        ' Ends the entire process at once with exit code 0, unlike ButtonX2, which closes only
        ' this form.
        Environment.Exit(0)

    End Sub

   Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        Me.Close()

    End Sub

    Private Sub ButtonX3_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX3.Click
        System.Diagnostics.Process.Start("https://www.vendor-downloads.example/alte_versionen/lizenzomat7/lizenzomat.exe")
    End Sub

    Private Sub frmUpgrade_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ButtonX2.Pulse()
    End Sub
End Class
