Imports System.IO
Imports System.Reflection
Imports Xunit

''' <summary>
''' Los trabajos de proyecto del programa a través de la ventana principal por defecto, la misma que
''' Data alcanza como Main: proyecto nuevo, elementos, escenarios, guardar y descartar.
''' </summary>
Public Class ProgramaTests
    Implements IDisposable

    ''' <summary>
    ''' Public and non-public, instance and static members together, so one flag set reaches both
    ''' Main's private handlers and the shared My.MyProject.Forms property by reflection.
    ''' </summary>
    Private Shared ReadOnly Privado As BindingFlags = BindingFlags.NonPublic Or BindingFlags.Public Or BindingFlags.Instance Or BindingFlags.Static

    ' La instancia por defecto (My.Forms) del formulario de ese nombre.
    Private Shared Function Formulario(ByVal nombre As String) As Form
        ' The generated My.MyProject type is reached by reflection, and GetValue(Nothing) is used
        ' because Forms is shared. Each form property on that collection returns the project's
        ' default instance of that form, so every helper below works on the same windows the
        ' program itself uses.
        Dim formularios As Object = GetType(Main).Assembly.GetType("AquaToolDMA.My.MyProject").GetProperty("Forms", Privado).GetValue(Nothing)
        Return CType(formularios.GetType().GetProperty(nombre).GetValue(formularios), Form)
    End Function

    ''' <summary>
    ''' Every other helper goes through this one Main instance, so the handlers that Llama invokes
    ''' and the data that AqtData reads belong to the same window.
    ''' </summary>
    Private Shared Function Principal() As Main
        Return CType(Formulario("Main"), Main)
    End Function

    ''' <summary>
    ''' It is read through Principal on every access and never cached, so it always reflects the
    ''' Data object that Main holds at that moment.
    ''' </summary>
    Private Shared ReadOnly Property AqtData As Data
        Get
            Return Principal.AqtData
        End Get
    End Property

    ''' <summary>
    ''' The method is looked up by name whether or not it is public, and args are passed
    ''' positionally, so their count and types must match the target. An exception thrown inside the
    ''' target arrives wrapped in a TargetInvocationException, and a Sub returns Nothing.
    ''' </summary>
    Private Shared Function Llama(ByVal metodo As String, ByVal ParamArray args() As Object) As Object
        Return GetType(Main).GetMethod(metodo, Privado).Invoke(Principal, args)
    End Function

    ''' <summary>
    ''' Only the first column of the first row is read, so this is meant for single-value queries
    ''' such as COUNT(*); valores go to Consulta together with the sql, matching its ? markers in
    ''' order.
    ''' </summary>
    Private Shared Function Cuenta(ByVal bda As String, ByVal sql As String, ByVal ParamArray valores() As Object) As Integer
        Return CInt(Consulta(bda, sql, valores).Rows(0)(0))
    End Function

    ' Respuestas a los diálogos modales en cuanto aparecen: la de los mensajes, la del editor de
    ' elemento y la del tipo de acuífero (radio r1..r8); el escenario a eliminar se elige por código.
    Private mRespuestaMensaje As DialogResult = DialogResult.Yes
    ''' <summary>
    ''' Result for any modal form that no other branch of Responde recognises, which is treated as
    ''' the element editor. OK lets editors accept and create their rows; tests switch it to Cancel
    ''' to check that nothing is created.
    ''' </summary>
    Private mRespuestaEditor As DialogResult = DialogResult.OK
    ''' <summary>
    ''' Control name of the radio button checked in AcuiferosTipos before Button1 is clicked;
    ''' CadaTipoDeElementoCreaSusFilas walks it from r1 to r8.
    ''' </summary>
    Private mRadioAcuifero As String = "r1"
    ''' <summary>
    ''' Must equal the CodEscenario of a row in SeleccionarEscenario's grid; otherwise First in
    ''' Responde throws.
    ''' </summary>
    Private mEscenarioAEliminar As Integer
    ''' <summary>
    ''' Title of each message box answered, in order. Tests count these to check how many messages
    ''' the program raised.
    ''' </summary>
    Private ReadOnly mMensajes As New List(Of String)
    ' Elementos que ofrece la lista de ese nombre en el editor de elemento.
    Private mListaEditor As String = ""
    ''' <summary>
    ''' Item count of the combo named mListaEditor, read from the editor just before it is closed;
    ''' it stays 0 if no editor opened.
    ''' </summary>
    Private mElementosLista As Integer
    ' Archivo que se escribe en el diálogo de guardar de Mono.
    Private mArchivoGuardar As String

    ''' <summary>
    ''' Handler for Application.Idle, which also fires inside the modal loops of ShowDialog and
    ''' MsgBox, so it answers each dialog the code under test opens and blocks on. OpenForms is
    ''' copied to a list first because closing a form changes that collection during the loop.
    ''' </summary>
    Private Sub Responde(ByVal sender As Object, ByVal e As EventArgs)
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
            ' Only visible modal forms are answered; the main window and forms opened with Show
            ' are left alone.
            If Not frm.Visible OrElse Not frm.Modal Then Continue For
            ' The message box is matched by type name rather than by type. Assigning DialogResult
            ' to a modal form ends its modal loop with that value.
            If frm.GetType().Name = "MessageBoxForm" Then
                mMensajes.Add(frm.Text)
                frm.DialogResult = mRespuestaMensaje
            ElseIf TypeOf frm Is AcuiferosTipos Then
                ' Controls.Find searches nested containers, and (0) throws if the control is
                ' missing, so a renamed control fails the test at this point.
                CType(frm.Controls.Find(mRadioAcuifero, True)(0), RadioButton).Checked = True
                CType(frm.Controls.Find("Button1", True)(0), Button).PerformClick()
            ElseIf TypeOf frm Is BuscarElemento Then
                ' Each NumUser is shifted by 6 before OK, for example 2 becomes 8, which is the
                ' number RenumerarCambiaLosNombresPorDefectoYDejaLosDelUsuario looks for.
                For Each r As DataRow In CType(frm, BuscarElemento).Elementos.Rows
                    r("NumUser") = CInt(r("NumUser")) + 6
                Next
                frm.DialogResult = DialogResult.OK
            ElseIf frm.Text = "Print" Then
                ' El diálogo de imprimir de Mono: su botón OK.
                frm.AcceptButton.PerformClick()
            ElseIf TypeOf frm Is PrintPreviewDialog Then
                ' La vista preliminar prepara sus páginas al pintarse.
                Using bmp As New Bitmap(1, 1)
                    ' Painting the preview control into a 1x1 bitmap is enough to make it build
                    ' its pages. The bitmap is disposed by the Using block, and Cancel then closes
                    ' the preview.
                    CType(frm, PrintPreviewDialog).PrintPreviewControl.DrawToBitmap(bmp, New Rectangle(0, 0, 1, 1))
                End Using
                frm.DialogResult = DialogResult.Cancel
            ElseIf TypeOf frm Is OpcionesCalidad Then
                ' Una sola vez: el diálogo sigue visible hasta que termina su bucle modal.
                If frm.DialogResult <> DialogResult.None Then Continue For
                ' Exactly these two names are added with value 0, and they are the two TipoDato
                ' values that the GesCal test later expects.
                For Each nombre As String In {"Cloruros", "Coliformes"}
                    CType(frm.Controls.Find("dgContaminantes", True)(0), DataGridView).Rows.Add(nombre, 0)
                Next
                CType(frm.Controls.Find("OK_Button", True)(0), Button).PerformClick()
            ElseIf TypeOf frm Is SeleccionarEscenario Then
                Dim dg As DataGridView = CType(frm.Controls.Find("dgEscenario", True)(0), DataGridView)
                ' The row is picked by its bound CodEscenario, and its first cell becomes the
                ' current cell so that btnEliminar acts on that row.
                dg.CurrentCell = dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.DataBoundItem("CodEscenario")) = mEscenarioAEliminar).Cells(0)
                CType(frm.Controls.Find("btnEliminar", True)(0), Button).PerformClick()
            ElseIf frm.GetType().Name = "DialogForm" Then
                ' The file dialog form's private owner field holds the FileDialog, and that
                ' dialog's private fileNameComboBox receives mArchivoGuardar. AcceptButton then
                ' confirms it as if the user had typed the name and pressed the button.
                Dim dialogo As Object = frm.GetType().GetField("owner", Privado).GetValue(frm)
                CType(GetType(FileDialog).GetField("fileNameComboBox", Privado).GetValue(dialogo), ComboBox).Text = mArchivoGuardar
                frm.AcceptButton.PerformClick()
            Else
                ' Before the editor closes, the size of the chosen combo is recorded so that tests
                ' can check what it offered; Find(...)(0) throws if the editor has no control of
                ' that name.
                If mListaEditor <> "" Then mElementosLista = CType(frm.Controls.Find(mListaEditor, True)(0), ComboBox).Items.Count
                frm.DialogResult = mRespuestaEditor
            End If
        Next
    End Sub

    ''' <summary>
    ''' xUnit creates a new instance for each test, so each test attaches its own handler with fresh
    ''' answers, and Dispose removes it again.
    ''' </summary>
    Public Sub New()
        AddHandler Application.Idle, AddressOf Responde
    End Sub

    Public Sub Dispose() Implements IDisposable.Dispose
        ' Marked unchanged before closing so that CerrarProyecto starts from the same state
        ' whatever the test left behind.
        AqtData.SinCambios = True
        AqtData.CerrarProyecto(MsgBoxStyle.YesNo)
        ' The handler is removed last, so any message CerrarProyecto raises is still answered.
        RemoveHandler Application.Idle, AddressOf Responde
    End Sub

    ' Como Main.NuevoProyecto con la plantilla: primer escenario, su carpeta, las ventanas y el proyecto abierto.
    Private Function NuevoProyecto() As String
        ' The database path comes from CopiaPlantilla; everything below works on that path.
        Dim bda As String = CopiaPlantilla()
        Dim esc As AQTDataSet.EscenarioRow = AqtData.PrimerEscenario(bda)
        ' PathEscenario is relative to the database's folder. The folder is created before opening
        ' because the project's topology path points inside it, for example
        ' escenario001/esquema.tpa.
        Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(bda), esc.PathEscenario))
        ' InicializarForms comes before AbrirProyecto and MostrarVentanas after it, the same order
        ' used when CerrarGuardaODescartaLosCambiosDesdeLaUltimaCopia reopens a project.
        Llama("InicializarForms")
        Assert.True(AqtData.AbrirProyecto(bda, 0))
        Llama("MostrarVentanas")
        Return bda
    End Function

    Private Sub NuevoElemento(ByVal tipo As Integer, ByVal cod As Integer, Optional ByVal ori As Integer = 0, Optional ByVal des As Integer = 0)
        ' The name is built from the code, so NuevoElemento(10, 1) creates "Elemento 1". The code
        ' is also passed as the last argument, and the origin and destination default to 0 for
        ' elements without links.
        Llama("ch_NuevoElemento", tipo, cod, "Elemento " & cod, ori, des, cod)
    End Sub

    <Fact>
    Public Sub UnProyecto443SeActualizaTrasGuardarseLaConfiguracion()
        ' Leída la lista de herramientas externas, queda como la tiene un user.config que no la guarda: en su valor por defecto.
        Dim ajustes As Configuration.ApplicationSettingsBase = GetType(Main).Assembly.GetType("AquaToolDMA.My.MySettings").GetProperty("Default").GetValue(Nothing)
        ' The setting is read once so it exists, then its serialized value is cleared, saved and
        ' reloaded, which leaves it as a user.config that never stored it would.
        Assert.NotNull(ajustes("HerramientasExternas"))
        ajustes.PropertyValues("HerramientasExternas").SerializedValue = Nothing
        ajustes.Save()
        ajustes.Reload()

        ' The scenario folder is created here by hand because NuevoProyecto would open the project
        ' before the downgrade below.
        Dim bda As String = CopiaPlantilla()
        Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(bda), AqtData.PrimerEscenario(bda).PathEscenario))
        ' La plantilla sin lo que añaden los pasos de 4.43 a 5.21.
        For Each sql As String In {"UPDATE Version SET BaseDatos=4.43", "ALTER TABLE MC_DatosGenerales DROP COLUMN NumToxicos",
                "DROP TABLE MCTX_DatosGenerales", "DROP TABLE MCTX_Concentraciones", "DROP TABLE MCTX_SolidosSusp", "DROP TABLE MCTX_Toxicos",
                "ALTER TABLE Aportacion DROP COLUMN FuenteDatosCalidadToxicos", "ALTER TABLE BombeosAdic DROP COLUMN OP_NivDem",
                "ALTER TABLE DemandaCons DROP COLUMN OP_NivDemBom", "ALTER TABLE DemandaCons DROP COLUMN OP_NpriBom"}
            ' Each statement runs on the copy before it is opened, so the file has the version
            ' number and schema the later steps expect to upgrade from.
            Ejecuta(bda, sql)
        Next
        Llama("InicializarForms")

        ' Opening runs the upgrade. It must succeed without raising any message box, and it must
        ' leave the stored version at 5.21, compared as a Single.
        Assert.True(AqtData.AbrirProyecto(bda, 0))
        Assert.Empty(mMensajes)
        Assert.Equal(5.21F, CSng(Consulta(bda, "SELECT BaseDatos FROM Version").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub UnProyectoNuevoAbreSuPrimerEscenario()
        Dim bda As String = NuevoProyecto()

        ' A new project holds one scenario, with code 1, and it is the current one.
        Assert.Equal({1, 1}, {AqtData.praCodEscenario, AqtData.praNumEscenarios})
        ' Backslashes are replaced because the stored scenario path uses them (compare
        ' "escenario002-1\" below), while Path.Combine uses the platform separator.
        Assert.Equal(Path.Combine(Path.GetDirectoryName(bda), "escenario001", "esquema.tpa"), AqtData.praTopologia.Replace("\", "/"))
        ' Opening leaves a .bak copy next to the database, which later closes fall back to or
        ' remove.
        Assert.True(File.Exists(bda & ".bak"))
        Assert.Equal(1, Cuenta(bda, "SELECT COUNT(*) FROM ArchivosSimulacion WHERE CodEscenario=1"))
        ' El mismo proyecto no se abre dos veces.
        Assert.False(AqtData.AbrirProyecto(bda, -1))
        Assert.Single(mMensajes)
        ' Un proyecto cuya versión no se comprueba deja abierto este, también para sus datos.
        Dim otro As String = CopiaPlantilla()
        ' With no row in Version, opening the other copy fails and the first project stays
        ' current.
        Ejecuta(otro, "DELETE FROM Version")
        Assert.False(AqtData.AbrirProyecto(otro, -1))
        Assert.Equal(bda, AqtData.praBaseDatos)
        NuevoElemento(10, 1)
        ' The element created afterwards lands in the first project's database, which shows the
        ' failed open did not switch data sources.
        Assert.Equal(1, Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodEscenario=1"))
    End Sub

    <Fact>
    Public Sub CadaTipoDeElementoCreaSusFilas()
        Dim bda As String = NuevoProyecto()
        Dim cod As Integer = 0
        ' Each call takes the next code (1, 2, ...) and creates an element with origin 1 and
        ' destination 2. It then checks that TAuxEscElem stores it with type guardado and, when
        ' tabla is not empty, that the type's own table has one row for it.
        Dim crea = Sub(dibujado As Integer, guardado As Integer, tabla As String)
                       cod += 1
                       NuevoElemento(dibujado, cod, 1, 2)
                       Assert.Equal(1, Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodEscenario=1 AND CodElemento=? AND CodTipoElem=?", cod, guardado))
                       If tabla <> "" Then Assert.Equal(1, Cuenta(bda, "SELECT COUNT(*) FROM " & tabla & " WHERE CodEscenario=1 AND CodElemento=?", cod))
                   End Sub
        ' Los acuíferos van primero (la conducción tipo 3 pide uno); su tipo sale del diálogo de tipos, r1..r8.
        Dim acuiferos() As Integer = {110, 112, 113, 111, 117, 114, 115, 116}
        For r As Integer = 1 To 8
            mRadioAcuifero = "r" & r
            crea(110, acuiferos(r - 1), "Acuiferos")
        Next
        ' For the other types the drawn and stored types are equal; type 10 has no table of its
        ' own, so only TAuxEscElem is checked.
        For Each t As Tuple(Of Integer, String) In {Tuple.Create(10, ""), Tuple.Create(12, "Embalses"), Tuple.Create(20, "Aportacion"),
                Tuple.Create(30, "DemandaCons"), Tuple.Create(40, "TomaDemanda"), Tuple.Create(50, "Conducciones"), Tuple.Create(51, "Conducciones"),
                Tuple.Create(52, "Conducciones"), Tuple.Create(60, "BombeosAdic"), Tuple.Create(70, "RecargaArtif"), Tuple.Create(80, "CentralHidro"),
                Tuple.Create(90, "ElemRetorno")}
            crea(t.Item1, t.Item1, t.Item2)
        Next
        ' Creating elements leaves the project marked as changed.
        Assert.False(AqtData.SinCambios)
    End Sub

    <Fact>
    Public Sub BuscarUnElementoAdmiteComodinesYCorchetesEnElTexto()
        NuevoProyecto()
        ' The name holds brackets and an asterisk, which the search text below repeats literally.
        Llama("ch_NuevoElemento", 10, 1, "Nudo [A]*1", 0, 0, 1)
        NuevoElemento(10, 2)
        Using frm As New BuscarElemento
            frm.TiposElem = AqtData.DameListaTiposElementos
            frm.Elementos = AqtData.DameListaElementos
            frm.Show()
            CType(frm.Controls.Find("cmbTipoElemento", True)(0), ComboBox).SelectedValue = 10
            CType(frm.Controls.Find("txtBuscar", True)(0), TextBox).Text = "[A]*1"
            CType(frm.Controls.Find("btnBuscar", True)(0), Button).PerformClick()
            ' Only the element whose name contains the literal text is left in the filtered view;
            ' "Elemento 2" is dropped.
            Assert.Equal({"Nudo [A]*1"}, frm.Elementos.DefaultView.Cast(Of DataRowView).Select(Function(r) CStr(r("NomElem"))))
        End Using
    End Sub

    <Fact>
    Public Sub RenumerarCambiaLosNombresPorDefectoYDejaLosDelUsuario()
        Dim bda As String = NuevoProyecto()
        NuevoElemento(10, 1)
        Llama("ch_NuevoElemento", 10, 2, "Nudo nº 2", 0, 0, 2)

        ' Renumbering is answered by Responde, which adds 6 to every NumUser, so element 2 goes
        ' from 2 to 8.
        Llama("RenumerarElementosToolStripMenuItem_Click", Nothing, EventArgs.Empty)

        Assert.Equal("Elemento 1", Consulta(bda, "SELECT NomElem FROM TAuxEscElem WHERE CodElemento=1").Rows(0)(0))
        ' The name carrying the old number is rewritten to the new one, while the name given as
        ' "Elemento 1" stays as it was.
        Assert.Equal("Nudo nº 8", Consulta(bda, "SELECT NomElem FROM TAuxEscElem WHERE CodElemento=2 AND NumUser=8").Rows(0)(0))
    End Sub

    <Fact>
    Public Sub LaRecargaSoloOfreceLasAccionesDeSuAcuiferoDestino()
        Dim bda As String = NuevoProyecto()
        For acuifero As Integer = 1 To 2
            ' One action is stored for aquifer 1 and one for aquifer 2, both in scenario 1.
            Ejecuta(bda, "INSERT INTO TAuxAccElem (CodEscenario, CodAcu, CODAcElem, NOMBRE) VALUES (1, ?, 1, ?)", acuifero, "Acción " & acuifero)
        Next
        mListaEditor = "cmbAccionElem"
        ' The recharge has destination 1, and the editor's cmbAccionElem is counted as it closes.
        NuevoElemento(70, 3, 4, 1)
        Assert.Equal(2, mElementosLista)
    End Sub

    <Fact>
    Public Sub ElEditorDeAportacionLeeLasColumnasDelArchivoDelEscenario()
        Dim bda As String = NuevoProyecto()
        ' The file holds the header lines followed by a line of tab-separated quoted names, two of
        ' which are river columns.
        File.WriteAllLines(Path.Combine(Path.GetDirectoryName(bda), "escenario001", "simges.apo"),
                           {"# Aportaciones", "Unidad de volumen: hm3", "Proyecto", "2", """Año""" & vbTab & """Mes""" & vbTab & """Río A""" & vbTab & """Río B"""})
        mListaEditor = "cmbColumna"
        NuevoElemento(20, 1)
        Assert.Equal(2, mElementosLista)
        Assert.Empty(mMensajes)
    End Sub

    <Fact>
    Public Sub LosMesesSinValorDeUnaAportacionSeNombranComoEnElProyecto()
        Dim bda As String = NuevoProyecto()
        ' Un nombre de mes como el de la plantilla inglesa.
        Ejecuta(bda, "UPDATE TAuxTipoDato SET TipoDato = ? WHERE CodTipoDato = ?", "11 - November", 11)
        NuevoElemento(20, 1)
        ' Año medio con valor solo en octubre.
        Ejecuta(bda, "INSERT INTO TAuxMensualMedio (Mes, Valor, TipoDato, CodElemento, CodEscenario) VALUES (?, ?, ?, ?, ?)", 10, 5, 202, 1, 1)
        Dim serie As AQTDataSet.AportacionMediaDataTable = AqtData.DameAportacionMedioPivot(1, 202)
        Using frm As New Aportacion
            ' Giving the pivot to the form is the step whose effect the assertions check on serie
            ' after the form is disposed.
            frm.Elemento = AqtData.DameAportacionRow(1)
            frm.ApoMediaPivot = serie
        End Using
        ' The order (CodTipoDato + 2) % 12 puts October (10) at 0, November at 1 and December at
        ' 2, then January (1) at 3, through to September (9) at 11.
        Assert.Equal(Consulta(bda, "SELECT TipoDato FROM TAuxTipoDato WHERE CodTipoDato BETWEEN 1 AND 12 ORDER BY (CodTipoDato + 2) % 12").Rows.Cast(Of DataRow).Select(Function(r) r(0)),
                     serie.Select(Function(r) r.NombreMes))
        ' The first month holds 5 and November is empty, so months without a value stay blank
        ' rather than zero.
        Assert.Equal({"5", ""}, serie.Take(2).Select(Function(r) r("Valor").ToString))
    End Sub

    <Fact>
    Public Sub LasOpcionesDeCalidadDanNombreALasSeriesDeLosContaminantesDelUsuario()
        Dim bda As String = NuevoProyecto()
        ' The quality options dialog opened here is filled by Responde with Cloruros and
        ' Coliformes.
        Principal.ModelarGesCal(True)
        ' El nombre que la escritura de GesCal lee para el bloque de cada contaminante en gescal.apo.
        Assert.Equal({"Cloruros", "Coliformes"}, Consulta(bda, "SELECT TipoDato FROM TAuxTipoDato WHERE CodTipoDato IN " &
                     "(SELECT 1000 + IdCont FROM MCDatosGeneralesContaminantes WHERE CodEscenario=1 AND IdCont > 9) ORDER BY CodTipoDato").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        ' Los contaminantes añadidos al ejecutar GesCal también dan al embalse su condición inicial.
        NuevoElemento(12, 1)
        ' Mono no devuelve a None el DialogResult del diálogo que se vuelve a mostrar.
        Formulario("OpcionesCalidad").DialogResult = DialogResult.None
        ' Because DialogResult was reset to None, Responde fills the dialog again on this second
        ' run.
        Llama("mnuEjecutarGesCal_Click", Nothing, EventArgs.Empty)
        ' The reservoir gets initial conditions for contaminant types 12 and 13.
        Assert.Equal({12, 13}, Consulta(bda, "SELECT TipoContam FROM MC_CondInicial WHERE CodEscenario=1 AND codOrigen=1 AND TipoContam > 11 ORDER BY TipoContam").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
    End Sub

    <Fact>
    Public Sub UnaCapaGisSeCargaConSuTablaDeEnlace()
        NuevoProyecto()
        ' El campo de la etiqueta va antes que el del identificador.
        Dim cuenca As New NetTopologySuite.Features.Feature(New NetTopologySuite.Geometries.Point(0, 0),
            New NetTopologySuite.Features.AttributesTable From {{"NOMBRE", "Cuenca Alta"}, {"CODIGO", "C1"}})
        ' A second folder outside the scenario holds another copy of the same layer.
        Dim otra As String = Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(AqtData.praBaseDatos), "otra")).FullName
        ' Both paths end in a separator, so the file name is appended directly.
        For Each carpeta As String In {AqtData.praPathBaseDatos & AqtData.praPathEscenario, otra & "/"}
            NetTopologySuite.IO.Esri.Shapefile.WriteAllFeatures({cuenca}, carpeta & "cuencas.shp")
        Next
        Ejecuta(AqtData.praBaseDatos, "INSERT INTO GisCapas (CodEscenario, Capa, Shapefile, CampoID, CampoEtiqueta, Grupo, Orden, CodTipoMasa) " &
                "VALUES (1, 'Cuencas', 'cuencas.shp', 'CODIGO', 'NOMBRE', 'Cuencas', 1, 1)")
        ' Showing the windows loads each registered layer's table into htDBFCapas under the layer
        ' name.
        Llama("MostrarVentanas")
        Dim tabla As DataTable = AqtData.htDBFCapas("Cuencas")
        ' The ID and label come from the columns named in CampoID and CampoEtiqueta, whatever
        ' their order in the file.
        Assert.Equal({"C1", "Cuenca Alta"}, {tabla.Rows(0)("CampoID"), tabla.Rows(0)("CampoEtiqueta")})
        ' Añadida otra vez desde otra carpeta mientras otro programa la tiene abierta: la copia falla y los campos de
        ' la del escenario llegan al diálogo de la capa.
        mArchivoGuardar = otra & "/cuencas.shp"
        mListaEditor = "CampoID"
        mRespuestaEditor = DialogResult.Cancel
        ' FileShare.None keeps the second copy locked while AddLayer runs. AddLayer is private on
        ' the chMasas object, so both are reached by reflection; its file dialog gets
        ' mArchivoGuardar, and the layer editor is cancelled after its CampoID list is counted.
        Using New FileStream(mArchivoGuardar, FileMode.Open, FileAccess.ReadWrite, FileShare.None)
            GetType(Masas).GetMethod("AddLayer", Privado).Invoke(GetType(Main).GetProperty("chMasas", Privado).GetValue(Principal), Nothing)
        End Using
        ' Both fields of the scenario's copy reach the dialog.
        Assert.Equal(2, mElementosLista)
    End Sub

    ' Tres zonas enlazadas; en la fila actual al abrir el diálogo, la de Z1, se abre la lista sin elegir y se pasa a
    ' otra celda; en otros dos, se elige la zona de Z2 y se pasa a otra celda (y Esc) o se cierra el diálogo: solo
    ' esto se rechaza, y la fila sigue en Z1.
    <Fact>
    Public Sub ElEnlaceGisSimGesRechazaUnaZonaYaEnlazadaYGuardaSoloElElementoElegido()
        Dim bda As String = NuevoProyecto()
        ' The layer row is registered, and its table is put into htDBFCapas below instead of being
        ' read from a file.
        Ejecuta(bda, "INSERT INTO GisCapas (CodEscenario, Capa, Grupo, Orden, CodTipoMasa) VALUES (1, 'Zonas', 'Zonas', 1, 1)")
        Dim zonas As New DataTable
        zonas.Columns.Add("CampoID")
        zonas.Columns.Add("CampoEtiqueta")
        ' Each zone is stored as a link row in the database and as a row in the layer table.
        For Each zona As String() In {({"Z1", "Zona Norte"}), ({"Z2", "Zona Sur"}), ({"Z3", "Zona Este"})}
            Ejecuta(bda, "INSERT INTO GistoSimGes (CodEscenario, Capa, Coef1, Coef2, CampoEtiqueta, IdGis) VALUES (1, 'Zonas', 1, 1, ?, ?)", zona(1), zona(0))
            zonas.Rows.Add(zona(0), zona(1))
        Next
        AqtData.htDBFCapas("Zonas") = zonas
        ' Round 1 opens the list without choosing, moves to Coef1 and cancels; round 2 chooses Z2,
        ' moves and cancels; round 3 chooses Z2 and closes the dialog directly.
        For vez As Integer = 1 To 3
            Dim dlg As New Gis2Simges
            dlg.Show()
            Dim dg As DataGridView = CType(dlg.Controls.Find("dGrid", True)(0), DataGridView)
            dg.CurrentCell = dg.Rows(0).Cells("ElemGis")
            dg.BeginEdit(True)
            If vez > 1 Then CType(dg.EditingControl, ComboBox).SelectedValue = "Z2"
            If vez < 3 Then
                dg.CurrentCell = dg.Rows(0).Cells("Coef1DataGridViewTextBoxColumn")
                dg.CancelEdit()
            End If
            dlg.Close()
        Next
        ' Two messages are raised over the three rounds, and row 0 still holds Z1 afterwards.
        Assert.Equal(2, mMensajes.Count)
        Assert.Equal({"Z1", "Z2", "Z3"}, Consulta(bda, "SELECT IdGis FROM GistoSimGes ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0)))

        ' El elemento del modelo que no se elige (F2, Tab) queda como estaba, vacío o no, también tras
        ' elegir otro en otra fila.
        NuevoElemento(10, 1)
        NuevoElemento(12, 2)
        ' Row Z1 starts linked to element 2, and the other rows have no element.
        Ejecuta(bda, "UPDATE GistoSimGes SET CodElem=2 WHERE IdGis='Z1'")
        mMensajes.Clear()
        Dim dialogo As New Gis2Simges
        dialogo.Show()
        Dim rejilla As DataGridView = CType(dialogo.Controls.Find("dGrid", True)(0), DataGridView)
        ' Rows 0, 1, 0 and 2 are visited in turn, and only row 1 gets a value (element 1).
        ' ProcessTabKey is protected, so it is invoked by reflection to act as a Tab press.
        For Each fila As Integer In {0, 1, 0, 2}
            rejilla.CurrentCell = rejilla.Rows(fila).Cells("Elem")
            rejilla.BeginEdit(True)
            If fila = 1 Then CType(rejilla.EditingControl, ComboBox).SelectedValue = 1
            GetType(DataGridView).GetMethod("ProcessTabKey", Privado).Invoke(rejilla, {Keys.Tab})
        Next
        ' Un coeficiente se escribe en su celda de texto, que no se edita con un desplegable.
        rejilla.CurrentCell = rejilla.Rows(1).Cells("Coef1DataGridViewTextBoxColumn")
        rejilla.BeginEdit(True)
        ' The value is typed as text into the editing control, then committed by the Tab below.
        rejilla.EditingControl.Text = "2.5"
        GetType(DataGridView).GetMethod("ProcessTabKey", Privado).Invoke(rejilla, {Keys.Tab})
        dialogo.Close()
        Assert.Empty(mMensajes)
        ' Row 0 keeps 2, row 1 gets 1 and row 2 stays null.
        Assert.Equal({2, 1, DBNull.Value}, Consulta(bda, "SELECT CodElem FROM GistoSimGes ORDER BY ID").Rows.Cast(Of DataRow).Select(Function(r) r(0)))
        Assert.Equal(2.5, Convert.ToDouble(Consulta(bda, "SELECT Coef1 FROM GistoSimGes WHERE IdGis='Z2'").Rows(0)(0)))
    End Sub

    <Fact>
    Public Sub BorrarUnElementoQuitaSusFilasYCancelarSuEditorNoLoCrea()
        Dim bda As String = NuevoProyecto()
        NuevoElemento(10, 1)
        NuevoElemento(12, 2)
        ' Creating the reservoir also writes monthly rows, which the deletion must remove.
        Assert.True(Cuenta(bda, "SELECT COUNT(*) FROM TAuxMensualMedio WHERE CodElemento=2") > 0)

        ' The element is identified by its code (2) and its type (12).
        Llama("chVisor_PeticionBorrado", 2, 12)
        For Each tabla As String In {"TAuxEscElem", "Embalses", "TAuxGeomEmb", "TAuxMensualMedio"}
            Assert.Equal(0, Cuenta(bda, "SELECT COUNT(*) FROM " & tabla & " WHERE CodElemento=2"))
        Next
        Assert.Equal(1, Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodElemento=1"))

        ' With the editor cancelled, neither the common row nor the demand row is written.
        mRespuestaEditor = DialogResult.Cancel
        NuevoElemento(30, 3)
        Assert.Equal(0, Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodElemento=3"))
        Assert.Equal(0, Cuenta(bda, "SELECT COUNT(*) FROM DemandaCons WHERE CodElemento=3"))
    End Sub

    <Fact>
    Public Sub UnaReglaDeOperacionNuevaDevuelveSuCodigo()
        Dim bda As String = NuevoProyecto()
        ' Each accepted rule returns its new code, 1 and then 2.
        Assert.Equal(1, Principal.MostrarIndicadores(True))
        Assert.Equal(2, Principal.MostrarIndicadores(True))
        mRespuestaEditor = DialogResult.Cancel
        ' A cancelled editor returns -1 and stores nothing, so the count stays 2.
        Assert.Equal(-1, Principal.MostrarIndicadores(True))
        Assert.Equal(2, Cuenta(bda, "SELECT COUNT(*) FROM IndicAlarma WHERE CodEscenario=1"))
    End Sub

    <Fact>
    Public Sub LaCurvaUnidadBorradaConLaTeclaSuprimirSigueTrasAceptar()
        Dim bda As String = NuevoProyecto()
        AqtData.NuevoEscenarioCalidad(1)
        Using dlg As New CurvasModulacion
            dlg.NumCurva = 1
            dlg.Show()
            ' Su fila queda seleccionada al abrir; Suprimir la quita de la rejilla como lo hace Mono.
            GetType(DataGridView).GetMethod("ProcessDeleteKey", Privado).Invoke(dlg.Controls.Find("dwCurva", True)(0), {Keys.Delete})
            GetType(CurvasModulacion).GetMethod("OK_Button_Click", Privado).Invoke(dlg, {Nothing, EventArgs.Empty})
        End Using
        ' After OK, curve 1 is still stored and one message was raised.
        Assert.Equal(1, Cuenta(bda, "SELECT COUNT(*) FROM MC_curvasModulacion WHERE CodEscenario=1 AND id=1"))
        Assert.Single(mMensajes)
    End Sub

    <Fact>
    Public Sub BorrarDosCurvasQuitaLasDosElegidas()
        Dim bda As String = NuevoProyecto()
        AqtData.NuevoEscenarioCalidad(1)
        For id As Integer = 2 To 4
            ' Curves 2 to 4 are added to scenario 1, next to curve 1.
            Ejecuta(bda, "INSERT INTO MC_curvasModulacion (id, NomCurva, CodEscenario) VALUES (?,?,?)", id, "Curva " & id, 1)
        Next
        Using dlg As New CurvasModulacion
            ' NumCurva 3 makes the row at index 2 current, as the next assertion shows.
            dlg.NumCurva = 3
            dlg.Show()
            Dim rejilla As DataGridView = CType(dlg.Controls.Find("dwCurva", True)(0), DataGridView)
            Assert.Equal(2, rejilla.CurrentRow.Index)
            ' Suprimir como en .NET: UserDeletingRow, la fila sale de la lista enlazada, UserDeletedRow.
            For Each i As Integer In {1, 2}
                Dim fila As DataGridViewRow = rejilla.Rows(i)
                GetType(DataGridView).GetMethod("OnUserDeletingRow", Privado).Invoke(rejilla, {New DataGridViewRowCancelEventArgs(fila)})
                CType(rejilla.DataSource, BindingSource).RemoveAt(i)
                GetType(DataGridView).GetMethod("OnUserDeletedRow", Privado).Invoke(rejilla, {New DataGridViewRowEventArgs(fila)})
            Next
            GetType(CurvasModulacion).GetMethod("OK_Button_Click", Privado).Invoke(dlg, {Nothing, EventArgs.Empty})
        End Using
        Assert.Equal({1, 3}, Consulta(bda, "SELECT id FROM MC_curvasModulacion WHERE CodEscenario=1 ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
    End Sub

    <Fact>
    Public Sub UnEscenarioSeCopiaConSusElementosYSeElimina()
        Dim bda As String = NuevoProyecto()
        NuevoElemento(10, 1)
        NuevoElemento(12, 2)
        ' La carpeta escenario2 ya existe: la copia toma la siguiente libre.
        Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(bda), "escenario2"))

        ' The copy takes code 2 and carries both elements, including the reservoir's own row.
        Dim copia As AQTDataSet.EscenarioRow = AqtData.CrearDesdeEscenario(bda, AqtData.DameEscenarioActual())

        Assert.Equal(2, copia.CodEscenario)
        Assert.Equal("escenario002-1\", copia.PathEscenario)
        Assert.Equal("2 - Escenario", copia.NomEscenario)
        Assert.Equal(2, Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodEscenario=2"))
        Assert.Equal(1, Cuenta(bda, "SELECT COUNT(*) FROM Embalses WHERE CodEscenario=2 AND CodElemento=2"))

        mEscenarioAEliminar = 2
        ' The selection dialog is answered by Responde, which picks the row with code 2 and clicks
        ' btnEliminar.
        AqtData.EliminarEscenario()

        Assert.Equal(0, Cuenta(bda, "SELECT COUNT(*) FROM Escenario WHERE CodEscenario=2"))
        For Each tabla As String In {"TAuxEscElem", "Embalses", "TAuxMensualMedio", "ArchivosSimulacion"}
            Assert.Equal(0, Cuenta(bda, "SELECT COUNT(*) FROM " & tabla & " WHERE CodEscenario=2"))
        Next
        ' The original scenario keeps its two elements.
        Assert.Equal(2, Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodEscenario=1"))
    End Sub

    <Fact>
    Public Sub CadaVistaPreliminarEImpresionVaASuSitio()
        NuevoProyecto()
        ' Cada trabajo anota si el documento va a la vista preliminar y se cancela al empezar: no hace falta cola de impresión.
        Dim documento As Printing.PrintDocument = CType(GetType(Print).GetProperty("Documento", Privado).GetValue(GetType(Main).GetField("clsPrint", Privado).GetValue(Principal)), Printing.PrintDocument)
        Dim aVista As New List(Of Boolean)
        ' Each job records whether its controller is a preview and is then cancelled at once, so
        ' nothing is sent to a printer.
        Dim anota As Printing.PrintEventHandler = Sub(s, e)
                                                      aVista.Add(documento.PrintController.IsPreview)
                                                      e.Cancel = True
                                                  End Sub
        AddHandler documento.BeginPrint, anota
        ' Preview and print alternate twice, so a controller left over from the previous job would
        ' break the expected True, False, True, False sequence.
        For Each trabajo As String In {"PrintPreviewToolStripMenuItem_Click", "PrintToolStripMenuItem_Click", "PrintPreviewToolStripMenuItem_Click", "PrintToolStripMenuItem_Click"}
            Llama(trabajo, Nothing, EventArgs.Empty)
        Next
        RemoveHandler documento.BeginPrint, anota
        Assert.Equal({True, False, True, False}, aVista)
    End Sub

    <Fact>
    Public Sub CerrarGuardaODescartaLosCambiosDesdeLaUltimaCopia()
        Dim bda As String = NuevoProyecto()
        NuevoElemento(10, 1)
        ' Saving marks the project unchanged; the second element is added after the save.
        Llama("SaveToolStripMenuItem_Click", Nothing, EventArgs.Empty)
        Assert.True(AqtData.SinCambios)
        NuevoElemento(10, 2)

        ' Cancelar deja el proyecto abierto y sin tocar.
        mRespuestaMensaje = DialogResult.Cancel
        ' Cancel makes the close return False, and the same database stays open.
        Assert.False(AqtData.CerrarProyecto(MsgBoxStyle.YesNoCancel))
        Assert.Equal(bda, AqtData.praBaseDatos)

        ' No: vuelve a la copia .bak del último guardado, que se borra.
        mRespuestaMensaje = DialogResult.No
        ' No reverts to the saved state, with element 1 present and element 2 gone, deletes the
        ' .bak file and leaves no database open.
        Assert.True(AqtData.CerrarProyecto(MsgBoxStyle.YesNo))
        Assert.Equal({1, 0}, {Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodElemento=1"), Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodElemento=2")})
        Assert.False(File.Exists(bda & ".bak"))
        Assert.Equal("", AqtData.praBaseDatos)

        ' Sí: se guarda el esquema y los cambios quedan.
        Llama("InicializarForms")
        Assert.True(AqtData.AbrirProyecto(bda, -1))
        Llama("MostrarVentanas")
        NuevoElemento(10, 2)
        mRespuestaMensaje = DialogResult.Yes
        ' Yes keeps element 2 and also removes the .bak file.
        Assert.True(AqtData.CerrarProyecto(MsgBoxStyle.YesNo))
        Assert.Equal(1, Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem WHERE CodElemento=2"))
        Assert.False(File.Exists(bda & ".bak"))
        ' One message is answered for each of the three closes.
        Assert.Equal(3, mMensajes.Count)
    End Sub

    <Fact>
    Public Sub GuardarComoAbreUnaCopiaEnOtraCarpetaYDejaElOriginal()
        Dim bda As String = NuevoProyecto()
        NuevoElemento(10, 1)
        ' The target lies in a new copia folder below the project's folder.
        mArchivoGuardar = Path.Combine(Path.GetDirectoryName(bda), "copia", "copia.bda")
        ' The save dialog is answered with mArchivoGuardar by Responde.
        Llama("SaveAsToolStripMenuItem_Click", Nothing, EventArgs.Empty)

        Assert.Equal(mArchivoGuardar, AqtData.praBaseDatos)
        ' The open window's title names the new path, and the scenario's topology file is copied
        ' next to it.
        Assert.Contains("AquaRed " & mArchivoGuardar, Principal.MdiChildren.Select(Function(f) f.Text))
        Assert.True(File.Exists(Path.Combine(Path.GetDirectoryName(mArchivoGuardar), "escenario001", "esquema.tpa")))
        NuevoElemento(10, 2)
        ' The element added after the save goes only to the copy: 2 elements there and 1 in the
        ' original.
        Assert.Equal({2, 1}, {Cuenta(mArchivoGuardar, "SELECT COUNT(*) FROM TAuxEscElem"), Cuenta(bda, "SELECT COUNT(*) FROM TAuxEscElem")})
        ' Una carpeta con proyecto se rechaza.
        mArchivoGuardar = Path.Combine(Path.GetDirectoryName(mArchivoGuardar), "otra.bda")
        Llama("SaveAsToolStripMenuItem_Click", Nothing, EventArgs.Empty)
        ' A second .bda in the folder that already holds copia.bda is refused with one message and
        ' no new file.
        Assert.Equal({1, 1}, {mMensajes.Count, Directory.GetFiles(Path.GetDirectoryName(mArchivoGuardar), "*.bda").Length})
        ' The original stays unopened and can still be opened.
        Assert.True(AqtData.AbrirProyecto(bda, -1))
    End Sub

End Class
