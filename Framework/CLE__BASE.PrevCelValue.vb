Partial Public Class CLE__BASE

  ''' <summary>The columns (each NAME;) whose next change an entity does not take as the user's.</summary>
  Public strPrevCelValue As String = ""

End Class
