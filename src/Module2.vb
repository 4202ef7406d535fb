' Helper routines for the main window and its compact database. Label and button captions come
' from user settings, and the window title and license label show whether the stored license code
' matches. Two update checks download a version file, compare it with the running version, and
' delete the local copy; they differ only in what they report. Upgrade_der_Datenbank asks
' dbFieldExists about each column of Lizenzen and runs ALTER TABLE through SetSQL only for missing
' ones, so running it again leaves existing columns untouched. ImageToBase64 and Base64ToImage
' convert pictures to and from Base64 text, with Nothing mapping to an empty string and back.
Imports System.Data.SqlServerCe


Module Module2
    ''' <summary>
    ''' Copies the user-configurable field names onto Form1. Labels get a trailing colon, the two
    ''' text fields get the bare name, and each copy button gets the name plus " kopieren".
    ''' </summary>
    Public Sub Feldbezeichnungen()
        Form1.Label1.Text = My.Settings.Bezeichner1 + ":"
        Form1.Label2.Text = My.Settings.Bezeichner2 + ":"
        Form1.Label3.Text = My.Settings.Bezeichner3 + ":"
        Form1.Label4.Text = My.Settings.Bezeichner4 + ":"
        Form1.Label5.Text = My.Settings.Bezeichner5 + ":"
        ' Label6 and Label8 take Bezeichner8 and Bezeichner9. Bezeichner6 and Bezeichner7 appear
        ' only on copy buttons, not on any label.
        Form1.Label6.Text = My.Settings.Bezeichner8 + ":"
        Form1.Label8.Text = My.Settings.Bezeichner9 + ":"
        ' These two take the setting unchanged, with no colon appended.
        Form1.txtPrivat.Text = My.Settings.Bezeichner10
        Form1.txtGeschaeftlich.Text = My.Settings.Bezeichner11
        Form1.Label10.Text = My.Settings.Bezeichner12 + ":"
        Form1.LabelX4.Text = My.Settings.Bezeichner13 + ":"
        ' Two settings are combined into one caption, e.g. "A" and "B" give "A (B):"; ButtonItem74
        ' uses the same pattern.
        Form1.LabelX5.Text = My.Settings.Bezeichner14 + " (" + My.Settings.Bezeichner15 + "):"


        ' Each button is refreshed right after its text changes so the new caption is drawn, and
        ' the ribbon is refreshed once at the end.
        Form1.ButtonItem55.Text = My.Settings.Bezeichner1 + " kopieren"
        Form1.ButtonItem55.Refresh()
        Form1.ButtonItem56.Text = My.Settings.Bezeichner2 + " kopieren"
        Form1.ButtonItem56.Refresh()
        Form1.ButtonItem57.Text = My.Settings.Bezeichner3 + " kopieren"
        Form1.ButtonItem57.Refresh()
        Form1.ButtonItem58.Text = My.Settings.Bezeichner4 + " kopieren"
        Form1.ButtonItem58.Refresh()
        Form1.ButtonItem59.Text = My.Settings.Bezeichner5 + " kopieren"
        Form1.ButtonItem59.Refresh()
        Form1.ButtonItem60.Text = My.Settings.Bezeichner6 + " kopieren"
        Form1.ButtonItem60.Refresh()
        Form1.ButtonItem20.Text = My.Settings.Bezeichner7 + " kopieren"
        Form1.ButtonItem20.Refresh()
        Form1.ButtonItem63.Text = My.Settings.Bezeichner8 + " kopieren"
        Form1.ButtonItem63.Refresh()
        Form1.ButtonItem64.Text = My.Settings.Bezeichner9 + " kopieren"
        Form1.ButtonItem64.Refresh()
        Form1.ButtonItem65.Text = My.Settings.Bezeichner12 + " kopieren"
        Form1.ButtonItem65.Refresh()
        Form1.ButtonItem73.Text = My.Settings.Bezeichner13 + " kopieren"
        Form1.ButtonItem73.Refresh()
        Form1.ButtonItem74.Text = My.Settings.Bezeichner14 + " (" + My.Settings.Bezeichner15 + ") kopieren"
        Form1.ButtonItem74.Refresh()

        Form1.RibbonControl1.Refresh()

    End Sub


    ''' <summary>
    ''' Sets the license label and the window title from a single comparison of the stored code with
    ''' LizCode; any mismatch, including an empty setting, counts as shareware.
    ''' </summary>
    Public Sub Lizenzpruefung()
        'Lizenzpruefung
        If My.Settings.LizLizenzcode = LizCode Then
            Form1.lblLizenzOben.Text = "REGISTRIERT"
            Form1.Text = "Lizenzomat V" & Application.ProductVersion
        Else
            Form1.lblLizenzOben.Text = "SHAREWARE"
            Form1.Text = "Lizenzomat V" & Application.ProductVersion & "    -    SHAREWARE"
        End If
    End Sub
    ''' <summary>
    ''' Automatic update check. When no network is available it does nothing, and any exception is
    ''' caught and ignored, so a failed check never interrupts the caller.
    ''' </summary>
    Public Sub Updatepruefung()
        Dim text_download As String
        Try
            If My.Computer.Network.IsAvailable = True Then
                ' The downloaded file is expected to hold only a version string such as "2.1.0";
                ' it is read back whole and trimmed before parsing.
                My.Computer.Network.DownloadFile(My.Settings.UpdateAdresse, Application.CommonAppDataPath & "lizenzomat.ini")
                text_download = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "lizenzomat.ini")
                ' Version compares component by component as numbers, so "1.2.10" is newer than
                ' "1.2.9" even though it sorts lower as text. A string with fewer than two parts
                ' or with non-numeric parts throws and lands in the Catch.
                If New Version(text_download.Trim()) > New Version(Application.ProductVersion) Then
                    ' The raw downloaded text, not the trimmed one, is embedded in the markup
                    ' shown on the update form.
                    frmAutoUpdate.lblOnline.Text = "<b><font size=""+10""><font color=""#B02B2C"">" & text_download & "</font></font></b>"
                    frmAutoUpdate.Show(Form1)
                    Form1.WarningBox1.Visible = True
                    ' The local copy is deleted on both branches, so each check downloads a fresh
                    ' file.
                    Kill(Application.CommonAppDataPath & "lizenzomat.ini")

                    ' These alert settings are static and shared, so they also apply to any later
                    ' alert until they are set again, as Upgrade_der_Datenbank does.
                    DevComponents.DotNetBar.Controls.DesktopAlert.AlertPosition = DevComponents.DotNetBar.Controls.eAlertPosition.TopRight
                    DevComponents.DotNetBar.Controls.DesktopAlert.AlertColor = CType(6, DevComponents.DotNetBar.Controls.eDesktopAlertColor)
                    DevComponents.DotNetBar.Controls.DesktopAlert.AutoCloseTimeOut = 10
                    DevComponents.DotNetBar.Controls.DesktopAlert.TextMarkupEnabled = True

                    DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software <b>Lizenzomat</b>.", My.Resources.NewUpdate)
                Else
                    Kill(Application.CommonAppDataPath & "lizenzomat.ini")
                End If
            End If
        Catch ex As Exception
        End Try

    End Sub

    ''' <summary>
    ''' Adds each missing column to Lizenzen in a fixed order, showing an alert before each ALTER.
    ''' The first exception ends the Try, so columns after the failing one are skipped until the
    ''' next run.
    ''' </summary>
    Public Sub Upgrade_der_Datenbank()
        DevComponents.DotNetBar.Controls.DesktopAlert.AlertPosition = DevComponents.DotNetBar.Controls.eAlertPosition.TopRight
        DevComponents.DotNetBar.Controls.DesktopAlert.AlertColor = CType(4, DevComponents.DotNetBar.Controls.eDesktopAlertColor)
        DevComponents.DotNetBar.Controls.DesktopAlert.AutoCloseTimeOut = 5
        DevComponents.DotNetBar.Controls.DesktopAlert.TextMarkupEnabled = True

        Try
            ' dbFieldExists returns False after its own error box if the lookup fails, so an
            ' unreadable schema leads into the ALTER branch, and that failure is reported here.
            If dbFieldExists("Lizenzen", "Download") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Download« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Download nvarchar(2000)")
            Else
                dbFieldExists("Lizenzen", "Download")
            End If

            If dbFieldExists("Lizenzen", "Kaufdatum") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Kaufdatum« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Kaufdatum nvarchar(10)")
            Else
                dbFieldExists("Lizenzen", "Kaufdatum")
            End If

            If dbFieldExists("Lizenzen", "Erneuerungsdatum") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Erneuerungsdatum« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Erneuerungsdatum nvarchar(10)")
            Else
                dbFieldExists("Lizenzen", "Erneuerungsdatum")
            End If

            If dbFieldExists("Lizenzen", "PfadInstall") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »PfadInstall« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add PfadInstall nvarchar(2000)")
            Else
                dbFieldExists("Lizenzen", "PfadInstall")
            End If


            If dbFieldExists("Lizenzen", "Privat") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Privat« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Privat nvarchar(1)")
            Else
                dbFieldExists("Lizenzen", "Privat")
            End If

            If dbFieldExists("Lizenzen", "Geschaeftlich") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Geschaeftlich« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Geschaeftlich nvarchar(1)")
            Else
                dbFieldExists("Lizenzen", "Geschaeftlich")
            End If

            If dbFieldExists("Lizenzen", "Lizenzart") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Lizenzart« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Lizenzart nvarchar(100)")
            Else
                dbFieldExists("Lizenzen", "Lizenzart")
            End If

            If dbFieldExists("Lizenzen", "Bild") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Bild« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                ' ntext has no nvarchar length cap, so long text such as the Base64 output of
                ' ImageToBase64 fits.
                SetSQL("ALTER table Lizenzen add Bild ntext null")
            Else
                dbFieldExists("Lizenzen", "Bild")
            End If

            If dbFieldExists("Lizenzen", "Lizenzanzahl") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Lizenzanzahl« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Lizenzanzahl nvarchar(100)")
            Else
                dbFieldExists("Lizenzen", "Lizenzanzahl")
            End If

            If dbFieldExists("Lizenzen", "Computer") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Computer« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Computer nvarchar(300)")
            Else
                dbFieldExists("Lizenzen", "Computer")
            End If

            If dbFieldExists("Lizenzen", "Lizenzkosten") = False Then
                DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es wird das Feld »Lizenzkosten« zur Datenbank hinzugefügt.", My.Resources.DatenbankUpdate)
                SetSQL("ALTER table Lizenzen add Lizenzkosten nvarchar(100)")
            Else
                dbFieldExists("Lizenzen", "Lizenzkosten")
            End If
        Catch ex As Exception
            ' Shows only the message of the first failing step; the columns already added stay in
            ' place.
            MsgBox(ex.Message)
        End Try

    End Sub


    ''' <summary>
    ''' Opens its own connection for each call and counts the rows in Information_Schema.Columns
    ''' that match both names. Values are passed as parameters rather than spliced into the SQL.
    ''' </summary>
    Public Function dbFieldExists(ByVal TableName As String, ByVal FieldName As String) As Boolean
        Try
            Dim con As New SqlCeConnection
            con.ConnectionString = "datasource = Lizenzomat.sdf;Password=<password>"
            con.Open()

            ' LIKE without wildcards in the values works as a plain match, e.g. ("Lizenzen",
            ' "Bild") counts 1 once that column exists, and 0 before.
            Dim cmd As SqlCeCommand = New SqlCeCommand("Select Count(Table_Name) FROM Information_Schema.Columns WHERE Table_Name LIKE @TableName AND Column_Name LIKE @FieldName ", con)

            cmd.Parameters.AddWithValue("@TableName", TableName)
            cmd.Parameters.AddWithValue("@FieldName", FieldName)

            ' ExecuteScalar returns the first column of the first row, here the count.
            Dim Count As Object = cmd.ExecuteScalar()
            con.Close()

            ' Any count above zero means the column exists; a missing scalar is treated as absent.
            If Count IsNot Nothing Then
                If Convert.ToInt32(Count) > 0 Then
                    dbFieldExists = True
                Else
                    dbFieldExists = False
                End If
            Else
                dbFieldExists = False
            End If

        Catch
            ' After the message box the function returns its default value, False.
            MsgBox(Err.Number & vbCrLf & Err.Description)
        End Try
    End Function

    ''' <summary>
    ''' Manual update check, same steps as Updatepruefung, but it also confirms when the version is
    ''' current and shows every error in a message box instead of ignoring it.
    ''' </summary>
    Public Sub Updatepruefung_manuell()
        Dim text_download As String
        Try
            If My.Computer.Network.IsAvailable = True Then
                My.Computer.Network.DownloadFile(My.Settings.UpdateAdresse, Application.CommonAppDataPath & "lizenzomat.ini")
                text_download = My.Computer.FileSystem.ReadAllText(Application.CommonAppDataPath & "lizenzomat.ini")
                If New Version(text_download.Trim()) > New Version(Application.ProductVersion) Then
                    frmAutoUpdate.lblOnline.Text = "<b><font size=""+10""><font color=""#B02B2C"">" & text_download & "</font></font></b>"
                    frmAutoUpdate.Show(Form1)
                    Form1.WarningBox1.Visible = True
                    Kill(Application.CommonAppDataPath & "lizenzomat.ini")

                    DevComponents.DotNetBar.Controls.DesktopAlert.AlertPosition = DevComponents.DotNetBar.Controls.eAlertPosition.TopRight
                    DevComponents.DotNetBar.Controls.DesktopAlert.AlertColor = CType(6, DevComponents.DotNetBar.Controls.eDesktopAlertColor)
                    DevComponents.DotNetBar.Controls.DesktopAlert.AutoCloseTimeOut = 10
                    DevComponents.DotNetBar.Controls.DesktopAlert.TextMarkupEnabled = True

                    DevComponents.DotNetBar.Controls.DesktopAlert.Show("Es ist eine neue Version verfügbar. Bitte aktualisieren Sie die Software <b>Lizenzomat</b>.", My.Resources.NewUpdate)
                Else
                    Kill(Application.CommonAppDataPath & "lizenzomat.ini")
                    ' Reached only when the online version is equal to or older than the running
                    ' one.
                    DevComponents.DotNetBar.MessageBoxEx.Show("Sie verwenden die aktuellste Version.", "Kein Update verfügbar", MessageBoxButtons.OK, MessageBoxIcon.Information)
                End If
            End If
        Catch ex As Exception
            DevComponents.DotNetBar.MessageBoxEx.Show(ex.Message, "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Converts an image to Base64 text, or to an empty string for Nothing.
    ''' </summary>
    Public Function ImageToBase64(ByVal oImage As Image) As String
        If oImage IsNot Nothing Then
            Dim converter As New System.Drawing.ImageConverter
            ' ImageConverter turns the image into a byte array, and InsertLineBreaks wraps the
            ' text every 76 characters. FromBase64String in Base64ToImage ignores those line
            ' breaks when decoding.
            ImageToBase64 = Convert.ToBase64String(DirectCast(converter.ConvertTo(oImage, GetType(Byte())), Byte()), Base64FormattingOptions.InsertLineBreaks)
        Else
            ImageToBase64 = ""
        End If
    End Function

    ''' <summary>
    ''' Reverses ImageToBase64: an empty string gives Nothing, matching what ImageToBase64 returns
    ''' for no image.
    ''' </summary>
    Public Function Base64ToImage(ByVal sData As String) As Image

        Dim oReturn As Image = Nothing

        If sData.Length > 0 Then

            ' Text that is not valid Base64 throws a FormatException here; the function does not
            ' catch it.
            Dim iData As Byte() = System.Convert.FromBase64String(sData)

            If iData IsNot Nothing AndAlso iData.Length > 0 Then

                Dim converter As New System.Drawing.ImageConverter()

                ' ImageConverter rebuilds the Image from the decoded bytes.
                oReturn = DirectCast(converter.ConvertFrom(iData), Image)

            End If

        End If

        ' Nothing unless both the string and the decoded bytes were non-empty.
        Return oReturn

    End Function
End Module
