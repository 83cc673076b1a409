' Stand-in for notepad.exe, the text editor the program opens result and error files with, which
' cannot be had here. It is started with the path of a text file and shows the file read-only in a
' window (or why it cannot be read).
Module Notepad

    Sub Main(ByVal args() As String)
        ' la ruta llega sin comillas: los espacios la parten en varios argumentos
        Dim archivo As String = RutaReal(String.Join(" ", args))
        Dim texto As String
        Try
            texto = String.Join(vbCrLf, Lineas(archivo))
        Catch ex As Exception
            texto = ex.Message
        End Try
        Dim ventana As New Form With {.Text = Path.GetFileName(archivo) & " - Bloc de notas", .Size = New Size(800, 550)}
        Dim caja As New TextBox With {.Multiline = True, .ReadOnly = True, .WordWrap = False, .ScrollBars = ScrollBars.Both,
                                      .Dock = DockStyle.Fill, .Font = New Font(FontFamily.GenericMonospace, 9), .Text = texto}
        ventana.Controls.Add(caja)
        AddHandler ventana.Shown, Sub() caja.Select(0, 0)
        Application.Run(ventana)
    End Sub

End Module
