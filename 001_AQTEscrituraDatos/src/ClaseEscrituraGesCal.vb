' Writes the general-data section of a GESCAL text input file through the stream writer wr and
' keeps element counts and name lists for later writing. The constructor stores the file name,
' AbrirFE opens it, EscribirDatGeneral writes and CerrarFE flushes and closes, so writes must fall
' between AbrirFE and CerrarFE. refClaseLectura must be set before EscribirDatGeneral, which reads
' conduction and reservoir elements through mCL.
Imports System.IO

Partial Friend Class ClaseEscrituraGesCal
    Dim mCL As ClaseLectura

    ''' <summary>
    ''' Starts False in the constructor and becomes True in EscribirDatGeneral when the ModTemper
    ''' column is set.
    ''' </summary>
    Dim ModTemp As Boolean    'Calculo de temperatura
    Dim NomFile As String
    Dim NumFile As Integer

    Dim CondT1() As Conducc  'Dimensión del tipo de elementos
    Dim CondT2() As Conducc
    Dim CondT3() As Conducc
    Dim CondT4() As Conducc
    Dim CondT5() As Conducc
    Dim ContArbi As ArrayList
    Dim EmbalsesHipo As ArrayList 'Para cada uno de los embalses hipotéticos, selecciona el embalse de referencia
    Dim EmbalsesEpi As ArrayList
    Dim Embalses() As Embal
    ''' <summary>
    ''' Copied to pNumContArbi as soon as it is read.
    ''' </summary>
    Dim numContArbi As Integer
    Dim contConduccT1 As Integer  'Valores completos
    Dim contConduccT2 As Integer
    Dim contConduccT3 As Integer
    Dim contConduccT4 As Integer
    Dim contConduccT5 As Integer
    Dim NumAcu As Integer
    Dim NumRet As Integer
    Dim NumTom As Integer
    Dim Acuifers() As Acuif
    Dim Retornos() As Retorn
    Dim Tomas() As Toma
    Dim IndicAlarm() As IAlarma
    Dim posicion() As Integer
    Dim mDTConds As DataTable
    Dim msNombresConducciones As String
    Dim msNombresEmbalses As String
    Dim mDTEmb As DataTable

    Friend Sub New(ByVal Nom As String)
        NomFile = Nom
        ModTemp = False
    End Sub

    ''' <summary>
    ''' StreamWriter on a path creates the file, or overwrites an existing one.
    ''' </summary>
    Friend Sub AbrirFE()
        wr = New StreamWriter(NomFile)
    End Sub

    ''' <summary>
    ''' Flushes before closing so buffered text reaches the file.
    ''' </summary>
    Friend Sub CerrarFE()
        wr.Flush()
        wr.Close()
    End Sub

    Friend Property ContT1() As Integer
        Get
            Return contConduccT1
        End Get

        Set(ByVal Value As Integer)
            contConduccT1 = Value
        End Set
    End Property

    Friend Property ContT2() As Integer
        Get
            Return contConduccT2
        End Get

        Set(ByVal Value As Integer)
            contConduccT2 = Value
        End Set
    End Property

    Friend Property ContT3() As Integer
        Get
            Return contConduccT3
        End Get

        Set(ByVal Value As Integer)
            contConduccT3 = Value
        End Set
    End Property

    Friend Property ContT4() As Integer
        Get
            Return contConduccT4
        End Get

        Set(ByVal Value As Integer)
            contConduccT4 = Value
        End Set
    End Property

    Friend Property ContT5() As Integer
        Get
            Return contConduccT5
        End Get

        Set(ByVal Value As Integer)
            contConduccT5 = Value
        End Set
    End Property

    Friend Property NumeroAcu() As Integer
        Get
            Return NumAcu
        End Get
        Set(ByVal Value As Integer)
            NumAcu = Value
        End Set
    End Property

    Friend Property NumeroRet() As Integer
        Get
            Return NumRet
        End Get
        Set(ByVal Value As Integer)
            NumRet = Value
        End Set
    End Property

    Friend Property NumeroTom() As Integer
        Get
            Return NumTom
        End Get
        Set(ByVal Value As Integer)
            NumTom = Value
        End Set
    End Property

    ''' <summary>
    ''' Has no getter; the reader set here is used by EscribirDatGeneral.
    ''' </summary>
    Friend WriteOnly Property refClaseLectura() As ClaseLectura
        Set(ByVal Value As ClaseLectura)
            mCL = Value
        End Set
    End Property

    ''' <summary>
    ''' Reads only row 0 of Dat, so Dat needs at least one row; writes the two titles, a header line
    ''' from resources, then one line of space-separated values.
    ''' </summary>
    Friend Sub EscribirDatGeneral(ByVal Dat As DataTable)

        wr.Write(Dat.Rows(0).Item("Titulo1"))
        wr.WriteLine()
        wr.Write(Dat.Rows(0).Item("Titulo2"))
        wr.WriteLine()
        wr.Write(My.Resources.Gesc_DatGenContam)
        wr.WriteLine()

        ' Boolean columns become "1 " or "0 "; each token carries its own trailing space.
        If Dat.Rows(0).Item("ModTemper") Then
            ModTemp = True
            wr.Write("1 ")
        Else
            wr.Write("0 ")
        End If
        wr.Write(Dat.Rows(0).Item("ModContArbitrarios") & " ")
        numContArbi = CInt(Dat.Rows(0).Item("ModContArbitrarios"))
        pNumContArbi = numContArbi

        If Dat.Rows(0).Item("ModOD") Then
            wr.Write("1 ")
        Else
            wr.Write("0 ")
        End If
        If Dat.Rows(0).Item("ModNitrogeno") Then
            wr.Write("1 ")
        Else
            wr.Write("0 ")
        End If
        If Dat.Rows(0).Item("ModFito") Then
            wr.Write("1 ")
        Else
            wr.Write("0 ")
        End If
        ' From version 1.1 the temperature method follows the flags with no extra space; with
        ' temperature on, a stored 0 or less is written as 1, so 0 gives 1 while 2 stays 2.
        If mNVERSIGESCAL >= 1.1 Then       '*** Metodo de calculo de temperatura
            Dim tempMetodoTemp As Integer
            tempMetodoTemp = CInt(RevisaDato(Dat.Rows(0).Item("MetodoTemp"), True))
            If ModTemp Then tempMetodoTemp = CInt(IIf(tempMetodoTemp > 0, tempMetodoTemp, 1)) 'Para modelos anteriores a 6.11.50
            wr.Write(tempMetodoTemp)
        End If

        ' The toxics count is written only when both versions pass their limits, and it gets its
        ' own leading space.
        If mNVERSIGESCAL > 1.99 And mNVERSIBD > 4.99 Then
            wr.Write(" " & Dat.Rows(0).Item("NumToxicos"))
        End If

        ' Ends the flags line; the name lists built below are only kept in fields here.
        wr.WriteLine()

        ' Each conduction name is trimmed, passed through cCom and followed by a space, so two
        ' elements give two tokens with a trailing space.
        mDTConds = mCL.leerTipoEnTAuxEscElem(eTipoEnTramoAux.Conduccion, -1)
        msNombresConducciones = ""
        For Each dr As DataRow In mDTConds.Rows
            msNombresConducciones &= cCom(Trim(CStr(dr.Item("NomElem")))) & " "
        Next dr

        ' Reservoir names are appended the same way onto whatever msNombresEmbalses already holds.
        mDTEmb = mCL.leerTipoEnTAuxEscElem(eTipoEnTramoAux.Embalse, -1)
        For Each dr As DataRow In mDTEmb.Rows
            msNombresEmbalses &= cCom(Trim(CStr(dr.Item("NomElem")))) & " "
        Next dr

    End Sub

End Class
