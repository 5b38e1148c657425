Imports System.ComponentModel

''' <summary>What the forms' designers set on a label: the field it shows and its tool tip.</summary>
Partial Public Class NTSLabel
  Public NTSDbField As String = ""
  Public Tooltip As String = ""
End Class

''' <summary>What the forms' designers set on a panel: its appearance and border, drawn as a plain panel's.</summary>
Partial Public Class NTSPanel
  Implements ISupportInitialize

  Public ReadOnly Appearance As New DevExpress.Utils.AppearanceObject
  Public NTSActiveTrasparency As Boolean
  Private nBordo As DevExpress.XtraEditors.Controls.BorderStyles = DevExpress.XtraEditors.Controls.BorderStyles.Default

  Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
    Get
      Return nBordo
    End Get
    Set(ByVal value As DevExpress.XtraEditors.Controls.BorderStyles)
      nBordo = value
      MyBase.BorderStyle = If(value = DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, Windows.Forms.BorderStyle.None, Windows.Forms.BorderStyle.FixedSingle)
    End Set
  End Property

  Public Sub BeginInit() Implements ISupportInitialize.BeginInit
  End Sub

  ''' <summary>Takes the background colour of the appearance, where it is set.</summary>
  Public Sub EndInit() Implements ISupportInitialize.EndInit
    If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
  End Sub
End Class

''' <summary>What the forms' designers set on a button: its context menu.</summary>
Partial Public Class NTSButton
  Public NTSContextMenu As ContextMenuStrip
End Class
