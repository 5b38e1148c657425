Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL
End Class
