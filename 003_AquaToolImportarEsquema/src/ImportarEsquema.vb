' Merges one scenario of a second model database into a chosen scenario of an initial model
' database, together with its topology drawing. Importar opens both models and settles which
' scenario to import. It checks that every table pair has the same column count and records the
' initial model's highest element, alarm and modulation-curve codes. It then runs
' ActualizaListaElementos, ActualizaTablas and ActualizaGrafo in that order. Each copied row is
' re-tagged with the initial scenario and has its codes shifted by those maxima. The topology XML
' is placed and scaled by the user, renumbered the same way and appended to the initial file.
Imports System.Data
Imports System.Data.Common
Imports OleDb

Public Class ImportarEsquema

    ''' <summary>
    ''' Signature of Progreso, which carries the status text raised before each stage and before
    ''' each table is copied.
    ''' </summary>
    Delegate Sub ProgresoEventHandler(ByVal Texto As String)
    ''' <summary>
    ''' Signature of ProgresoCerrar, raised just before the topology files are loaded and the modal
    ''' Posicionar dialog opens, so a listener can hide its progress display while the user works in
    ''' that form.
    ''' </summary>
    Delegate Sub ProgresoCerrarEventHandler()
    ''' <summary>
    ''' Signature of ProgresoAbrir, raised once the Posicionar dialog has been disposed, right
    ''' before progress messages resume for the topology update.
    ''' </summary>
    Delegate Sub ProgresoAbrirEventHandler()

    ''' <summary>
    ''' Model the rows are merged into. Its CodEscenario, given to Importar, is written into every
    ''' copied row, and only its tables are written back.
    ''' </summary>
    Private ModeloInicial As DBAContext
    ''' <summary>
    ''' Model the rows are read from. Its rows are edited in place before their values are copied
    ''' into ModeloInicial, but no shown code writes them back to the imported database.
    ''' </summary>
    Private ModeloImportar As DBAContext
    ''' <summary>
    ''' Offsets taken from ModeloInicial in Importar before any row is added. MaxCodElemento shifts
    ''' element, node and data codes, MaxAlarmas shifts alarm codes, and MaxCurvasModulacion shifts
    ''' curve ids. ActualizaListaElementos and ActualizaTablas read these fields, so they only
    ''' renumber as intended after Importar has set them.
    ''' </summary>
    Private MaxCodElemento, MaxAlarmas, MaxCurvasModulacion As Integer

    Public Event Progreso As ProgresoEventHandler
    Public Event ProgresoCerrar As ProgresoCerrarEventHandler
    Public Event ProgresoAbrir As ProgresoAbrirEventHandler

    ''' <summary>
    ''' Entry point of the whole import. It returns without writing anything if no scenario is
    ''' picked, if the imported model has no scenarios, or if any compared table differs in column
    ''' count. Otherwise it runs the three update stages, each of which writes to the initial model.
    ''' </summary>
    Sub Importar(ByVal BaseDatosInicial As String, ByVal CodEscenario As Integer, ByVal BaseDatosImportar As String)
        ' The caller's scenario code is kept on ModeloInicial and becomes the CodEscenario of
        ' every row copied later.
        ModeloInicial = New DBAContext(BaseDatosInicial, CodEscenario)
        ' The imported model starts with scenario -1. Its real scenario code is assigned below,
        ' once its Escenarios table has been counted.
        ModeloImportar = New DBAContext(BaseDatosImportar, -1)

        Dim frmSeleccionarEscenario As SeleccionarEscenario
        Dim NEsc As Integer

        ' The number of scenarios in the imported database decides the path. Several open a
        ' selection dialog, exactly one is taken directly, and zero stops the import with a
        ' message.
        NEsc = ModeloImportar.Escenarios.Rows.Count
        If NEsc > 1 Then
            frmSeleccionarEscenario = New SeleccionarEscenario
            frmSeleccionarEscenario.Escenarios = ModeloImportar.Escenarios
            ' ShowDialog blocks until the form closes, so CodEscenario is read only after the user
            ' has finished choosing.
            frmSeleccionarEscenario.ShowDialog()
            ' A result of -1 from the dialog means no scenario was chosen, so nothing is imported.
            If frmSeleccionarEscenario.CodEscenario <> -1 Then
                ModeloImportar.CodEscenario = frmSeleccionarEscenario.CodEscenario
            Else
                ' The form is disposed on both branches: here before the early return, and after
                ' the If for a valid choice.
                frmSeleccionarEscenario.Dispose()
                Return
            End If
            frmSeleccionarEscenario.Dispose()
        ElseIf NEsc = 1 Then
            ' With a single scenario, its code is read from row 0 without asking the user.
            ModeloImportar.CodEscenario = CInt(ModeloImportar.Escenarios.Rows(0).Item("CodEscenario"))
        Else
            MsgBox("No existen escenarios en el modelo a importar", MsgBoxStyle.Critical)
            Return
        End If

        'Variables para guardar el valor del identificador máximo de cada modelo
        MaxCodElemento = ModeloInicial.MaxCodElemento
        ' These maxima are read before ActualizaListaElementos adds any row, so they describe the
        ' initial model as it stood before the import.
        MaxAlarmas = ModeloInicial.MaxAlarmas
        MaxCurvasModulacion = ModeloInicial.MaxCurvasModulacion
        'Verificar que los distintos esquema de las tablas tienen el mismo número de columnas

        'tAuxEscElem
        If ModeloInicial.Elementos.Columns.Count <> ModeloImportar.Elementos.Columns.Count Then
            MsgBox("la tabla tAuxEscElem no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'AcuifAEpozos
        If ModeloInicial.AcuifAEPozos.Columns.Count <> ModeloImportar.AcuifAEPozos.Columns.Count Then
            MsgBox("la tabla AcuifAEPozos no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'AcuifAutovalores
        If ModeloInicial.AcuifAutovalores.Columns.Count <> ModeloImportar.AcuifAutovalores.Columns.Count Then
            MsgBox("la tabla AcuifAutovalores no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'Acuiferos
        If ModeloInicial.Acuiferos.Columns.Count <> ModeloImportar.Acuiferos.Columns.Count Then
            MsgBox("la tabla Acuiferos no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'AcuifEstadoInicial
        If ModeloInicial.AcuifEstadoInicial.Columns.Count <> ModeloImportar.AcuifEstadoInicial.Columns.Count Then
            MsgBox("la tabla AcuifEstadoInicial no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'AcuifMatrizdePaso
        If ModeloInicial.AcuifMatrizdePaso.Columns.Count <> ModeloImportar.AcuifMatrizdePaso.Columns.Count Then
            MsgBox("la tabla AcuifMatrizdePaso no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'Aportacion
        If ModeloInicial.Aportacion.Columns.Count <> ModeloImportar.Aportacion.Columns.Count Then
            MsgBox("la tabla Aportacion no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'BombeosAdic
        If ModeloInicial.BombeosAdic.Columns.Count <> ModeloImportar.BombeosAdic.Columns.Count Then
            MsgBox("la tabla BombeosAdic no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'CentralHidro
        If ModeloInicial.CentralHidro.Columns.Count <> ModeloImportar.CentralHidro.Columns.Count Then
            MsgBox("la tabla CentralHidro no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'Conducciones
        If ModeloInicial.Conducciones.Columns.Count <> ModeloImportar.Conducciones.Columns.Count Then
            MsgBox("la tabla Conducciones no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'DemandaCons
        If ModeloInicial.DemandaCons.Columns.Count <> ModeloImportar.DemandaCons.Columns.Count Then
            MsgBox("la tabla DemandaCons no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'ElemRetorno
        If ModeloInicial.ElemRetorno.Columns.Count <> ModeloImportar.ElemRetorno.Columns.Count Then
            MsgBox("la tabla ElemRetorno no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'Embalses
        If ModeloInicial.Embalses.Columns.Count <> ModeloImportar.Embalses.Columns.Count Then
            MsgBox("la tabla Embalses no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'Escenarios
        If ModeloInicial.Escenarios.Columns.Count <> ModeloImportar.Escenarios.Columns.Count Then
            ' Escenarios is checked like the rest, although no rows of it are copied.
            ' ActualizaGrafo reads its PathEscenario and ArchTopo columns from both models.
            MsgBox("la tabla Escenarios no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'IndicAlarma
        If ModeloInicial.IndicAlarma.Columns.Count <> ModeloImportar.IndicAlarma.Columns.Count Then
            MsgBox("la tabla IndicAlarma no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_CondInicial
        If ModeloInicial.MC_CondInicial.Columns.Count <> ModeloImportar.MC_CondInicial.Columns.Count Then
            MsgBox("la tabla MC_CondInicial no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_ctmt1orden
        If ModeloInicial.MC_ctmt1Orden.Columns.Count <> ModeloImportar.MC_ctmt1Orden.Columns.Count Then
            MsgBox("la tabla MC_ctmt1Orden no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_curvasModulacion
        If ModeloInicial.MC_curvasModulacion.Columns.Count <> ModeloImportar.MC_curvasModulacion.Columns.Count Then
            MsgBox("la tabla MC_curvasModulacion no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_Depuracion
        If ModeloInicial.MC_Depuracion.Columns.Count <> ModeloImportar.MC_Depuracion.Columns.Count Then
            MsgBox("la tabla MC_Depuracion no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_DGConducciones
        If ModeloInicial.MC_DGConducciones.Columns.Count <> ModeloImportar.MC_DGConducciones.Columns.Count Then
            MsgBox("la tabla MC_DGConducciones no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_DGEmbalses
        If ModeloInicial.MC_DGEmbalses.Columns.Count <> ModeloImportar.MC_DGEmbalses.Columns.Count Then
            MsgBox("la tabla MC_DGEmbalses no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_OxigenoDisuelto
        If ModeloInicial.MC_OxigenoDisuelto.Columns.Count <> ModeloImportar.MC_OxigenoDisuelto.Columns.Count Then
            MsgBox("la tabla MC_OxigenoDisuelto no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_TAuxArchivos
        If ModeloInicial.MC_TAuxArchivos.Columns.Count <> ModeloImportar.MC_TAuxArchivos.Columns.Count Then
            MsgBox("la tabla MC_TAuxArchivos no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_TAuxCargaContDifusa
        If ModeloInicial.MC_TAuxCargaContDifusa.Columns.Count <> ModeloImportar.MC_TAuxCargaContDifusa.Columns.Count Then
            MsgBox("la tabla MC_TAuxCargaContDifusa no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_TAuxUmbralAlarma
        If ModeloInicial.MC_TAuxUmbralAlarma.Columns.Count <> ModeloImportar.MC_TAuxUmbralAlarma.Columns.Count Then
            MsgBox("la tabla MC_TAuxUmbralAlarma no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'MC_Temperatura
        If ModeloInicial.MC_Temperatura.Columns.Count <> ModeloImportar.MC_Temperatura.Columns.Count Then
            MsgBox("la tabla MC_Temperatura no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'RecargaArtif
        If ModeloInicial.RecargaArtif.Columns.Count <> ModeloImportar.RecargaArtif.Columns.Count Then
            MsgBox("la tabla RecargaArtif no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'RK_Estadisticas
        If ModeloInicial.RK_Estadisticas.Columns.Count <> ModeloImportar.RK_Estadisticas.Columns.Count Then
            MsgBox("la tabla RK_Estadisticas no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxAccElem
        If ModeloInicial.TAuxAccElem.Columns.Count <> ModeloImportar.TAuxAccElem.Columns.Count Then
            MsgBox("la tabla TAuxAccElem no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxArchivos
        If ModeloInicial.TAuxArchivos.Columns.Count <> ModeloImportar.TAuxArchivos.Columns.Count Then
            MsgBox("la tabla TAuxArchivos no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxGeomEmb
        If ModeloInicial.TAuxGeomEmb.Columns.Count <> ModeloImportar.TAuxGeomEmb.Columns.Count Then
            MsgBox("la tabla TAuxGeomEmb no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxIAEmbalses
        If ModeloInicial.TAuxIAEmbalses.Columns.Count <> ModeloImportar.TAuxIAEmbalses.Columns.Count Then
            MsgBox("la tabla TAuxIAEmbalses no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxIAVolCoef 
        If ModeloInicial.TAuxIAVolCoef.Columns.Count <> ModeloImportar.TAuxIAVolCoef.Columns.Count Then
            MsgBox("la tabla TAuxIAVolCoef no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxInfoAnex
        If ModeloInicial.TAuxInfoAnex.Columns.Count <> ModeloImportar.TAuxInfoAnex.Columns.Count Then
            MsgBox("la tabla TAuxInfoAnex no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxMensualHistor
        If ModeloInicial.TAuxMensualHistor.Columns.Count <> ModeloImportar.TAuxMensualHistor.Columns.Count Then
            MsgBox("la tabla TAuxMensualHistor no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxMensualMedio
        If ModeloInicial.TAuxMensualMedio.Columns.Count <> ModeloImportar.TAuxMensualMedio.Columns.Count Then
            MsgBox("la tabla TAuxMensualMedio no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TAuxParCont
        If ModeloInicial.TAuxParCont.Columns.Count <> ModeloImportar.TAuxParCont.Columns.Count Then
            MsgBox("la tabla TAuxParCont no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        'TomaDemanda
        If ModeloInicial.TomaDemanda.Columns.Count <> ModeloImportar.TomaDemanda.Columns.Count Then
            MsgBox("la tabla TomaDemanda no tiene el mismo número de columnas en los dos esquemas. Se suspende la importación.", MsgBoxStyle.Critical)
            Return
        End If

        ' The order matters. Element rows go in first, then the dependent tables, and the topology
        ' file is changed last. The topology step also looks up the scenario rows chosen above to
        ' find each XML file.
        ActualizaListaElementos()
        ActualizaTablas()
        ActualizaGrafo(BaseDatosInicial, BaseDatosImportar)

    End Sub

    ''' <summary>
    ''' Copies the imported scenario's element list (the Elementos table) into the initial model.
    ''' For each row it replaces CodEscenario, shifts CodElemento by MaxCodElemento and remaps both
    ''' node links. It then appends the row's values to ModeloInicial.Elementos and writes that
    ''' table once, after the loop. Example with MaxCodElemento = 120: CodElemento 5 becomes 125,
    ''' NudoOrigen 3 becomes 123, a NudoOrigen of 0 stays 0, and a null NudoOrigen becomes 120.
    ''' </summary>
    Sub ActualizaListaElementos()
        Dim i As Integer

        ' Progreso is raised once for the whole table, not once per row.
        RaiseEvent Progreso("Actualizando lista elementos")

        'Actualizar la tabla tAuxEscElem para los elementos que haya en el escenario que se va a importar
        'Actualizar los números identificativos, nudos origen y destino y códigos de configuración
        For i = 0 To ModeloImportar.Elementos.Rows.Count - 1
            ModeloImportar.Elementos.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ' Item returns Object, so += is late-bound numeric addition. The stored value is
            ' converted back to the column's own type.
            ModeloImportar.Elementos.Rows(i).Item("CodElemento") += MaxCodElemento
            ' A null node link is not left null. It is set to MaxCodElemento itself, the value a
            ' code of 0 would reach if it were shifted.
            If IsDBNull(ModeloImportar.Elementos.Rows(i).Item("NudoOrigen")) Then
                ModeloImportar.Elementos.Rows(i).Item("NudoOrigen") = MaxCodElemento
            ElseIf Not ModeloImportar.Elementos.Rows(i).Item("NudoOrigen") = 0 Then
                ModeloImportar.Elementos.Rows(i).Item("NudoOrigen") = IIf(IsDBNull(ModeloImportar.Elementos.Rows(i).Item("NudoOrigen")), 0, ModeloImportar.Elementos.Rows(i).Item("NudoOrigen")) + MaxCodElemento
            End If
            ' NudoDestino follows the same three-way rule as NudoOrigen: null becomes
            ' MaxCodElemento, 0 stays 0, and anything else is shifted.
            If IsDBNull(ModeloImportar.Elementos.Rows(i).Item("NudoDestino")) Then
                ModeloImportar.Elementos.Rows(i).Item("NudoDestino") = MaxCodElemento
            ElseIf Not ModeloImportar.Elementos.Rows(i).Item("NudoDestino") = 0 Then
                ModeloImportar.Elementos.Rows(i).Item("NudoDestino") = IIf(IsDBNull(ModeloImportar.Elementos.Rows(i).Item("NudoDestino")), 0, ModeloImportar.Elementos.Rows(i).Item("NudoDestino")) + MaxCodElemento
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.Elementos.Rows.Add(ModeloImportar.Elementos.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.Elementos)

    End Sub


    ''' <summary>
    ''' Applies one copy pattern to every dependent table. Set CodEscenario, shift the row's own
    ''' key, and shift each optional reference that is non-null and above 0. Then append the values
    ''' to the matching ModeloInicial table and write that table before moving on. The offset
    ''' depends on what a column refers to: MaxCodElemento for elements and nodes, MaxAlarmas for
    ''' alarms, MaxCurvasModulacion for curves. Because each table is written as soon as its loop
    ''' ends, an exception part way through leaves the earlier tables already written.
    ''' </summary>
    Sub ActualizaTablas()
        Dim i As Integer

        'Actualizar la tabla IND_ALARMA
        RaiseEvent Progreso("Actualizando tabla 'IndicAlarma'...")

        ' IndicAlarma rows are keyed by CodElemento but take the MaxAlarmas offset. The
        ' gtIndAlarma references in CentralHidro, Conducciones, DemandaCons and TomaDemanda get
        ' the same shift, so they still point at the copied alarms. Example with MaxAlarmas = 8:
        ' alarm 2 becomes 10.
        For i = 0 To ModeloImportar.IndicAlarma.Rows.Count - 1
            ModeloImportar.IndicAlarma.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.IndicAlarma.Rows(i).Item("CodElemento") += MaxAlarmas

            'Añadir también a la base de datos inicial
            ModeloInicial.IndicAlarma.Rows.Add(ModeloImportar.IndicAlarma.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.IndicAlarma)

        'Actualizar la tabla ACUIF_AEPOZOS
        RaiseEvent Progreso("Actualizando tabla 'AcuifAEPozos'...")

        ' AcuifAEPozos, like TAuxAccElem and TAuxParCont, is keyed by CodAcu rather than
        ' CodElemento.
        For i = 0 To ModeloImportar.AcuifAEPozos.Rows.Count - 1
            ModeloImportar.AcuifAEPozos.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ' Key columns are shifted without the null or zero test that the optional references
            ' further down get.
            ModeloImportar.AcuifAEPozos.Rows(i).Item("CodAcu") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.AcuifAEPozos.Rows.Add(ModeloImportar.AcuifAEPozos.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.AcuifAEPozos)

        'Actualizar la tabla ACUIF_Autovalores
        RaiseEvent Progreso("Actualizando tabla 'AcuifAutovalores'...")

        ' From here on most tables use CodElemento as their key, shifted by MaxCodElemento.
        ' Example with MaxCodElemento = 120: 14 becomes 134.
        For i = 0 To ModeloImportar.AcuifAutovalores.Rows.Count - 1
            ModeloImportar.AcuifAutovalores.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.AcuifAutovalores.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.AcuifAutovalores.Rows.Add(ModeloImportar.AcuifAutovalores.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.AcuifAutovalores)

        'Actualizar la tabla Acuiferos
        RaiseEvent Progreso("Actualizando tabla 'Acuiferos'...")

        ' Acuiferos rows use the same element offset as the element list, so each aquifer row
        ' stays matched to its element's new code.
        For i = 0 To ModeloImportar.Acuiferos.Rows.Count - 1
            ModeloImportar.Acuiferos.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.Acuiferos.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.Acuiferos.Rows.Add(ModeloImportar.Acuiferos.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.Acuiferos)


        'Actualizar la tabla ACUIF_ESTADOINICIAL
        RaiseEvent Progreso("Actualizando tabla 'AcuifEstadoInicial'...")

        ' Initial-state rows are copied with only the scenario and key changed. Every other column
        ' keeps its imported value.
        For i = 0 To ModeloImportar.AcuifEstadoInicial.Rows.Count - 1
            ModeloImportar.AcuifEstadoInicial.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.AcuifEstadoInicial.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.AcuifEstadoInicial.Rows.Add(ModeloImportar.AcuifEstadoInicial.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.AcuifEstadoInicial)

        'Actualizar la tabla ACUIF_Aportac
        RaiseEvent Progreso("Actualizando tabla 'Aportacion'...")

        ' Aportacion has no optional references, so only the scenario and key are rewritten.
        For i = 0 To ModeloImportar.Aportacion.Rows.Count - 1
            ModeloImportar.Aportacion.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.Aportacion.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.Aportacion.Rows.Add(ModeloImportar.Aportacion.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.Aportacion)

        'Actualizar la tabla ACUIF_MATRIZDEPASO
        RaiseEvent Progreso("Actualizando tabla 'AcuifMatrizdePaso'...")

        ' AcuifMatrizdePaso follows the same key-only pattern as AcuifAutovalores.
        For i = 0 To ModeloImportar.AcuifMatrizdePaso.Rows.Count - 1
            ModeloImportar.AcuifMatrizdePaso.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.AcuifMatrizdePaso.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.AcuifMatrizdePaso.Rows.Add(ModeloImportar.AcuifMatrizdePaso.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.AcuifMatrizdePaso)

        'Actualizar la tabla BobeosAdic
        RaiseEvent Progreso("Actualizando tabla 'BombeosAdic'...")

        ' BombeosAdic rows change only CodEscenario and CodElemento.
        For i = 0 To ModeloImportar.BombeosAdic.Rows.Count - 1
            ModeloImportar.BombeosAdic.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.BombeosAdic.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.BombeosAdic.Rows.Add(ModeloImportar.BombeosAdic.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.BombeosAdic)

        'Actualizar la tabla CentralHidro
        RaiseEvent Progreso("Actualizando tabla 'CentralHidro'...")

        ' CentralHidro is the first table with optional references besides its key.
        For i = 0 To ModeloImportar.CentralHidro.Rows.Count - 1
            ModeloImportar.CentralHidro.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.CentralHidro.Rows(i).Item("CodElemento") += MaxCodElemento
            ' Optional references are shifted only when non-null and above 0, so 0 keeps meaning
            ' no reference and null stays null. Example with MaxCodElemento = 120: pCodEmbalsePie
            ' 7 becomes 127, and 0 stays 0.
            If Not IsDBNull(ModeloImportar.CentralHidro.Rows(i).Item("pCodEmbalsePie")) Then
                If ModeloImportar.CentralHidro.Rows(i).Item("pCodEmbalsePie") > 0 Then
                    ModeloImportar.CentralHidro.Rows(i).Item("pCodEmbalsePie") += MaxCodElemento
                End If
            End If
            ' gtIndAlarma holds an alarm code, so it takes MaxAlarmas, the same shift the
            ' IndicAlarma keys received. Example with MaxAlarmas = 8: 3 becomes 11.
            If Not IsDBNull(ModeloImportar.CentralHidro.Rows(i).Item("gtIndAlarma")) Then
                If ModeloImportar.CentralHidro.Rows(i).Item("gtIndAlarma") > 0 Then
                    ModeloImportar.CentralHidro.Rows(i).Item("gtIndAlarma") += MaxAlarmas
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.CentralHidro.Rows.Add(ModeloImportar.CentralHidro.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.CentralHidro)

        'Actualizar la tabla Conducciones
        RaiseEvent Progreso("Actualizando tabla 'Conducciones'...")

        For i = 0 To ModeloImportar.Conducciones.Rows.Count - 1
            ModeloImportar.Conducciones.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.Conducciones.Rows(i).Item("CodElemento") += MaxCodElemento
            ' pCodAcuifInfilt is shifted with MaxCodElemento here and again in Embalses, the same
            ' offset the aquifer keys received.
            If Not IsDBNull(ModeloImportar.Conducciones.Rows(i).Item("pCodAcuifInfilt")) Then
                If ModeloImportar.Conducciones.Rows(i).Item("pCodAcuifInfilt") > 0 Then
                    ModeloImportar.Conducciones.Rows(i).Item("pCodAcuifInfilt") += MaxCodElemento
                End If
            End If
            If Not IsDBNull(ModeloImportar.Conducciones.Rows(i).Item("gtIndAlarma")) Then
                If ModeloImportar.Conducciones.Rows(i).Item("gtIndAlarma") > 0 Then
                    ModeloImportar.Conducciones.Rows(i).Item("gtIndAlarma") += MaxAlarmas
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.Conducciones.Rows.Add(ModeloImportar.Conducciones.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.Conducciones)

        'Actualizar la tabla DemandaCons
        RaiseEvent Progreso("Actualizando tabla 'DemandaCons'...")

        For i = 0 To ModeloImportar.DemandaCons.Rows.Count - 1
            ModeloImportar.DemandaCons.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.DemandaCons.Rows(i).Item("CodElemento") += MaxCodElemento
            ' DemandaCons carries three optional references. pAcuBombeo and pAcuRecarga use the
            ' element offset and gtIndAlarma uses the alarm offset, each behind the same non-null
            ' and positive test.
            If Not IsDBNull(ModeloImportar.DemandaCons.Rows(i).Item("pAcuBombeo")) Then
                If ModeloImportar.DemandaCons.Rows(i).Item("pAcuBombeo") > 0 Then
                    ModeloImportar.DemandaCons.Rows(i).Item("pAcuBombeo") += MaxCodElemento
                End If
            End If
            If Not IsDBNull(ModeloImportar.DemandaCons.Rows(i).Item("pAcuRecarga")) Then
                If ModeloImportar.DemandaCons.Rows(i).Item("pAcuRecarga") > 0 Then
                    ModeloImportar.DemandaCons.Rows(i).Item("pAcuRecarga") += MaxCodElemento
                End If
            End If
            If Not IsDBNull(ModeloImportar.DemandaCons.Rows(i).Item("gtIndAlarma")) Then
                If ModeloImportar.DemandaCons.Rows(i).Item("gtIndAlarma") > 0 Then
                    ModeloImportar.DemandaCons.Rows(i).Item("gtIndAlarma") += MaxAlarmas
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.DemandaCons.Rows.Add(ModeloImportar.DemandaCons.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.DemandaCons)

        'Actualizar la tabla ELEM_RETORNO
        RaiseEvent Progreso("Actualizando tabla 'ElemRetorno'...")

        For i = 0 To ModeloImportar.ElemRetorno.Rows.Count - 1
            ModeloImportar.ElemRetorno.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.ElemRetorno.Rows(i).Item("CodElemento") += MaxCodElemento
            ' pNudoConecta is a node code and uses the element offset, but here both null and 0
            ' stay unchanged. In the element list a null link is turned into MaxCodElemento
            ' instead.
            If Not IsDBNull(ModeloImportar.ElemRetorno.Rows(i).Item("pNudoConecta")) Then
                If ModeloImportar.ElemRetorno.Rows(i).Item("pNudoConecta") > 0 Then
                    ModeloImportar.ElemRetorno.Rows(i).Item("pNudoConecta") += MaxCodElemento
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.ElemRetorno.Rows.Add(ModeloImportar.ElemRetorno.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.ElemRetorno)

        'Actualizar la tabla Embalses
        RaiseEvent Progreso("Actualizando tabla 'Embalses'...")

        For i = 0 To ModeloImportar.Embalses.Rows.Count - 1
            ModeloImportar.Embalses.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.Embalses.Rows(i).Item("CodElemento") += MaxCodElemento
            ' Both optional references in Embalses, pNVertidos and pCodAcuifInfilt, use
            ' MaxCodElemento.
            If Not IsDBNull(ModeloImportar.Embalses.Rows(i).Item("pNVertidos")) Then
                If ModeloImportar.Embalses.Rows(i).Item("pNVertidos") > 0 Then
                    ModeloImportar.Embalses.Rows(i).Item("pNVertidos") += MaxCodElemento
                End If
            End If
            If Not IsDBNull(ModeloImportar.Embalses.Rows(i).Item("pCodAcuifInfilt")) Then
                If ModeloImportar.Embalses.Rows(i).Item("pCodAcuifInfilt") > 0 Then
                    ModeloImportar.Embalses.Rows(i).Item("pCodAcuifInfilt") += MaxCodElemento
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.Embalses.Rows.Add(ModeloImportar.Embalses.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.Embalses)

        'Actualizar la tabla MC_CondInicial
        RaiseEvent Progreso("Actualizando tabla 'MC_CondInicial'...")

        For i = 0 To ModeloImportar.MC_CondInicial.Rows.Count - 1
            ModeloImportar.MC_CondInicial.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ' The MC_ tables key on an origin code rather than CodElemento: codOrigen, gtCodOrigen
            ' or CodOrigen depending on the table. It is shifted with MaxCodElemento in each case.
            ModeloImportar.MC_CondInicial.Rows(i).Item("codOrigen") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_CondInicial.Rows.Add(ModeloImportar.MC_CondInicial.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_CondInicial)

        'Actualizar la tabla MC_ctmt1Orden
        RaiseEvent Progreso("Actualizando tabla 'MC_ctmt1Orden'...")

        ' MC_ctmt1Orden uses gtCodOrigen as its key.
        For i = 0 To ModeloImportar.MC_ctmt1Orden.Rows.Count - 1
            ModeloImportar.MC_ctmt1Orden.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_ctmt1Orden.Rows(i).Item("gtCodOrigen") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_ctmt1Orden.Rows.Add(ModeloImportar.MC_ctmt1Orden.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_ctmt1Orden)

        'Actualizar la tabla MC_curvasModulacion
        RaiseEvent Progreso("Actualizando tabla 'MC_curvasModulacion'...")

        ' Curves are copied before the tables that refer to them by number. Example with
        ' MaxCurvasModulacion = 4: curve id 1 becomes 5, and a NumCurvaDisp of 1 in MC_DGEmbalses
        ' also becomes 5.
        For i = 0 To ModeloImportar.MC_curvasModulacion.Rows.Count - 1
            ModeloImportar.MC_curvasModulacion.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ' The curves take the MaxCurvasModulacion shift that the curve references below get.
            ModeloImportar.MC_curvasModulacion.Rows(i).Item("id") += MaxCurvasModulacion

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_curvasModulacion.Rows.Add(ModeloImportar.MC_curvasModulacion.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_curvasModulacion)

        'Actualizar la tabla MC_Depuracion
        RaiseEvent Progreso("Actualizando tabla 'MC_Depuracion'...")

        ' MC_Depuracion is keyed by codOrigen and has no other rewritten column.
        For i = 0 To ModeloImportar.MC_Depuracion.Rows.Count - 1
            ModeloImportar.MC_Depuracion.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_Depuracion.Rows(i).Item("codOrigen") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_Depuracion.Rows.Add(ModeloImportar.MC_Depuracion.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_Depuracion)

        'Actualizar la tabla MC_DGConducciones
        RaiseEvent Progreso("Actualizando tabla 'MC_DGConducciones'...")

        ' MC_DGConducciones is keyed by gtCodOrigen and has no curve references.
        For i = 0 To ModeloImportar.MC_DGConducciones.Rows.Count - 1
            ModeloImportar.MC_DGConducciones.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_DGConducciones.Rows(i).Item("gtCodOrigen") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_DGConducciones.Rows.Add(ModeloImportar.MC_DGConducciones.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_DGConducciones)


        'Actualizar la tabla MC_DGEmbalses
        RaiseEvent Progreso("Actualizando tabla 'MC_DGEmbalses'...")

        For i = 0 To ModeloImportar.MC_DGEmbalses.Rows.Count - 1
            ModeloImportar.MC_DGEmbalses.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_DGEmbalses.Rows(i).Item("gtCodOrigen") += MaxCodElemento
            ' All four curve-number columns in MC_DGEmbalses use MaxCurvasModulacion, while
            ' gtCodOrigen above uses MaxCodElemento. A value of 0 or null is kept as it is.
            If Not IsDBNull(ModeloImportar.MC_DGEmbalses.Rows(i).Item("NumCurvaDisp")) Then
                If ModeloImportar.MC_DGEmbalses.Rows(i).Item("NumCurvaDisp") > 0 Then
                    ModeloImportar.MC_DGEmbalses.Rows(i).Item("NumCurvaDisp") += MaxCurvasModulacion
                End If
            End If
            If Not IsDBNull(ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncQentEpi")) Then
                If ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncQentEpi") > 0 Then
                    ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncQentEpi") += MaxCurvasModulacion
                End If
            End If
            If Not IsDBNull(ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncQsalEpi")) Then
                If ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncQsalEpi") > 0 Then
                    ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncQsalEpi") += MaxCurvasModulacion
                End If
            End If
            If Not IsDBNull(ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncTermoclina")) Then
                If ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncTermoclina") > 0 Then
                    ModeloImportar.MC_DGEmbalses.Rows(i).Item("ncTermoclina") += MaxCurvasModulacion
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_DGEmbalses.Rows.Add(ModeloImportar.MC_DGEmbalses.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_DGEmbalses)

        'Actualizar la tabla MC_OxigenoDisuelto
        RaiseEvent Progreso("Actualizando tabla 'MC_OxigenoDisuelto'...")

        For i = 0 To ModeloImportar.MC_OxigenoDisuelto.Rows.Count - 1
            ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("gtCodOrigen") += MaxCodElemento
            ' The three variation-curve columns of MC_OxigenoDisuelto follow the same curve rule:
            ' shifted only when non-null and positive.
            If Not IsDBNull(ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacRadAtm")) Then
                If ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacRadAtm") > 0 Then
                    ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacRadAtm") += MaxCurvasModulacion
                End If
            End If
            If Not IsDBNull(ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacFotop")) Then
                If ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacFotop") > 0 Then
                    ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacFotop") += MaxCurvasModulacion
                End If
            End If
            If Not IsDBNull(ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacVelocVto")) Then
                If ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacVelocVto") > 0 Then
                    ModeloImportar.MC_OxigenoDisuelto.Rows(i).Item("ncVariacVelocVto") += MaxCurvasModulacion
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_OxigenoDisuelto.Rows.Add(ModeloImportar.MC_OxigenoDisuelto.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_OxigenoDisuelto)

        'Actualizar la tabla MC_TAuxArchivos
        RaiseEvent Progreso("Actualizando tabla 'MC_TAuxArchivos'...")

        ' Both TAuxArchivos tables key on CodDato, which takes the element offset.
        For i = 0 To ModeloImportar.MC_TAuxArchivos.Rows.Count - 1
            ModeloImportar.MC_TAuxArchivos.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_TAuxArchivos.Rows(i).Item("CodDato") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_TAuxArchivos.Rows.Add(ModeloImportar.MC_TAuxArchivos.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_TAuxArchivos)

        'Actualizar la tabla MC_TAuxCargaContDifusa
        RaiseEvent Progreso("Actualizando tabla 'MC_TAuxCargaContDifusa'...")

        ' MC_TAuxCargaContDifusa uses codOrigen as its key.
        For i = 0 To ModeloImportar.MC_TAuxCargaContDifusa.Rows.Count - 1
            ModeloImportar.MC_TAuxCargaContDifusa.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_TAuxCargaContDifusa.Rows(i).Item("codOrigen") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_TAuxCargaContDifusa.Rows.Add(ModeloImportar.MC_TAuxCargaContDifusa.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_TAuxCargaContDifusa)

        'Actualizar la tabla MC_TAuxUmbralAlarma
        RaiseEvent Progreso("Actualizando tabla 'MC_TAuxUmbralAlarma'...")

        ' MC_TAuxUmbralAlarma keys on CodOrigen and takes the element offset, not the alarm
        ' offset.
        For i = 0 To ModeloImportar.MC_TAuxUmbralAlarma.Rows.Count - 1
            ModeloImportar.MC_TAuxUmbralAlarma.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_TAuxUmbralAlarma.Rows(i).Item("CodOrigen") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_TAuxUmbralAlarma.Rows.Add(ModeloImportar.MC_TAuxUmbralAlarma.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_TAuxUmbralAlarma)

        'Actualizar la tabla MC_Temperatura
        RaiseEvent Progreso("Actualizando tabla 'MC_Temperatura'...")

        For i = 0 To ModeloImportar.MC_Temperatura.Rows.Count - 1
            ModeloImportar.MC_Temperatura.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.MC_Temperatura.Rows(i).Item("gtCodOrigen") += MaxCodElemento
            ' numeroCurva is the only curve reference in MC_Temperatura and gets the curve offset.
            If Not IsDBNull(ModeloImportar.MC_Temperatura.Rows(i).Item("numeroCurva")) Then
                If ModeloImportar.MC_Temperatura.Rows(i).Item("numeroCurva") > 0 Then
                    ModeloImportar.MC_Temperatura.Rows(i).Item("numeroCurva") += MaxCurvasModulacion
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.MC_Temperatura.Rows.Add(ModeloImportar.MC_Temperatura.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.MC_Temperatura)

        'Actualizar la tabla RecargaArtif
        RaiseEvent Progreso("Actualizando tabla 'RecargaArtif'...")

        For i = 0 To ModeloImportar.RecargaArtif.Rows.Count - 1
            ModeloImportar.RecargaArtif.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.RecargaArtif.Rows(i).Item("CodElemento") += MaxCodElemento
            ' CodAcuifDestino is shifted with MaxCodElemento only when it holds a positive value.
            If Not IsDBNull(ModeloImportar.RecargaArtif.Rows(i).Item("CodAcuifDestino")) Then
                If ModeloImportar.RecargaArtif.Rows(i).Item("CodAcuifDestino") > 0 Then
                    ModeloImportar.RecargaArtif.Rows(i).Item("CodAcuifDestino") += MaxCodElemento
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.RecargaArtif.Rows.Add(ModeloImportar.RecargaArtif.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.RecargaArtif)

        'Actualizar la tabla RK_Estadisticas
        RaiseEvent Progreso("Actualizando tabla 'RK_Estadisticas'...")

        ' RK_Estadisticas rows change only their scenario and CodElemento.
        For i = 0 To ModeloImportar.RK_Estadisticas.Rows.Count - 1
            ModeloImportar.RK_Estadisticas.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.RK_Estadisticas.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.RK_Estadisticas.Rows.Add(ModeloImportar.RK_Estadisticas.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.RK_Estadisticas)

        'Actualizar la tabla TAuxAccElem
        RaiseEvent Progreso("Actualizando tabla 'TAuxAccElem'...")

        ' CodAcu is the key shifted here, as in AcuifAEPozos.
        For i = 0 To ModeloImportar.TAuxAccElem.Rows.Count - 1
            ModeloImportar.TAuxAccElem.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.TAuxAccElem.Rows(i).Item("CodAcu") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxAccElem.Rows.Add(ModeloImportar.TAuxAccElem.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxAccElem)

        'Actualizar la tabla TAuxArchivos
        RaiseEvent Progreso("Actualizando tabla 'TAuxArchivos'...")

        For i = 0 To ModeloImportar.TAuxArchivos.Rows.Count - 1
            ModeloImportar.TAuxArchivos.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.TAuxArchivos.Rows(i).Item("CodDato") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxArchivos.Rows.Add(ModeloImportar.TAuxArchivos.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxArchivos)

        'Actualizar la tabla TAuxGeomEmbalse
        RaiseEvent Progreso("Actualizando tabla 'TAuxGeomEmbalse'...")

        For i = 0 To ModeloImportar.TAuxGeomEmb.Rows.Count - 1
            ModeloImportar.TAuxGeomEmb.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.TAuxGeomEmb.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxGeomEmb.Rows.Add(ModeloImportar.TAuxGeomEmb.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxGeomEmb)

        'Actualizar la tabla TAuxInfoAnex
        RaiseEvent Progreso("Actualizando tabla 'TAuxInfoAnex'...")

        ' TAuxInfoAnex, TAuxMensualHistor and TAuxMensualMedio all follow the key-only pattern on
        ' CodElemento.
        For i = 0 To ModeloImportar.TAuxInfoAnex.Rows.Count - 1
            ModeloImportar.TAuxInfoAnex.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.TAuxInfoAnex.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxInfoAnex.Rows.Add(ModeloImportar.TAuxInfoAnex.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxInfoAnex)

        'Actualizar la tabla TAuxMensualHistor
        RaiseEvent Progreso("Actualizando tabla 'TAuxMensualHistor'...")

        For i = 0 To ModeloImportar.TAuxMensualHistor.Rows.Count - 1
            ModeloImportar.TAuxMensualHistor.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.TAuxMensualHistor.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxMensualHistor.Rows.Add(ModeloImportar.TAuxMensualHistor.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxMensualHistor)

        'Actualizar la tabla TAuxMensualMedio
        RaiseEvent Progreso("Actualizando tabla 'TAuxMensualMedio'...")

        For i = 0 To ModeloImportar.TAuxMensualMedio.Rows.Count - 1
            ModeloImportar.TAuxMensualMedio.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.TAuxMensualMedio.Rows(i).Item("CodElemento") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxMensualMedio.Rows.Add(ModeloImportar.TAuxMensualMedio.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxMensualMedio)

        'Actualizar la tabla TAuxParCont
        RaiseEvent Progreso("Actualizando tabla 'TAuxParCont'...")

        ' TAuxParCont is the third table keyed by CodAcu.
        For i = 0 To ModeloImportar.TAuxParCont.Rows.Count - 1
            ModeloImportar.TAuxParCont.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.TAuxParCont.Rows(i).Item("CodAcu") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxParCont.Rows.Add(ModeloImportar.TAuxParCont.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxParCont)

        'Actualizar la tabla TomaDemanda
        RaiseEvent Progreso("Actualizando tabla 'TomaDemanda'...")

        For i = 0 To ModeloImportar.TomaDemanda.Rows.Count - 1
            ModeloImportar.TomaDemanda.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ModeloImportar.TomaDemanda.Rows(i).Item("CodElemento") += MaxCodElemento
            ' pElemRetorno uses the element offset and gtIndAlarma the alarm offset, as in the
            ' tables above.
            If Not IsDBNull(ModeloImportar.TomaDemanda.Rows(i).Item("pElemRetorno")) Then
                If ModeloImportar.TomaDemanda.Rows(i).Item("pElemRetorno") > 0 Then
                    ModeloImportar.TomaDemanda.Rows(i).Item("pElemRetorno") += MaxCodElemento
                End If
            End If
            If Not IsDBNull(ModeloImportar.TomaDemanda.Rows(i).Item("gtIndAlarma")) Then
                If ModeloImportar.TomaDemanda.Rows(i).Item("gtIndAlarma") > 0 Then
                    ModeloImportar.TomaDemanda.Rows(i).Item("gtIndAlarma") += MaxAlarmas
                End If
            End If

            'Añadir también a la base de datos inicial
            ModeloInicial.TomaDemanda.Rows.Add(ModeloImportar.TomaDemanda.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TomaDemanda)

        'Actualizar la tabla TAuxIAEmbalses
        RaiseEvent Progreso("Actualizando tabla 'TAuxIAEmbalses'...")

        For i = 0 To ModeloImportar.TAuxIAEmbalses.Rows.Count - 1
            ModeloImportar.TAuxIAEmbalses.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ' In TAuxIAEmbalses the two codes come from different ranges. CodElemento takes
            ' MaxAlarmas and gtCodEmbalse takes MaxCodElemento. Example with MaxAlarmas = 8 and
            ' MaxCodElemento = 120: CodElemento 2 becomes 10 and gtCodEmbalse 7 becomes 127.
            ModeloImportar.TAuxIAEmbalses.Rows(i).Item("CodElemento") += MaxAlarmas
            ModeloImportar.TAuxIAEmbalses.Rows(i).Item("gtCodEmbalse") += MaxCodElemento

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxIAEmbalses.Rows.Add(ModeloImportar.TAuxIAEmbalses.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxIAEmbalses)

        'Actualizar la tabla TAuxIAVolCoef 
        RaiseEvent Progreso("Actualizando tabla 'TAuxIAVolCoef'...")

        For i = 0 To ModeloImportar.TAuxIAVolCoef.Rows.Count - 1
            ModeloImportar.TAuxIAVolCoef.Rows(i).Item("CodEscenario") = ModeloInicial.CodEscenario
            ' TAuxIAVolCoef likewise shifts CodElemento with MaxAlarmas, matching TAuxIAEmbalses.
            ModeloImportar.TAuxIAVolCoef.Rows(i).Item("CodElemento") += MaxAlarmas

            'Añadir también a la base de datos inicial
            ModeloInicial.TAuxIAVolCoef.Rows.Add(ModeloImportar.TAuxIAVolCoef.Rows(i).ItemArray)
        Next

        'Actualizar en la basde de datos inicial
        ModeloInicial.UpdateDataTable(ModeloInicial.TAuxIAVolCoef)

    End Sub

    ''' <summary>
    ''' Merges the imported scenario's topology XML into the initial one. It finds each file from
    ''' its database's folder plus the scenario's PathEscenario and ArchTopo, then measures the
    ''' bounding rectangle of the posX and posY values in each. The user places and scales the
    ''' imported drawing in Posicionar. Every imported coordinate is transformed to match, element
    ''' and node codes are shifted, and the imported elements are appended under the matching
    ''' categories of the initial document. Only the initial file is then saved.
    ''' </summary>
    Sub ActualizaGrafo(ByVal BaseDatosInicial As String, ByVal BaseDatosImportar As String)

        Dim docEsquemaInicial, docEsquemaImportar As XDocument
        Dim pos_x, pos_y, coord_X, coord_Y, gfCodSig, Nudo, ConecSec1, ConecSec2, NudoDestino, NudoOrigen As XName
        Dim DirEscenarioInicial, DirEscenarioImportar As String
        Dim DrEscenarioInicial, DrEscenarioImportar As DataRow
        Dim rcEsquemaInicial, rcEsquemaImportar As RectangleF
        Dim X_elem, Y_elem As IEnumerable(Of XElement)
        Dim Delta_x, Delta_y, Esc As Single
        Dim T_pos_x, T_pos_y, T_X, T_Y As XElement
        Dim T_gfCodSig, T_NudoDestino, T_NudoOrigen, T_ConecSec1, T_ConecSec2 As XElement
        Dim frm As Posicionar

        ' Category element names under Esquema/Elementos. The children of each category in the
        ' imported file are added to the first element of the same name in the initial file.
        Dim ESQUEMA, ELEMENTOS, EMBALSES, AportacEncauc, DEMANDACONS, CONDUCCIONES, CONDUCCIONES2, CONDUCCIONES3, CONDUCCIONES4, CONDUCCIONES5, ACUIFEROS, CENTRALHIDRO, ELEMRETORNO, ELEMUNION, RECARGAARTIF, BOMBEOSADIC, TOMADEMANDA As XName

        ESQUEMA = "Esquema"
        ELEMENTOS = "Elementos"
        EMBALSES = "Embalse"
        AportacEncauc = "Aportacion"
        DEMANDACONS = "Demanda"
        CONDUCCIONES = "Conduccion1"
        CONDUCCIONES2 = "Conduccion2"
        CONDUCCIONES3 = "Conduccion3"
        CONDUCCIONES4 = "Conduccion4"
        CONDUCCIONES5 = "Conduccion5"
        ACUIFEROS = "Acuifero"
        CENTRALHIDRO = "Centralhidro"
        ELEMRETORNO = "Retorno"
        ELEMUNION = "Union"
        RECARGAARTIF = "Recarga"
        BOMBEOSADIC = "Bombeo"
        TOMADEMANDA = "Toma"

        ' Child element names in the topology files. posX/posY and X/Y are coordinates that
        ' receive the placement transform. gfCodSig, NudoDestino, NudoOrigen and ConecSec1/2 hold
        ' codes that are shifted. Nudo is one of the categories.
        pos_x = "posX"
        pos_y = "posY"
        coord_X = "X"
        coord_Y = "Y"
        gfCodSig = "gfCodSig"
        NudoDestino = "NudoDestino"
        NudoOrigen = "NudoOrigen"
        ConecSec1 = "ConecSec1"
        ConecSec2 = "ConecSec2"
        Nudo = "Nudo"

        'Primero, obtenemos los rectángulos que delimitan el esquema inicial y el que hay que añadir
        DirEscenarioInicial = IO.Path.GetDirectoryName(BaseDatosInicial)
        ' Both databases are expected to sit in a folder that also contains the scenario
        ' subfolders named by PathEscenario.
        DirEscenarioImportar = IO.Path.GetDirectoryName(BaseDatosImportar)

        ' First throws if Escenarios has no row with the scenario code, so both chosen scenarios
        ' must be present in their own Escenarios tables. The comparison is late bound on the
        ' Object item.
        DrEscenarioInicial = ModeloInicial.Escenarios.AsEnumerable.Where(Function(o) o.Item("CodEscenario") = ModeloInicial.CodEscenario).First
        DrEscenarioImportar = ModeloImportar.Escenarios.AsEnumerable.Where(Function(o) o.Item("CodEscenario") = ModeloImportar.CodEscenario).First

        ' The progress display stays closed from here until ProgresoAbrir, which covers loading
        ' both files and the modal dialog.
        RaiseEvent ProgresoCerrar()

        ' PathEscenario is resolved against the database folder, and ArchTopo against that result.
        ' The same combined path is used to save the initial file at the end.
        DirEscenarioInicial = IO.Path.Combine(DirEscenarioInicial, DrEscenarioInicial("PathEscenario"))
        docEsquemaInicial = XDocument.Load(IO.Path.Combine(DirEscenarioInicial, DrEscenarioInicial("ArchTopo")))
        DirEscenarioImportar = IO.Path.Combine(DirEscenarioImportar, DrEscenarioImportar("PathEscenario"))
        docEsquemaImportar = XDocument.Load(IO.Path.Combine(DirEscenarioImportar, DrEscenarioImportar("ArchTopo")))

        rcEsquemaInicial = New RectangleF
        rcEsquemaImportar = New RectangleF

        ' Descendants is evaluated again on each enumeration. The comma replacement below is
        ' therefore written into the document itself and seen by the Max and Min calls that
        ' follow.
        X_elem = docEsquemaInicial.Descendants(pos_x)
        Y_elem = docEsquemaInicial.Descendants(pos_y)

        For Each T_pos_x In X_elem
            ' Val accepts only a period as decimal separator and stops at the first other
            ' character, so "12,5" would read as 12. After the replacement, "12.5" reads as 12.5.
            ' The rewritten text stays in the initial document and is saved with it.
            T_pos_x.Value = T_pos_x.Value.Replace(",", ".")
        Next
        For Each T_pos_y In Y_elem
            T_pos_y.Value = T_pos_y.Value.Replace(",", ".")
        Next

        ' An initial file without posX elements gives an empty rectangle at the origin. Only posX
        ' is counted, so the posY bounds are assumed present whenever posX is.
        If X_elem.Count = 0 Then
            rcEsquemaInicial.Width = 0
            rcEsquemaInicial.X = 0
            rcEsquemaInicial.Height = 0
            rcEsquemaInicial.Y = 0
        Else
            ' Width is the spread of the posX values and X their minimum. Example: posX values 10,
            ' 40 and 70 give X = 10 and Width = 60, and posY values work the same way.
            rcEsquemaInicial.Width = X_elem.Max(Function(o) Val(o.Value)) - X_elem.Min(Function(o) Val(o.Value))
            rcEsquemaInicial.X = X_elem.Min(Function(o) Val(o.Value))
            rcEsquemaInicial.Height = Y_elem.Max(Function(o) Val(o.Value)) - Y_elem.Min(Function(o) Val(o.Value))
            rcEsquemaInicial.Y = Y_elem.Min(Function(o) Val(o.Value))
        End If


        ' The imported file is measured the same way after its own commas are replaced. Its
        ' rectangle is the reference frame for the transform applied later.
        X_elem = docEsquemaImportar.Descendants(pos_x)
        Y_elem = docEsquemaImportar.Descendants(pos_y)

        For Each T_pos_x In X_elem
            T_pos_x.Value = T_pos_x.Value.Replace(",", ".")
        Next
        For Each T_pos_y In Y_elem
            T_pos_y.Value = T_pos_y.Value.Replace(",", ".")
        Next

        ' This branch has no empty case. Max on an empty sequence raises
        ' InvalidOperationException, so the imported file needs at least one posX and one posY
        ' element.
        rcEsquemaImportar.Width = X_elem.Max(Function(o) Val(o.Value)) - X_elem.Min(Function(o) Val(o.Value))
        rcEsquemaImportar.X = X_elem.Min(Function(o) Val(o.Value))
        rcEsquemaImportar.Height = Y_elem.Max(Function(o) Val(o.Value)) - Y_elem.Min(Function(o) Val(o.Value))
        rcEsquemaImportar.Y = Y_elem.Min(Function(o) Val(o.Value))

        'Hay que escalar el esquema de importación para hacer que su área sea similar al esquema
        'actual, mostrando los dos centrados
        frm = New Posicionar
        ' The dialog receives both rectangles. After it closes, the only values read back are
        ' rcImportar's new top-left corner and the scale typed into txtDeltaL.
        frm.rcInicial.Location = rcEsquemaInicial.Location
        frm.rcInicial.Size = rcEsquemaInicial.Size
        frm.rcImportar.Location = rcEsquemaImportar.Location
        frm.rcImportar.Size = rcEsquemaImportar.Size
        frm.ShowDialog()
        ' Delta is how far the user moved the imported rectangle's corner, measured from the
        ' rectangle computed above. If the dialog left it in place, both deltas are 0.
        Delta_x = frm.rcImportar.Left - rcEsquemaImportar.Left
        Delta_y = frm.rcImportar.Top - rcEsquemaImportar.Top
        ' The scale text gets the same comma-to-period handling. Val returns 0 for text that does
        ' not start with a number, and a scale of 0 would move every imported coordinate onto the
        ' shifted corner.
        Esc = Val(frm.txtDeltaL.Text.Replace(",", "."))
        frm.Dispose()

        ' Progress resumes once the dialog is gone, and the remaining steps change only the XML
        ' documents.
        RaiseEvent ProgresoAbrir()
        RaiseEvent Progreso("Actualizando grafo topología...")

        ' posX and posY were normalised to periods earlier, so Val reads them directly here.
        X_elem = docEsquemaImportar.Descendants(pos_x)
        Y_elem = docEsquemaImportar.Descendants(pos_y)

        For Each T_pos_x In X_elem
            ' Each coordinate is scaled about the rectangle's original corner and then moved by
            ' the delta: new = X + Delta_x + (v − X) × Esc. Example: X = 10, Delta_x = 100, Esc =
            ' 0.5 and v = 30 give 10 + 100 + 10 = 120. The Single result is turned back into text
            ' when assigned to Value.
            T_pos_x.Value = rcEsquemaImportar.X + Delta_x + (Val(T_pos_x.Value) - rcEsquemaImportar.X) * Esc
        Next
        For Each T_pos_y In Y_elem
            T_pos_y.Value = rcEsquemaImportar.Y + Delta_y + (Val(T_pos_y.Value) - rcEsquemaImportar.Y) * Esc
        Next
        ' X and Y elements get the same transform as posX/posY. Their commas are replaced first in
        ' the same loop, because the earlier normalisation touched only posX and posY.
        X_elem = docEsquemaImportar.Descendants(coord_X)
        Y_elem = docEsquemaImportar.Descendants(coord_Y)

        For Each T_X In X_elem
            T_X.Value = T_X.Value.Replace(",", ".")
            T_X.Value = rcEsquemaImportar.X + Delta_x + (Val(T_X.Value) - rcEsquemaImportar.X) * Esc
        Next
        For Each T_Y In Y_elem
            T_Y.Value = T_Y.Value.Replace(",", ".")
            T_Y.Value = rcEsquemaImportar.Y + Delta_y + (Val(T_Y.Value) - rcEsquemaImportar.Y) * Esc
        Next
        ' The shift reads ModeloInicial.MaxCodElemento directly rather than the MaxCodElemento
        ' field set in Importar. gfCodSig, NudoDestino and NudoOrigen are shifted whatever their
        ' value, including 0, unlike the element table, where a node link of 0 is kept.
        For Each T_gfCodSig In docEsquemaImportar.Descendants(gfCodSig)
            T_gfCodSig.Value = CDbl(T_gfCodSig.Value) + ModeloInicial.MaxCodElemento
        Next

        For Each T_NudoDestino In docEsquemaImportar.Descendants(NudoDestino)
            T_NudoDestino.Value = CDbl(T_NudoDestino.Value) + ModeloInicial.MaxCodElemento
        Next

        For Each T_NudoOrigen In docEsquemaImportar.Descendants(NudoOrigen)
            T_NudoOrigen.Value = CDbl(T_NudoOrigen.Value) + ModeloInicial.MaxCodElemento
        Next

        ' A ConecSec value of -1 is left as it is, and every other value is shifted by the element
        ' offset. The text is compared with -1 numerically through late binding.
        For Each T_ConecSec1 In docEsquemaImportar.Descendants(ConecSec1)
            If Not T_ConecSec1.Value = -1 Then
                T_ConecSec1.Value = CDbl(T_ConecSec1.Value) + ModeloInicial.MaxCodElemento
            End If
        Next

        ' ConecSec2 follows exactly the same -1 rule as ConecSec1.
        For Each T_ConecSec2 In docEsquemaImportar.Descendants(ConecSec2)
            If Not T_ConecSec2.Value = -1 Then
                T_ConecSec2.Value = CDbl(T_ConecSec2.Value) + ModeloInicial.MaxCodElemento
            End If
        Next

        ' Descendants(Nudo).Elements gathers the children of every Nudo element in the imported
        ' file and adds them to the first Nudo under Esquema/Elementos in the initial file. First
        ' throws if the initial file lacks that category. XContainer.Add copies an element that
        ' already has a parent, so the imported document keeps its own nodes.
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(Nudo).First.Add(docEsquemaImportar.Descendants(Nudo).Elements)
        ' The same append repeats for each category. A category missing from the imported file
        ' adds nothing, but each one must exist in the initial file.
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(EMBALSES).First.Add(docEsquemaImportar.Descendants(EMBALSES).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(AportacEncauc).First.Add(docEsquemaImportar.Descendants(AportacEncauc).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(DEMANDACONS).First.Add(docEsquemaImportar.Descendants(DEMANDACONS).Elements)
        ' The five Conduccion categories are merged separately, each into the initial element with
        ' the same name.
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(CONDUCCIONES).First.Add(docEsquemaImportar.Descendants(CONDUCCIONES).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(CONDUCCIONES2).First.Add(docEsquemaImportar.Descendants(CONDUCCIONES2).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(CONDUCCIONES3).First.Add(docEsquemaImportar.Descendants(CONDUCCIONES3).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(CONDUCCIONES4).First.Add(docEsquemaImportar.Descendants(CONDUCCIONES4).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(CONDUCCIONES5).First.Add(docEsquemaImportar.Descendants(CONDUCCIONES5).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(ACUIFEROS).First.Add(docEsquemaImportar.Descendants(ACUIFEROS).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(CENTRALHIDRO).First.Add(docEsquemaImportar.Descendants(CENTRALHIDRO).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(ELEMRETORNO).First.Add(docEsquemaImportar.Descendants(ELEMRETORNO).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(ELEMUNION).First.Add(docEsquemaImportar.Descendants(ELEMUNION).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(RECARGAARTIF).First.Add(docEsquemaImportar.Descendants(RECARGAARTIF).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(BOMBEOSADIC).First.Add(docEsquemaImportar.Descendants(BOMBEOSADIC).Elements)
        docEsquemaInicial.Elements(ESQUEMA).Elements(ELEMENTOS).Elements(TOMADEMANDA).First.Add(docEsquemaImportar.Descendants(TOMADEMANDA).Elements)

        ' Only the initial topology file is saved, overwritten at the path it was loaded from. The
        ' edited imported document is left unsaved in memory.
        docEsquemaInicial.Save(IO.Path.Combine(DirEscenarioInicial, DrEscenarioInicial("ArchTopo")))

    End Sub

End Class
