''' <summary>
''' Exports one scenario of a model database into the text input files of an optimisation program,
''' returning an empty string on success or an error message otherwise. EscribeOptiges builds a
''' fresh simges object bound to the database and scenario. escDatGen then writes the general data
''' file DATGEN.OPT, and CompruebaAportaciones writes one monthly inflow file per inflow element.
''' These steps share the simges instance and the file-format version in mrVersion, and version()
''' must run before the version-dependent branches because it sets mrVersion. Dispose restores the
''' application culture saved in OriginalCulture.
''' </summary>
Public Class optiges
    Implements IDisposable  'para comprobar si existe el objeto se debe compara con "Nothing"

    ''' <summary>
    ''' Created anew by each EscribeOptiges call and used by every export step for counts, tables
    ''' and database queries.
    ''' </summary>
    Private mEscSg As simges
    Private mCEsc As New clsFunciones
    Private chSep As Char = Chr(9)
    ''' <summary>
    ''' Format version of the output; it stays 2 unless version() reads another value from the
    ''' Modelos table, and it selects which counts and blocks escDatGen writes.
    ''' </summary>
    Private mrVersion As Single = 2

#Region " IDisposable Support "
    ' Esto Código añadido por Visual Basic para comprobar correctamente el modelo Dispose desechable.
    Private disposedValue As Boolean = False        ' Para detectar llamadas redundantes.

    ' IDisposable
    Protected Overridable Sub Dispose(ByVal disposing As Boolean)
        ' The culture is restored only on the first call; later calls just set the flag again.
        If Not Me.disposedValue Then
            If disposing Then
                My.Application.ChangeCulture(OriginalCulture)
                ' Liberar otros estados (objetos administrados).
            End If

            ' Liberar el estado del objeto a liberar (objetos no administrados).
        End If
        Me.disposedValue = True   ' Para detectar llamadas redundantes
    End Sub

    ' Este Código añadido por Visual Basic para comprobar correctamente el modelo Dispose desechable.
    Public Sub Dispose() Implements IDisposable.Dispose
        'permite un dispose count>1
        Dispose(True)
        GC.SuppressFinalize(Me)
    End Sub
#End Region

    ''' <summary>
    ''' Each step returns an empty string on success, so the first non-empty message stops the
    ''' export; the inflow files are written only after DATGEN.OPT has been written without error.
    ''' </summary>
    Public Function EscribeOptiges(ByVal asBD As String, ByVal aiEscenario As Integer) As String
        Dim sRes As String

        mEscSg = New simges
        With mEscSg
            .paraOptiges = True
            .FormateaDecimales = 2
            sRes = .IniciaDatos(asBD, aiEscenario)
            If sRes <> "" Then Return sRes

            .leeTauxEscElem()
        End With
            sRes = escDatGen()
            If sRes <> "" Then Return sRes
            sRes = CompruebaAportaciones()
            Return sRes
    End Function

    Private Function escDatGen() As String
        Dim i As Integer
        Dim sRes As String = ""
        Dim dt As System.Data.DataTable
        Dim dt1 As System.Data.DataTable

        ' Written in the ISO-8859-1 (Latin-1) code page and overwritten on each run; the Using
        ' block closes the file even when the licence check returns early.
        Using fArch As New System.IO.StreamWriter(msPathEsc & "DATGEN.OPT", False, System.Text.Encoding.GetEncoding(28591))
        With fArch
            Try
                ' version() must run first: it writes the header line and sets mrVersion, which
                ' the lines below use to choose the layout.
                .WriteLine(version())
                dt = mEscSg.mCL.LeerTabla("Escenario")
                dt1 = mEscSg.mCL.LeerTabla("ArchivosSimulacion")
                .WriteLine(cCom(dt.Rows(0)("NomModelo")))
                .WriteLine(cCom(dt.Rows(0)("NomEscenario")))
                .WriteLine(dt.Rows(0)("OTTamOpti") & " " & dt.Rows(0)("OTNumOpti") & " " & dt.Rows(0)("Agnio1"))
                ' The third field maps an IndObj of -2 to 2 while the fourth keeps the raw value,
                ' so IndObj = -2 is written as "... 2 -2" and IndObj = 1 as "... 1 1".
                .WriteLine(dt1.Rows(0)("IndEco") & " " & dt1.Rows(0)("IndResul") & " " & IIf(dt1.Rows(0)("IndObj") = -2, 2, dt1.Rows(0)("IndObj")) & " " & dt1.Rows(0)("IndObj"))

                With mEscSg
                    .OTVersion = mrVersion
                    fArch.Write(.NumNudos & " " & .NumEmbalses & " ")
                    If mrVersion < 3 Then
                        fArch.WriteLine(.NumApo & " " & .NumCond & " " & .NumDem & " " & .NumRet)
                    Else
                        fArch.WriteLine(.NumElems)
                    End If
                    ' This check runs after the counts have been written, so a failed check leaves
                    ' DATGEN.OPT holding only the lines written up to this point.
                    If Not .compruebaLicencia("OPTIGE") Then Return (My.Resources.Limites & vbCrLf)
                End With
                .WriteLine(dt.Rows(0)("OTKConducciones") & " " & dt.Rows(0)("OTKDemandas") & " " & dt.Rows(0)("OTKByPass"))
                With mEscSg
                    ' Version 2 writes five blocks using conduction block 0; version 3 and above
                    ' writes ten blocks using conduction blocks 1 to 3 and ends with the element
                    ' code text.
                    If mrVersion < 3 Then
                        fArch.Write(.OTEmbalses)
                        fArch.Write(.OTAportaciones)
                        fArch.Write(.OTConducciones(0))
                        fArch.Write(.OTDemandas)
                        fArch.Write(.OTRetornos)
                    Else
                        fArch.Write(.OTEmbalses)
                        fArch.Write(.OTConducciones(1))
                        fArch.Write(.OTConducciones(2))
                        fArch.Write(.OTConducciones(3))
                        fArch.Write(.OTDemandas)
                        fArch.Write(.OTRetornos)
                        fArch.Write(.OTRecargas)
                        fArch.Write(.OTAportaciones)
                        fArch.Write(.OTAcuiferos)
                        fArch.Write(.OTBombeos)
                        fArch.WriteLine(.dame_texto_CodElementos)
                    End If
                End With
            Catch ex As Exception
                ' An exception becomes the returned message, which makes EscribeOptiges skip the
                ' inflow files.
                sRes = ex.Message
            End Try
            .Close()
        End With
        End Using
        Return sRes
    End Function
    Private Function version() As String
        Dim sres As String

        If mNVERSIBD >= 4.42 Then
            ' Val yields 0 when the query returns no number; a stored version of 3 gives the
            ' header "V 3.0".
            mrVersion = Val(mEscSg.mCL.sConsultaBD("Select Version from Modelos where CodModelo=2"))
            sres = "V " & Format(mrVersion, "0.0")
        Else
            sres = "V 2.0"
        End If
        Return cCom(sres)
    End Function

    'comprueba el número de columnas, duración,.... según la BD para esriir las aportaciones
    Private Function CompruebaAportaciones() As String
        Dim nn As Integer
        Dim dt As System.Data.DataTable
        Dim sError As String = ""
        Dim codEsc As Integer
        Dim sNombre As String = ""
        Dim dt1 As System.Data.DataTable
        Dim dt2 As System.Data.DataTable
        Dim bDefault As Boolean = False
        Dim iNumRel As Integer
        Dim bLeida As Boolean
        Dim j As Integer
        Dim i As Integer
        Dim mrApo() As Double
        Dim iAgnio As Integer
        Dim iAgnioAct As Integer
        Dim itMeses As Integer
        Dim dr As System.Data.DataRow
        Dim codigo As Integer
        Dim otevol As Integer
        Dim OTNumOpti As Integer

        Try
            dt = mEscSg.mCL.LeerTabla("Escenario")
            With dt.Rows(0)
                iAgnio = .Item("Agnio1")
                ' Number of years to export: for example, OTTamOpti = 2 and OTNumOpti = 5 gives 10
                ' years, so mrApo holds 120 monthly values.
                OTNumOpti = .Item("OTTamOpti") * .Item("OTNumOpti")
                otevol = .Item("DatosAportacionesOptiGes")
            End With
            ' Only values 1 and 2 request inflow files; any other value ends with success and
            ' writes nothing. After this check, otevol is reused as the loop index.
            If otevol <> 1 And otevol <> 2 Then
                CompruebaAportaciones = ""
                Exit Function
            End If

            dt2 = mEscSg.mCL.LeerTabla("TAuxArchivos")
            iNumRel = mEscSg.NumApo

            ' Rows of element type 20 are read by position, so this table must hold at least
            ' NumApo rows, in the same order as the inflow elements.
            dt1 = mEscSg.mCL.leerTipoEnTAuxEscElem(20)

            ReDim mrApo(OTNumOpti * 12 - 1)
            For otevol = 0 To iNumRel - 1
                bDefault = False
                codigo = dt1.Rows(otevol)("CodElemento")
                sError = dt1.Rows(otevol)("NomElem")
                dt = mEscSg.mCL.LeerTabla("Aportacion", codigo)

                ' Source 1 reads the monthly series from the database; source 2 also passes the
                ' first year iAgnio.
                Select Case dt.Rows(0)("FuenteDatos")
                    Case 1 'BD
                        mrApo = mEscSg.mCL.leeTAuxMensual(OTNumOpti, 202, codigo)
                    Case 2 'archivo
                        mrApo = mEscSg.mCL.leeTAuxMensual(OTNumOpti, 202, codigo, iAgnio)
                    Case Else
                        ' Nothing is read here, so the series written is all zeros.
                        ReDim mrApo(OTNumOpti * 12 - 1)
                        bDefault = True
                End Select

                ' The output file name is the Titulo stored for this element and data type 202,
                ' the same type code used when reading the series.
                sNombre = mEscSg.mCL.sConsultaBD("select Titulo from TAuxArchivos where CodEscenario=" & mEscSg.mCL.Escenario & " and CodDato=" & codigo & " and TipoDato=202")
                ' Uses the StreamWriter default UTF-8 encoding and overwrites any existing file.
                Using rfArch As New System.IO.StreamWriter(msPathEsc & sNombre)
                With rfArch
                    .WriteLine(My.Resources.Opt_Aport + vbCrLf + vbCrLf + sError + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf + vbCrLf)
                    .WriteLine("   " & My.Resources.Opt_Meses & "     ")
                    .WriteLine("--------------------------------------------------------------------------------------------------------------------------")
                    For i = 0 To OTNumOpti - 1
                        iAgnioAct = iAgnio + i
                        ' The row label is the year followed by the last two digits of the next
                        ' year: iAgnio = 1999 and i = 0 gives " 1999/00 ".
                        .Write(" " & Format(iAgnioAct, "0000") & "/" & Microsoft.VisualBasic.Right(Format(iAgnioAct + 1, "00"), 2) & " ")
                        For j = 0 To 11
                            ' Value for year i and month j, right-aligned in 9 characters with two
                            ' decimals; for example, 12.5 becomes "    12.50".
                            .Write(String.Format("{0,9:0.00}", mrApo(i * 12 + j)))
                        Next
                        .WriteLine()
                    Next

                    .Close()
                End With
                End Using
            Next
            CompruebaAportaciones = ""
        Catch ex As Exception
            ' otevol holds the index of the failing element and sError its name; if the failure
            ' happens before the loop, otevol still holds the DatosAportacionesOptiGes value and
            ' sError is empty.
            CompruebaAportaciones = ex.Message & vbCrLf & My.Resources.Opt_ErrAprt & vbCrLf & My.Resources.Opt_Aport & otevol & My.Resources.Opt_Etiq_en & sError

        End Try
    End Function

End Class
