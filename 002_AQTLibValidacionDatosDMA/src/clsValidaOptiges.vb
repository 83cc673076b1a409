''' <summary>
''' Validates the elements of an OPTIGES scenario by running its own checks for some element type
''' codes and then the shared simges validator, which the constructor switches to the OPTIGES model.
''' Escenario runs Elemento on each row of the element table, appends the shared validator's
''' scenario-level messages and merges that validator's severity into pInfoErr. The per-type checks
''' read rows through the reading class and build messages from resource strings. Each check raises
''' pInfoErr, which is shared by all calls. The aportación checks can also rewrite file titles in
''' the database.
''' </summary>
Friend Class clsValidaOptiges

    Private mCL As ClaseLectura
    Private mCF As New clsFunciones
    Private mSimges As clsValidaSimges

    Private miError As String

    ''' <summary>
    ''' Severity of the whole check. Checks set it directly; notices raise it to Avisos only while
    ''' it is still SinErrores.
    ''' </summary>
    Friend pInfoErr As TipoResultadoRevision = TipoResultadoRevision.SinErrores
    Private msElem As String = ""
    Private msMsgErr As String

    Friend Sub New(ByRef aClaseLectura As ClaseLectura, ByRef aclsSIMGES As clsValidaSimges)
        mCL = aClaseLectura
        mSimges = aclsSIMGES
        mSimges.pModelo = eModelos.OPTIGES
    End Sub

    Friend Function Elemento(ByVal gfCodSig As Integer, ByRef adrElem As DataRow) As String

        Dim sMsg As String = ""

        ' Runs the OPTIGES checks only for codes 20, 30 and 50 to 54. Codes 12, 40 and 90 have no
        ' check of their own here.
        Select Case CInt(adrElem("CodTipoElem"))

            Case 12

            Case 20
                sMsg += Aportacion(gfCodSig)

            Case 30
                sMsg += Demanda(gfCodSig)

            Case 40

            Case 50 To 54 'Tramo rio
                sMsg += TramoRio(gfCodSig)

            Case 90

        End Select

        ' Sends the same set of codes to the shared validator, so its messages follow the OPTIGES
        ' ones. Any other code returns an empty string.
        Select Case CInt(adrElem("CodTipoElem"))

            Case 12, 20, 30, 40, 50 To 54, 90
                sMsg += mSimges.Elemento(gfCodSig, adrElem)

        End Select

        Return sMsg

    End Function

    Friend Function Escenario(ByRef adtElem As DataTable) As String

        Dim dr As DataRow
        Dim sMsg As String = ""


        For Each dr In adtElem.Rows
            msMsgErr += Elemento(CInt(dr("CodElemento")), dr)
        Next
        msMsgErr += mSimges.Escenario(adtElem)
        ' Math.Max keeps the more severe value by the enum's numeric order. ErrorInterno is set
        ' outright, so it wins no matter where it falls in that order.
        If mSimges.pInfoErr <> TipoResultadoRevision.ErrorInterno Then
            pInfoErr = CType(Math.Max(pInfoErr, mSimges.pInfoErr), TipoResultadoRevision)
        Else
            pInfoErr = TipoResultadoRevision.ErrorInterno
        End If
        Return msMsgErr

    End Function

    Private Function TramoRio(ByVal aGfCodSIG As Integer) As String

        Dim sMsg As String = ""
        Dim dt As DataTable = mCL.LeerTabla("Conducciones", aGfCodSIG, "")
        ' Exactly one Conducciones row is expected. Zero rows or several rows return message 1 and
        ' leave pInfoErr as it was.
        If dt.Rows.Count <> 1 Then
            Return MSG(1)
        End If
        With dt.Rows(0)
            ' The three levels must not decrease, the first must be at least 0 and the third at
            ' most 100. For example, 10, 30, 20 fails because N2 is greater than N3. Val reads
            ' non-numeric text as 0.
            If Val(.Item("OP_N1")) < 0 Or Val(.Item("OP_N1")) > Val(.Item("OP_N2")) Or Val(.Item("OP_N2")) > Val(.Item("OP_N3")) Or Val(.Item("OP_N3")) > 100 Then
                sMsg += My.Resources.ErrOPnivelesQmin
            End If
        End With
        If sMsg <> "" Then pInfoErr = TipoResultadoRevision.ErroresFatales
        Return sMsg

    End Function

    Private Function Demanda(ByVal aGfCodSIG As Integer) As String

        Dim dt As DataTable
        Dim sMsg As String = ""
        dt = mCL.LeerTabla("DemandaCons", aGfCodSIG, "")
        If dt.Rows.Count <> 1 Then
            Return MSG(1)
        End If

        With dt.Rows(0)
            If Val(.Item("OP_N1")) < 0 Or Val(.Item("OP_N1")) > Val(.Item("OP_N2")) Or Val(.Item("OP_N2")) > Val(.Item("OP_N3")) Or Val(.Item("OP_N3")) > 100 Then
                sMsg += My.Resources.ErrOPnivelesDemanda
            End If
            ' Val turns an empty lookup result into 0, so a missing return element never counts as
            ' type 90.
            Dim CodTipoElem As Integer = CInt(Val(mCL.sConsultaBD("select CodTipoElem from TAuxEscElem where CodElemento=" & .Item("OP_ElemRetorno"), True)))
            ' A positive return coefficient requires a return element of type 90.
            If Val(.Item("OP_CoefRetorno")) > 0 And CodTipoElem <> 90 Then
                sMsg += My.Resources.e23
            End If
            ' Any return element other than -1 must also be type 90. One demand can therefore add
            ' e23 twice.
            If (CodTipoElem <> 90 And .Item("OP_ElemRetorno") <> -1) Then
                sMsg += My.Resources.e23
            End If

        End With
        If sMsg <> "" Then pInfoErr = TipoResultadoRevision.ErroresFatales
        Return sMsg
    End Function

    ''' <summary>
    ''' The Select has no cases, so every code goes straight to mCF.msg.
    ''' </summary>
    Private Function MSG(ByVal cod As Integer) As String  'en clsValida está la copia.

        Select Case cod

        End Select
        Return mCF.msg(cod)

    End Function

    Private Function Aportacion(ByVal aGfCodSIG As Integer) As String
        Dim dtarch As DataTable
        Dim sMsg As String = ""
        Try
            ' Needs at least one TipoDato 202 file for this element. If there is none, the result
            ' is e602 with FaltaDatos.
            dtarch = mCL.dtConsultaBD("select * from TAuxArchivos where CodDato=" & aGfCodSIG & " and TipoDato=202", True)
            If dtarch.Rows.Count > 0 Then
                sMsg += leeValidaNombreArchivo(aGfCodSIG)
                sMsg = sMsg & verSiSeRepite(aGfCodSIG)
            Else
                sMsg += My.Resources.e602
                pInfoErr = TipoResultadoRevision.FaltaDatos
            End If
        Catch ex As Exception
            sMsg += My.Resources.e0 & ": " & ex.ToString
            pInfoErr = TipoResultadoRevision.ErrorInterno
        End Try
        Return sMsg
    End Function

    Private Function leeValidaNombreArchivo(ByVal CodDato As Integer) As String 'ver identica en clsValida.vb
        Dim cadena As String = "" 'variable de salida. Sin valor de retorno devuelve mensaje error
        Dim cadena1 As String = ""
        Dim TituloArchivo As String
        Dim hacerNNART As Boolean = False
        TituloArchivo = mCL.sConsultaBD("select Titulo from TauxArchivos where CodEscenario=" & mCL.Escenario & " and CodDato=" & CodDato & " and TipoDato=202", False)
        Dim Char1 As Char
        Dim i As Integer, Asci As Integer

        If TituloArchivo.Length > 0 Then
            For i = 0 To TituloArchivo.Length - 1
                Char1 = CChar(TituloArchivo.Substring(i, 1))
                Asci = Asc(Char1)
                ' Keeps digits, ASCII letters, backslash and dot, plus a colon only at index 1, as
                ' in a drive letter. Any other character is dropped and marks the title for
                ' rewriting. For example, "C:\dat os.txt" with CodDato 7 becomes "C:\datos.txt7".
                If (Asci > 47 And Asci < 58) Or (Asci > 64 And Asci < 91) Or (Asci > 96 And Asci < 123) Or Asci = 92 _
                    Or Asci = 46 Or (Asci = 58 And i = 1) Then
                    cadena = cadena + Char1.ToString
                Else
                    hacerNNART = True
                End If
            Next
        End If
        ' An empty or fully dropped title becomes just the CodDato digits.
        If cadena.Length < 1 Then hacerNNART = True
        If hacerNNART Then
            cadena = cadena + CodDato.ToString
            Dim sql As Object
            sql = "UPDATE TauxArchivos SET Titulo='" & cadena & "' WHERE CodEscenario=" & mCL.Escenario & " and CodDato=" & CodDato & " and TipoDato=202"
            ' If the rewrite succeeds, the result is a notice with the new title. If it fails,
            ' pInfoErr becomes ErroresFatales. When nothing is rewritten, the result is an empty
            ' string.
            If mCL.EjecutaComando(CStr(sql)) Then
                cadena1 = My.Resources.Resources.AvisoCambiaArchivo & cadena
                If pInfoErr = TipoResultadoRevision.SinErrores Then pInfoErr = TipoResultadoRevision.Avisos
            Else
                cadena1 = My.Resources.Resources.ErrCambiaArchivo
                pInfoErr = TipoResultadoRevision.ErroresFatales
            End If
        End If
        Return cadena1
    End Function

    Private Function verSiSeRepite(ByVal aGfCodSIG As Integer) As Object
        Dim cadena1 As String = ""
        Try

            Dim dtarch As DataTable
            Dim cont As Integer

            ' Runs after leeValidaNombreArchivo, so it reads the title as it may have been
            ' rewritten.
            Dim TituloArchivo As String = mCL.sConsultaBD("select Titulo from TauxArchivos where CodEscenario=" & mCL.Escenario & " and CodDato=" & aGfCodSIG & " and TipoDato=202", False)
            dtarch = mCL.dtConsultaBD("select Titulo from TauxArchivos where CodEscenario=" & mCL.Escenario & " and TipoDato=202", False)

            cont = 0
            For Each dr As DataRow In dtarch.Rows
                ' The element's own row matches once, so a count above 1 means another file in
                ' this scenario has the same title.
                If TituloArchivo = dr.Item(0).ToString Then cont = cont + 1
            Next
            If cont > 1 Then
                cadena1 = My.Resources.AvisoArchApoRepetido & TituloArchivo
                If pInfoErr = TipoResultadoRevision.SinErrores Then pInfoErr = TipoResultadoRevision.Avisos
            End If
        Catch ex As Exception
            cadena1 = cadena1 & My.Resources.e0 & ": " & ex.ToString
            pInfoErr = TipoResultadoRevision.ErrorInterno
        End Try
        Return cadena1
    End Function


End Class
