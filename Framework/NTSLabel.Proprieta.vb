Partial Public Class NTSLabel

  ''' <summary>The database column the label shows, where it is bound to one.</summary>
  Public Property NTSDbField As String = ""

  Private strTooltip As String = ""
  ''' <summary>The text shown when the mouse rests on the label.</summary>
  Public Property Tooltip As String
    Get
      Return strTooltip
    End Get
    Set(value As String)
      strTooltip = value
      If oTip Is Nothing AndAlso value <> "" Then oTip = New ToolTip
      If oTip IsNot Nothing Then oTip.SetToolTip(Me, value)
    End Set
  End Property
  Private oTip As ToolTip

End Class
