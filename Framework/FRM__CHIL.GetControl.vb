Partial Public Class FRM__CHIL

  ''' <summary>
  ''' Adds to strInfo a line "name;value" for each named control that ctl holds (at any depth) and that takes a value:
  ''' a text box or list (its text), a check box or radio button (whether it is checked), a button (its text).
  ''' </summary>
  Public Sub GetControl(ByVal ctl As Control, ByRef strInfo As String)
    For Each c As Control In ctl.Controls
      If c.Name <> "" Then
        If TypeOf c Is CheckBox Then
          strInfo &= c.Name & ";" & CType(c, CheckBox).Checked.ToString() & vbCrLf
        ElseIf TypeOf c Is RadioButton Then
          strInfo &= c.Name & ";" & CType(c, RadioButton).Checked.ToString() & vbCrLf
        ElseIf TypeOf c Is TextBoxBase OrElse TypeOf c Is ListControl OrElse TypeOf c Is ButtonBase Then
          strInfo &= c.Name & ";" & c.Text & vbCrLf
        End If
      End If
      GetControl(c, strInfo)
    Next
  End Sub

End Class
