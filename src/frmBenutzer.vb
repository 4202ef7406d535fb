' Form that runs Upgrade_der_Datenbank_Benutzer and ReadData_Benutzer when it loads, writes the
' edited fields back to the Benutzer row with ID '001' and closes when ButtonX1 is clicked, and
' hands the mail address to the mail client on double-click.
Imports System.Data.SqlServerCe
Imports System.Data.OleDb

Public Class frmBenutzer

    Private Sub frmBenutzer_Load(sender As Object, e As EventArgs) Handles MyBase.Load

        Upgrade_der_Datenbank_Benutzer()

        'Daten eintragen
        Call ReadData_Benutzer()

        benAnrede.Select()
    End Sub

    Private Sub ButtonX1_Click_1(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Cursor = Cursors.WaitCursor

        ' Each value has its single quotes doubled so it stays inside its SQL literal; for
        ' example, O'Brien becomes O''Brien.
        SetSQL("UPDATE Benutzer SET Anrede = '" & Replace(benAnrede.Text, "'", "''") & "', Firma = '" & Replace(benFirma.Text, "'", "''") & "', Vorname = '" & Replace(benVorname.Text, "'", "''") & "', Nachname = '" & Replace(benNachname.Text, "'", "''") & "', Strasse = '" & Replace(benStrasse.Text, "'", "''") & "', PLZ_NEU = '" & Replace(benPLZ.Text, "'", "''") & "', Wohnort = '" & Replace(benWohnort.Text, "'", "''") & "', Telefon = '" & Replace(benTelefon.Text, "'", "''") & "', Mail = '" & Replace(benMail.Text, "'", "''") & "' WHERE (ID = '001')")

        Close()
        Cursor = Cursors.Default
    End Sub

    Private Sub benMail_DoubleClick(sender As Object, e As EventArgs) Handles benMail.DoubleClick
        Try
            ' MAIL SENDEN
            Process.Start("mailto:" & benMail.Text)
        Catch ex As Exception
            Cursor = Cursors.Default
            MsgBox("E-Mail-Programm kann nicht gestartet werden.")
        End Try
    End Sub

End Class
