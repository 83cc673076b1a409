''' <summary>
''' Dialog form that creates one new GIS layer row for the current scenario from a shapefile and
''' saves it. The user names the layer, picks a group, a water body type and ID and label fields
''' from the DBF column list. GisCapas must be set before Load, because Load creates the row from
''' that table and binds the form to it; Shapefile, Grupo and CamposDBF also feed the row there. On
''' accept, the row gets the next order in its scenario, is added to the table, and the table is
''' passed to Main.AqtData.UpdateGisCapas. GisCapa then returns the row.
''' </summary>
Public Class Capa
    ''' <summary>
    ''' Stays False until the binding source reports a completed binding, so the type handler
    ''' ignores value changes raised while the form is still being bound.
    ''' </summary>
    Private GisCapasEnlazado As Boolean = False
    Private m_Shapefile As String
    Private m_Grupo As String
    Private m_CamposDBF As Array
    Private m_camposDBF2 As Array
    Private m_DatosDBF As DataTable
    Private m_GisCapa As AQTDataSet.GisCapasRow
    Private m_GisCapas As AQTDataSet.GisCapasDataTable
    Private m_GisGrupos As New ArrayList

    Private Sub Capa_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        m_GisCapa = m_GisCapas.NewGisCapasRow
        m_GisCapa.CodEscenario = Main.AqtData.praCodEscenario
        m_GisCapa.Shapefile = m_Shapefile
        m_GisCapa.Grupo = m_Grupo
        m_GisCapa.Capa = ""
        m_GisCapa.CampoID = CampoID.Text
        m_GisCapa.CampoEtiqueta = CampoEtiqueta.Text
        m_GisCapa.CodTipoMasa = 0
        GisCapasBindingSource.DataSource = m_GisCapa
        cmbGrupo.DataSource = m_GisGrupos
        TAuxTiposMasasAguaBindingSource.DataSource = Main.AqtData.DameGisTiposMasasAguas

    End Sub
    Public WriteOnly Property Shapefile() As String
        Set(ByVal value As String)
            m_Shapefile = value
            ShapefileTextBox.Text = m_Shapefile
        End Set
    End Property
    Public WriteOnly Property Grupo() As String
        Set(ByVal value As String)
            m_Grupo = value
        End Set
    End Property
    Public WriteOnly Property CamposDBF() As Array
        Set(ByVal value As Array)
            m_CamposDBF = value
            ' The label list is bound to a copy so its selection is not tied to the ID list, since
            ' two combos bound to the same array object share one position.
            m_camposDBF2 = m_CamposDBF.Clone
            CampoID.DataSource = m_CamposDBF
            CampoEtiqueta.DataSource = m_camposDBF2
        End Set
    End Property
    Public WriteOnly Property DatosDBF() As DataTable
        Set(ByVal value As DataTable)
            m_DatosDBF = value
        End Set
    End Property


    Private Sub btnVerDatos_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnVerDatos.Click
        CapaVerDatos.DatosDBF = m_DatosDBF
        CapaVerDatos.ShowDialog()
    End Sub

    Private Sub btnAceptar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnAceptar.Click
        If CapaTextBox.Text = "" Then
            MsgBox(My.Resources.errNoNombreCapaGis, MsgBoxStyle.Critical)
            ' Resetting DialogResult to None keeps the form open so the user can correct the
            ' entry.
            Me.DialogResult = Windows.Forms.DialogResult.None
            Exit Sub
        End If
        ' ID and label fields are required only for a nonzero water body type. Zero means no type,
        ' the same case in which the type handler disables these controls.
        If TipoMasaAgua.SelectedValue > 0 Then
            If CampoID.Text = "" Then
                MsgBox(My.Resources.errNoCampoIDGis, MsgBoxStyle.Critical)
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If
            If CampoEtiqueta.Text = "" Then
                MsgBox(My.Resources.errNoCampoEtiqueta, MsgBoxStyle.Critical)
                Me.DialogResult = Windows.Forms.DialogResult.None
                Exit Sub
            End If
        End If

        ' Validate and EndEdit commit pending edits in bound controls into m_GisCapa before the
        ' remaining fields are set by hand.
        Validate()
        GisCapasBindingSource.EndEdit()
        ' Orden is one past the highest order already in this scenario, so existing orders 1, 2
        ' and 5 give 6. A scenario with no rows makes Compute return DBNull, and the layer starts
        ' at 1.
        If IsDBNull(m_GisCapas.Compute("max(orden)", "CodEscenario='" & m_GisCapa.CodEscenario & "'")) Then
            m_GisCapa.Orden = 1
        Else
            m_GisCapa.Orden = m_GisCapas.Compute("max(orden)", "CodEscenario='" & m_GisCapa.CodEscenario & "'") + 1
        End If
        m_GisCapa.CampoEtiqueta = CampoEtiqueta.Text
        m_GisCapa.CampoID = CampoID.Text
        m_GisCapa.CodTipoMasa = TipoMasaAgua.SelectedValue
        ' An empty group box falls back to the group passed in by the caller.
        If cmbGrupo.Text = "" Then
            m_GisCapa.Grupo = m_Grupo
        Else
            m_GisCapa.Grupo = cmbGrupo.Text
        End If
        ' The row is created detached in Load and only added to the table here, so closing the
        ' form without accepting leaves the table unchanged.
        m_GisCapas.AddGisCapasRow(m_GisCapa)
        Main.AqtData.UpdateGisCapas(m_GisCapas)

    End Sub

    Public ReadOnly Property GisCapa() As AQTDataSet.GisCapasRow
        Get
            Return m_GisCapa
        End Get
    End Property
    Public Property GisCapas() As AQTDataSet.GisCapasDataTable
        Get
            Return m_GisCapas
        End Get
        Set(ByVal value As AQTDataSet.GisCapasDataTable)
            m_GisCapas = value
            Dim GisCapa As AQTDataSet.GisCapasRow
            ' Collects each distinct group name once, in first-seen order, as the choices offered
            ' by cmbGrupo.
            For Each GisCapa In m_GisCapas
                If Not m_GisGrupos.Contains(GisCapa.Grupo) Then
                    m_GisGrupos.Add(GisCapa.Grupo)
                End If
            Next
        End Set
    End Property

    Private Sub TipoMasaAgua_SelectedValueChanged(ByVal sender As Object, ByVal e As System.EventArgs) Handles TipoMasaAgua.SelectedValueChanged
        If GisCapasEnlazado Then
            If TipoMasaAgua.SelectedValue = 0 Then
                CampoID.Enabled = False
                CampoEtiqueta.Enabled = False
                btnVerDatos.Enabled = False
            Else
                CampoID.Enabled = True
                CampoEtiqueta.Enabled = True
                btnVerDatos.Enabled = True
            End If
        End If
    End Sub

    Private Sub GisCapasBindingSource_BindingComplete(ByVal sender As Object, ByVal e As System.Windows.Forms.BindingCompleteEventArgs) Handles GisCapasBindingSource.BindingComplete
        GisCapasEnlazado = True
    End Sub
End Class
