''' <summary>The bar manager of the forms.</summary>
Public Class NTSBarManager
  Inherits DevExpress.XtraBars.BarManager
End Class

''' <summary>A tool bar of the forms.</summary>
Public Class NTSBar
  Inherits DevExpress.XtraBars.Bar

  ''' <summary>Each button's tool tip: its caption and, where it has one, its shortcut key.</summary>
  Public Sub NTSSetToolTip()
    For Each l As DevExpress.XtraBars.LinkPersistInfo In LinksPersistInfo
      Dim item As DevExpress.XtraBars.BarItem = l.Item
      item.Hint = item.Caption & If(item.ItemShortcut Is Nothing, "", " (" & item.ItemShortcut.Key.ToString().Replace(", ", "+") & ")")
    Next
  End Sub
End Class

Public Class NTSBarButtonItem
  Inherits DevExpress.XtraBars.BarButtonItem
  Private strGlyphPath As String = ""
  ''' <summary>An image file for the button's glyph, where one is named and there.</summary>
  Public Property GlyphPath As String
    Get
      Return strGlyphPath
    End Get
    Set(value As String)
      strGlyphPath = value
      If value <> "" AndAlso IO.File.Exists(value) Then Glyph = Image.FromFile(value)
    End Set
  End Property
End Class

Public Class NTSBarSubItem
  Inherits DevExpress.XtraBars.BarSubItem
  Private strGlyphPath As String = ""
  Public Property GlyphPath As String
    Get
      Return strGlyphPath
    End Get
    Set(value As String)
      strGlyphPath = value
      If value <> "" AndAlso IO.File.Exists(value) Then Glyph = Image.FromFile(value)
    End Set
  End Property
End Class

''' <summary>A menu item; NTSIsCheckBox makes it one that is ticked or not.</summary>
Public Class NTSBarMenuItem
  Inherits DevExpress.XtraBars.BarButtonItem
  Public NTSIsCheckBox As Boolean
End Class

Partial Public Class NTSLabel
  Inherits Label
End Class

Partial Public Class NTSPanel
  Inherits Panel
End Class

Public Class NTSButton
  Inherits Button
End Class

''' <summary>A dialog to choose a file.</summary>
Public Class NTSOpenFileDialog
  Inherits System.ComponentModel.Component
  Private dlg As New OpenFileDialog
  Public Property FileName As String
    Get
      Return dlg.FileName
    End Get
    Set(value As String)
      dlg.FileName = value
    End Set
  End Property
  Public Function ShowDialog() As DialogResult
    Return dlg.ShowDialog()
  End Function
End Class
