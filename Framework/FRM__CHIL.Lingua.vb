Imports System.IO

Partial Public Class FRM__CHIL

  ''' <summary>
  ''' Before the form's own Load: where the language setting names a translation (not the Italian the forms
  ''' are written in), the title and the controls take the texts of its translation file.
  ''' </summary>
  Protected Overrides Sub OnLoad(ByVal e As EventArgs)
    If oApp IsNot Nothing AndAlso Not String.Equals(oApp.Lingua, "IT", StringComparison.OrdinalIgnoreCase) Then
      LocalizationManager.AssignTranslatedTextToProperties(Me, oApp.LinguaDir & Path.DirectorySeparatorChar, oApp.Lingua)
    End If
    MyBase.OnLoad(e)
  End Sub

End Class
