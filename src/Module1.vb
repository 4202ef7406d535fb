' Loads and changes data in the local SQL Server Compact file Lizenzomat.sdf and writes the rows
' into controls on several forms. getSQL uses the module-wide connection, command and adapter,
' while the other routines build their own connection on each call. Upgrade_der_Datenbank_Benutzer
' adds the PLZ_NEU column to Benutzer when it is missing, and ReadData_Benutzer reads that column.
' ReadData and ReadData_Ablauf load every Lizenzen row into a list box and a list view.
Imports System.Data.SqlServerCe
Imports DevComponents.DotNetBar

Module Module1
    Public conn As New SqlCeConnection
    Public cmd As New SqlCeCommand
    ''' <summary>
    ''' The adapter wraps the shared cmd, so any later Fill on da runs whatever CommandText getSQL
    ''' last set.
    ''' </summary>
    Public da As New SqlCeDataAdapter(cmd)
    Public dt As New DataTable

    Public LizCode As String = "XXXXX-XXXXX-XXXXX-XXXXX-XXXXX"

    Public Sub getSQL(ByVal SQL As String)
        conn.ConnectionString = "datasource = Lizenzomat.sdf;Password=<password>"
        cmd.Connection = conn
        cmd.CommandText = SQL
        conn.Open()
        Try
            ' Fill adds rows to the shared dt, which is never cleared here, so rows from earlier
            ' calls stay in it; Finally closes the connection even when the query throws.
            da.Fill(dt)
        Finally
            conn.Close()
        End Try
    End Sub

    Public Sub SetSQL(ByVal SQL As String)
        Try
            Dim cn As New SqlCeConnection
            Dim cm As New SqlCeCommand
            cn.ConnectionString = "datasource = Lizenzomat.sdf;Password=<password>"
            cm.Connection = cn
            cm.CommandText = SQL
            cn.Open()
            cm.ExecuteNonQuery()
            cn.Close()
        Catch ex As Exception
            ' Errors are shown and not rethrown, so callers cannot tell whether the statement ran.
            MsgBox(Err.Number & " " & Err.Description)
        End Try
    End Sub

    Public Sub ReadData()
        Dim cn As New SqlCeConnection
        cn.ConnectionString = "datasource = Lizenzomat.sdf;Password=<password>"
        Dim sql As String = "SELECT * FROM Lizenzen"
        Dim da As New SqlCeDataAdapter(sql, cn)
        Dim cb As New SqlCeCommandBuilder(da)
        Dim ds As New DataSet
        cn.Open()
        da.Fill(ds, "Lizenzen")
        cn.Close()
        Dim dt As DataTable
        dt = ds.Tables("Lizenzen")
        For Each dr As DataRow In dt.Rows
            ' Items are added without clearing the list first, so a second call lists each program
            ' twice.
            Form1.ListBox1.Items.Add(dr("Programmname"))
        Next
    End Sub
    Public Sub ReadData_Benutzer()
        Try
            frmBenutzer.Cursor = Cursors.WaitCursor
            getSQL("SELECT * FROM   Benutzer where (ID = '001')")
            Dim ds As New DataSet
            ' This runs the query that getSQL left in cmd a second time; conn is closed by then,
            ' so Fill opens and closes it itself. The table is named Lizenzen even though its rows
            ' come from Benutzer.
            da.Fill(ds, "Lizenzen")
            For Each dt As DataTable In ds.Tables
                ' Each row overwrites the same fields, so if several rows have ID '001' the last
                ' one is shown. Any field other than PLZ_NEU that holds NULL fails on assignment
                ' and lands in Catch.
                For Each dr As DataRow In dt.Rows
                    frmBenutzer.benAnrede.Text = dr("Anrede")
                    frmBenutzer.benFirma.Text = dr("Firma")
                    frmBenutzer.benVorname.Text = dr("Vorname")
                    frmBenutzer.benNachname.Text = dr("Nachname")
                    frmBenutzer.benStrasse.Text = dr("Strasse")
                    ' PLZ_NEU is added later by Upgrade_der_Datenbank_Benutzer, so existing rows can
                    ' hold NULL there. Only this field is checked for DBNull.
                    If System.DBNull.Value.Equals(dr("PLZ_NEU")) = False Then
                        frmBenutzer.benPLZ.Text = dr("PLZ_NEU").ToString
                    End If
                    frmBenutzer.benWohnort.Text = dr("Wohnort")
                    frmBenutzer.benTelefon.Text = dr("Telefon")
                    frmBenutzer.benMail.Text = dr("Mail")
                Next
            Next
            ' The wait cursor is reset on both the success and error paths.
            frmBenutzer.Cursor = Cursors.Default
        Catch ex As Exception
            frmBenutzer.Cursor = Cursors.Default
            MsgBox(Err.Number & "   " & Err.Description)
        End Try
    End Sub
    Public Sub Upgrade_der_Datenbank_Benutzer()
        Try
            ' Only a missing column leads to the ALTER; otherwise the table stays unchanged.
            If Module2.dbFieldExists("Benutzer", "PLZ_NEU") = False Then
                MessageBoxEx.Show("Es werden neue Felder der Datenbank hinzugefügt.", "Update der Datenbank", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
                SetSQL("ALTER table Benutzer add PLZ_NEU nvarchar(10)")
                MessageBoxEx.Show("Das Update der Datenbank wurde abgeschlossen und das " + Chr(13) + "Programm wird nun ausgeführt.", "Update der Datenbank", MessageBoxButtons.OK, MessageBoxIcon.Asterisk)
            Else
                dbFieldExists_Benutzer("Benutzer", "PLZ_NEU")
            End If
        Catch ex As Exception
            MsgBox("Fehler")
        End Try
    End Sub

    Public Function dbFieldExists_Benutzer(ByVal TableName As String, _
        ByVal FieldName As String) As Boolean
        Try
            Dim cn As New SqlCeConnection
            cn.ConnectionString = "datasource = Lizenzomat.sdf;Password=<password>"
            cn.Open()

            ' LIKE treats _ and % in the parameter values as wildcards, so "PLZ_NEU" also matches
            ' any single character in place of its underscore.
            Dim cmd As New SqlCeCommand( _
                "Select Count(Table_Name) FROM Information_Schema.Columns WHERE Table_Name LIKE @TableName AND Column_Name LIKE @FieldName ", cn)

            cmd.Parameters.AddWithValue("@TableName", TableName)
            cmd.Parameters.AddWithValue("@FieldName", FieldName)
            Dim value As Object = cmd.ExecuteScalar()
            cn.Close()
            If Not value Is Nothing Then
                ' ExecuteScalar returns the count of matching columns, for example 1 when PLZ_NEU
                ' exists, giving True, or 0, giving False.
                Return Convert.ToInt32(value) > 0
            Else
                Return False
            End If
        Catch
            ' After the message the function falls through and returns the default value False.
            MsgBox(Err.Number & vbCrLf & Err.Description)
        End Try
    End Function
    Public Sub ReadData_Ablauf()
        Dim cn As New SqlCeConnection
        cn.ConnectionString = "datasource = Lizenzomat.sdf;Password=<password>"
        Dim sql As String = "SELECT * FROM Lizenzen"
        Dim da As New SqlCeDataAdapter(sql, cn)
        Dim cb As New SqlCeCommandBuilder(da)
        Dim ds As New DataSet
        cn.Open()
        da.Fill(ds, "Lizenzen")
        cn.Close()
        Dim dt As DataTable
        dt = ds.Tables("Lizenzen")
        For Each dr As DataRow In dt.Rows
            With frmKalender.ListViewEx1.Items.Add(dr("Programmname"))
                ' Empty strings stand in for NULL dates so the subitems stay in column order:
                ' Kaufdatum, Erneuerungsdatum, Bemerkung.
                If Not System.DBNull.Value.Equals(dr("Kaufdatum")) Then
                    .subitems.add(dr("Kaufdatum").ToString)
                Else
                    .subitems.add("")
                End If
                If Not System.DBNull.Value.Equals(dr("Erneuerungsdatum")) Then
                    .subitems.add(dr("Erneuerungsdatum").ToString)
                Else
                    .subitems.add("")
                End If
                ' DBNull.ToString returns an empty string, so Bemerkung needs no separate null
                ' check.
                .subitems.add(dr("Bemerkung").ToString)
            End With
        Next
    End Sub


End Module
