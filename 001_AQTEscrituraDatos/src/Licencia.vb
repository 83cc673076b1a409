Imports System.IO
Imports System.Security.Cryptography

Imports System.Windows.Forms

''' <summary>
''' Checks software licences and sets element-count limits. The parameterless Ver reads four lines
''' (name, NIF, mail, code) from aqt.lic in the all-users application data folder and passes them to
''' the Ver overload. That overload calls Ver1 for one program name, or for each of four names. Ver1
''' zero-pads and concatenates the fields, encodes them with corrige, and looks for a matching
''' record in aqt.usl through encontrar_lic. The date stored with the record then decides whether
''' the licence has expired. Each check adds a line to Info, and verLimites raises the caps in the
''' shared limitesPermitidos instance when a SIMGES or OPTIGES licence is valid.
''' </summary>
Public Class Licencia
    Implements IDisposable

    Private Const CLAVE As String = "ALDKS304="
    Private Const ARCHIVO As String = "aqt.usl"

    ''' <summary>
    ''' Decoded 8-character date field of the last matched record, written by encontrar_lic and read
    ''' by Ver1. It is only overwritten when a record matches and the code is non-empty.
    ''' </summary>
    Private sFecha As String = ""

    ''' <summary>
    ''' These padded fields are set on every Ver1 call and later read by ecoLicencia, so ecoLicencia
    ''' needs a Ver call first.
    ''' </summary>
    Private cif As String
    Private nombre As String
    Private modulo As String
    Private email As String

    ''' <summary>
    ''' Each checked program appends a line here, and nothing clears it, so repeated calls keep
    ''' adding to it.
    ''' </summary>
    Private _Info As String = ""
    Public Property Info() As String
        Get
            Return _Info
        End Get
        Set(ByVal value As String)
            _Info = value
        End Set
    End Property

    Public Function Ver(Optional ByVal asPrograma As String = "") As Boolean
        Dim bFlVer = False
        ' se ha unificado la ubicacion de la licencia
        Try
            Dim fil As String
            fil = IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, "aqt.lic")
            Dim texto As String
            texto = My.Computer.FileSystem.ReadAllText(IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, "aqt.lic"))
            Dim texto_und() As String
            ' Splitting on CR leaves the LF of each CRLF at the start of the next line, which is
            ' why fields after the first are trimmed of Chr(10).
            texto_und = texto.Split(Chr(13))
            ' A file whose first line is exactly DEMO is treated as having no licence, without
            ' reading any records.
            If texto_und(0) = "DEMO" Then Return False
            ' If the file is missing or has fewer than four lines, the exception is caught and the
            ' result is False.
            Return Ver(texto_und(0).Trim(Chr(10)), texto_und(1).Trim(Chr(10)), texto_und(2).Trim(Chr(10)), texto_und(3).Trim(Chr(10)), asPrograma)
        Catch ex As Exception
            bFlVer = False
        End Try
        Return bFlVer
    End Function

    ' retorna true si la licencia es OK
    Public Function Ver(ByVal asNombre As String, ByVal asNIF As String, ByVal asMail As String, ByVal asCodigo As String, Optional ByVal asPrograma As String = "") As Boolean

        Ver = False
        If asPrograma = "" Then
            ' The loop reuses the parameter as its variable and does not stop at the first match,
            ' so Info gets one message for each of the four programs. The result is True if any
            ' program matches.
            For Each asPrograma In New String() {"SIMGES", "OPTIGES", "SIMRISK", "GESCAL"}
                If Ver1(asNombre, asNIF, asMail, asCodigo, asPrograma) Then Ver = True
            Next asPrograma


        Else
            Ver = Ver1(asNombre, asNIF, asMail, asCodigo, asPrograma)
        End If
    End Function

    ' retorna true si la licencia es OK
    Private Function Ver1(ByVal asNombre As String, ByVal asNIF As String, ByVal asMail As String, ByVal asCodigo As String, ByVal asPrograma As String) As Boolean
        ' rellena con ceros los valores de las variables para evitar resultados incontrolados
        cif = revisa_y_rellena(asNIF, 20)
        nombre = revisa_y_rellena(asNombre, 50)
        modulo = revisa_y_rellena(asPrograma, 6)
        Dim codigo As String = revisa_y_rellena(asCodigo, 6)
        email = revisa_y_rellena(asMail, 50)

        ' The padded widths 20 + 50 + 6 + 6 + 50 add up to 132 characters, the record size that
        ' encontrar_lic reads and compares.
        Dim cad = cif & nombre & modulo & codigo & email
        ' The key is the constant followed by the unpadded code, so the same fields encode
        ' differently for each code.
        cad = corrige(CLAVE & asCodigo, cad, 1)
        ' prueba a encontrar la licencia
        Dim ver As Boolean = encontrar_lic(cad, asCodigo)
        If Not ver Then _Info &= vbNewLine & asPrograma & ": No encuentra la licencia."
        If ver Then
            ' si encuentra, comprueba que no esta caducada
            Dim mes As Integer = Val(Mid(sFecha, 1, 2))
            Dim ano As Integer = Val(Mid(sFecha, 3, 2))
            Dim mnoc As Integer = Val(Mid(sFecha, 5, 4))
            Dim fecvalor As Integer = mnoc * 100 + ano
            Dim hoy = Today
            Dim fecHoy As Integer = hoy.Year * 100 + hoy.Month
            ' Only a value strictly below the current year-month counts as expired, so the licence
            ' still passes during the month it names.
            If fecvalor < fecHoy Then
                _Info &= vbNewLine & asPrograma & ": La licencia ha expirado " & mes & "/" & ano & "/" & mnoc
                ver = False
            End If
        End If

        If ver Then _Info &= vbNewLine & asPrograma & ": Encontrada licencia."

        Return ver
    End Function

    ''' <summary>
    ''' Pads on the left with zeros to exactly tope characters, or keeps the first tope characters
    ''' if the value is longer. For example, "AB" with tope 6 gives nnoc 4 and "0000AB", and
    ''' "ABCDEFGH" gives "ABCDEF".
    ''' </summary>
    Private Function revisa_y_rellena(ByVal valor As String, ByVal tope As Integer)
        ' rellena con ceros por la izda
        valor = valor.ToString
        Dim rvalor As String = ""
        Dim long_valor As Integer = Len(valor)
        Dim nnoc As Integer = tope - long_valor
        If nnoc < 0 Then nnoc = 0
        For i As Integer = 0 To nnoc - 1
            rvalor &= "0"
        Next
        ' Mid copies characters 1 to tope - nnoc, so the output length is always tope.
        For i As Integer = nnoc To tope - 1
            rvalor &= Mid(valor, i - nnoc + 1, 1)
        Next
        Return rvalor
    End Function

    Private _limites As New limitesPermitidos

    ''' <summary>
    ''' Maximum element counts for a model. The defaults apply until conlicencia replaces them with
    ''' the larger licensed caps.
    ''' </summary>
    Friend Class limitesPermitidos
        Private _embalses = 2
        Private _demandas = 10
        Private _tomasDem = 2    'tomas de demanda
        Private _conducciones1 = 20
        Private _conducciones2 = 10
        Private _conducciones3 = 10
        Private _aportaciones = 10
        Private _centralesh = 5
        Private _recargas = 5
        Private _acuiferos = 3
        Private _autovalores = 250
        Private _acciones = 40

        Friend Sub conlicencia()
            _embalses = 100
            _demandas = 200
            _tomasDem = 5    'tomas de demanda
            _conducciones1 = 300
            _conducciones2 = 20
            _conducciones3 = 20
            _aportaciones = 50
            _centralesh = 30
            _recargas = 10
            _acuiferos = 20
            _autovalores = 250
            _acciones = 40

        End Sub

        Public ReadOnly Property embalses() As Integer
            Get
                embalses = _embalses
            End Get
        End Property
        Public ReadOnly Property demandas As Integer
            Get
                demandas = _demandas
            End Get
        End Property
        Public ReadOnly Property tomasDem As Integer
            Get
                tomasDem = _tomasDem
            End Get
        End Property

        Public ReadOnly Property conducciones1() As Integer
            Get
                conducciones1 = _conducciones1
            End Get
        End Property
        Public ReadOnly Property conducciones2() As Integer
            Get
                conducciones2 = _conducciones2
            End Get
        End Property
        Public ReadOnly Property conducciones3() As Integer
            Get
                conducciones3 = _conducciones3
            End Get
        End Property
        Public ReadOnly Property aportaciones() As Integer
            Get
                aportaciones = _aportaciones
            End Get
        End Property
        Public ReadOnly Property centralesh() As Integer
            Get
                centralesh = _centralesh
            End Get
        End Property
        Public ReadOnly Property acuiferos() As Integer
            Get
                acuiferos = _acuiferos
            End Get
        End Property
        Public ReadOnly Property recargas() As Integer
            Get
                recargas = _recargas
            End Get
        End Property
        Public ReadOnly Property autovalores() As Integer
            Get
                autovalores = _autovalores
            End Get
        End Property

        Public ReadOnly Property acciones() As Integer
            Get
                acciones = _acciones
            End Get
        End Property

    End Class

    ''' <summary>
    ''' Returns the same instance each time, so conlicencia called through this property changes the
    ''' caps seen by compruebaExcedeLimites.
    ''' </summary>
    Friend ReadOnly Property Limites As limitesPermitidos
        Get
            Limites = _limites
        End Get
    End Property

    Public Function verLimites() As String
        Dim slimt = "Número máximo de elementos permitidos:"
        ' Each call runs the file-reading Ver for one program and adds to Info. The caps are
        ' raised only when one of these two programs passes, and they are never lowered again.
        If Ver("SIMGES") Or Ver("OPTIGES") Then
            Limites.conlicencia()
        End If
        slimt &= vbNewLine & "      Embalses: " & Limites.embalses
        slimt &= vbNewLine & "      Demandas: " & Limites.demandas
        slimt &= vbNewLine & "      tomas en demanda: " & Limites.tomasDem
        slimt &= vbNewLine & "      Conducciones: " & Limites.conducciones1
        slimt &= vbNewLine & "      Conducciones con filtraciones: " & Limites.conducciones2
        slimt &= vbNewLine & "      Conducciones conectadas acuífero: " & Limites.conducciones3
        slimt &= vbNewLine & "      Centrales hidroeléctricas: " & Limites.centralesh
        slimt &= vbNewLine & "      Acuíferos: " & Limites.acuiferos
        slimt &= vbNewLine & "      Autovalores: " & Limites.autovalores
        slimt &= vbNewLine & "      Acciones acuífero: " & Limites.acciones
        slimt &= vbNewLine & "      Recarga artificial: " & Limites.recargas

        Return slimt
    End Function

    ''' <summary>
    ''' Returns True if any of the nine counts passed in is greater than its cap. It should run
    ''' after verLimites so that licensed caps apply.
    ''' </summary>
    Friend Function compruebaExcedeLimites(ByVal lE As Integer, ByVal lD As Integer, ByVal lC1 As Integer, ByVal lC2 As Integer, ByVal lC3 As Integer, ByVal lAp As Integer, ByVal lAc As Integer, ByVal lCH As Integer, ByVal lr As Integer) As Boolean
        Dim bFlExcede As Boolean = False
        If lE > _limites.embalses Then bFlExcede = True
        If lC1 > _limites.conducciones1 Then bFlExcede = True
        If lC2 > _limites.conducciones2 Then bFlExcede = True
        If lC3 > _limites.conducciones3 Then bFlExcede = True
        If lAp > _limites.aportaciones Then bFlExcede = True
        If lD > _limites.demandas Then bFlExcede = True
        If lCH > _limites.centralesh Then bFlExcede = True
        If lr > _limites.recargas Then bFlExcede = True
        If lAc > _limites.acuiferos Then bFlExcede = True

        Return bFlExcede
    End Function

    ' crea archivo para ecoSIMGES
    Friend Sub ecoLicencia(ByVal asDir As String)
        Dim sTexto As String = ""
        ' nombre y direccion archivo
        Dim sPath As String = Path.Combine(asDir, "lic.us")

        sTexto &= """" & quitaceros(nombre) & """" & vbNewLine
        sTexto &= quitaceros(cif) & vbNewLine
        sTexto &= quitaceros(email) & vbNewLine

        ' crea archivo
        If File.Exists(sPath) Then File.SetAttributes(sPath, FileAttributes.Normal)
        My.Computer.FileSystem.WriteAllText(sPath, sTexto, False, System.Text.Encoding.Default)
        ' lo deja oculto
        File.SetAttributes(sPath, FileAttributes.Hidden)
    End Sub

    ''' <summary>
    ''' Undoes the left padding from revisa_y_rellena by dropping leading zeros one at a time;
    ''' "0000AB" becomes "AB".
    ''' </summary>
    Private Function quitaceros(ByVal astr1 As String) As String
        Dim sSalida As String = astr1
        Try
            Do While sSalida.StartsWith("0")
                sSalida = Right(sSalida, sSalida.Length - 1)
            Loop
        Catch ex As Exception
            Dim sx = ex
        End Try

        Return sSalida
    End Function

#Region "Captura licencia"

    ''' <summary>
    ''' aqt.usl is read as repeated pairs: a 132-character encoded record followed by an 8-character
    ''' encoded date. The loop compares each record with cad and skips its date until one matches or
    ''' the file ends.
    ''' </summary>
    Private Function encontrar_lic(ByVal cad As String, Optional ByVal asCodigo As String = "") As Boolean
        Dim lret As Boolean = False
        Dim fich As Short
        fich = FreeFile()
        Dim s = Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, ARCHIVO)
        FileOpen(fich, s, OpenMode.Binary, OpenAccess.Default, OpenShare.Default)
        Dim datos As String
        While (Not EOF(fich))
            ' In Binary mode, FileGet fills a string with as many characters as the string already
            ' holds, so Space sets how many characters are read.
            datos = Space(132)
            FileGet(fich, datos)
            If datos.Equals(cad) Then
                lret = True
                Exit While
            End If
            ' salta la fecha
            datos = Space(8)
            FileGet(fich, datos)
        End While
        ' After a match the file position sits just after the matched record, so the next 8
        ' characters are its date. The date is decoded with the same key used to encode cad.
        If lret AndAlso asCodigo <> "" Then
            ' recupera la fecha
            datos = Space(8)
            FileGet(fich, datos)
            sFecha = corrige(CLAVE & asCodigo, datos, 2)
        End If

        FileClose(fich)
        Return lret
    End Function

    ''' <summary>
    ''' Shifts each character code by a key character code. Action 1 adds and Action 2 subtracts, so
    ''' one reverses the other when the same key is used; any other Action value returns an empty
    ''' string.
    ''' </summary>
    Private Function corrige(ByVal UserKey As String, ByVal Text As String, ByVal Action As Single) As String
        Dim Ctr As Integer, Ch As Integer, Num As Integer
        Corrige = ""
        Dim Pru = Len(UserKey)
        Dim Key(Len(UserKey) - 1) As Integer
        For Ctr = 0 To (Len(UserKey) - 1)
            Num = Ctr + 1
            Key(Ctr) = Asc(Mid(UserKey, Num, 1))
        Next Ctr

        Dim Aux(Len(Text)) As String
        For Ctr = 1 To Len(Text)
            Aux(Ctr) = Asc(Mid(Text, Ctr, 1))
        Next Ctr

        Dim Cry As Integer
        If Action = 1 Then
            For Ctr = 1 To Len(Text)
                ' Ch starts at 0 and cycles 1, 2, …, Len(UserKey) - 1, then back to 1. With a
                ' 4-character key, text characters use key positions 1, 2, 3, 1, 2, 3 and so on.
                Ch = IIf((Ch + 1) >= Len(UserKey), 1, Ch + 1)

                Cry = Aux(Ctr) + Key(Ch)
                ' Values above 255 wrap by subtracting 255; for example, 200 + 100 = 300 becomes
                ' 45.
                If (Cry > 255) Then Cry -= 255
                Corrige &= Chr(Cry)

            Next Ctr
        ElseIf Action = 2 Then
            For Ctr = 1 To Len(Text)
                Ch = IIf((Ch + 1) >= Len(UserKey), 1, Ch + 1)
                Cry = Aux(Ctr) - Key(Ch)

                ' This is the inverse of the encoding wrap: 45 - 100 = -55 becomes 200.
                If (Cry < 0) Then Cry += 255
                Corrige &= Chr(Cry)
            Next Ctr
        End If

    End Function

#End Region

#Region "interface IDisposable"

    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' On the first explicit dispose, restores the culture name saved in GlobalGescal.
        ' disposedValue makes later calls do nothing.
        If Not Me.disposedValue Then
            If disposing Then
                My.Application.ChangeCulture(OriginalCulture)
            End If

        End If
        Me.disposedValue = True
    End Sub

#Region " IDisposable Support "
    ' Visual Basic agrega este código para implementar correctamente el modelo Disposable.
    Public Sub Dispose() Implements IDisposable.Dispose
        'No cambie este código. Coloque el código de limpieza en el método Dispose(ByVal disposing As Boolean).
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub

#End Region

#End Region

End Class
