#Region " Imports "

Imports SytaVan.CLN__STD
Imports SytaVan.CLN__STD.Parametri
Imports SytaVan.BEWhereItem.TipoOperatoreLogico
Imports SytaVan.BEWhereItem.TipoOperatoreRelazionale
Imports SytaVan.BEWhereItem
Imports SytaVan.BEWhereCollection

#End Region

Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region " Dichiarazioni "

    'Dichiarazione degli oggetti grafici...

#End Region

End Class
