''' <summary>The entity of the sales documents (delivery notes, invoices, receipts), created by name as BEVEBOLL.</summary>
Public Class CLEVEBOLL
  Inherits CLEMGDOCU

End Class
