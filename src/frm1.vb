Public Class frm1
    Private Bild As Bitmap
    Private Anfang As Point
    Private Bereich As Rectangle

    ' The screen is copied before this window exists, so it shows what lay under it.
    Public Sub New()
        ' As in frmScreeny: the hidden windows must vanish from the screen before it is copied.
        Threading.Thread.Sleep(500)
        Application.DoEvents()
        Dim r As Rectangle = Screen.PrimaryScreen.Bounds
        Bild = New Bitmap(r.Width, r.Height)
        Using g As Graphics = Graphics.FromImage(Bild)
            g.CopyFromScreen(r.Location, Point.Empty, r.Size)
        End Using
        InitializeComponent()
        Bounds = r
    End Sub

    Private Sub frm1_MouseDown(sender As Object, e As MouseEventArgs) Handles Me.MouseDown
        Anfang = e.Location
    End Sub

    Private Sub frm1_MouseMove(sender As Object, e As MouseEventArgs) Handles Me.MouseMove
        If e.Button <> MouseButtons.Left Then Exit Sub
        Bereich = New Rectangle(Math.Min(Anfang.X, e.X), Math.Min(Anfang.Y, e.Y), Math.Abs(e.X - Anfang.X), Math.Abs(e.Y - Anfang.Y))
        Invalidate()
    End Sub

    Private Sub frm1_Paint(sender As Object, e As PaintEventArgs) Handles Me.Paint
        e.Graphics.DrawImage(Bild, 0, 0)
        e.Graphics.DrawRectangle(Pens.Red, Bereich)
    End Sub

    Private Sub frm1_MouseUp(sender As Object, e As MouseEventArgs) Handles Me.MouseUp
        Bereich.Intersect(New Rectangle(Point.Empty, Bild.Size))
        If Bereich.Width > 0 And Bereich.Height > 0 Then
            frmScreeny.PictureBox1.Image = Bild.Clone(Bereich, Bild.PixelFormat)
            frmScreeny.btnKopieSpeichern.Enabled = True
        End If
        Zurueck()
    End Sub

    Private Sub frm1_KeyDown(sender As Object, e As KeyEventArgs) Handles Me.KeyDown
        If e.KeyCode = Keys.Escape Then Zurueck()
    End Sub

    Private Sub Zurueck()
        Form1.Show()
        frmNeu.Show()
        frmScreeny.Show()
        Me.Close()
    End Sub
End Class
