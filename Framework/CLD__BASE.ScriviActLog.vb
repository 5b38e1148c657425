Partial Public Class CLD__BASE

  ''' <summary>
  ''' Writes strTesto, what a run of strProg did, to the activity log under strNomOgg and strDesLog (ScriviActLog).
  ''' The callers' kind of record (strTipo "M", strEsito "E", strChiave, bX) has no column of its own here.
  ''' Returns what is added to the caller's report: "" once written.
  ''' </summary>
  Public Overridable Function ScriviActLog(ByVal strDitta As String, ByVal strProg As String, ByVal strNomOgg As String, ByVal strDesLog As String,
                                           ByVal strChiave As String, ByVal strTipo As String, ByVal strEsito As String, ByVal strTesto As String,
                                           ByVal bX As Boolean) As String
    ScriviActLog(strDitta, strProg, strNomOgg, strDesLog, strTesto)
    Return ""
  End Function

End Class
