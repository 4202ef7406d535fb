Public Class frmBildGross
End Class
