''' <summary>
''' The entity of the sales documents (delivery notes, invoices): a warehouse document made out to a customer.
''' </summary>
Public Class CLEVEBOLL
  Inherits CLEMGDOCU

  ''' <summary>Checks the head as a warehouse document, and that its customer (et_conto) is one of the company's accounts.</summary>
  Public Overrides Function OkTestata() As Boolean
    If Not MyBase.OkTestata() Then Return False
    If ocldBase.ValCodiceDb(NTSCStr(dttET.Rows(0)!et_conto), strDittaCorrente, "ANAGRA", "N") Then Return True
    ThrowRemoteEvent(New NTSEventArgs("", oApp.Tr(Me, 0, "Cliente |" & NTSCStr(dttET.Rows(0)!et_conto) & "| inesistente")))
    Return False
  End Function

End Class
