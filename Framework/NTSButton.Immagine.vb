Imports System.IO

Partial Public Class NTSButton

  Private strImageText As String = ""
  Private strImagePath As String = ""

  ''' <summary>The caption shown under the button's image, where the button has one.</summary>
  Public Property ImageText As String
    Get
      Return strImageText
    End Get
    Set(value As String)
      strImageText = value
      If Image IsNot Nothing Then Text = value
    End Set
  End Property

  ''' <summary>An image file for the button: shown above ImageText, where one is named and there.</summary>
  Public Property ImagePath As String
    Get
      Return strImagePath
    End Get
    Set(value As String)
      strImagePath = value
      If value = "" OrElse Not File.Exists(value) Then Return
      Image = Drawing.Image.FromFile(value)
      TextImageRelation = Windows.Forms.TextImageRelation.ImageAboveText
      Text = strImageText
    End Set
  End Property

End Class
