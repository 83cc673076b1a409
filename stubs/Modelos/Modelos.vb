' Shared part of the stand-ins for the model programs simges.exe, gescal.exe, optiges.exe, simrisk.exe,
' genesis.exe and punteo.exe, and for the viewers grafDMA.exe and notepad.exe, which cannot be had here.
' It reads the text files that AQTEscrituraDatos writes for the models (sections of elements, inflow
' files, series files) and writes the result files, all from and into the current directory.
Public Module Modelos

    ''' <summary>Líneas del archivo, leído como UTF-8 o, si no lo es, como ISO-8859-1.</summary>
    Public Function Lineas(ByVal archivo As String) As String()
        Dim bytes() As Byte = File.ReadAllBytes(archivo)
        Dim texto As String
        Try
            texto = New UTF8Encoding(False, True).GetString(bytes).TrimStart(ChrW(&HFEFF))
        Catch ex As DecoderFallbackException
            texto = Encoding.GetEncoding(28591).GetString(bytes)
        End Try
        Dim lista As New List(Of String)(texto.Replace(vbCrLf, vbLf).Split(ControlChars.Lf))
        If lista.Count > 0 AndAlso lista(lista.Count - 1) = "" Then lista.RemoveAt(lista.Count - 1)
        Return lista.ToArray
    End Function

    ''' <summary>Campos de una línea separados por espacios, tabuladores o ";"; los textos entre comillas son un campo, sin ellas.</summary>
    Public Function Campos(ByVal linea As String) As String()
        Return RegularExpressions.Regex.Matches(linea, """[^""]*""|[^\s;]+").Cast(Of RegularExpressions.Match)().Select(Function(m) m.Value.Trim(""""c)).ToArray
    End Function

    ''' <summary>
    ''' Ruta de un archivo o carpeta que llega como argumento. Mono quita las barras invertidas de los argumentos
    ''' sin comillas ("/datos\esc\f.res" llega como "/datosescf.res"): se buscan en el disco las carpetas que
    ''' separaban, desde la última barra "/".
    ''' </summary>
    Public Function RutaReal(ByVal texto As String) As String
        Dim i As Integer = texto.LastIndexOf("/"c)
        If i < 0 OrElse File.Exists(texto) OrElse Directory.Exists(texto) Then Return texto
        Return If(Busca(If(i = 0, "/", texto.Substring(0, i)), texto.Substring(i + 1)), texto)
    End Function

    Private Function Busca(ByVal carpeta As String, ByVal resto As String) As String
        If resto = "" Then Return carpeta
        If Not Directory.Exists(carpeta) Then Return Nothing
        For Each entrada As String In Directory.GetFileSystemEntries(carpeta).Where(Function(e) resto.StartsWith(Path.GetFileName(e), StringComparison.Ordinal))
            Dim ruta As String = Busca(entrada, resto.Substring(Path.GetFileName(entrada).Length))
            If ruta IsNot Nothing Then Return ruta
        Next
        Return Nothing
    End Function

    Public Function Txt(ByVal valor As Double) As String
        Return valor.ToString("0.###", CultureInfo.InvariantCulture)
    End Function

    ''' <summary>Año y mes que siguen en k meses al mes dado.</summary>
    Public Function Fecha(ByVal agnio As Integer, ByVal mes As Integer, ByVal k As Integer) As String
        Return (agnio + (mes - 1 + k) \ 12) & " " & ((mes - 1 + k) Mod 12 + 1)
    End Function

    Public Class Elemento
        Public Campos() As String
        Public Datos As New List(Of String())
        Public ReadOnly Property Nombre() As String
            Get
                Return If(Campos.Length > 1, Campos(1), "")
            End Get
        End Property
    End Class

    Public Class Seccion
        Public Nombre As String
        Public Elementos As New List(Of Elemento)
    End Class

    ''' <summary>
    ''' Secciones "[NOMBRE]" desde la línea dada: el número de elementos y una línea por elemento
    ''' (número "nombre" origen destino nLineas campos...) seguida de sus nLineas líneas de datos.
    ''' </summary>
    Public Function Secciones(ByVal lineas() As String, ByVal desde As Integer) As List(Of Seccion)
        Dim lista As New List(Of Seccion)
        Dim i As Integer = desde
        While i < lineas.Length
            Dim l As String = lineas(i).Trim
            i += 1
            If l.StartsWith("[") And l.EndsWith("]") Then
                Dim s As New Seccion With {.Nombre = l.Trim("["c, "]"c)}
                Dim n As Integer = CInt(Val(lineas(i)))
                i += 1
                For k As Integer = 1 To n
                    Dim e As New Elemento With {.Campos = Campos(lineas(i))}
                    i += 1
                    If e.Campos.Length >= 5 Then
                        For j As Integer = 1 To CInt(Val(e.Campos(4)))
                            e.Datos.Add(Campos(lineas(i)))
                            i += 1
                        Next
                    End If
                    s.Elementos.Add(e)
                Next
                lista.Add(s)
            End If
        End While
        Return lista
    End Function

    Public Function ElementosDe(ByVal secciones As List(Of Seccion), ByVal prefijo As String) As List(Of Elemento)
        Return secciones.Where(Function(s) s.Nombre.StartsWith(prefijo)).SelectMany(Function(s) s.Elementos).ToList
    End Function

    ''' <summary>Suma de los doce valores mensuales de las líneas de datos con ese TipoDato.</summary>
    Public Function TotalAnual(ByVal elementos As IEnumerable(Of Elemento), ByVal tipoDato As String) As Double
        Return elementos.SelectMany(Function(e) e.Datos).Where(Function(d) d(0) = tipoDato).Sum(Function(d) d.Skip(1).Sum(Function(v) Val(v)))
    End Function

    ''' <summary>Número de elementos de cada sección y, por elemento, el total anual de cada serie mensual.</summary>
    Public Function Resumen(ByVal secciones As List(Of Seccion)) As List(Of String)
        Dim r As New List(Of String)
        For Each s As Seccion In secciones
            r.Add(s.Nombre & ": " & s.Elementos.Count)
            For Each e As Elemento In s.Elementos.Where(Function(x) x.Campos.Length >= 5)
                r.Add("  " & e.Campos(0) & " " & e.Nombre)
                For Each d As String() In e.Datos.Where(Function(x) x.Length = 13 AndAlso IsNumeric(x(0)))
                    r.Add("    " & d(0) & ": total anual " & Txt(TotalAnual({e}, d(0))))
                Next
            Next
        Next
        Return r
    End Function

    ''' <summary>
    ''' Archivo de aportaciones de SIMGES: título, unidad, proyecto, número de series, nombres ("Año",
    ''' "Mes" y uno por serie) y una línea por mes (año mes valores) hasta FIN o una línea vacía.
    ''' </summary>
    Public Class Aportaciones
        Public Nombres() As String
        Public Fechas As New List(Of String)
        Public Valores As New List(Of Double())

        Public Sub New(ByVal archivo As String)
            Dim l() As String = Lineas(archivo)
            Nombres = Campos(l(4)).Skip(2).ToArray
            For i As Integer = 5 To l.Length - 1
                Dim c() As String = Campos(l(i))
                If c.Length < 2 OrElse Not IsNumeric(c(0)) Then Exit For
                Fechas.Add(c(0) & " " & c(1))
                Valores.Add(c.Skip(2).Select(Function(v) Val(v)).ToArray)
            Next
        End Sub

        ''' <summary>Valor del mes en la columna dada (1 la primera serie); 0 si el archivo no lo tiene.</summary>
        Public Function Valor(ByVal mes As Integer, ByVal columna As Integer) As Double
            If mes >= Valores.Count OrElse columna < 1 OrElse columna > Valores(mes).Length Then Return 0
            Return Valores(mes)(columna - 1)
        End Function
    End Class

    ''' <summary>
    ''' Archivo de series (simrisk.apo): título, "series aportaciones meses", nombres ("Año", "Mes" y
    ''' una por aportación) y, por serie, "SERIE n" y una línea por mes (año mes valores); al final FIN.
    ''' series(s)(mes)(aportación).
    ''' </summary>
    Public Sub EscribeSeries(ByVal archivo As String, ByVal nombres As IEnumerable(Of String), ByVal agnio As Integer, ByVal mes As Integer, ByVal series As List(Of Double()()))
        Dim l As New List(Of String) From {"""SERIES DE APORTACIONES""",
            series.Count & " " & nombres.Count & " " & If(series.Count > 0, series(0).Length, 0),
            """Año"" ""Mes"" " & String.Join(" ", nombres.Select(Function(n) """" & n & """"))}
        For s As Integer = 0 To series.Count - 1
            l.Add("SERIE " & (s + 1))
            For k As Integer = 0 To series(s).Length - 1
                l.Add(Fecha(agnio, mes, k) & " " & String.Join(" ", series(s)(k).Select(AddressOf Txt)))
            Next
        Next
        l.Add("FIN")
        File.WriteAllLines(archivo, l)
    End Sub

    Public Function LeeSeries(ByVal archivo As String) As List(Of Double()())
        Dim l() As String = Lineas(archivo)
        Dim n() As String = Campos(l(1))
        Dim series As New List(Of Double()())
        Dim i As Integer = 3
        For s As Integer = 1 To CInt(n(0))
            Dim serie(CInt(n(2)) - 1)() As Double
            For k As Integer = 0 To serie.Length - 1
                serie(k) = Campos(l(i + 1 + k)).Skip(2).Select(Function(v) Val(v)).ToArray
            Next
            series.Add(serie)
            i += 1 + serie.Length
        Next
        Return series
    End Function

End Module
