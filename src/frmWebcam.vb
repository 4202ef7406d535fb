Imports WebCam_Capture

Public Class frmWebcam

    Private Sub frmWebcam_Load(sender As Object, e As EventArgs) Handles MyBase.Load
        WebCamCapture1.Start(0)
    End Sub

    Private Sub WebCamCapture1_ImageCaptured(source As Object, e As WebcamEventArgs) Handles WebCamCapture1.ImageCaptured
        PictureBox1.Image = e.WebCamImage
    End Sub

    Private Sub ButtonX1_Click(sender As Object, e As EventArgs) Handles ButtonX1.Click
        frmScreeny.PictureBox1.Image = PictureBox1.Image
        frmScreeny.btnKopieSpeichern.Enabled = True
        Me.Close()
    End Sub

    Private Sub frmWebcam_FormClosing(sender As Object, e As FormClosingEventArgs) Handles Me.FormClosing
        WebCamCapture1.Stop()
    End Sub
End Class
