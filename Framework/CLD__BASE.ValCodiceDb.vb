Partial Public Class CLD__BASE

  ''' <summary>
  ''' Looks a code up in the company's table strTabella (TABxxxx: tabxxxx by tb_codxxxx, described by tb_desxxxx;
  ''' ARTICO by ar_codart; ANAGRA by an_conto), as a number (strTipo "N") or a text. Found: True, with its
  ''' description in strDescr and its row in dttOut; otherwise False with the reason in strDescr.
  ''' </summary>
  Public Overridable Function ValCodiceDb(ByVal strCodice As String, ByVal strDitta As String, ByVal strTabella As String, ByVal strTipo As String,
                                          Optional ByRef strDescr As String = "", Optional ByRef dttOut As DataTable = Nothing,
                                          Optional ByVal strPar1 As String = "", Optional ByVal strPar2 As String = "",
                                          Optional ByVal strPar3 As String = "") As Boolean
    Dim strTab As String = strTabella.ToLowerInvariant()
    Dim strCampo, strDesc As String
    Select Case strTab
      Case "artico" : strCampo = "ar_codart" : strDesc = "ar_descr"
      Case "anagra" : strCampo = "an_conto" : strDesc = "an_descr1"
      Case Else
        If Not strTab.StartsWith("tab") Then Throw New NTSException(oApp.Tr(Me, 0, "Tabella |" & strTabella & "| sconosciuta"))
        strCampo = "tb_cod" & strTab.Substring(3) : strDesc = "tb_des" & strTab.Substring(3)
    End Select
    Dim oCodice As Object = strCodice
    If strTipo = "N" Then
      Dim dCodice As Decimal
      If Not Decimal.TryParse(NTSCStr(strCodice).Trim(), Globalization.NumberStyles.Number, Globalization.CultureInfo.InvariantCulture, dCodice) Then
        strDescr = oApp.Tr(Me, 0, "Codice |" & strCodice & "| non numerico")
        Return False
      End If
      oCodice = dCodice
    End If
    Dim dtt As DataTable = OpenRecordset("SELECT * FROM " & strTab & " WHERE codditt = @ditta AND " & strCampo & " = @codice", CLE__APP.DBTIPO.DBAZI, strTabella, Nothing,
                                         New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@codice", oCodice}})
    dttOut = dtt
    If dtt.Rows.Count = 0 Then
      strDescr = oApp.Tr(Me, 0, "Codice |" & strCodice & "| inesistente in |" & strTabella & "|")
      Return False
    End If
    strDescr = NTSCStr(dtt.Rows(0)(strDesc))
    Return True
  End Function

End Class
