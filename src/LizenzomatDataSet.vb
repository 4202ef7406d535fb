' The DataSet that Form1's designer declares; nothing fills it.
Public Class LizenzomatDataSet
    Inherits DataSet
End Class
