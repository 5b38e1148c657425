Imports System.Drawing.Text
Imports SytaVan.CLDPERSIST
Imports SytaVan.CLPUBWIZARDS
Imports System.Data.SqlClient
Imports SytaVan.NTSCLIENT
Imports SytaVan.CLDSTRUTTURE

Partial Public Class FRMORGRIN
    Inherits SytaVan.FRM__CHIL
#Region "Dichiarazione Controlli"

#End Region 'Controlli

End Class
