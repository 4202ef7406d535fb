' Stands in for a webcam capture library: instead of a camera it delivers generated frames (a gradient with the time of day).
Namespace WebCam_Capture

    Public Class WebcamEventArgs
        Inherits EventArgs
        Public Property WebCamImage As Image
    End Class

    Public Class WebCamCapture
        Inherits System.ComponentModel.Component

        Private WithEvents Takt As New System.Windows.Forms.Timer
        Private Bildnummer As Integer

        Public Event ImageCaptured(ByVal source As Object, ByVal e As WebcamEventArgs)

        Public Property TimeToCapture_milliseconds As Integer
            Get
                Return Takt.Interval
            End Get
            Set(value As Integer)
                Takt.Interval = value
            End Set
        End Property

        Public Sub Start(ByVal frame As Integer)
            Bildnummer = frame
            Takt.Start()
        End Sub

        Public Sub [Stop]()
            Takt.Stop()
        End Sub

        Private Sub Takt_Tick(sender As Object, e As EventArgs) Handles Takt.Tick
            Bildnummer += 1
            Dim Bild As New Bitmap(320, 240)
            Using g As Graphics = Graphics.FromImage(Bild),
                  Verlauf As New Drawing2D.LinearGradientBrush(New Rectangle(0, 0, 320, 240), Color.FromArgb(Now.Second * 4, 80, 160), Color.Black, 45.0F),
                  Schrift As New Font(FontFamily.GenericSansSerif, 20)
                g.FillRectangle(Verlauf, 0, 0, 320, 240)
                g.DrawString(Now.ToLongTimeString & vbCrLf & "Bild " & Bildnummer, Schrift, Brushes.White, 20, 90)
            End Using
            RaiseEvent ImageCaptured(Me, New WebcamEventArgs With {.WebCamImage = Bild})
        End Sub
    End Class

End Namespace
