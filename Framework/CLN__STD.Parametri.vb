Partial Public Module CLN__STD

  ''' <summary>The longest article code (artico.ar_codart).</summary>
  Public Const CodartMaxLen As Integer = 50

End Module
