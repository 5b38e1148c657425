Partial Public Class CLD__BASE

  ''' <summary>Writes one line of the activity log: who did what, when, in which program.</summary>
  Public Overridable Sub ScriviActLog(ByVal strDitta As String, ByVal strProg As String, ByVal strNomOgg As String, ByVal strDesLog As String, ByVal strTesto As String)
    ScriviActLog(strDitta, strProg, strNomOgg, strDesLog, "", "", "", strTesto, True)
  End Sub

  ''' <summary>
  ''' Writes one line of the activity log: who, when, in which program, on what (strNomOgg, strChiave), the kind of
  ''' object and of operation, and the text. Returns "" when written, else the reason; with bThrow the reason is
  ''' thrown instead.
  ''' </summary>
  Public Overridable Function ScriviActLog(ByVal strDitta As String, ByVal strProg As String, ByVal strNomOgg As String, ByVal strDesLog As String,
                                           ByVal strChiave As String, ByVal strTipoOgg As String, ByVal strTipoOper As String, ByVal strTesto As String,
                                           ByVal bThrow As Boolean) As String
    Try
      Execute("INSERT INTO actlog (codditt, al_data, al_opnome, al_prog, al_nomogg, al_deslog, al_chiave, al_tipoogg, al_tipooper, al_testo) " &
              "VALUES (@ditta, @data, @op, @prog, @ogg, @des, @chiave, @tipoogg, @tipooper, @testo)",
              CLE__APP.DBTIPO.DBAZI, New Dictionary(Of String, Object) From {{"@ditta", strDitta}, {"@data", Now}, {"@op", oApp.User.Nome}, {"@prog", strProg},
                                                                             {"@ogg", strNomOgg}, {"@des", strDesLog}, {"@chiave", strChiave}, {"@tipoogg", strTipoOgg},
                                                                             {"@tipooper", strTipoOper}, {"@testo", strTesto}})
      Return ""
    Catch ex As Exception
      If bThrow Then Throw
      Return oApp.Tr(Me, 639329195990675000, "Log attività non scritto: ") & ex.Message
    End Try
  End Function

End Class
