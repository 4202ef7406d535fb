''' <summary>
''' Screen-capture form: the capture button can first hide Form1, frmNeu and itself, then grabs the
''' primary screen into PictureBox1, shows all three forms again and enables saving. The captured
''' image can be written to disk in a chosen format, or handed to frmNeu.PictureBox1 before the form
''' closes.
''' </summary>
Public Class frmScreeny
    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        Me.Cursor = Cursors.WaitCursor
        If CheckBoxX1.Checked = True Then
            Form1.Hide()
            frmNeu.Hide()
            Me.Hide()
        End If
        ' The pause and DoEvents give the hidden windows time to disappear, so they don't show up
        ' in the capture.
        Threading.Thread.Sleep(500)
        Application.DoEvents()
        PictureBox1.Image = MakeScreenShot()
        ' All three forms are shown again, even when the checkbox was clear and nothing was
        ' hidden.
        Form1.Show()
        frmNeu.Show()
        Me.Show()
        ' Saving is enabled only after a capture, because the save handler reads PictureBox1.Image
        ' directly.
        btnKopieSpeichern.Enabled = True
        Me.Cursor = Cursors.Default
    End Sub

    Private Function MakeScreenShot() As Bitmap
        'Vollständigen Bildschirm mit einer Bitmap erfassen und zurückgeben
        Dim screenRect As Rectangle = Screen.PrimaryScreen.Bounds
        ' The bitmap is sized to the primary screen, and the copy starts at its origin, so only
        ' that monitor is captured.
        Dim bmpScreen As Bitmap = New Bitmap(screenRect.Width, screenRect.Height)
        Using g As Graphics = Graphics.FromImage(bmpScreen)
            g.CopyFromScreen(0, 0, 0, 0, bmpScreen.Size)
        End Using
        ' Background mode lets the function return without waiting for the sound to finish.
        My.Computer.Audio.Play(My.Resources.camera_klick, AudioPlayMode.Background)
        Return bmpScreen
    End Function
    Private Sub ButtonX2_Click(sender As Object, e As EventArgs) Handles ButtonX2.Click
        If CheckBoxX1.Checked = True Then
            Form1.Hide()
            frmNeu.Hide()
            Me.Hide()
        End If
        ' Unlike the capture button, this handler does not show the hidden forms again.
        frm1.Show()

    End Sub

    Private Sub ButtonX3_Click(sender As Object, e As EventArgs) Handles ButtonX3.Click
        frmWebcam.Show(Me)

    End Sub

    Private Sub ButtonX4_Click(sender As Object, e As EventArgs) Handles ButtonX4.Click
        frmNeu.PictureBox1.Image = PictureBox1.Image
        Me.Close()
    End Sub

    Private Sub frmScreeny_Load(sender As Object, e As EventArgs) Handles MyBase.Load

    End Sub

    Private Sub ButtonX5_Click(sender As Object, e As EventArgs) Handles ButtonX5.Click
        Me.Close()
    End Sub

    Private Sub btnKopieSpeichern_Click(sender As Object, e As EventArgs) Handles btnKopieSpeichern.Click
        SaveFileDialog1.Title = "Screenshot speichern unter..."
        SaveFileDialog1.Filter = "JPEG (*.jpg)|*.jpg|PNG (*.png)|*.png|BMP (*.bmp)|*.bmp|GIF (*.gif)|*.gif"
        If SaveFileDialog1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' FilterIndex counts from 1 in the Filter string's order, so the chosen filter, not
            ' the typed extension, sets the format.
            Select Case SaveFileDialog1.FilterIndex
                Case 1
                    PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Jpeg)
                Case 2
                    PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Png)
                Case 3
                    PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Bmp)
                Case 4
                    PictureBox1.Image.Save(SaveFileDialog1.FileName, System.Drawing.Imaging.ImageFormat.Gif)
            End Select
        End If
    End Sub
End Class
