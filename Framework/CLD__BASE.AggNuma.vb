Partial Public Class CLD__BASE

  ''' <summary>
  ''' Notes lNumero as taken among the documents of kind strTipo, series strSerie and year nAnno (tabnuma), so that
  ''' LegNuma goes on after it; a lower number leaves the last one as it is. Returns lNumero. The other arguments
  ''' are the callers' flags, which the numbering does not depend on.
  ''' </summary>
  Public Overridable Function AggNuma(ByVal strDitta As String, ByVal strTipo As String, ByVal strSerie As String, ByVal nAnno As Integer,
                                      ByVal lNumero As Integer, ByVal bX As Boolean, ByVal bY As Boolean, ByVal strZ As String, ByVal oZ As Object) As Integer
    Execute("INSERT INTO tabnuma (codditt, tb_numtipo, tb_numserie, tb_numanno, tb_numprog) VALUES (@ditta, @tipo, @serie, @anno, @numero)" &
            " ON DUPLICATE KEY UPDATE tb_numprog = GREATEST(tb_numprog, @numero)", CLE__APP.DBTIPO.DBAZI,
            New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@tipo", strTipo}, {"@serie", strSerie}, {"@anno", nAnno}, {"@numero", lNumero}})
    Return lNumero
  End Function

End Class
