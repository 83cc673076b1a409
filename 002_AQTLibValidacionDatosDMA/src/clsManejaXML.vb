Option Strict Off
Option Explicit On


Imports System.Xml
Imports System.IO

''' <summary>
''' Reads values from an XML file and parses the GESCAL inflow file.
''' </summary>
Friend Class clsManejaXML

    Private mxD As XmlDocument
    Private bCargado As Boolean

    ''' <summary>
    ''' A load failure doesn't throw. It leaves bCargado False, which FechasSimges checks.
    ''' </summary>
    Friend Sub New(ByVal afile As String)
        mxD = New XmlDocument()
        bCargado = False
        Try
            mxD.Load(afile)
            bCargado = True
        Catch ex As Exception
            bCargado = False
        End Try
    End Sub

    ''' <summary>
    ''' Returns False if the file didn't load, a tag is missing or its text isn't an integer. aNANY
    ''' may already be set when reading NANI fails.
    ''' </summary>
    Friend Function FechasSimges(ByRef aNANY As Integer, ByRef aNANI As Integer) As Boolean
        FechasSimges = False
        If bCargado Then
            Try
                aNANY = CInt(mxD.GetElementsByTagName("NANY").Item(0).InnerText)
                aNANI = CInt(mxD.GetElementsByTagName("NANI").Item(0).InnerText)
                FechasSimges = True
            Catch ex As Exception
            End Try
        End If
        Return FechasSimges
    End Function

    Friend Function NombresApo(ByRef aNoms() As String) As Boolean
        Dim I As Integer
        Dim fichapo As String
        Dim nAPortaciones As Integer
        Try
            fichapo = mxD.GetElementsByTagName("NOMAPI").Item(0).InnerText
            nAPortaciones = CInt(mxD.GetElementsByTagName("NAPINT").Item(0).InnerText)
            ' Names sit between quotes, so they land at odd indexes. For example, "a","b" splits
            ' into "", a, ",", b, "", which with NAPINT = 2 gives {a, b}. Copying in place works
            ' because 2*I+1 is never below I.
            aNoms = fichapo.Split(""""c)
            For I = 0 To nAPortaciones - 1
                aNoms(I) = aNoms(2 * I + 1) 'Parece que intercala comas en la cadena de entrada, para solo coger el nombre de los ficheros intercalados
            Next
            ' NAPINT = 0 leaves an empty array. Asking for more names than the text holds returns
            ' False, with aNoms already overwritten.
            ReDim Preserve aNoms(nAPortaciones - 1)
            Return True
        Catch ex As Exception
            Return False
        End Try

    End Function

    ''' <summary>
    ''' Utiliza la dirección de Gescal leyendo los archivos de la dirección.
    ''' </summary>
    ''' <param name="MiDireccionGescal"></param>
    ''' <param name="aNumAnyos"></param>
    ''' <returns></returns>
    ''' <remarks></remarks>
    Friend Function lecturaDeAportacionesGescal(ByVal MiDireccionGescal As String, _
    ByVal aNumAnyos As Integer) As Collection

        ' Returns a Collection keyed NumAport, NumCont, NomAport, AnyoIni and OK. Check OK first,
        ' because on failure the keys added before the error remain and the rest are absent.
        ' NumCont = 0 also leaves out NomAport and AnyoIni.
        Dim I As Integer, J As Integer
        Dim sLinea As String
        Dim c As New Collection
        Dim values() As String

        Try
            Using SR As New StreamReader(MiDireccionGescal)

                SR.ReadLine() 'Fichero desde x
                SR.ReadLine()
                SR.ReadLine() 'Fichero hasta y
                sLinea = SR.ReadLine 'Número de Aportaciones m
                ' SigValor removes the token it returns, so the second call reads the next one.
                ' For example, "12 5" gives NumAport "12" and NumCont "5", both stored as strings.
                c.Add(SigValor(sLinea), "NumAport")
                c.Add(SigValor(sLinea), "NumCont") 'Ahora hay que saltarse una serie de líneas o leer
                For I = 0 To CInt(c.Item("NumCont") - 1)
                    SR.ReadLine()  'saca biases (o deja sin leer)
                    sLinea = SR.ReadLine() 'líneas con información de alguna imagen
                    If I = 0 Then
                        values = sLinea.Split(""""c)
                        For J = 0 To CInt(c.Item("NumAport") - 1)
                            ' Index 5 is the third quoted field, so the first two quoted fields
                            ' are skipped.
                            values(J) = values(J * 2 + 5)
                        Next
                        ReDim Preserve values(CInt(c.Item("NumAport") - 1))
                        c.Add(values, "NomAport")
                        sLinea = SR.ReadLine() 'Primer año de las imágenes
                        c.Add(SigValor(sLinea), "AnyoIni")
                    Else
                        SR.ReadLine()
                    End If
                    ' Each block is 2 header lines plus 12 lines per year. With aNumAnyos = 10,
                    ' the line read above plus this loop cover 120 lines.
                    For J = 1 To aNumAnyos * 12 - 1
                        SR.ReadLine()
                    Next
                Next
                SR.Close()
                c.Add(True, "OK")
            End Using
        Catch ex As Exception
            c.Add(False, "OK")
        End Try
        Return c
    End Function

    ''' <summary>
    ''' Returns the next token and leaves aStr starting at the separator after it, which the next
    ''' call trims. A quoted token is returned without its quotes, and aStr then starts after the
    ''' closing quote. The last token of the line is not removed from aStr.
    ''' </summary>
    Private Function SigValor(ByRef aStr As String) As String
        Dim n As Integer = 1, ch As Char, s As String = "", bQuote As Boolean
        bQuote = False
        aStr = aStr.Trim
        ch = CChar(Mid(aStr, n, 1))
        If ch = """"c Then bQuote = True
        For n = 1 To aStr.Length
            ch = CChar(Mid(aStr, n, 1))
            If (Not bQuote And (ch = " " Or ch = ";" Or ch = ControlChars.Tab Or ch = vbCr Or ch = vbLf Or ch = vbCrLf)) _
                Or (bQuote And ch = """"c) Then
                If Len(s) > 0 Then
                    aStr = Mid(aStr, If(bQuote, n + 1, n))
                    Return s
                End If
            Else
                s &= CStr(ch)
            End If
        Next
        Return s
    End Function

End Class
