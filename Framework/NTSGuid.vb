''' <summary>The fixed identity (a GUID) that a class of the program carries.</summary>
<AttributeUsage(AttributeTargets.Class)>
Public Class NTSGuid
  Inherits Attribute

  Public ReadOnly Guid As String

  Public Sub New(ByVal strGuid As String)
    Guid = strGuid
  End Sub
End Class
