' Copies the license-cost text to the clipboard with toast feedback, and releases the form's
' components on disposal.
Imports System.Data.SqlServerCe
Imports System.Data.SqlClient
Imports DevComponents.DotNetBar
Imports DevComponents.DotNetBar.Controls
Imports WebCam_Capture
Imports System.Drawing.Imaging

Partial Public Class Form1
    Inherits DevComponents.DotNetBar.Office2007RibbonForm

    Private Sub ButtonItem74_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ButtonItem74.Click
        Try
            Clipboard.Clear()
            ' Clipboard.SetText throws on an empty string, so an empty txtLizenzkosten ends in the
            ' red error toast instead of the copied message.
            Clipboard.SetText(txtLizenzkosten.Text)
            ToastNotification.ToastBackColor = Color.SteelBlue
            ToastNotification.Show(Me, My.Settings.Bezeichner14 & " (" & My.Settings.Bezeichner15 & ") kopiert", My.Resources.kopieren48a, 3000, eToastGlowColor.Blue, eToastPosition.MiddleCenter)
        Catch ex As Exception
            ToastNotification.ToastBackColor = Color.SteelBlue
            ToastNotification.Show(Me, ex.Message, My.Resources.Fehler, 3000, eToastGlowColor.Red, eToastPosition.MiddleCenter)
        End Try
    End Sub

    'Das Formular überschreibt den Löschvorgang, um die Komponentenliste zu bereinigen.
    <System.Diagnostics.DebuggerNonUserCode()> _
    Protected Overrides Sub Dispose(ByVal disposing As Boolean)
        Try
            ' Managed components are released only on an explicit Dispose, never from a finalizer
            ' call with disposing False.
            If disposing AndAlso components IsNot Nothing Then
                components.Dispose()
            End If
        Finally
            ' Running in Finally means base cleanup still happens if a component's Dispose throws.
            MyBase.Dispose(disposing)
        End Try
    End Sub

End Class
