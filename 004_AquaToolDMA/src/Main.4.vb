' Opens the editor for an element chosen in a viewer, either inside the application or through the
' external program grafDMA.exe, depending on VerFichas. In-place editing maps the element's
' numeric type code to one Editar* function. Each Editar* function fills a dialog form from
' AqtData, writes the edited rows back only when the user confirms with OK, and then calls
' ValidarElemento. For external editing, the element, project, scenario directory, model and UI
' language are packed into an XML-like command string that is passed as the process argument.
Imports AquaToolDMA.Data
Imports AQTLibValidacionDatosDMA
Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Handles the EditarElemento event of both chVisor and chMasas. gfCodSig and Ventana only
    ''' matter on the external path; Ventana = 2 switches to a different command set. The wait
    ''' cursor is set at the start and reset at the end on both paths.
    ''' </summary>
    Private Sub ch_EditarElemento(ByVal CodElemento As Integer, ByVal gfCodSig As String, ByVal Ventana As Integer) Handles chVisor.EditarElemento, chMasas.EditarElemento
        Dim dir As String

        ' Clears the no-changes flag before any editor opens, so the project counts as changed
        ' even if the dialog is later cancelled.
        AqtData.SinCambios = False
        Me.Cursor = Cursors.WaitCursor

        ' VerFichas selects in-place dialog editing; otherwise the element is handed to
        ' grafDMA.exe.
        If VerFichas Then
            ' Dispatches on the stored element type code. Some codes share an editor and pass a
            ' TipoElemento to tell the variants apart (for example, 113 and 117 both go to
            ' EditarAcuifero7). Codes with an empty Case, and codes not listed, open nothing. The
            ' Boolean results of the editors are not used here.
            Select Case AqtData.DameTipoElemento(CodElemento)
                Case 110
                    EditarAcuifero4(CodElemento, TipoElemento.teAcuiferoDeposito)
                Case 111
                    EditarAcuifero4(CodElemento, TipoElemento.teAcuiferoManantial)
                Case 114
                    EditarAcuifero11(CodElemento, TipoElemento.teAcuifero3niveles)
                Case 113
                    EditarAcuifero7(CodElemento, TipoElemento.teAcuiferoPluricelular)
                Case 117
                    EditarAcuifero7(CodElemento, TipoElemento.teAcuiferoAutovalores)
                Case 115
                    EditarAcuifero8(CodElemento, TipoElemento.teAcuiferoRectangularHomogeneo1Rio)
                Case 116
                    EditarAcuifero8(CodElemento, TipoElemento.teAcuiferoRectangular2Rios)
                Case 112
                    EditarAcuifero1(CodElemento)
                Case 21
                Case 20
                    EditarAportacion(CodElemento)
                Case 10, 11
                    EditarNudo(CodElemento)
                Case 60
                    EditarBombeoAdicional(CodElemento)
                Case 80
                    EditarCentralHidro(CodElemento)
                Case 50
                    EditarConduccion1(CodElemento)
                Case 51
                    ' When OptiGes modelling is active, conduction codes 51 and 52 fall back to
                    ' the EditarConduccion1 editor instead of their own.
                    If Not AqtData.praModelarOptiGes Then EditarConduccion2(CodElemento) Else EditarConduccion1(CodElemento)
                Case 52
                    If Not AqtData.praModelarOptiGes Then EditarConduccion3(CodElemento) Else EditarConduccion1(CodElemento)
                Case 53
                    ' Codes 53 and 54 only show an error box and edit nothing.
                    MsgBox("Tipo de conducción no implementada", MsgBoxStyle.Critical)
                Case 54
                    MsgBox("Tipo de conducción no implementada", MsgBoxStyle.Critical)
                Case 30
                    EditarDemanda(CodElemento)
                Case 12
                    EditarEmbalse(CodElemento)
                Case 100
                Case 70
                    EditarRecargaArtificial(CodElemento)
                Case 90
                    EditarRetorno(CodElemento)
                Case 22
                Case 40
                    EditarTomaDemanda(CodElemento)
            End Select
        Else
            ' Saves the process working directory so that the Finally block can restore it after
            ' the ChDir below, whether or not the launch succeeds.
            dir = System.IO.Directory.GetCurrentDirectory
            Try
                Dim CadenaComandos As String
                ' Element name, project file and directory are escaped with
                ' SecurityElement.Escape, so characters such as & or < cannot break the tag
                ' structure. For example, a SimGes model produces <Modelo>SIMGES</Modelo> through
                ' TipoModelo_ToString and ToUpper.
                CadenaComandos = "<Comandos><Tipo>" & AqtData.DameTipoElemento(CodElemento) & "</Tipo>" & _
                    "<NombreElemento>" & System.Security.SecurityElement.Escape(AqtData.DameNombreElemento(CodElemento)) & "</NombreElemento>" & _
                    "<ArchivoProy>" & System.Security.SecurityElement.Escape(AqtData.praBaseDatos) & "</ArchivoProy>" & _
                    "<Directorio>" & System.Security.SecurityElement.Escape(AqtData.praPathBaseDatos & AqtData.praPathEscenario) & "</Directorio>"
                CadenaComandos = CadenaComandos & "<Modelo>" & TipoModelo_ToString(AqtData.praTipoModelo).ToUpper & "</Modelo>" & _
                    "<Escenario>" & AqtData.praCodEscenario & "</Escenario>"
                ' Ventana = 2 discards the string built above and builds a new one. That string
                ' keys the element by gfCodSig, fixes the model to GESCAL, adds the simulation and
                ' quality result files, and requests the LanzaGraficoMA action.
                If Ventana = 2 Then
                    CadenaComandos = "<Comandos><CodElem>" & gfCodSig & "</CodElem>" & _
                       "<Escenario>" & AqtData.praCodEscenario & "</Escenario>" & _
                       "<ArchivoProy>" & System.Security.SecurityElement.Escape(AqtData.praBaseDatos) & "</ArchivoProy>" & _
                       "<Directorio>" & System.Security.SecurityElement.Escape(AqtData.praPathBaseDatos & AqtData.praPathEscenario) & "</Directorio>" & _
                       "<Modelo>GESCAL</Modelo>"
                    CadenaComandos = CadenaComandos & "<ArchivoSimges>" & AqtData.praArchResul & "</ArchivoSimges>" & _
                    "<ArchivoGescal>" & AqtData.praArchGescal & "</ArchivoGescal>" & _
                    "<Accion>LanzaGraficoMA</Accion>"
                End If
                ' The two-letter code of the current UI culture (for example "es") is appended on
                ' both paths, and the root tag is closed afterwards.
                CadenaComandos = CadenaComandos & "<Idioma>" & System.Threading.Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName & "</Idioma>"
                CadenaComandos = CadenaComandos & "</Comandos>"
                ' The current directory is changed to the scenario folder just before the launch,
                ' so the started process begins in that folder.
                ChDir(AqtData.praPathBaseDatos & AqtData.praPathEscenario)
                ' Process.Start does not wait for grafDMA.exe to exit, so the cursor is reset as
                ' soon as the process has been started.
                System.Diagnostics.Process.Start(My.Application.Info.DirectoryPath & "\grafDMA.exe", CadenaComandos)
            Catch ex As Exception
                ' Any failure while building the string, changing directory or starting the
                ' process is only shown to the user; nothing is retried.
                MsgBox(ex.Message)
            Finally
                System.IO.Directory.SetCurrentDirectory(dir)
            End Try
        End If   'Fin del if que separa la llamada a los formularios in-situ de la llamada a los formularios externos
        'Apéndice sobre la integración GesCal - SimGes 14/10/04
        Me.Cursor = Cursors.Default
    End Sub

    ''' <summary>
    ''' Converts a model enum value into the name used in the command string. Values with no case
    ''' give an empty string, which produces an empty Modelo tag.
    ''' </summary>
    Public Function TipoModelo_ToString(ByVal eTipo As eTipoModelo) As String
        Select Case eTipo
            Case eTipoModelo.GesCal
                Return "GesCal"
            Case eTipoModelo.MultiRisk
                Return "MultiRisk"
            Case eTipoModelo.OptiGes
                Return "OptiGes"
            Case eTipoModelo.OptiRisk
                Return "OptiRisk"
            Case eTipoModelo.SimGes
                Return "SimGes"
            Case eTipoModelo.SimRisk
                Return "SimRisk"
            Case Else
                Return ""
        End Select
    End Function

    ''' <summary>
    ''' Loads the node's scenario row into the Nudo dialog. Only on OK does it write the row and
    ''' topology back and run validation; Cancel returns False, and an exception is shown and
    ''' returns False.
    ''' </summary>
    Private Function EditarNudo(ByVal CodElemento As Integer) As Boolean
        'Si es un nodo coordenadas de Acuifero o de Otro
        Try
            Nudo.Elemento = AqtData.DameEscElemRow(CodElemento)
            If Nudo.ShowDialog = Windows.Forms.DialogResult.OK Then
                ' The topology is updated together with the scenario row, before validation runs,
                ' so the validator sees the saved state.
                UpdateEscElem_y_Topologia(Nudo.Elemento)
                Return ValidarElemento(CodElemento)
            End If
            Return False
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Exclamation)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Editor for the aquifer with code 112. It shows the form, saves scenario, aquifer and
    ''' optional quality data on OK, and disposes the form on both the OK and Cancel paths.
    ''' </summary>
    Private Function EditarAcuifero1(ByVal CodElemento As Integer) As Boolean
        Dim Time1, Time4 As Date
        Dim Time2 As Date
        'Just Unconfined
        If AqtData.praModelarOptiGes Then
            MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
            ' Under OptiGes the element cannot be edited; Exit Function returns the Boolean
            ' default, False.
            Exit Function
        End If
        Time4 = Now
        Time1 = Time4
        Try
            ' The scenario row, control parameter list and aquifer row are all set on the form
            ' before ShowDialog, which edits them.
            Acuifero1.Escenario = AqtData.DameEscElemRow(CodElemento)
            Time2 = Now
            Acuifero1.ParamControl = AqtData.DameListaParamControl()
            Acuifero1.Elemento = AqtData.DameAcuiferoRow(CodElemento)
            If AqtData.praModelarGesCal Then
                ' A failure to load quality data is ignored, so the dialog still opens with
                ' whatever values the form already holds.
                Try
                    Acuifero1.MCCondIniciales = AqtData.CalidadDameCondIniciales(CodElemento)
                    Acuifero1.Toxicos = AqtData.CalidadDameConcentracionesToxicos(CodElemento)
                Catch ex As Exception
                End Try
            Else
                ' Without GesCal the quality tab is removed from the form, so no quality data is
                ' shown or saved.
                Acuifero1.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If
            If Acuifero1.ShowDialog = Windows.Forms.DialogResult.OK Then

                ' Save order: scenario row and topology first, then the aquifer row, then the
                ' quality tables.
                UpdateEscElem_y_Topologia(Acuifero1.Escenario)

                AqtData.UpdateAcuiferoRow(Acuifero1.Elemento)
                If AqtData.praModelarGesCal Then
                    ' Quality save errors are shown, but the method continues to Dispose and
                    ' validation.
                    Try
                        AqtData.UpdateCalidadCondIniciales(Acuifero1.MCCondIniciales)
                        AqtData.UpdateCalidadConcentracionesToxicos(Acuifero1.Toxicos)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                Acuifero1.Dispose()

                Return ValidarElemento(CodElemento)
            Else
                Acuifero1.Dispose()
                Return False
            End If

        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)

            Return False
        End Try

    End Function

    ''' <summary>
    ''' Runs clsValidador on one element in the current project and scenario, and shows any message
    ''' text it returns. It returns True for every result, so callers that return its value report
    ''' True after any confirmed edit.
    ''' </summary>
    Private Function ValidarElemento(ByVal CodElemento As Integer) As Boolean
        Dim CursorAnterior As Windows.Forms.Cursor
        Dim MsgRevision As String
        Dim Res As TipoResultadoRevision
        Dim Validador As clsValidador

        'Revisamos los cambios.
        CursorAnterior = Me.Cursor
        Me.Cursor = Cursors.WaitCursor

        ' A new validator is built on each call from the current database and scenario code, so it
        ' reflects the rows that were just saved.
        Validador = New clsValidador(AqtData.praBaseDatos, AqtData.praCodEscenario)

        MsgRevision = ""
        Res = Validador.Elemento(CodElemento, MsgRevision)
        ' Ninguno means nothing to report, and no message box appears; every other listed result
        ' displays MsgRevision.
        If Res = TipoResultadoRevision.Ninguno Then
        ElseIf Res = TipoResultadoRevision.ErrorFatal Then
            MsgBox(MsgRevision, MsgBoxStyle.Information)
        ElseIf Res = TipoResultadoRevision.Informacion Then
            MsgBox(MsgRevision, MsgBoxStyle.Information)
        ElseIf Res = TipoResultadoRevision.MensajeInformativo Then
            MsgBox(MsgRevision, MsgBoxStyle.Information)
        ElseIf Res = TipoResultadoRevision.Warning Then
            MsgBox(MsgRevision, MsgBoxStyle.Information)
        End If

        ' Restores the cursor that was active before the call rather than forcing the default one,
        ' because the caller also manages the cursor.
        Me.Cursor = CursorAnterior
        Return True
    End Function


    ''' <summary>
    ''' Shared editor for the two aquifer variants passed in Tipo. It follows the same load, show,
    ''' save-on-OK and dispose pattern as EditarAcuifero1, but also handles the recharge series.
    ''' </summary>
    Private Function EditarAcuifero4(ByVal CodElemento As Integer, ByVal Tipo As TipoElemento) As Boolean
        Try
            If AqtData.praModelarOptiGes Then
                MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                Exit Function
            End If
            Acuifero4.Tipo = Tipo
            Acuifero4.Escenario = AqtData.DameEscElemRow(CodElemento)
            Acuifero4.ParamControl = AqtData.DameListaParamControl()
            Acuifero4.Elemento = AqtData.DameAcuiferoRow(CodElemento)
            ' The recharge series depends on Tipo as well as on the element code, so the same form
            ' shows different data for each variant.
            Acuifero4.Recarga = AqtData.DameRecargaCaudal(CodElemento, Tipo)
            If AqtData.praModelarGesCal Then
                ' Under GesCal the quality tab page is shown explicitly; otherwise it is removed.
                Acuifero4.TabControl1.TabPages("tbCalidad").Show()
                Try
                    Acuifero4.MCCondIniciales = AqtData.CalidadDameCondIniciales(CodElemento)
                    Acuifero4.Toxicos = AqtData.CalidadDameConcentracionesToxicos(CodElemento)
                Catch ex As Exception
                End Try
            Else
                Acuifero4.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If
            If Acuifero4.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateEscElem_y_Topologia(Acuifero4.Escenario)
                AqtData.UpdateAcuiferoRow(Acuifero4.Elemento)
                ' The recharge series is written back with UpdateTauxMensualMedio, after the
                ' aquifer row.
                AqtData.UpdateTauxMensualMedio(Acuifero4.Recarga)
                If AqtData.praModelarGesCal Then
                    Try
                        AqtData.UpdateCalidadCondIniciales(Acuifero4.MCCondIniciales)
                        AqtData.UpdateCalidadConcentracionesToxicos(Acuifero4.Toxicos)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                Acuifero4.Dispose()
                Return ValidarElemento(CodElemento)
            Else
                Acuifero4.Dispose()
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function
    ''' <summary>
    ''' Editor for type code 114 (teAcuifero3niveles). It also loads an evaporation coefficient
    ''' series, and both monthly series are saved through UpdateTauxMensualMedio.
    ''' </summary>
    Private Function EditarAcuifero11(ByVal CodElemento As Integer, ByVal Tipo As TipoElemento) As Boolean

        Try
            If AqtData.praModelarOptiGes Then
                MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                Exit Function
            End If
            Acuifero11.Escenario = AqtData.DameEscElemRow(CodElemento)
            Acuifero11.ParamControl = AqtData.DameListaParamControl()
            Acuifero11.Elemento = AqtData.DameAcuiferoRow(CodElemento)
            Acuifero11.Recarga = AqtData.DameRecargaCaudal(CodElemento, Tipo)
            ' AlfaEvaporacion is read by element code only, unlike Recarga, which also takes Tipo.
            Acuifero11.AlfaEvaporacion = AqtData.DameAlfaEvaporacion(CodElemento)
            If AqtData.praModelarGesCal Then
                Acuifero11.TabControl1.TabPages("tbCalidad").Show()
                Try
                    Acuifero11.MCCondIniciales = AqtData.CalidadDameCondIniciales(CodElemento)
                    Acuifero11.Toxicos = AqtData.CalidadDameConcentracionesToxicos(CodElemento)
                Catch ex As Exception
                End Try
            Else
                Acuifero11.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If

            If Acuifero11.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateEscElem_y_Topologia(Acuifero11.Escenario)
                AqtData.UpdateAcuiferoRow(Acuifero11.Elemento)
                AqtData.UpdateTauxMensualMedio(Acuifero11.Recarga)
                ' The evaporation series is written after the recharge series, through the same
                ' update routine.
                AqtData.UpdateTauxMensualMedio(Acuifero11.AlfaEvaporacion)
                If AqtData.praModelarGesCal Then
                    Try
                        AqtData.UpdateCalidadCondIniciales(Acuifero11.MCCondIniciales)
                        AqtData.UpdateCalidadConcentracionesToxicos(Acuifero11.Toxicos)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                Acuifero11.Dispose()
                Return ValidarElemento(CodElemento)
            Else
                Acuifero11.Dispose()
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Editor for the matrix-based aquifers: pluricellular (code 113) and eigenvalue (code 117). It
    ''' loads the initial state, eigenvalues, step matrices and elementary actions, and saves them
    ''' back on OK.
    ''' </summary>
    Private Function EditarAcuifero7(ByVal CodElemento As Integer, ByVal Tipo As TipoElemento) As Boolean
        Try
            If AqtData.praModelarOptiGes Then
                MsgBox(My.Resources.msgElementoNoEditableOptiGes, MsgBoxStyle.Exclamation)
                Exit Function
            End If
            Acuifero7.Tipo = Tipo
            Acuifero7.Escenario = AqtData.DameEscElemRow(CodElemento)
            Acuifero7.EstadoInicial = AqtData.DameAcuifEstadoInicial(CodElemento)
            Acuifero7.Autovalores = AqtData.DameAcuifAutovalores(CodElemento)
            ' The step matrix is read with second argument 0. The eigenvalue variant also reads a
            ' second matrix with argument 1 into MatrizPasoParam.
            Acuifero7.MatrizPaso = AqtData.DameAcuifMatrizPaso(CodElemento, 0)
            If Tipo = TipoElemento.teAcuiferoAutovalores Then
                Acuifero7.MatrizPasoParam = AqtData.DameAcuifMatrizPaso(CodElemento, 1)
            End If
            Acuifero7.AccionesElementales = AqtData.DameAccElem(CodElemento)
            ' The control parameter source depends on the variant. Pluricellular uses the general
            ' list and hides the Aquival read button. Eigenvalue uses element-specific parameters
            ' and shows that button.
            Select Case Tipo
                Case TipoElemento.teAcuiferoPluricelular
                    Acuifero7.ParamControl = AqtData.DameListaParamControl()
                    Acuifero7.btnLeerAquival.Visible = False
                Case TipoElemento.teAcuiferoAutovalores
                    Acuifero7.ParamControl = AqtData.DameParamControl(CodElemento)
                    Acuifero7.btnLeerAquival.Visible = True
            End Select
            Acuifero7.Elemento = AqtData.DameAcuiferoRow(CodElemento)
            If AqtData.praModelarGesCal Then
                Try
                    Acuifero7.MCCondIniciales = AqtData.CalidadDameCondIniciales(CodElemento)
                    Acuifero7.Toxicos = AqtData.CalidadDameConcentracionesToxicos(CodElemento)
                Catch ex As Exception
                End Try
            Else
                Acuifero7.TabControl1.TabPages.RemoveByKey("tbCalidad")
            End If
            If Acuifero7.ShowDialog = Windows.Forms.DialogResult.OK Then
                UpdateEscElem_y_Topologia(Acuifero7.Escenario)
                AqtData.UpdateAcuiferoRow(Acuifero7.Elemento)
                AqtData.UpdateAcuiferoAccionesElementales(Acuifero7.AccionesElementales)
                ' Only the eigenvalue variant writes its control parameters and its second step
                ' matrix, because only that variant loaded them.
                If Tipo = TipoElemento.teAcuiferoAutovalores Then
                    AqtData.UpdateAcuiferoParametrosControl(Acuifero7.ParamControl)
                    AqtData.UpdateAcuiferoMatrizDePaso(Acuifero7.MatrizPasoParam)
                End If
                AqtData.UpdateAcuiferoAutovalores(Acuifero7.Autovalores)
                AqtData.UpdateAcuiferoEstadoInicial(Acuifero7.EstadoInicial)
                AqtData.UpdateAcuiferoMatrizDePaso(Acuifero7.MatrizPaso)
                If AqtData.praModelarGesCal Then
                    Try
                        AqtData.UpdateCalidadCondIniciales(Acuifero7.MCCondIniciales)
                        AqtData.UpdateCalidadConcentracionesToxicos(Acuifero7.Toxicos)
                    Catch ex As Exception
                        MsgBox(ex.Message)
                    End Try
                End If
                Acuifero7.Dispose()
                ' Validation runs only after all tables, including the quality data, have been
                ' written.
                Return ValidarElemento(CodElemento)
            Else
                Acuifero7.Dispose()
                Return False
            End If
        Catch ex As Exception
            MsgBox(ex.Message, MsgBoxStyle.Critical)
            Return False
        End Try
    End Function


End Class
