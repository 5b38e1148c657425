Partial Public Class CLD__BASE

  ''' <summary>
  ''' Looks strCodice up in the company's rows of the code table strTabella (TABHHNE, ARTICO, ANAGRA …, see
  ''' CampiCodice), as a number (strTipo "N") or a text ("S"). True when found: strDescr gets its description and
  ''' dttOut its row. strPar1 … strPar3 are further options of the look-up that the callers leave empty.
  ''' </summary>
  Public Overridable Function ValCodiceDb(ByVal strCodice As String, ByVal strDitta As String, ByVal strTabella As String, ByVal strTipo As String,
                                          Optional ByRef strDescr As String = "", Optional ByRef dttOut As DataTable = Nothing,
                                          Optional ByVal strPar1 As String = "", Optional ByVal strPar2 As String = "",
                                          Optional ByVal strPar3 As String = "") As Boolean
    Dim c As String() = CampiCodice(strTabella)
    Dim oCodice As Object = If(strTipo = "N", CObj(NTSCDec(strCodice)), CObj(NTSCStr(strCodice)))
    dttOut = OpenRecordset("SELECT * FROM " & c(0) & " WHERE codditt = @ditta AND " & c(1) & " = @codice", CLE__APP.DBTIPO.DBAZI, strTabella, Nothing,
                           New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@codice", oCodice}}).Tables(strTabella)
    If dttOut.Rows.Count = 0 Then
      strDescr = ""
      Return False
    End If
    strDescr = NTSCStr(dttOut.Rows(0)(c(2)))
    Return True
  End Function

End Class
