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
