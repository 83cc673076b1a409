' Wires the main window's menu commands to project-level actions. It launches a configured
' external tool with an XML argument built from the open project and the element selected in the
' scheme viewer. It imports a scheme from another .bda file, showing progress in the mensaje
' window. It checks and edits the license kept in the all-users application data folder, and
' copies node origins and destinations from the topology XML into the scenario element table. Most
' commands need AqtData.praBaseDatos to be non-empty, and several call chVisor.GuardarArchivo
' first so the topology file on disk matches the viewer before it is copied or read.
Imports System.IO
Imports System.IO.Directory
Imports System.Windows.Forms
Imports System.Threading

Partial Public Class Main
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Model kinds, numbered from 1 rather than 0.
    ''' </summary>
    Public Enum eTipoModelo As Integer
        SimGes = 1
        OptiGes = 2
        SimRisk = 3
        OptiRisk = 4
        MultiRisk = 5
        GesCal = 6
    End Enum

#Region "private metodos comandos"

    ''' <summary>
    ''' No Handles clause, so it is attached to menu items elsewhere. The tool is chosen by matching
    ''' the clicked item's text against Titulo. Each flag on the matching row adds one element to
    ''' the argument, always in this order. For example, a row with only Proyecto and Escenario set,
    ''' scenario 3 and a Spanish UI gives
    ''' "&lt;Comandos&gt;&lt;ArchivoProy&gt;path&lt;/ArchivoProy&gt;&lt;Escenario&gt;3&lt;/Escenario&gt;&lt;Idioma&gt;es&lt;/Idioma&gt;&lt;/Comandos&gt;".
    ''' </summary>
    Private Sub HerramientasExternas_Click(ByVal sender As Object, ByVal e As System.EventArgs)
        If AqtData.praBaseDatos <> "" Then
            Dim sDirAct As String
            ' Saved so the Finally block can undo the ChDir below, including when an Exit Sub or
            ' an exception leaves the Try.
            sDirAct = IO.Directory.GetCurrentDirectory

            Try
                ' The tool list is reloaded from settings on every click. Clearing first stops
                ' rows from piling up across clicks.
                Me.HerramientasDataSet1.Herramientas.Clear()
                Me.HerramientasDataSet1.ReadXml(New System.IO.StringReader(My.Settings.HerramientasExternas))

                Dim i As HerramientasDataSet.HerramientasRow
                For Each i In Me.HerramientasDataSet1.Herramientas
                    ' sender.text is late-bound. Only the first matching row is used, because of
                    ' the Exit Sub after Process.Start. If no row matches, nothing is launched.
                    If i.Titulo = sender.text Then
                        Dim sSintaxis As String
                        sSintaxis = "<Comandos>"

                        If i.TipoElemento Then
                            ' A CodigoElemento of -1 means nothing is selected. The command is
                            ' then abandoned before anything is launched.
                            If Me.chVisor.AxEsquema1.CodigoElemento = -1 Then
                                'No hay elemento seleccionado, mostrar mensaje
                                MsgBox(My.Resources.msgNoSeHaSeleccionadoElemento, MsgBoxStyle.Critical)
                                Exit Sub
                            End If

                            sSintaxis = sSintaxis & "<Tipo>" & AqtData.DameTipoElemento(Me.chVisor.AxEsquema1.CodigoElemento) & "</Tipo>"
                        End If

                        If i.NombreElemento Then
                            If Me.chVisor.AxEsquema1.CodigoElemento = -1 Then
                                'No hay elemento seleccionado, mostrar mensaje
                                MsgBox(My.Resources.msgNoSeHaSeleccionadoElemento, MsgBoxStyle.Critical)
                                Exit Sub
                            End If

                            ' The name and the project path are free text, so they are escaped to
                            ' keep characters such as & or < from breaking the XML. The numeric
                            ' fields are inserted as they are.
                            sSintaxis = sSintaxis & "<NombreElemento>" & System.Security.SecurityElement.Escape(AqtData.DameNombreElemento(Me.chVisor.AxEsquema1.CodigoElemento)) & "</NombreElemento>"
                        End If


                        If i.Proyecto Then
                            sSintaxis = sSintaxis & "<ArchivoProy>" & System.Security.SecurityElement.Escape(AqtData.praBaseDatos) & "</ArchivoProy>"
                        End If
                        If i.TipoModelo Then
                            sSintaxis = sSintaxis & "<Modelo>" & TipoModelo_ToString(AqtData.praTipoModelo).ToUpper & "</Modelo>"
                        End If
                        If i.Escenario Then
                            sSintaxis = sSintaxis & "<Escenario>" & AqtData.praCodEscenario & "</Escenario>"
                        End If
                        If i.NumeroElemento Then
                            If Me.chVisor.AxEsquema1.CodigoElemento = -1 Then
                                'No hay elemento seleccionado, mostrar mensaje

                                MsgBox(My.Resources.msgNoSeHaSeleccionadoElemento, MsgBoxStyle.Critical)
                                Exit Sub
                            End If

                            sSintaxis = sSintaxis & "<CodElem>" & Me.chVisor.AxEsquema1.CodigoElemento & "</CodElem>"
                        End If
                        ' The language element is added whatever the flags say.
                        sSintaxis = sSintaxis & "<Idioma>" & Thread.CurrentThread.CurrentUICulture.TwoLetterISOLanguageName & "</Idioma>"
                        sSintaxis = sSintaxis & "</Comandos>"

                        'el directorio actual será el del modelo

                        ChDir(AqtData.praPathBaseDatos & AqtData.praPathEscenario)


                        ' This check runs after the directory change, so the Finally block still
                        ' has to restore the directory.
                        If i.IsComandoNull Then
                            MsgBox(My.Resources.msgNoSeHaEspecificadoComando, MsgBoxStyle.Critical)
                            Exit Sub
                        End If

                        Dim Comando As String = i.Comando
                        ' A bare file name such as "tool.exe" is resolved against the application
                        ' folder. A path that already has a folder part, such as "bin\x.exe", is
                        ' left unchanged.
                        If Path.GetDirectoryName(Comando) = "" Then
                            Comando = Path.Combine(My.Application.Info.DirectoryPath, Comando)
                        End If
                        ' Process.Start does not wait for the tool. The tool is started while the
                        ' scenario folder is current, and the previous directory is restored right
                        ' after.
                        System.Diagnostics.Process.Start(Comando, sSintaxis)

                        Exit Sub

                    End If
                Next
            Catch ex As Exception
                ' Any failure is shown as its message only, and the Finally block still runs.
                MsgBox(ex.Message)
            Finally
                'Retornar directorio actual
                IO.Directory.SetCurrentDirectory(sDirAct)
            End Try

        Else
            ' No project is open.
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If


    End Sub
#End Region

#Region "Metodos elementos esquema"
    ''' <summary>
    ''' aiTipo is an index from 0 to 14 into the code table below, not a type code. An index outside
    ''' that range throws. For example, index 0 maps to Deposito and returns True.
    ''' </summary>
    Private Function esTipoPunto(ByVal aiTipo As Integer) As Boolean
        Dim CodigoTipo() As Integer
        Dim intIdTipo As Integer

        ' ReDim(14) gives 15 slots. The order of the assignments fixes the index-to-code mapping,
        ' and it is identical in esTipoLinea so one index means the same type in both.
        ReDim CodigoTipo(14)
        CodigoTipo(0) = TipoElementoEsquema.Deposito  '10
        CodigoTipo(1) = TipoElementoEsquema.EDAR  '"12"
        CodigoTipo(2) = TipoElementoEsquema.Reduccion  '"30"
        CodigoTipo(3) = TipoElementoEsquema.Toma  '"110"
        CodigoTipo(4) = TipoElementoEsquema.tLineaValvulas  '50 tuberia
        CodigoTipo(5) = TipoElementoEsquema.tLineaTubo ' 51 tuberia
        CodigoTipo(6) = TipoElementoEsquema.tLineaCanal  '52 tuberia
        CodigoTipo(7) = TipoElementoEsquema.tLineaBombeo  '53 tuberia
        CodigoTipo(8) = TipoElementoEsquema.tLineaTurbina  '54 tuberia
        CodigoTipo(9) = TipoElementoEsquema.Tricrit  '"70"
        CodigoTipo(10) = TipoElementoEsquema.Sondeo  '"60"
        CodigoTipo(11) = TipoElementoEsquema.Desaladora  '"40"
        CodigoTipo(12) = TipoElementoEsquema.Potabilizadora  '"80"
        CodigoTipo(13) = TipoElementoEsquema.ConduccionLibre '"20")
        CodigoTipo(14) = TipoElementoEsquema.SalidaEscenarioMR '"90")
        intIdTipo = CodigoTipo(aiTipo)

        Select Case intIdTipo
            ' Is >= Toma matches every code not below Toma's value. Potabilizadora,
            ' ConduccionLibre and SalidaEscenarioMR are also in esTipoLinea's list, so index 12
            ' returns True from both functions.
            Case TipoElementoEsquema.Deposito, _
                11, _
                TipoElementoEsquema.EDAR, _
                TipoElementoEsquema.Reduccion, _
                Is >= TipoElementoEsquema.Toma, _
                TipoElementoEsquema.Potabilizadora, _
                TipoElementoEsquema.ConduccionLibre, _
                TipoElementoEsquema.SalidaEscenarioMR

                Return True
            Case Else
                Return False
        End Select

    End Function


    ''' <summary>
    ''' Uses the same index table as esTipoPunto. Index 4 (tLineaValvulas) returns True, and index 0
    ''' (Deposito) returns False.
    ''' </summary>
    Private Function esTipoLinea(ByVal aiTipo As Integer) As Boolean
        Dim CodigoTipo() As Integer
        Dim intIdTipo As Integer

        ReDim CodigoTipo(14)
        CodigoTipo(0) = TipoElementoEsquema.Deposito  '10
        CodigoTipo(1) = TipoElementoEsquema.EDAR  '"12"
        CodigoTipo(2) = TipoElementoEsquema.Reduccion  '"30"
        CodigoTipo(3) = TipoElementoEsquema.Toma  '"110"
        CodigoTipo(4) = TipoElementoEsquema.tLineaValvulas  '50 tuberia
        CodigoTipo(5) = TipoElementoEsquema.tLineaTubo ' 51 tuberia
        CodigoTipo(6) = TipoElementoEsquema.tLineaCanal  '52 tuberia
        CodigoTipo(7) = TipoElementoEsquema.tLineaBombeo  '53 tuberia
        CodigoTipo(8) = TipoElementoEsquema.tLineaTurbina  '54 tuberia
        CodigoTipo(9) = TipoElementoEsquema.Tricrit  '"70"
        CodigoTipo(10) = TipoElementoEsquema.Sondeo  '"60"
        CodigoTipo(11) = TipoElementoEsquema.Desaladora  '"40"
        CodigoTipo(12) = TipoElementoEsquema.Potabilizadora  '"80"
        CodigoTipo(13) = TipoElementoEsquema.ConduccionLibre '"20")
        CodigoTipo(14) = TipoElementoEsquema.SalidaEscenarioMR '"90")
        intIdTipo = CodigoTipo(aiTipo)

        Select Case intIdTipo
            Case TipoElementoEsquema.ConduccionLibre, _
                TipoElementoEsquema.Desaladora, _
                TipoElementoEsquema.tLineaBombeo, _
                TipoElementoEsquema.tLineaCanal, _
                TipoElementoEsquema.tLineaTubo, _
                TipoElementoEsquema.tLineaValvulas, _
                TipoElementoEsquema.tLineaTurbina, _
                TipoElementoEsquema.Sondeo, _
                TipoElementoEsquema.Tricrit, _
                TipoElementoEsquema.Potabilizadora, _
                TipoElementoEsquema.SalidaEscenarioMR

                Return True
            Case Else
                Return False
        End Select

    End Function
#End Region

#Region "Private metodos Fichero"
    ''' <summary>
    ''' Backs up the project and topology files, lets the user pick a .bda file, and imports its
    ''' scheme into the current scenario. The viewer is then reloaded from the topology file.
    ''' </summary>
    Private Sub ImportarEsquemaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ImportarEsquemaToolStripMenuItem.Click
        If AqtData.praBaseDatos <> "" Then
            'Copy original archive
            System.IO.File.Copy(AqtData.praBaseDatos, AqtData.praBaseDatos & ".bak", True)

            ' The viewer is saved between the two copies. The project .bak therefore holds the
            ' file as it was before saving, and the topology .bak holds the viewer's latest state.
            Me.chVisor.GuardarArchivo()

            'Copy Topo archive
            System.IO.File.Copy(AqtData.praTopologia, AqtData.praTopologia & ".bak", True)

            Dim dlgAbrir As New OpenFileDialog

            ' The default models folder under My Documents is created if it is missing, so the
            ' dialog can open in it.
            If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & _
                              "\AquaTool\Modelos") Then
                If Not System.IO.Directory.Exists(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool") Then
                    System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool")
                End If
                System.IO.Directory.CreateDirectory(My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool\Modelos")
            End If
            dlgAbrir.InitialDirectory = My.Computer.FileSystem.SpecialDirectories.MyDocuments & "\AquaTool\Modelos"
            dlgAbrir.Filter = "AquaTool (*.bda)|*.bda"
            dlgAbrir.AutoUpgradeEnabled = True
            dlgAbrir.Multiselect = False
            'lo de arriba evita que en windows 7 salga ese aviso de windows 7

            If dlgAbrir.ShowDialog(Me) = Windows.Forms.DialogResult.OK Then
                Try
                    Dim ImportarEsquema As New AquaTool.ImportarEsquema.ImportarEsquema
                    ' These handlers let the importer drive the mensaje window. A new importer is
                    ' created on every click, so its handlers are not shared between imports.
                    AddHandler ImportarEsquema.Progreso, AddressOf Importar_Progreso
                    AddHandler ImportarEsquema.ProgresoAbrir, AddressOf Importar_ProgresoAbrir
                    AddHandler ImportarEsquema.ProgresoCerrar, AddressOf Importar_ProgresoCerrar

                    mensaje.Show()
                    ' Only the label is used. DoEvents lets the window paint before Importar
                    ' blocks the UI thread.
                    mensaje.Bar1.Visible = False
                    mensaje.Label1.Text = "Importando esquema..."
                    My.Application.DoEvents()
                    ImportarEsquema.Importar(AqtData.praBaseDatos, AqtData.praCodEscenario, dlgAbrir.FileName)
                    mensaje.Close()

                    ' Reloading makes the imported elements appear in the viewer. Clearing
                    ' SinCambios marks the model as having unsaved changes.
                    Me.chVisor.AbrirArchivo(AqtData.praTopologia)
                    AqtData.SinCambios = False

                Catch ex As Exception
                    ' The progress window is closed on failure too. The .bak copies made above
                    ' remain on disk.
                    mensaje.Close()
                    MsgBox(ex.Message)
                End Try

            End If


        Else
            MsgBox(My.Resources.errSeleccionarModelo, MsgBoxStyle.Information)
        End If
    End Sub

    ''' <summary>
    ''' The import runs on the UI thread. Without DoEvents the new label text would not repaint
    ''' until the import finished.
    ''' </summary>
    Public Sub Importar_Progreso(ByVal texto As String)
        mensaje.Label1.Text = texto
        My.Application.DoEvents()
    End Sub

    Public Sub Importar_ProgresoAbrir()
        mensaje.Show()
        My.Application.DoEvents()
    End Sub

    Public Sub Importar_ProgresoCerrar()
        mensaje.Close()
        My.Application.DoEvents()
    End Sub
#End Region


#Region "Licencia"
    ''' <summary>
    ''' Reads the license text, refreshes aqt.usl in the all-users data folder, and returns True
    ''' without any window when the check passes or the file says DEMO, unless VerVentana asks for
    ''' the window. Otherwise it shows the license form prefilled from the file, saves the edited
    ''' fields on OK, and returns a fresh al.Ver result.
    ''' </summary>
    Public Function ComprobarLicencia(Optional ByVal VerVentana As Boolean = False) As Boolean
        Dim sLicencia As String
        sLicencia = AbrirAQtLic()

        Dim Licencia() As String
        ' Fields are read by position from 0 to 3, so the text must yield at least four pieces.
        ' The DEMO text written by AbrirAQtLic has three line breaks for that reason.
        Licencia = sLicencia.Split(vbCrLf)

        'Copiar a la carpeta datos de aplicación de todos los usuarios el archivo d elimitaciones
        System.IO.File.Copy(IO.Path.Combine(My.Application.Info.DirectoryPath, "aqt.usl"), _
              IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, "aqt.usl"), True)

        Dim al As New AQTEscrituraDatos.Licencia()

        ' Or is used rather than OrElse, so al.Ver() runs even when the file is DEMO.
        If (al.Ver() Or Licencia(0) = "DEMO") And VerVentana = False Then Return True

        ' Trim(Chr(10)) removes stray line feeds at either end of each field.
        My.Forms.Licencia.Nombre = Licencia(0).Trim(Chr(10))
        My.Forms.Licencia.Nif = Licencia(1).Trim(Chr(10))
        My.Forms.Licencia.Email = Licencia(2).Trim(Chr(10))
        My.Forms.Licencia.Codigo = Licencia(3).Trim(Chr(10))
        ' The form shows the info text followed by the limits.
        My.Forms.Licencia.f = al.Info.Trim(Chr(13)).Trim((Chr(10))) & vbCrLf & _
                                        al.verLimites()
        Dim sLic As String
        If My.Forms.Licencia.ShowDialog() = Windows.Forms.DialogResult.OK Then
            ' The four fields are written back in the order they are read. A False append flag
            ' overwrites the file.
            sLic = My.Forms.Licencia.Nombre & vbCrLf & My.Forms.Licencia.Nif & vbCrLf & My.Forms.Licencia.Email & vbCrLf & My.Forms.Licencia.Codigo
            My.Computer.FileSystem.WriteAllText(IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, "aqt.lic"), sLic, False)

            If al.Ver Then
                MsgBox("Licencia activada", MsgBoxStyle.Information)
            Else
                MsgBox("Licencia no encontrada", MsgBoxStyle.Exclamation)
            End If
        End If
        ' Also reached when the dialog is cancelled, in which case the file is left untouched.
        Return al.Ver

    End Function

    ''' <summary>
    ''' Returns the license file text. When the file is missing, a DEMO file is created first and
    ''' its text is returned.
    ''' </summary>
    Public Function AbrirAQtLic() As String
        Dim sLicencia As String
        If System.IO.File.Exists(IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, "aqt.lic")) Then
            sLicencia = My.Computer.FileSystem.ReadAllText(IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, "aqt.lic"))
        Else
            ' "DEMO" plus three line breaks, so ComprobarLicencia finds four fields with the last
            ' three empty.
            sLicencia = "DEMO" & vbCrLf & vbCrLf & vbCrLf
            'Write licencia file
            My.Computer.FileSystem.WriteAllText(IO.Path.Combine(My.Computer.FileSystem.SpecialDirectories.AllUsersApplicationData, "aqt.lic"), sLicencia, False)

        End If
        Return sLicencia
    End Function

    ''' <summary>
    ''' The window is always shown here, and the returned result is ignored.
    ''' </summary>
    Private Sub LicenciaToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles LicenciaToolStripMenuItem.Click
        ComprobarLicencia(True)
    End Sub
#End Region

    ''' <summary>
    ''' Copies the scheme's topology (origin and destination of each element) into TAuxEscElem.
    ''' </summary>
    Private Sub CopiaTopologíaABDToolStripMenuItem_Click(ByVal sender As Object, ByVal e As EventArgs) Handles CopiaTopologíaABDToolStripMenuItem.Click
        ' Without an open project there is no topology to read.
        If AqtData.praBaseDatos = "" Then
            MsgBox(My.Resources.errElProyectoNoEstaAberto, MsgBoxStyle.Critical)
            Exit Sub
        End If
        ' Saved first so the XML on disk reflects the viewer's current connections.
        chVisor.GuardarArchivo()
        Dim elementos As AQTDataSet.TAuxEscElemDataTable = AqtData.DameListaElementos()
        ' Each gfCodSig value is an element code, and its NudoOrigen and NudoDestino siblings live
        ' under the same parent. For example, codes 7, 2 and 5 give row (scenario, 7) origin 2 and
        ' destination 5. A missing or non-numeric value makes CInt or Element fail.
        For Each cod As XElement In XDocument.Load(AqtData.praTopologia).Descendants("gfCodSig")
            Dim rElem As AQTDataSet.TAuxEscElemRow = elementos.FindByCodEscenarioCodElemento(AqtData.praCodEscenario, CInt(cod.Value))
            ' Codes with no row in the current scenario are skipped.
            If rElem IsNot Nothing Then
                rElem.NudoOrigen = CInt(cod.Parent.Element("NudoOrigen").Value)
                rElem.NudoDestino = CInt(cod.Parent.Element("NudoDestino").Value)
            End If
        Next
        ' All updated rows are written back in one call after the loop.
        AqtData.UpdateEscElem(elementos)
    End Sub

End Class
