Partial Public Class FRM__CHIL

  ''' <summary>
  ''' Adds to strInfo a line "name;value" for each named control that ctl holds (at any depth) and that takes a value:
  ''' a text box or list (its text), a check box or radio button (whether it is checked), a button (its text).
  ''' </summary>
  Public Sub GetControl(ByVal ctl As Control, ByRef strInfo As String)
    For Each ctlFiglio As Control In ctl.Controls
      If ctlFiglio.Name <> "" Then
        If TypeOf ctlFiglio Is CheckBox Then
          strInfo &= ctlFiglio.Name & ";" & CType(ctlFiglio, CheckBox).Checked.ToString() & vbCrLf
        ElseIf TypeOf ctlFiglio Is RadioButton Then
          strInfo &= ctlFiglio.Name & ";" & CType(ctlFiglio, RadioButton).Checked.ToString() & vbCrLf
        ElseIf TypeOf ctlFiglio Is TextBoxBase OrElse TypeOf ctlFiglio Is ListControl OrElse TypeOf ctlFiglio Is ButtonBase Then
          strInfo &= ctlFiglio.Name & ";" & ctlFiglio.Text & vbCrLf
        End If
      End If
      GetControl(ctlFiglio, strInfo)
    Next
  End Sub

End Class
