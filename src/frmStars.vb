Imports DevComponents.DotNetBar
Imports System.Net.Mail

Public Class frmStars
    ''' <summary>
    ''' Shared between the two methods below: EMailText fills it, and ButtonX1_Click reads it as the
    ''' HTML mail body.
    ''' </summary>
    Dim MailText As String

    Private Sub RatingStar1_RatingChanged(sender As System.Object, e As System.EventArgs) Handles RatingStar1.RatingChanged
        ' The label text is refreshed on every rating change, so it always matches the current
        ' star count.
        Rating_Auswertung()
    End Sub

    Private Sub ButtonX1_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX1.Click
        Try
            ' The rating is pushed to the main form and saved to the settings before sending, so
            ' it is kept even when the mail later fails.
            Form1.RatingItem1.RatingValue = RatingStar1.RatingValue
            My.Settings.Sterne = RatingStar1.RatingValue
            My.Settings.Save()

            Dim EMail As New MailMessage
            ' This must run before Body is assigned, because Body reads MailText as it is at that
            ' moment.
            Call EMailText()
            EMail.From = New Net.Mail.MailAddress("support@pelbemex-nrw.de")
            EMail.To.Add("bestellung@pelbemex-nrw.de")
            EMail.Bcc.Add("info@pelbemex-nrw.de")
            EMail.Subject = "Bewertung von Lizenzomat V" + Application.ProductVersion
            ' HTML is required because EMailText builds the body with tags such as <b>, <i>, <br>
            ' and <a>.
            EMail.IsBodyHtml = True
            EMail.Body = MailText

            ' The server host comes from the user settings; the port, SSL and credentials are set
            ' here in code.
            Dim SmtpMail As New SmtpClient(My.Settings.SmtpServer)
            SmtpMail.Port = 25
            SmtpMail.EnableSsl = True
            SmtpMail.Credentials = New System.Net.NetworkCredential("host@pelbemex-nrw.de", "YOUR_SMTP_PASSWORD")
            SmtpMail.Send(EMail)
            SmtpMail.Dispose() : EMail.Dispose()

            MessageBoxEx.Show("Vielen Dank, wir haben Ihre Bewertung erhalten." + vbNewLine + _
                                "Wenn Sie eine E-Mail Adresse angegeben haben," + vbNewLine + _
                                "dann werden wir Ihnen in Kürze antworten.", "Bewertung übermittelt", MessageBoxButtons.OK, MessageBoxIcon.Information)

        Catch ex As Exception
            ' Any exception from saving the settings, building the addresses or sending lands
            ' here; the error details are discarded.
            MessageBoxEx.Show("Es ist ein Fehler beim Versenden der Bewertung aufgetreten.", "Fehler", MessageBoxButtons.OK, MessageBoxIcon.Error)
        End Try
    End Sub

    ''' <summary>
    ''' Each If checks for one exact value from 1 to 5. Any other value, such as 0, leaves the
    ''' previous label text unchanged.
    ''' </summary>
    Sub Rating_Auswertung()
        If RatingStar1.RatingValue = 1 Then
            LabelX1.Text = "Ohoh, nur einen Stern? Scheinbar haben wir nicht Ihren Geschmack oder Bedarf getroffen. Teilen Sie uns doch bitte Ihre Meinung mit, damit wir uns verbessern können."
        End If
        If RatingStar1.RatingValue = 2 Then
            LabelX1.Text = "Zwei Sterne. Ihnen scheint etwas nicht zu gefallen. Teilen Sie uns doch bitte mit, was wir ändern können."
        End If
        If RatingStar1.RatingValue = 3 Then
            LabelX1.Text = "Sie bewerten die Software als durchschnittlich. Haben Sie evtl. Anregungen, wie wir die Software in Ihren Augen verbessern können?"
        End If
        If RatingStar1.RatingValue = 4 Then
            LabelX1.Text = "Hey, 4 Sterne. Das freut uns sehr. Scheinbar haben wir Ihren Geschmack und Bedarf getroffen. Was können wir tun, damit aus den vier vielleicht doch fünf Sterne werden?"
        End If
        If RatingStar1.RatingValue = 5 Then
            LabelX1.Text = "5 Sterne, dass ist die Bestnote. Vielen herzlichen Dank dafür. Wenn Sie uns noch etwas zu Ihrer geschätzten Bewertung mitteilen möchten, dann schreiben Sie uns. Danke ♥"
        End If
    End Sub

    Private Sub frmStars_Load(sender As System.Object, e As System.EventArgs) Handles MyBase.Load
        ' The button's pulse effect draws attention to it as soon as the form opens.
        ButtonX1.Pulse()
    End Sub

    Private Sub ButtonX2_Click(sender As System.Object, e As System.EventArgs) Handles ButtonX2.Click
        Me.Close()
    End Sub

    Sub EMailText()
        ' User input is HTML-encoded so that it shows as literal text. For example, rating 4 with
        ' the message a<b gives "Bewertet mit <b>4</b> Sternen<br><br><i>a&lt;b</i>…". The sender
        ' field is used both as the link target and as the link text.
        MailText = "Bewertet mit <b>" & RatingStar1.RatingValue & "</b> Sternen" & _
                      "<br><br>" & _
                      "<i>" & System.Net.WebUtility.HtmlEncode(txtMitteilung.Text) & "</i>" & _
                      "<br><br>" & _
                      "### <a href=""" & System.Net.WebUtility.HtmlEncode(txtAbsender.Text) & """>" & System.Net.WebUtility.HtmlEncode(txtAbsender.Text) & "</a> ###"
    End Sub
End Class
