Partial Public Class CLE__BASE

  ''' <summary>The entity's table, as Init names it (strTabella).</summary>
  Public Property strNomeTabella As String
    Get
      Return strTabella
    End Get
    Set(ByVal value As String)
      strTabella = value
    End Set
  End Property

End Class
