Partial Public Class CLD__BASE

  ''' <summary>
  ''' Sets the numbering counter (TABNUMA) of type strTipo, series strSerie and year nAnno to lNumero, the number
  ''' just taken; with bSoloAvanti the counter only moves forward. Returns lNumero. bOpzione, strOpzione and
  ''' oTransazione are taken as the callers give them: the counter is written at once.
  ''' </summary>
  Public Overridable Function AggNuma(ByVal strDitta As String, ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer,
                                      ByVal lNumero As Integer, Optional ByVal bSoloAvanti As Boolean = True, Optional ByVal bOpzione As Boolean = False,
                                      Optional ByVal strOpzione As String = "", Optional ByVal oTransazione As Object = Nothing) As Integer
    Dim oPar As New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@tipo", strTipo}, {"@serie", strSerie}, {"@anno", nAnno}, {"@num", lNumero}}
    Execute("INSERT INTO tabnuma (codditt, tb_numtipo, tb_numserie, tb_numanno, tb_numprog) VALUES (@ditta, @tipo, @serie, @anno, @num) " &
            "ON DUPLICATE KEY UPDATE tb_numprog = " & If(bSoloAvanti, "GREATEST(tb_numprog, @num)", "@num"), CLE__APP.DBTIPO.DBAZI, oPar)
    Return lNumero
  End Function

End Class
