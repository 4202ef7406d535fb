''' <summary>
''' Lets the user pick pieces of text and drop them into the fields of the default frmNeu instance.
''' On load the form shows the clipboard text in a zoomable rich text box, and a file can replace
''' that text later. Each transfer button copies the current selection to the clipboard with the
''' box's Copy and reads it back as plain text into one frmNeu control, so every transfer overwrites
''' the user's clipboard. Two buttons only set option buttons on frmNeu. Zoom lives in two settings,
''' the slider percentage and the box's ZoomFactor as a string, and closing the form saves both.
''' </summary>
Public Class frmEinlesen

    Private Sub frmEinlesen_FormClosed(sender As Object, e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' ZoomFactor is stored as a string with CStr and read back with CSng on load, so both
        ' conversions follow the current culture's number format.
        My.Settings.ZoomEinlesen = SliderItem1.Value
        My.Settings.ZoomFaktor = CStr(RichTextBoxEx2.ZoomFactor)
        My.Settings.Save()
    End Sub

    Private Sub frmEinlesen_Load(sender As Object, e As EventArgs) Handles Me.Load
        Me.Cursor = Cursors.WaitCursor
        Form1.Akzent(My.Settings.Akzentfarbe)
        RichTextBoxEx2.Text = My.Computer.Clipboard.GetText
        ' The saved ZoomFactor is applied before the slider value. If assigning the slider value
        ' raises ValueChanged, that handler replaces the zoom with Value/100, for example 1.5 for
        ' a saved value of 150.
        RichTextBoxEx2.ZoomFactor = CSng(My.Settings.ZoomFaktor)

        SliderItem1.Value = My.Settings.ZoomEinlesen
        SliderItem1.Text = CStr(SliderItem1.Value) & "%"

        ' Each caption wraps a configurable label from settings, so a label "Version" produces
        ' "Als <Version> einfügen". Which setting feeds which button follows the pairs written
        ' here, not the button numbers.
        ButtonItem2.Text = "Als <" & My.Settings.Bezeichner1 & "> einfügen"
        ButtonItem3.Text = "Als <" & My.Settings.Bezeichner2 & "> einfügen"
        ButtonItem4.Text = "Als <" & My.Settings.Bezeichner3 & "> einfügen"
        ButtonItem5.Text = "Als <" & My.Settings.Bezeichner4 & "> einfügen"
        ButtonItem7.Text = "Als <" & My.Settings.Bezeichner5 & "> einfügen"
        ButtonItem6.Text = "Als <" & My.Settings.Bezeichner6 & "> einfügen"
        ButtonItem10.Text = "Als <" & My.Settings.Bezeichner7 & "> einfügen"
        ButtonItem11.Text = "Als <" & My.Settings.Bezeichner8 & "> einfügen"
        ButtonItem12.Text = "Als <" & My.Settings.Bezeichner9 & "> einfügen"
        ButtonItem13.Text = "Als <" & My.Settings.Bezeichner10 & "> einfügen"
        ButtonItem14.Text = "Als <" & My.Settings.Bezeichner11 & "> einfügen"
        ButtonItem15.Text = "Als <" & My.Settings.Bezeichner12 & "> einfügen"
        ButtonItem16.Text = "Als <" & My.Settings.Bezeichner13 & "> einfügen"
        ButtonItem17.Text = "Als <" & My.Settings.Bezeichner15 & "> einfügen"

        Me.Cursor = Cursors.Default
    End Sub

    Private Sub SliderItem1_ValueChanged(sender As Object, e As EventArgs) Handles SliderItem1.ValueChanged
        Try
            ' The slider counts in percent, so 125 becomes a ZoomFactor of 1.25. An exception, for
            ' example for a zoom value the box rejects, is swallowed and leaves the caption
            ' unchanged.
            RichTextBoxEx2.ZoomFactor = CSng(SliderItem1.Value / 100)
            SliderItem1.Text = CStr(SliderItem1.Value) & "%"
        Catch
        End Try
    End Sub

    Private Sub ButtonItem2_Click(sender As Object, e As EventArgs) Handles ButtonItem2.Click
        ' The selection goes through the clipboard rather than SelectedText, so the target
        ' receives plain text without formatting. Every handler of this kind repeats the same
        ' copy-then-read pattern.
        RichTextBoxEx2.Copy()
        frmNeu.txtProgrammname.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem3_Click(sender As Object, e As EventArgs) Handles ButtonItem3.Click
        RichTextBoxEx2.Copy()
        frmNeu.txtBenutzername.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem4_Click(sender As Object, e As EventArgs) Handles ButtonItem4.Click
        RichTextBoxEx2.Copy()
        frmNeu.txtLizenzcode.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem5_Click(sender As Object, e As EventArgs) Handles ButtonItem5.Click
        RichTextBoxEx2.Copy()
        frmNeu.txtSonstiges.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem7_Click(sender As Object, e As EventArgs) Handles ButtonItem7.Click
        RichTextBoxEx2.Copy()
        frmNeu.txtBemerkung.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem6_Click(sender As Object, e As EventArgs) Handles ButtonItem6.Click
        RichTextBoxEx2.Copy()
        frmNeu.txtDownload.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem8_Click(sender As Object, e As EventArgs) Handles ButtonItem8.Click
        Try
            OpenFileDialog1.Filter = "Text (*.txt)|*.txt|Rich Text (*.rtf)|*.rtf|Alle Dateien (*.*)|*.*"           'Filter bestimmen
            OpenFileDialog1.FileName = ""                                                                           'Variable löschen.
            OpenFileDialog1.FilterIndex = 3                                                                        'Filter "alle dateien" vorauswählen
            OpenFileDialog1.Title = "Datei öffnen"
            If OpenFileDialog1.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' FilterIndex now holds the filter the user picked. Filter 2 parses RTF; under
                ' "all files" an .rtf file is parsed as RTF too.
                If OpenFileDialog1.FilterIndex = 1 Then
                    RichTextBoxEx2.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.PlainText)
                ElseIf OpenFileDialog1.FilterIndex = 2 Then
                    RichTextBoxEx2.LoadFile(OpenFileDialog1.FileName, RichTextBoxStreamType.RichText)
                ElseIf OpenFileDialog1.FilterIndex = 3 Then
                    ' Only the file extension decides the format, ignoring case. "Notes.RTF" loads
                    ' as rich text, and "notes.txt" or a file with no extension loads as plain
                    ' text.
                    RichTextBoxEx2.LoadFile(OpenFileDialog1.FileName, If(OpenFileDialog1.FileName.ToLower.EndsWith(".rtf"), RichTextBoxStreamType.RichText, RichTextBoxStreamType.PlainText))
                End If
            End If
        Catch ex As Exception
            ' Any failure, such as an unreadable file or RTF that does not parse, ends here. The
            ' text box keeps whatever it showed before.
            Me.Cursor = Cursors.Default
            ' Err.Number and Err.Description describe the exception just caught.
            MsgBox(CStr(Err.Number) & vbNewLine & vbNewLine & Err.Description, MsgBoxStyle.Critical, "Error")
        End Try
    End Sub

    Private Sub ButtonItem9_Click(sender As Object, e As EventArgs) Handles ButtonItem9.Click
        ' This saves only the slider value. Close then raises FormClosed, which saves the slider
        ' value again along with ZoomFactor.
        My.Settings.ZoomEinlesen = SliderItem1.Value
        My.Settings.Save()
        Me.Close()
    End Sub

    Private Sub ButtonItem10_Click(sender As Object, e As EventArgs) Handles ButtonItem10.Click
        RichTextBoxEx2.Copy()
        frmNeu.txtPfadInstall.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem11_Click(sender As Object, e As EventArgs) Handles ButtonItem11.Click
        RichTextBoxEx2.Copy()
        frmNeu.txtKaufdatum.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem12_Click(sender As Object, e As EventArgs) Handles ButtonItem12.Click
        RichTextBoxEx2.Copy()
        frmNeu.txtErneuerungsdatum.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem13_Click(sender As Object, e As EventArgs) Handles ButtonItem13.Click
        ' This button ignores the selection and copies nothing; it only checks an option on
        ' frmNeu.
        frmNeu.optPrivat.Checked = True
    End Sub

    Private Sub ButtonItem14_Click(sender As Object, e As EventArgs) Handles ButtonItem14.Click
        frmNeu.optGeschaeftlich.Checked = True
    End Sub

    Private Sub ButtonItem15_Click(sender As Object, e As EventArgs) Handles ButtonItem15.Click
        RichTextBoxEx2.Copy()
        ' The combo box receives the text as typed, so the value can be one that is not among its
        ' list items.
        frmNeu.comLizenzart.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem16_Click(sender As Object, e As EventArgs) Handles ButtonItem16.Click
        RichTextBoxEx2.Copy()
        frmNeu.comLizenzanzahl.Text = My.Computer.Clipboard.GetText()
    End Sub

    Private Sub ButtonItem17_Click(sender As Object, e As EventArgs) Handles ButtonItem17.Click
        RichTextBoxEx2.Copy()
        ' This last transfer follows the same clipboard round trip and replaces the target's text
        ' rather than appending to it.
        frmNeu.txtLizenzkosten.Text = My.Computer.Clipboard.GetText()
    End Sub
End Class
