Imports System.IO
Imports System.Xml.Linq
Imports Xunit
Imports IE = AquaTool.ImportarEsquema

''' <summary>
''' Each test builds two copies of the template, each with a small scenario and its esquema.tpa. It
''' then imports one into scenario 1 of the other, answering the import's modal dialogs from
''' Application.Idle.
''' </summary>
Public Class ImportarEsquemaTests

    ''' <summary>
    ''' Every container is created, even when empty, so the saved esquema has the full set of
    ''' element groups.
    ''' </summary>
    Private Shared ReadOnly Contenedores() As String = {"Nudo", "Embalse", "Aportacion", "Demanda", "Conduccion1", "Conduccion2", "Conduccion3", _
        "Conduccion4", "Conduccion5", "Acuifero", "Centralhidro", "Retorno", "Union", "Recarga", "Bombeo", "Toma"}

    ' Escenario con un nudo, un embalse, una conducción entre ellos, un indicador de alarma y el esquema,
    ' desplazado (dx, dy) en el dibujo.
    Private Shared Sub CreaEscenario(ByVal bda As String, ByVal dir As String, ByVal dx As Single, ByVal dy As Single)
        Ejecuta(bda, "INSERT INTO Escenario (NomModelo, NomEscenario, TipoModelo, ArchTopo, PathEscenario) VALUES (?,?,?,?,?)", "Modelo", dir, 1, "esquema.tpa", dir)
        ' The new scenario's code is taken as the largest code in the table.
        Dim esc As Integer = CInt(Consulta(bda, "SELECT MAX(CodEscenario) FROM Escenario").Rows(0)(0))
        Dim sql As String = "INSERT INTO TAuxEscElem (CodEscenario, CodElemento, CodTipoElem, NomElem, NudoOrigen, NudoDestino, NumUser) VALUES (?,?,?,?,?,?,?)"
        Ejecuta(bda, sql, esc, 1, 10, "Nudo nº 1", 0, 0, 1)
        Ejecuta(bda, sql, esc, 2, 12, "Embalse nº 1", 0, 0, 1)
        ' Conduction 3 joins node 1 to reservoir 2.
        Ejecuta(bda, sql, esc, 3, 50, "Conducción tipo1 nº 1", 1, 2, 1)
        ' These rows refer to other codes. The alarm points to element 1. pNVertidos and
        ' gtIndAlarma are both 1. The reservoir's curve is id 2. The first test checks that the
        ' import renumbers each of these references.
        Ejecuta(bda, "INSERT INTO IndicAlarma (gtNombre, CodElemento, CodEscenario) VALUES (?,?,?)", "Alarma", 1, esc)
        Ejecuta(bda, "INSERT INTO Embalses (CodElemento, CodEscenario, pNVertidos) VALUES (?,?,?)", 2, esc, 1)
        Ejecuta(bda, "INSERT INTO Conducciones (CodElemento, CodEscenario, gtIndAlarma) VALUES (?,?,?)", 3, esc, 1)
        Ejecuta(bda, "INSERT INTO TAuxGeomEmb (pCota, CodElemento, CodEscenario) VALUES (?,?,?)", 10, 2, esc)
        Ejecuta(bda, "INSERT INTO MC_curvasModulacion (id, NomCurva, CodEscenario) VALUES (?,?,?)", 2, "Curva " & dir, esc)
        Ejecuta(bda, "INSERT INTO MC_DGEmbalses (gtCodOrigen, NumCurvaDisp, CodEscenario) VALUES (?,?,?)", 2, 2, esc)

        ' Positions are shifted by (dx, dy), and so are the trace points of the conduction.
        Dim reg = Function(cod As Integer, tipo As Integer, x As Single, y As Single, ori As Integer, des As Integer, traza As XElement) _
            New XElement("Elemento", New XElement("gfCodSig", cod), New XElement("Tipo", tipo), New XElement("posX", x + dx), New XElement("posY", y + dy), _
                New XElement("NudoOrigen", ori), New XElement("NudoDestino", des), New XElement("ConecSec1", -1), New XElement("ConecSec2", -1), traza)
        Dim elementos As New XElement("Elementos", Contenedores.Select(Function(n) New XElement(n)))
        elementos.Element("Nudo").Add(reg(1, 10, 0, 0, 0, 0, Nothing))
        elementos.Element("Embalse").Add(reg(2, 12, 200, 200, 0, 0, Nothing))
        elementos.Element("Conduccion1").Add(reg(3, 50, 100, 100, 1, 2, New XElement("Trazado", _
            New XElement("Punto", New XElement("X", dx), New XElement("Y", dy)), New XElement("Punto", New XElement("X", 200 + dx), New XElement("Y", 200 + dy)))))
        Directory.CreateDirectory(Path.Combine(Path.GetDirectoryName(bda), dir))
        ' The file is saved in the scenario folder next to the database, where ArchTopo and
        ' PathEscenario point.
        Call New XDocument(New XElement("Esquema", elementos)).Save(Path.Combine(Path.GetDirectoryName(bda), dir, "esquema.tpa"))
    End Sub

    ' Responde a los diálogos modales de la importación en cuanto aparecen: elige el escenario
    ' CodEscenarioElegido y lleva el esquema importado a (1000, 500) con escala 0,5.
    Private CodEscenarioElegido As Integer

    ''' <summary>
    ''' The loop works on a copy of OpenForms, because accepting a dialog closes it while the loop
    ''' runs. Hidden forms are skipped, so a dialog is answered only once it is shown.
    ''' </summary>
    Private Sub Responde(ByVal sender As Object, ByVal e As EventArgs)
        For Each frm As Form In Application.OpenForms.Cast(Of Form).ToList
            If Not frm.Visible Then Continue For
            If TypeOf frm Is IE.SeleccionarEscenario Then
                Dim dg As DataGridView = CType(frm.Controls.Find("dgEscenario", True)(0), DataGridView)
                dg.CurrentCell = dg.Rows.Cast(Of DataGridViewRow).First(Function(r) CInt(r.Cells(0).Value) = CodEscenarioElegido).Cells(0)
                frm.AcceptButton.PerformClick()
            ElseIf TypeOf frm Is IE.Posicionar Then
                frm.Controls.Find("txtImpX", True)(0).Text = "1000"
                frm.Controls.Find("txtImpY", True)(0).Text = "500"
                frm.Controls.Find("txtDeltaL", True)(0).Text = "0,5"
                frm.AcceptButton.PerformClick()
            End If
        Next
    End Sub

    Private Function Importa(ByVal ini As String, ByVal imp As String) As XDocument
        ' The handler must be attached before Importar, which blocks inside the modal dialogs;
        ' Idle still fires in their message loops. Finally detaches the handler even when the
        ' import throws.
        AddHandler Application.Idle, AddressOf Responde
        Try
            Call New IE.ImportarEsquema().Importar(ini, 1, imp)
        Finally
            RemoveHandler Application.Idle, AddressOf Responde
        End Try
        ' The result is the initial database's esquema, read after the import has rewritten it.
        Return XDocument.Load(Path.Combine(Path.GetDirectoryName(ini), "escenario001", "esquema.tpa"))
    End Function

    Private Shared Function Registro(ByVal esquema As XDocument, ByVal cod As Integer) As XElement
        ' Single fails when a code is missing or repeated, so each lookup also checks that codes
        ' are unique.
        Return esquema.Descendants("gfCodSig").Single(Function(g) CInt(g.Value) = cod).Parent
    End Function

    <Fact>
    Public Sub ImportaElUnicoEscenarioDesplazandoCodigosYEsquema()
        Dim ini As String = CopiaPlantilla(), imp As String = CopiaPlantilla()
        CreaEscenario(ini, "escenario001", 0, 0)
        CreaEscenario(imp, "escenario001", 200, 100)

        Dim esquema As XDocument = Importa(ini, imp)

        Dim elem As DataTable = Consulta(ini, "SELECT CodElemento, NudoOrigen, NudoDestino FROM TAuxEscElem WHERE CodEscenario=1 ORDER BY CodElemento")
        Assert.Equal({1, 2, 3, 4, 5, 6}, elem.Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        Assert.Equal({4, 5}, {CInt(elem.Rows(5)(1)), CInt(elem.Rows(5)(2))})
        Assert.Equal({1, 2}, Consulta(ini, "SELECT CodElemento FROM IndicAlarma ORDER BY CodElemento").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        Assert.Equal(2, CInt(Consulta(ini, "SELECT gtIndAlarma FROM Conducciones WHERE CodElemento=6").Rows(0)(0)))
        Assert.Equal(4, CInt(Consulta(ini, "SELECT pNVertidos FROM Embalses WHERE CodElemento=5").Rows(0)(0)))
        ' La geometría importada lleva un id nuevo: el 1 ya lo tenía el embalse inicial.
        Assert.Equal({2, 5}, Consulta(ini, "SELECT CodElemento FROM TAuxGeomEmb ORDER BY id").Rows.Cast(Of DataRow).Select(Function(r) CInt(r(0))))
        ' La curva del embalse importado llega con él, desplazada tras las del escenario inicial.
        Assert.Equal("Curva escenario001", Consulta(ini, "SELECT c.NomCurva FROM MC_curvasModulacion c, MC_DGEmbalses e " &
                     "WHERE e.gtCodOrigen=5 AND e.CodEscenario=1 AND c.CodEscenario=1 AND c.id=e.NumCurvaDisp AND c.id > 2").Rows(0)(0))

        Assert.Equal(2, esquema.Root.Element("Elementos").Element("Nudo").Elements.Count)
        Dim embalse As XElement = Registro(esquema, 5), conduccion As XElement = Registro(esquema, 6)
        Assert.Equal("Embalse", embalse.Parent.Name.LocalName)
        ' The expected values equal 1000 + 0.5 × (400 − 200) and 500 + 0.5 × (300 − 100). The
        ' imported reservoir was drawn at (400, 300) with an offset of (200, 100).
        Assert.Equal({1100.0, 600.0}, {Val(embalse.Element("posX").Value), Val(embalse.Element("posY").Value)})
        Assert.Equal({4, 5}, {CInt(conduccion.Element("NudoOrigen").Value), CInt(conduccion.Element("NudoDestino").Value)})
        ' Val accepts only a period as the decimal separator, so commas are replaced before
        ' parsing.
        Assert.Equal({1000.0, 1100.0}, conduccion.Descendants("X").Select(Function(x) Val(x.Value.Replace(",", "."))))
        ' The initial node keeps its place at (0, 0).
        Assert.Equal({0.0, 0.0}, {Val(Registro(esquema, 1).Element("posX").Value), Val(Registro(esquema, 1).Element("posY").Value)})
    End Sub

    <Fact>
    Public Sub ConVariosEscenariosImportaElElegidoEnElDialogo()
        ' Scenario 2 of the imported database keeps only its node and reservoir, and scenario 1
        ' loses its esquema folder. Five elements after the import (3 + 2) show that scenario 2
        ' was the one taken.
        Dim ini As String = CopiaPlantilla(), imp As String = CopiaPlantilla()
        CreaEscenario(ini, "escenario001", 0, 0)
        CreaEscenario(imp, "escenario001", 0, 0)
        CreaEscenario(imp, "escenario002", 200, 100)
        Ejecuta(imp, "DELETE FROM TAuxEscElem WHERE CodEscenario=? AND CodElemento=?", 2, 3)
        Directory.Delete(Path.Combine(Path.GetDirectoryName(imp), "escenario001"), True)
        CodEscenarioElegido = 2

        Importa(ini, imp)

        Assert.Equal(5, CInt(Consulta(ini, "SELECT COUNT(*) FROM TAuxEscElem").Rows(0)(0)))
    End Sub

End Class
