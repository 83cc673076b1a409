Imports System.IO
Imports OleDb
Imports System.Windows.Forms

''' <summary>
''' Holds program-wide state that other code reads and sets: module on/off flags, a counter, a
''' scenario number, a shared StreamWriter, a path and version numbers. It also has two small
''' helpers: cCom wraps a trimmed string in double quotes, and Min returns the smallest of two to
''' six numbers. OriginalCulture stores the application culture name when the module is first
''' initialised, so Licencia.Dispose can restore it.
''' </summary>
Module GlobalGescal
    ' para que esta centralizado
    Friend ModNitrogeno As Boolean
    Friend ModFito As Boolean
    Friend ModTemp As Boolean
    Friend ModOD As Boolean

    Friend pNumContArbi As Integer

    Friend Escenario As Integer
    Friend Function cCom(ByVal cadena As String) As String

        Return """" & cadena.Trim & """"
    End Function

    ' minimo de un conjunto de reales
    Friend Function Min(ByVal r1 As Single, ByVal r2 As Single, Optional ByVal r3 As Single = 100000, Optional ByVal r4 As Single = 100000, Optional ByVal r5 As Single = 100000, _
                        Optional ByVal r6 As Single = 100000) As Single

        ' IIf returns Object, so the choice between r1 and r2 is converted back to the declared
        ' type. For example, Min(5, 3, 4) gets 3 from IIf; neither 4 nor the 100000 defaults is
        ' smaller, so the result is 3.
        Min = IIf(r1 < r2, r1, r2)
        If Min > r3 Then Min = r3
        If Min > r4 Then Min = r4
        If Min > r5 Then Min = r5
        If Min > r6 Then Min = r6

    End Function

    ' minimo de un conjunto de enteros
    Friend Function Min(ByVal r1 As Integer, ByVal r2 As Integer, Optional ByVal r3 As Integer = 100000, Optional ByVal r4 As Integer = 100000, Optional ByVal r5 As Integer = 100000, _
                        Optional ByVal r6 As Integer = 100000) As Integer

        Min = IIf(r1 < r2, r1, r2)
        If Min > r3 Then Min = r3
        If Min > r4 Then Min = r4
        If Min > r5 Then Min = r5
        If Min > r6 Then Min = r6

    End Function

    Friend msPathEsc As String
    ' cadena cultura original para reponerla al llamar al destructor
    Friend OriginalCulture As String = My.Application.Culture.Name
    Friend wr As StreamWriter
    Friend mNVERSIBD, mNVERSIGESCAL As Single

End Module
