Imports BusinessLogic
Imports BusinessLogic.Utility
Imports SytaVan.CLE__CLASS
Imports SytaVan.CLN__STD
Imports SytaVan.OTSSchedaOC__STD
Imports TBridge.Cliente
Imports System.IO.File
Imports System.datetime
Imports SytaVan.VENIFNORTE_Cls
Imports BusinessLogic.UnitBIBridge
Imports DASINTERFACESTD
Imports System.text.RegularExpressions


Partial Public Class FRMORGRIN
    Inherits FRM__CHIL

#Region "Dichiarazioni"


#End Region


End Class
