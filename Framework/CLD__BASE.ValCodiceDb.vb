''' <summary>Looking a code up in its table.</summary>
Partial Public Class CLD__BASE

  ''' <summary>
  ''' Looks strCodice up among the company's rows of the table that strTabella names (CampiCodice: TABxxxx is
  ''' tabxxxx by tb_codxxxx, ANAGRA is anagra by an_conto, ARTICO is artico by ar_codart); strTipo "N" for a
  ''' numeric code, "S" for a text. Found, it hands back the description in strDescr and True; otherwise
  ''' strDescr says what is missing. dttOut gets the rows found.
  ''' The last three arguments are passed empty by every caller.
  ''' </summary>
  Public Overridable Function ValCodiceDb(ByVal strCodice As String, ByVal strDitta As String, ByVal strTabella As String, ByVal strTipo As String,
                                          Optional ByRef strDescr As String = "", Optional ByRef dttOut As DataTable = Nothing,
                                          Optional ByVal strOpz1 As String = "", Optional ByVal strOpz2 As String = "",
                                          Optional ByVal strOpz3 As String = "") As Boolean
    Dim strCampi As String() = CampiCodice(strTabella)
    Dim oCodice As Object = If(strTipo = "N", CObj(NTSCDec(strCodice)), CObj(strCodice))
    dttOut = OpenRecordset("SELECT * FROM " & strCampi(0) & " WHERE codditt = @ditta AND " & strCampi(1) & " = @codice", CLE__APP.DBTIPO.DBAZI, strTabella, Nothing,
                           New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@codice", oCodice}}).Tables(strTabella)
    If dttOut.Rows.Count = 0 Then
      strDescr = oApp.Tr(Me, 639329195989112500, "Codice |" & strCodice & "| non trovato in |" & strTabella & "|")
      Return False
    End If
    strDescr = If(dttOut.Columns.Contains(strCampi(2)), NTSCStr(dttOut.Rows(0)(strCampi(2))), "")
    Return True
  End Function

End Class
