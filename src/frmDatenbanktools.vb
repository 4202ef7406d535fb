' Runs maintenance on the local SQL Server Compact database file Lizenzomat.sdf from a small
' dialog. On load it shows the file's current size. Each of three buttons opens a SqlCeEngine on
' that file with the same connection string and runs shrink, compact, or verify-then-repair, then
' writes the new size to a second label and shows a completion message. GetFileSize turns a file
' length into readable text for all handlers. Each action runs synchronously on the UI thread,
' with the wait cursor and progress bar shown around it.
#Region "Imports"

Imports System
Imports System.IO
Imports System.Drawing
Imports System.Drawing.Color
Imports System.Drawing.Printing
Imports System.Drawing.Drawing2D
Imports System.Data.SqlClient
Imports System.Runtime.InteropServices
Imports DevComponents.DotNetBar
Imports Microsoft.Win32
Imports System.Windows.Forms
Imports System.Data.SqlServerCe
Imports DevComponents.Schedule.Model
Imports DevComponents.DotNetBar.Schedule
#End Region

Public Class frmDatenbanktools
    ''' <summary>
    ''' Picks the unit from the byte-count range and formats to two decimals; any exception returns
    ''' the zero text instead of propagating, so callers need no error handling.
    ''' </summary>
    Public Shared Function GetFileSize(ByVal path As String) As String
        Try
            Dim fiFileInfo As New System.IO.FileInfo(path)
            ' A missing file counts as length 0, so it lands in the first case and yields "0
            ' Bytes" rather than an error.
            Dim lfile As Single = (If(fiFileInfo.Exists, fiFileInfo.Length, 0))

            Select Case lfile
                Case 0 To 1023
                    'Bytes
                    Return lfile & " Bytes"

                ' For example, 1536 bytes falls here and gives 1536 / 1024 = "1.50 KB".
                Case 1024 To 1048575
                    'Kilobytes
                    Return Format(lfile / 1024, "###0.00") + " KB"

                Case 1048576 To 1043741823
                    'Megabytes
                    Return Format(lfile / 1048576.0, "###0.00") + " MB"

                Case Is > 1043741824
                    'Gigabytes
                    Return Format(lfile / 1073741824.0, "###0.00") + " GB"

                Case Else
                    Return "0 bytes"
            End Select
        Catch ex As Exception
            'Error
            Return "0 bytes"
        End Try
    End Function
    Private Sub frmDatenbanktools_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        lblDatenbankgroesse.Text = "n/v"
        ' The after-size label keeps "n/v" until one of the maintenance buttons has run.
        lblGroesseDanach.Text = "n/v"
        ' The size is read from the database file that the connection strings open.
        lblDatenbankgroesse.Text = GetFileSize("Lizenzomat.sdf")
        Me.Cursor = Cursors.Default
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Close()
    End Sub

    'Verkleinern
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        ProgressBar1.Visible = True
        Me.Cursor = Cursors.WaitCursor
        Dim engine As New SqlCeEngine("datasource = Lizenzomat.sdf;Password=<password>")
        ' Shrink reclaims empty pages within the existing file, so the size read next shows the
        ' effect.
        engine.Shrink()

        lblGroesseDanach.Text = GetFileSize("Lizenzomat.sdf")
        MessageBoxEx.Show("Die Aktion wurde erfolgreich beendet.", "Aktion beendet", MessageBoxButtons.OK, MessageBoxIcon.None)
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub
    'Komprimieren
    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        ProgressBar1.Visible = True
        Me.Cursor = Cursors.WaitCursor
        Dim engine As New SqlCeEngine("datasource = Lizenzomat.sdf;Password=<password>")
        'Compact everything
        ProgressBar1.Visible = True
        ' A Nothing destination compacts the database in place into the same file name.
        engine.Compact(Nothing)

        lblGroesseDanach.Text = GetFileSize("Lizenzomat.sdf")
        MessageBoxEx.Show("Die Aktion wurde erfolgreich beendet.", "Aktion beendet", MessageBoxButtons.OK, MessageBoxIcon.None)
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub
    'Prüfen und reparieren
    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        ProgressBar1.Visible = True
        Me.Cursor = Cursors.WaitCursor
        Dim engine As New SqlCeEngine("datasource = Lizenzomat.sdf;Password=<password>")
        'Verify and repair
        If engine.Verify() = False Then

            MessageBoxEx.Show("Ihre Datenbank weist Fehler auf und wird nun repariert.", "Fehler in der Datenbank", MessageBoxButtons.OK, MessageBoxIcon.Information)
            'Automatically fixed errors
            engine.Repair(Nothing, RepairOption.RecoverCorruptedRows)

            lblGroesseDanach.Text = GetFileSize("Lizenzomat.sdf")
            MessageBoxEx.Show("Der Vorgang ist nun abgeschlossen.", "Aktion beendet", MessageBoxButtons.OK, MessageBoxIcon.None)
            ProgressBar1.Visible = False
            Me.Cursor = Cursors.Default
            ' Leaving here keeps the "no errors" message below from also being shown after a
            ' repair.
            Exit Sub

        End If
        'Database has no errors
        lblGroesseDanach.Text = GetFileSize("Lizenzomat.sdf")
        MessageBoxEx.Show("Es wurden keine Fehler in der Datenbank gefunden.", "Aktion beendet", MessageBoxButtons.OK, MessageBoxIcon.None)
        ProgressBar1.Visible = False
        Me.Cursor = Cursors.Default
    End Sub
End Class
