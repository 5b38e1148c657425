''' <summary>
''' The base of the entities that run a job rather than keep a table (imports, generations): what CLE__BASE holds,
''' and whether the job's log has messages to show (LogError).
''' </summary>
Partial Public Class CLE__BASN
  Inherits CLE__BASE

  ''' <summary>Whether lines were written to the log since LogStart.</summary>
  Public LogError As Boolean

  ''' <summary>Starts the job's log, with no messages yet.</summary>
  Public Overrides Function LogStart(ByVal strProg As String, ByVal strTesto As String) As Boolean
    LogError = False
    Return MyBase.LogStart(strProg, strTesto)
  End Function

  ''' <summary>Writes a line to the log, which then has messages to show.</summary>
  Public Overrides Sub LogWrite(ByVal strTesto As String, ByVal bTime As Boolean)
    MyBase.LogWrite(strTesto, bTime)
    LogError = True
  End Sub

End Class
