' Stand-in for the missing large-picture window; Form1 sets its Text and PictureBox1.Image.
Public Class frmBildGross
End Class
