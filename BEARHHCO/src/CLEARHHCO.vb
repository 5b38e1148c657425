''' <summary>The colours table (TABHHCO): the entity behind FRMARHHCO.</summary>
Public Class CLEARHHCO
  Inherits CLE__BASE

  ''' <summary>A new colour starts with code 0 and blank descriptions, for the user to fill in.</summary>
  Public Overrides Sub SetDefaultValue(ByRef ds As DataSet)
    MyBase.SetDefaultValue(ds)
    ds.Tables("TABHHCO").Columns("tb_codhhco").DefaultValue = 0
    ds.Tables("TABHHCO").Columns("tb_deshhco").DefaultValue = " "
    ds.Tables("TABHHCO").Columns("tb_deshhcoen").DefaultValue = " "
  End Sub

End Class
