''' <summary>
''' The base of the document entities: a document's rows (dttEC) and the serial numbers of its rows (dttMOVMATR),
''' which the programs that generate documents fill.
''' </summary>
Public Class CLEMGDOCU
  Inherits CLE__BASE

  Public dttEC As DataTable
  Public dttMOVMATR As DataTable

End Class
