Partial Public Class NTSPanel
  Implements System.ComponentModel.ISupportInitialize

  ''' <summary>The panel's colours: a back colour that is used (Options.UseBackColor) becomes the panel's own.</summary>
  Public ReadOnly Property Appearance As New DevExpress.Utils.AppearanceObject
  ''' <summary>The panel lets the form's background show through.</summary>
  Public Property NTSActiveTrasparency As Boolean

  ''' <summary>The panel's border, as the designer names it.</summary>
  Public Shadows Property BorderStyle As DevExpress.XtraEditors.Controls.BorderStyles
    Get
      Select Case MyBase.BorderStyle
        Case Windows.Forms.BorderStyle.FixedSingle : Return DevExpress.XtraEditors.Controls.BorderStyles.Simple
        Case Windows.Forms.BorderStyle.Fixed3D : Return DevExpress.XtraEditors.Controls.BorderStyles.Style3D
        Case Else : Return DevExpress.XtraEditors.Controls.BorderStyles.NoBorder
      End Select
    End Get
    Set(value As DevExpress.XtraEditors.Controls.BorderStyles)
      Select Case value
        Case DevExpress.XtraEditors.Controls.BorderStyles.NoBorder, DevExpress.XtraEditors.Controls.BorderStyles.Default
          MyBase.BorderStyle = Windows.Forms.BorderStyle.None
        Case DevExpress.XtraEditors.Controls.BorderStyles.Style3D
          MyBase.BorderStyle = Windows.Forms.BorderStyle.Fixed3D
        Case Else
          MyBase.BorderStyle = Windows.Forms.BorderStyle.FixedSingle
      End Select
    End Set
  End Property

  Public Sub BeginInit() Implements System.ComponentModel.ISupportInitialize.BeginInit
  End Sub

  ''' <summary>The designer's settings are in: the appearance's back colour is applied.</summary>
  Public Sub EndInit() Implements System.ComponentModel.ISupportInitialize.EndInit
    If Appearance.Options.UseBackColor Then BackColor = Appearance.BackColor
  End Sub

End Class
