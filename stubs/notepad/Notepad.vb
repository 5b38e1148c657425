Imports System.IO

''' <summary>
''' Stand-in for Windows' Notepad, which the programs start to show a text file (NTSProcessStart("notepad", log)):
''' notepad FILE shows the file's text in a window, under the file's name.
''' </summary>
Public Module Notepad

  Public Function Main(ByVal args As String()) As Integer
    If args.Length = 0 Then
      Console.Error.WriteLine("Uso: notepad FILE")
      Return 1
    End If
    Dim strFile As String = String.Join(" ", args)
    Application.EnableVisualStyles()
    Using frm As New Form With {.Text = Path.GetFileName(strFile) & " - Blocco note", .Size = New Size(640, 480)}
      Dim edTesto As New TextBox With {.Name = "edTesto", .Multiline = True, .ReadOnly = True, .ScrollBars = ScrollBars.Both, .WordWrap = False,
                                       .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .Text = File.ReadAllText(strFile)}
      frm.Controls.Add(edTesto)
      AddHandler frm.Shown, Sub() edTesto.Select(0, 0)
      Application.Run(frm)
    End Using
    Return 0
  End Function

End Module
