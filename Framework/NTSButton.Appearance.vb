''' <summary>What the forms' designers set on a button's look: its font, taken when the button is made.</summary>
Partial Public Class NTSButton

  Public ReadOnly Appearance As New DevExpress.Utils.AppearanceObject

  Protected Overrides Sub OnCreateControl()
    MyBase.OnCreateControl()
    If Appearance.Options.UseFont AndAlso Appearance.Font IsNot Nothing Then Font = Appearance.Font
  End Sub

End Class
