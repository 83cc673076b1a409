Partial Public Class Data

#Region "GIS"
    Public Function DameGisCapas() As AQTDataSet.GisCapasDataTable
        Return dtaGisCapas.GetDataBy(m_praCodEscenario)
    End Function

    ''' <summary>
    ''' The layers of the scenario that hold water bodies (a type of water body other than 0,
    ''' Ninguna).
    ''' </summary>
    Public Function DameGisMasasAgua() As AQTDataSet.GisCapasDataTable
        Dim Capas As AQTDataSet.GisCapasDataTable = DameGisCapas()
        For Each Capa As AQTDataSet.GisCapasRow In Capas.Select()
            If Capa.IsCodTipoMasaNull OrElse Capa.CodTipoMasa = 0 Then Capas.Rows.Remove(Capa)
        Next
        Return Capas
    End Function

    Public Function DameGisTiposMasasAguas() As AQTDataSet.TAuxTiposMasasAguaDataTable
        Return dtaGisTiposMasas.GetData
    End Function

    Public Function UpdateGisCapas(ByVal elem As AQTDataSet.GisCapasDataTable) As Boolean
        Try
            dtaGisCapas.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' Removes the layer of the active scenario, its links to model elements and its attribute
    ''' table.
    ''' </summary>
    Public Sub BorrarCapa(ByVal Capa As String)
        Dim Capas As AQTDataSet.GisCapasDataTable = DameGisCapas()
        Dim RowCapa As AQTDataSet.GisCapasRow = Capas.FindByCodEscenarioCapa(m_praCodEscenario, Capa)
        If RowCapa IsNot Nothing Then
            RowCapa.Delete()
            UpdateGisCapas(Capas)
        End If

        Dim Enlaces As AQTDataSet.GistoSimGesDataTable = DameGis2SimGes(Capa)
        For Each Enlace As AQTDataSet.GistoSimGesRow In Enlaces.Select()
            Enlace.Delete()
        Next
        UpdateGis2SimGes(Enlaces)

        htDBFCapas.Remove(Capa)
    End Sub

    Public Sub UpdateOrden(ByVal Orden As Integer, ByVal Capa As String)
        Dim Capas As AQTDataSet.GisCapasDataTable = DameGisCapas()
        Dim RowCapa As AQTDataSet.GisCapasRow = Capas.FindByCodEscenarioCapa(m_praCodEscenario, Capa)
        If RowCapa Is Nothing Then Exit Sub
        RowCapa.Orden = Orden
        UpdateGisCapas(Capas)
    End Sub

    ''' <summary>
    ''' Renames a group of layers: every layer of the active scenario in the group NombreAnterior
    ''' moves to NuevoNombre.
    ''' </summary>
    Public Sub UpdateGisGrupos(ByVal NuevoNombre As String, ByVal NombreAnterior As String)
        Dim Capas As AQTDataSet.GisCapasDataTable = DameGisCapas()
        For Each RowCapa As AQTDataSet.GisCapasRow In Capas
            If RowCapa.Grupo = NombreAnterior Then RowCapa.Grupo = NuevoNombre
        Next
        UpdateGisCapas(Capas)
    End Sub

    Public Function DameGis2SimGes(ByVal Capa As String) As AQTDataSet.GistoSimGesDataTable
        Return dtaGis2Simges.GetDataBy(m_praCodEscenario, Capa)
    End Function

    Public Function UpdateGis2SimGes(ByVal elem As AQTDataSet.GistoSimGesDataTable) As Boolean
        Try
            dtaGis2Simges.Update(elem)
            Return True
        Catch ex As Exception
            MsgBox(ex.Message)
            Return False
        End Try
    End Function

    ''' <summary>
    ''' The link of a feature of the layer to a model element; empty when the feature is linked to
    ''' none.
    ''' </summary>
    Public Function DameCodElemDesdeGis(ByVal IdGis As String, ByVal Capa As String) As AQTDataSet.GistoSimGesDataTable
        Dim Enlaces As AQTDataSet.GistoSimGesDataTable = DameGis2SimGes(Capa)
        For Each Enlace As AQTDataSet.GistoSimGesRow In Enlaces.Select()
            If Enlace.IdGis <> IdGis OrElse Enlace.IsCodElemNull Then Enlaces.Rows.Remove(Enlace)
        Next
        Return Enlaces
    End Function

    ''' <summary>
    ''' The attribute table of the layer (columns CampoID and CampoEtiqueta) loaded by the GIS
    ''' window into htDBFCapas.
    ''' </summary>
    Public Function DameDBFCapa(ByVal Capa As String) As DataTable
        Return htDBFCapas(Capa)
    End Function
#End Region

End Class
