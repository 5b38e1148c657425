''' <summary>The sizes table (TABHHTG): the entity behind FRMARHHTG.</summary>
Public Class CLEARHHTG
  Inherits CLE__BASE

  ''' <summary>A new size starts with code 0 and blank descriptions, for the user to fill in.</summary>
  Public Overrides Sub SetDefaultValue(ByRef ds As DataSet)
    MyBase.SetDefaultValue(ds)
    ds.Tables("TABHHTG").Columns("tb_codhhtg").DefaultValue = 0
    ds.Tables("TABHHTG").Columns("tb_deshhtg").DefaultValue = " "
    ds.Tables("TABHHTG").Columns("tb_deshhtgen").DefaultValue = " "
  End Sub

End Class
