Imports System.IO

''' <summary>
''' Modelos que simula el escenario y origen de los datos de aportaciones de SimGes y GesCal. La
''' fila del escenario se edita en su sitio.
''' </summary>
Public Class OpcionesProyecto

    Private m_Escenario As AQTDataSet.EscenarioRow
    Private m_DatosGeneralesGesCal As AQTDataSet.MC_DatosGeneralesRow

    Public Property DatosGeneralesGesCal() As AQTDataSet.MC_DatosGeneralesRow
        Get
            Return m_DatosGeneralesGesCal
        End Get
        Set(ByVal value As AQTDataSet.MC_DatosGeneralesRow)
            m_DatosGeneralesGesCal = value
        End Set
    End Property

    Public Property Escenario() As AQTDataSet.EscenarioRow
        Get
            Return m_Escenario
        End Get
        Set(ByVal value As AQTDataSet.EscenarioRow)
            m_Escenario = value
            'sin datos generales de calidad en el escenario no vale la fila que quedó de otra vez
            If Main.AqtData.DameDatosGeneralesCalidad.Rows.Count = 0 Then m_DatosGeneralesGesCal = Nothing
            rbOptiGes.Checked = m_Escenario.SimulaOptiges
            rbSimGes.Checked = Not m_Escenario.SimulaOptiges
            chkGesCal.Checked = m_Escenario.SimulaGescal
            chkSimRisk.Checked = m_Escenario.SimulaSimRisk
            '1 año medio, 2 serie histórica, 3 archivo de aportaciones
            cmbAportSimGes.SelectedIndex = m_Escenario.DatosAportacionesSimGes - 1
            cmbAportGesCal.SelectedIndex = m_Escenario.DatosAportacionesGesCal - 1
            txtArchAportSimGes.Text = m_Escenario("ArchAport").ToString
            If m_DatosGeneralesGesCal Is Nothing Then
                txtArchAportGesCal.Text = ""
            Else
                txtArchAportGesCal.Text = m_DatosGeneralesGesCal("ArchAport").ToString
            End If
            GroupBox3.Enabled = chkGesCal.Checked
        End Set
    End Property

    Private Sub chkGesCal_CheckedChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles chkGesCal.CheckedChanged
        GroupBox3.Enabled = chkGesCal.Checked
    End Sub

    Private Sub btnExaminar_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles btnExaminarSimGes.Click, btnExaminarGesCal.Click
        dlgArchivo.InitialDirectory = Main.AqtData.praPathBaseDatos & Main.AqtData.praPathEscenario
        If dlgArchivo.ShowDialog = Windows.Forms.DialogResult.OK Then
            'los archivos del escenario se guardan sin carpeta
            If sender Is btnExaminarSimGes Then
                txtArchAportSimGes.Text = Path.GetFileName(dlgArchivo.FileName)
            Else
                txtArchAportGesCal.Text = Path.GetFileName(dlgArchivo.FileName)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Los datos se guardan aquí porque quien muestra el diálogo carga las aportaciones leyendo el
    ''' escenario y los datos generales de calidad de la base de datos.
    ''' </summary>
    Private Sub OK_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles OK_Button.Click
        m_Escenario.SimulaOptiges = rbOptiGes.Checked
        m_Escenario.SimulaGescal = chkGesCal.Checked
        m_Escenario.SimulaSimRisk = chkSimRisk.Checked
        m_Escenario.DatosAportacionesSimGes = cmbAportSimGes.SelectedIndex + 1
        m_Escenario.DatosAportacionesGesCal = cmbAportGesCal.SelectedIndex + 1
        If txtArchAportSimGes.Text <> "" Then m_Escenario.ArchAport = txtArchAportSimGes.Text
        If m_Escenario.SimulaGescal Then
            'la primera vez que se simula la calidad se crean sus datos
            If Main.AqtData.DameDatosGeneralesCalidad.Rows.Count = 0 Then
                Main.ModelarGesCal(True)
                Dim DatosGesCal As AQTDataSet.MC_DatosGeneralesDataTable = Main.AqtData.DameDatosGeneralesCalidad
                If DatosGesCal.Rows.Count > 0 Then m_DatosGeneralesGesCal = DatosGesCal.Rows(0)
            End If
            If m_DatosGeneralesGesCal IsNot Nothing Then
                If txtArchAportGesCal.Text <> "" Then m_DatosGeneralesGesCal.ArchAport = txtArchAportGesCal.Text
                Main.AqtData.UpdateDatosGeneralesCalidad(m_DatosGeneralesGesCal.Table)
            End If
        End If
        Main.AqtData.UpdateEscenario(m_Escenario)
        Me.DialogResult = System.Windows.Forms.DialogResult.OK
        Me.Close()
    End Sub

    Private Sub Cancel_Button_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Cancel_Button.Click
        Me.DialogResult = System.Windows.Forms.DialogResult.Cancel
        Me.Close()
    End Sub

End Class
