' Stands in for the designer-generated typed DataSet of Lizenzomat.sdf.
Public Class LizenzomatDataSet
    Inherits DataSet
End Class
