Option Strict Off
Option Explicit On
Imports System.IO
Friend Class clsFunciones
    Private miNDec As Integer = 2
    Friend Function msg(ByVal iCod As Integer) As String
        'mirar si existe el fichero mensajes
        Dim lineaFich As String
        Dim trozosL() As String
        Try
            ' Looks up the message for iCod in aqt001.txt beside the executable; Val reads the
            ' line's leading number as its code, and the text sits between the first two double
            ' quotes. Any exception while reading falls through to the built-in messages.
            Using inReader As New System.IO.StreamReader(My.Application.Info.DirectoryPath & "\aqt001.txt")
                Do
                    lineaFich = inReader.ReadLine()
                    trozosL = lineaFich.Split(CChar(""""))
                    If Val(lineaFich) = iCod Then
                        ' The text between the first two double quotes.
                        Return trozosL(1)
                    End If
                Loop Until inReader.EndOfStream
            End Using
        Catch myerror As System.Exception
            'dejar quieto
        End Try
        ' Reached when the file is missing, an error occurs, or no line carries iCod.
        Return msgdeFuente(iCod)
    End Function
    Private Function msgdeFuente(ByVal iCod As Integer) As String
        ' Only codes 4001 to 4005 have built-in text; any other code yields an empty string.
        Select Case iCod
            Case 4001
                Return My.Resources.Err4001
            Case 4002
                Return My.Resources.Err4002
            Case 4003
                Return My.Resources.Err4003
            Case 4004
                Return My.Resources.Err4004
            Case 4005
                Return My.Resources.Err4005
        End Select
        Return ""
    End Function


        Friend Sub ecoMensajes()
            Try
                Dim i As Integer
                Dim ss As String
                Using escritor As New StreamWriter(My.Application.Info.DirectoryPath & "\copia.txt")
                    ' Tries every code from 0 to 10000 and writes each one that has a message as:
                    ' code, a space, then the text in double quotes, which is the layout msg
                    ' parses.
                    For i = 0 To 10000
                        ss = msg(i)
                        If ss <> "" Then
                            escritor.WriteLine(i & " """ & ss & """")
                        End If
                    Next
                    escritor.Close()
                    Exit Sub
                End Using
            Catch miError As System.Exception
            End Try

        End Sub

    ''' <summary>
    ''' Returns 0 for an empty value, and for "-1" unless pruebaMenos1 is False; otherwise returns
    ''' the value's string form.
    ''' </summary>
    Friend Function RevisaDato(ByVal aDato As Object, Optional ByVal pruebaMenos1 As Boolean = True)
        Dim miDato As String = aDato.ToString
        If miDato = "" Then Return 0
        If miDato = "-1" And pruebaMenos1 Then Return 0
        Return miDato
    End Function
    Friend Function Formato(ByVal valor As Double, Optional ByVal nDec As Integer = 0) As String
        ' The index into cad is the number of decimals shown.
        Dim cad() As String = New String(6) {"0.", "0.0", "0.00", "0.000", "0.0000", "0.00000", "0.000000"}
        If nDec < 0 Then miNDec = -nDec
        ' A negative nDec is kept as the default for later calls, and 0 uses that default
        ' (initially 2). Example: Formato(1.5, -3) gives "1.500", and a later Formato(1.5) does
        ' too. Values above 6 index past cad.
        If nDec <= 0 Then nDec = miNDec
        Return (Format(valor, cad(nDec)))
    End Function
End Class
