Imports System.Globalization

''' <summary>
''' A text box for numbers: it takes digits, the sign and the decimal separator only. NTSSetParamTabe makes it hold
''' a code of a table, which the zoom (F5) lists.
''' </summary>
Public Class NTSTextBoxNum
  Inherits TextBox

  ''' <summary>The editor settings the designers set (appearance, buttons, length).</summary>
  Public ReadOnly Properties As New DevExpress.XtraEditors.Repository.RepositoryItemButtonEdit
  Public NTSDbField As String = ""
  Public NTSFormat As String = ""
  Public NTSForzaVisZoom As Boolean
  ''' <summary>The value as it was last checked (Validated).</summary>
  Public NTSOldValue As String = ""
  Public NTSCaption As String = ""
  ''' <summary>The number of the table whose codes the box holds (NTSZOOM.TabelleZoom), 0 for none.</summary>
  Public NTSTabe As Integer

  Public Sub New()
    TextAlign = HorizontalAlignment.Right
  End Sub

  ''' <summary>A number shown in strFormato.</summary>
  Public Sub NTSSetParam(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal strFormato As String)
    NTSCaption = strCaption
    NTSFormat = strFormato
  End Sub

  ''' <summary>A numeric code of the table number nTabe (NTSZOOM.TabelleZoom), which the zoom lists.</summary>
  Public Sub NTSSetParamTabe(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal nTabe As Integer)
    NTSSetParam(Menu, strCaption, "0")
    NTSTabe = nTabe
  End Sub

  ''' <summary>The table that the box's zoom lists, or "" when it has none.</summary>
  Public Function NTSTabellaZoom() As String
    If NTSZOOM.TabelleZoom.ContainsKey(NTSTabe) Then Return NTSZOOM.TabelleZoom(NTSTabe)
    Return ""
  End Function

  ''' <summary>Checks the value as leaving the box does (Validating, then Validated), where it changed since it was last checked.</summary>
  Public Sub NTSValida()
    If Text = NTSOldValue Then Return
    Dim e As New System.ComponentModel.CancelEventArgs
    OnValidating(e)
    If Not e.Cancel Then OnValidated(EventArgs.Empty)
  End Sub

  ''' <summary>The value checked becomes the box's old value.</summary>
  Protected Overrides Sub OnValidated(ByVal e As EventArgs)
    MyBase.OnValidated(e)
    NTSOldValue = Text
  End Sub

  Protected Overrides Sub OnKeyPress(ByVal e As KeyPressEventArgs)
    Dim strDec As String = CultureInfo.CurrentCulture.NumberFormat.NumberDecimalSeparator
    If Not (Char.IsControl(e.KeyChar) OrElse Char.IsDigit(e.KeyChar) OrElse e.KeyChar = "-"c OrElse strDec.Contains(e.KeyChar)) Then e.Handled = True
    MyBase.OnKeyPress(e)
  End Sub

End Class

''' <summary>A text box for a date: leaving it with a text that is no date (or empty, where it may not be) is refused.</summary>
Public Class NTSTextBoxData
  Inherits TextBox

  Public ReadOnly Property Properties As New DevExpress.XtraEditors.Repository.RepositoryItemTextEdit
  Public Property NTSDbField As String = ""
  Public Property NTSForzaVisZoom As Boolean
  Public Property NTSOldValue As String = ""
  Public NTSCaption As String = ""
  Public NTSAllowEmpty As Boolean = True
  Public oMenu As CLE__MENU

  ''' <summary>The box's caption; bAllowEmpty says whether it may stay empty.</summary>
  Public Sub NTSSetParam(ByRef Menu As CLE__MENU, ByVal strCaption As String, ByVal bAllowEmpty As Boolean)
    oMenu = Menu
    NTSCaption = strCaption
    NTSAllowEmpty = bAllowEmpty
  End Sub

  ''' <summary>Why the typed text is refused, or "" when it is taken.</summary>
  Public Function NTSValida(ByVal strTesto As String) As String
    Dim d As Date
    If strTesto.Trim() = "" Then Return If(NTSAllowEmpty, "", NTSCaption & ": il valore è obbligatorio")
    If Not Date.TryParse(strTesto, CultureInfo.CurrentCulture, DateTimeStyles.None, d) Then Return NTSCaption & ": il valore deve essere una data"
    Return ""
  End Function

  Protected Overrides Sub OnEnter(ByVal e As EventArgs)
    NTSOldValue = Text
    MyBase.OnEnter(e)
  End Sub

  Protected Overrides Sub OnValidating(ByVal e As System.ComponentModel.CancelEventArgs)
    Dim strErr As String = NTSValida(Text)
    If strErr <> "" Then
      If oMenu IsNot Nothing Then oMenu.App.MsgBoxErr(strErr) Else MessageBox.Show(strErr)
      e.Cancel = True
      Return
    End If
    MyBase.OnValidating(e)
  End Sub

End Class
