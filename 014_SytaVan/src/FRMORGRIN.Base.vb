Imports SytaVan.CLE__CLASS

Partial Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL

End Class
