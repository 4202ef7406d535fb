Public Class frmHilfe
End Class
